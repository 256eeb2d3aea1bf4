' Maps a long run of Decimal values onto XML elements named Q06-061A-A8019 through Q06-061A-A8078
' for System.Xml.Serialization.XmlSerializer. The same run also includes some A816x elements and
' several elements ending in -soma. Each value is a Decimal property tagged with
' XmlElementAttribute and paired with a Boolean property named after it plus Specified. On output
' the serializer reads that flag to decide whether to write the element, and on input it sets the
' flag to True when the element is present. Within a pair the two properties share no logic:
' setting a value never changes its flag, so a caller must set both for the value to appear in the
' XML.
Partial Public Class AnexoASNCType
    ''' <summary>
    ''' XmlIgnoreAttribute keeps this flag out of the XML itself. The serializer still finds it by
    ''' name, because a Boolean member named like a value member plus Specified controls whether
    ''' that value member is emitted. When this is False, Q06061AA8019 is skipped on write whatever
    ''' it holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8019Specified() As Boolean
        Get
            ' Returns the stored flag only and never inspects the paired value. A stored 5.25 with
            ' this flag False is still left out of the output.
            Return Me.q06061AA8019FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer calls this setter with True when it reads a Q06-061A-A8019 element.
            ' After deserializing, False therefore means the element was missing from the input,
            ' not that its value was zero.
            Me.q06061AA8019FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The string argument is the exact element name written and matched on read. Hyphens are not
    ''' allowed in VB identifiers, so the property name leaves them out. Renaming the property
    ''' leaves the XML unchanged, but changing this string stops elements under the old name from
    ''' being matched to this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8020")> _
    Public Property Q06061AA8020() As Decimal
        Get
            ' Returns the stored Decimal as it is. With nothing assigned and nothing read, it is
            ' 0D, the Decimal default. You can only tell that apart from a real zero by checking
            ' Q06061AA8020Specified.
            Return Me.q06061AA8020Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value without touching Q06061AA8020FieldSpecified. Example: assign 12.50D
            ' and serialize with the flag still False, and no Q06-061A-A8020 element is written.
            ' Also set Q06061AA8020Specified = True and the output is
            ' <Q06-061A-A8020>12.50</Q06-061A-A8020>, with two decimal places because Decimal
            ' keeps its scale.
            Me.q06061AA8020Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag never appears as an element. It survives a round trip only as the presence or
    ''' absence of Q06-061A-A8020 in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8020Specified() As Boolean
        Get
            Return Me.q06061AA8020FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting False here after a value was read drops the element on the next
            ' serialization. The value itself stays stored and can still be read through
            ' Q06061AA8020.
            Me.q06061AA8020FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal values are written and read in the XML Schema decimal form. That form ignores the
    ''' current culture and always uses a period as the separator. Input such as 1234.56 reads
    ''' correctly, while 1.234,56 cannot be converted and makes deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8021")> _
    Public Property Q06061AA8021() As Decimal
        Get
            ' The getter has no side effects. Reading it any number of times, before or after
            ' serialization, neither changes the value nor sets Q06061AA8021Specified.
            Return Me.q06061AA8021Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8021Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8021Specified() As Boolean
        Get
            Return Me.q06061AA8021FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8021FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Assignment makes no range or sign check. A negative amount such as -300.75 is stored and
    ''' serialized as -300.75, so any limit on these values has to be enforced by the code that
    ''' fills the object.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8022")> _
    Public Property Q06061AA8022() As Decimal
        Get
            Return Me.q06061AA8022Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8022Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8022Specified() As Boolean
        Get
            Return Me.q06061AA8022FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8022FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An empty element such as &lt;Q06-061A-A8023/&gt; cannot be converted to Decimal. Reading one
    ''' makes the whole deserialization fail; it does not leave this property at 0 with its flag
    ''' False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8023")> _
    Public Property Q06061AA8023() As Decimal
        Get
            Return Me.q06061AA8023Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8023Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8023Specified() As Boolean
        Get
            Return Me.q06061AA8023FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8023FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No Namespace argument is given, so the element takes the namespace that applies to the
    ''' containing type when it is serialized. Every element in this class follows that same rule.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8024")> _
    Public Property Q06061AA8024() As Decimal
        Get
            Return Me.q06061AA8024Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8024Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8024Specified() As Boolean
        Get
            Return Me.q06061AA8024FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8024FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No Order argument is given on any XmlElementAttribute here. The elements are therefore
    ''' written in the order the serializer finds the members, not in the numeric order of their
    ''' names.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8025")> _
    Public Property Q06061AA8025() As Decimal
        Get
            Return Me.q06061AA8025Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8025Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8025Specified() As Boolean
        Get
            Return Me.q06061AA8025FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8025FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Elements ending in -soma are mapped exactly like the others. Nothing here derives this value
    ''' from neighbouring properties: whatever is assigned is written as it is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8026-soma")> _
    Public Property Q06061AA8026soma() As Decimal
        Get
            Return Me.q06061AA8026somaField
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value with no link to any other property. Changing Q06061AA8025 or any
            ' earlier member afterwards leaves this value as it was.
            Me.q06061AA8026somaField = value
        End Set
    End Property

    ''' <summary>
    ''' As with every pair, this flag must be True for the -soma element to be written. A nonzero
    ''' Q06061AA8026soma with this flag False is silently omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8026somaSpecified() As Boolean
        Get
            Return Me.q06061AA8026somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8026somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This member is declared between A8026-soma and A8027. Relative to those neighbours,
    ''' Q06-061A-A8160 is written after the A8026-soma element and before A8027, not where its
    ''' number alone would place it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8160")> _
    Public Property Q06061AA8160() As Decimal
        Get
            Return Me.q06061AA8160Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8160Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8160Specified() As Boolean
        Get
            Return Me.q06061AA8160FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8160FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q06061AA8161 follows Q06061AA8160 directly, and the pair sits ahead of Q06061AA8027. Moving
    ''' either declaration changes where its element lands among its neighbours in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8161")> _
    Public Property Q06061AA8161() As Decimal
        Get
            Return Me.q06061AA8161Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8161Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8161Specified() As Boolean
        Get
            Return Me.q06061AA8161FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8161FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Works exactly like the A8020 pair: the value and its flag live in separate fields, and
    ''' writing one never changes the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8027")> _
    Public Property Q06061AA8027() As Decimal
        Get
            Return Me.q06061AA8027Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8027Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8027Specified() As Boolean
        Get
            Return Me.q06061AA8027FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8027FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Code that sets a value here must also set Q06061AA8162Specified. Example: fill only
    ''' Q06061AA8162 with 40D and serialize, and the XML has no Q06-061A-A8162 element.
    ''' Deserializing that XML gives back 0D with the flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8162")> _
    Public Property Q06061AA8162() As Decimal
        Get
            Return Me.q06061AA8162Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8162Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8162Specified() As Boolean
        Get
            Return Me.q06061AA8162FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8162FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The setter accepts any Decimal, including values whose scale differs from other members. For
    ''' example, 7D is written as 7 while 7.00D is written as 7.00.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8163")> _
    Public Property Q06061AA8163() As Decimal
        Get
            Return Me.q06061AA8163Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8163Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8163Specified() As Boolean
        Get
            Return Me.q06061AA8163FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8163FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Another -soma element. Like A8026-soma, it is stored and emitted exactly as assigned, so
    ''' changes to the members declared just before it do not alter it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8028-soma")> _
    Public Property Q06061AA8028soma() As Decimal
        Get
            Return Me.q06061AA8028somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8028somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8028somaSpecified() As Boolean
        Get
            Return Me.q06061AA8028somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8028somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Placed after A8028-soma, so within this run Q06-061A-A8164 and A8165 are written after that
    ''' element. A8160/A8161 sit after A8026-soma and A8162/A8163 after A8027 in the same way.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8164")> _
    Public Property Q06061AA8164() As Decimal
        Get
            Return Me.q06061AA8164Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8164Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8164Specified() As Boolean
        Get
            Return Me.q06061AA8164FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8164FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8165")> _
    Public Property Q06061AA8165() As Decimal
        Get
            Return Me.q06061AA8165Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8165Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8165Specified() As Boolean
        Get
            Return Me.q06061AA8165FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8165FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A third -soma pair. The flag and value are independent, as everywhere else, so with the flag
    ''' False the element is not written, whatever the value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8029-soma")> _
    Public Property Q06061AA8029soma() As Decimal
        Get
            ' Returns only what was stored. A value read from XML and one assigned in code look
            ' the same here.
            Return Me.q06061AA8029somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8029somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8029somaSpecified() As Boolean
        Get
            Return Me.q06061AA8029somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8029somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8166")> _
    Public Property Q06061AA8166() As Decimal
        Get
            Return Me.q06061AA8166Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8166Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8166Specified() As Boolean
        Get
            Return Me.q06061AA8166FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8166FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8167")> _
    Public Property Q06061AA8167() As Decimal
        Get
            Return Me.q06061AA8167Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8167Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8167Specified() As Boolean
        Get
            Return Me.q06061AA8167FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8167FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' From here to Q06061AA8038, each pair is a consecutive plain element with identical mapping.
    ''' Adding an argument such as Order or DataType to one XmlElementAttribute changes only that
    ''' member's mapping; the other pairs keep theirs.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8030")> _
    Public Property Q06061AA8030() As Decimal
        Get
            Return Me.q06061AA8030Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8030Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8030Specified() As Boolean
        Get
            Return Me.q06061AA8030FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8030FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The setter replaces the whole previous value. Assigning 10D and then 2.5D leaves 2.5, and
    ''' the flag is left as it was before both assignments.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8031")> _
    Public Property Q06061AA8031() As Decimal
        Get
            Return Me.q06061AA8031Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8031Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8031Specified() As Boolean
        Get
            Return Me.q06061AA8031FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8031FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal covers magnitudes only up to about 7.9E28. A larger number in the XML cannot be
    ''' stored in this property and makes deserialization fail; it is not clamped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8032")> _
    Public Property Q06061AA8032() As Decimal
        Get
            Return Me.q06061AA8032Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8032Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8032Specified() As Boolean
        Get
            Return Me.q06061AA8032FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8032FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8033")> _
    Public Property Q06061AA8033() As Decimal
        Get
            Return Me.q06061AA8033Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8033Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag getter and setter only copy the Boolean. Turning it on does not check that
    ''' Q06061AA8033 was ever assigned, so True with an untouched value writes
    ''' &lt;Q06-061A-A8033&gt;0&lt;/Q06-061A-A8033&gt;.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8033Specified() As Boolean
        Get
            Return Me.q06061AA8033FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8033FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8034")> _
    Public Property Q06061AA8034() As Decimal
        Get
            Return Me.q06061AA8034Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8034Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8034Specified() As Boolean
        Get
            Return Me.q06061AA8034FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8034FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A8168 sits between A8034 and A8035, so its element is written inside that run rather than
    ''' after the highest numbered plain element. Keeping it at this position keeps that placement
    ''' in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8168")> _
    Public Property Q06061AA8168() As Decimal
        Get
            Return Me.q06061AA8168Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8168Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8168Specified() As Boolean
        Get
            Return Me.q06061AA8168FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8168FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same pattern resumes after A8168: a Decimal element name mapped onto a property without
    ''' hyphens, with its own Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8035")> _
    Public Property Q06061AA8035() As Decimal
        Get
            Return Me.q06061AA8035Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8035Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8035Specified() As Boolean
        Get
            Return Me.q06061AA8035FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8035FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8036")> _
    Public Property Q06061AA8036() As Decimal
        Get
            Return Me.q06061AA8036Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8036Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8036Specified() As Boolean
        Get
            Return Me.q06061AA8036FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8036FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8037")> _
    Public Property Q06061AA8037() As Decimal
        Get
            Return Me.q06061AA8037Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8037Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8037Specified() As Boolean
        Get
            Return Me.q06061AA8037FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8037FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8038")> _
    Public Property Q06061AA8038() As Decimal
        Get
            Return Me.q06061AA8038Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8038Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8038Specified() As Boolean
        Get
            Return Me.q06061AA8038FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8038FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A8039-soma element is the next -soma member after A8038. It is mapped and stored
    ''' independently of every other member, like the earlier -soma members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8039-soma")> _
    Public Property Q06061AA8039soma() As Decimal
        Get
            Return Me.q06061AA8039somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8039somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Must be set to True by the caller for A8039-soma to be written. After deserialization, it is
    ''' True only if that element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8039somaSpecified() As Boolean
        Get
            Return Me.q06061AA8039somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8039somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Plain elements from A8040 to A8067 follow one another with no interleaved A816x or -soma
    ''' members. Their relative output order therefore matches their numeric order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8040")> _
    Public Property Q06061AA8040() As Decimal
        Get
            Return Me.q06061AA8040Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8040Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8040Specified() As Boolean
        Get
            Return Me.q06061AA8040FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8040FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8041")> _
    Public Property Q06061AA8041() As Decimal
        Get
            Return Me.q06061AA8041Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8041Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8041Specified() As Boolean
        Get
            Return Me.q06061AA8041FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8041FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8042")> _
    Public Property Q06061AA8042() As Decimal
        Get
            Return Me.q06061AA8042Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8042Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8042Specified() As Boolean
        Get
            Return Me.q06061AA8042FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8042FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8043")> _
    Public Property Q06061AA8043() As Decimal
        Get
            Return Me.q06061AA8043Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8043Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8043Specified() As Boolean
        Get
            Return Me.q06061AA8043FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8043FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer needs public read and write access for these members. Making a setter private
    ''' or removing it would stop the serializer from filling this value on read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8044")> _
    Public Property Q06061AA8044() As Decimal
        Get
            Return Me.q06061AA8044Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8044Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8044Specified() As Boolean
        Get
            Return Me.q06061AA8044FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8044FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8045")> _
    Public Property Q06061AA8045() As Decimal
        Get
            Return Me.q06061AA8045Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8045Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8045Specified() As Boolean
        Get
            Return Me.q06061AA8045FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8045FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8046")> _
    Public Property Q06061AA8046() As Decimal
        Get
            Return Me.q06061AA8046Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8046Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8046Specified() As Boolean
        Get
            Return Me.q06061AA8046FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8046FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8047")> _
    Public Property Q06061AA8047() As Decimal
        Get
            Return Me.q06061AA8047Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8047Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8047Specified() As Boolean
        Get
            Return Me.q06061AA8047FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8047FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8048")> _
    Public Property Q06061AA8048() As Decimal
        Get
            Return Me.q06061AA8048Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8048Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8048Specified() As Boolean
        Get
            Return Me.q06061AA8048FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8048FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Values are held as Decimal, not Double, so amounts such as 0.1 are stored exactly. Adding
    ''' 0.1D and 0.2D elsewhere gives exactly 0.3, with none of the binary rounding that Double
    ''' would introduce.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8049")> _
    Public Property Q06061AA8049() As Decimal
        Get
            Return Me.q06061AA8049Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8049Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8049Specified() As Boolean
        Get
            Return Me.q06061AA8049FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8049FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8050")> _
    Public Property Q06061AA8050() As Decimal
        Get
            Return Me.q06061AA8050Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8050Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8050Specified() As Boolean
        Get
            Return Me.q06061AA8050FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8050FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8051")> _
    Public Property Q06061AA8051() As Decimal
        Get
            Return Me.q06061AA8051Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8051Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8051Specified() As Boolean
        Get
            Return Me.q06061AA8051FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8051FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8052")> _
    Public Property Q06061AA8052() As Decimal
        Get
            Return Me.q06061AA8052Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8052Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8052Specified() As Boolean
        Get
            Return Me.q06061AA8052FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8052FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8053")> _
    Public Property Q06061AA8053() As Decimal
        Get
            Return Me.q06061AA8053Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8053Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8053Specified() As Boolean
        Get
            Return Me.q06061AA8053FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8053FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing ties this value to any other member's value. Any consistency between members is up
    ''' to the code that assigns them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8054")> _
    Public Property Q06061AA8054() As Decimal
        Get
            Return Me.q06061AA8054Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8054Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8054Specified() As Boolean
        Get
            Return Me.q06061AA8054FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8054FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8055")> _
    Public Property Q06061AA8055() As Decimal
        Get
            Return Me.q06061AA8055Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8055Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8055Specified() As Boolean
        Get
            Return Me.q06061AA8055FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8055FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8056")> _
    Public Property Q06061AA8056() As Decimal
        Get
            Return Me.q06061AA8056Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8056Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8056Specified() As Boolean
        Get
            Return Me.q06061AA8056FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8056FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8057")> _
    Public Property Q06061AA8057() As Decimal
        Get
            Return Me.q06061AA8057Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8057Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8057Specified() As Boolean
        Get
            Return Me.q06061AA8057FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8057FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8058")> _
    Public Property Q06061AA8058() As Decimal
        Get
            Return Me.q06061AA8058Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8058Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8058Specified() As Boolean
        Get
            Return Me.q06061AA8058FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8058FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Deserializing into an existing instance only changes members whose elements are present.
    ''' Members absent from the input keep whatever the constructor or earlier code left in them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8059")> _
    Public Property Q06061AA8059() As Decimal
        Get
            Return Me.q06061AA8059Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8059Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8059Specified() As Boolean
        Get
            Return Me.q06061AA8059FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8059FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8060")> _
    Public Property Q06061AA8060() As Decimal
        Get
            Return Me.q06061AA8060Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8060Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8060Specified() As Boolean
        Get
            Return Me.q06061AA8060FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8060FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8061")> _
    Public Property Q06061AA8061() As Decimal
        Get
            Return Me.q06061AA8061Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8061Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8061Specified() As Boolean
        Get
            Return Me.q06061AA8061FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8061FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8062")> _
    Public Property Q06061AA8062() As Decimal
        Get
            Return Me.q06061AA8062Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8062Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8062Specified() As Boolean
        Get
            Return Me.q06061AA8062FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8062FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8063")> _
    Public Property Q06061AA8063() As Decimal
        Get
            Return Me.q06061AA8063Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8063Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8063Specified() As Boolean
        Get
            Return Me.q06061AA8063FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8063FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same pair shape as all others. After a read, check Q06061AA8064Specified before treating
    ''' Q06061AA8064 as a real figure, because an absent element leaves it at the constructed value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8064")> _
    Public Property Q06061AA8064() As Decimal
        Get
            Return Me.q06061AA8064Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8064Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8064Specified() As Boolean
        Get
            Return Me.q06061AA8064FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8064FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8065")> _
    Public Property Q06061AA8065() As Decimal
        Get
            Return Me.q06061AA8065Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8065Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8065Specified() As Boolean
        Get
            Return Me.q06061AA8065FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8065FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8066")> _
    Public Property Q06061AA8066() As Decimal
        Get
            Return Me.q06061AA8066Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8066Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8066Specified() As Boolean
        Get
            Return Me.q06061AA8066FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8066FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8067")> _
    Public Property Q06061AA8067() As Decimal
        Get
            Return Me.q06061AA8067Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8067Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8067Specified() As Boolean
        Get
            Return Me.q06061AA8067FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8067FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A8068-soma element sits between A8067 and A8169. Like every -soma member, its value is
    ''' whatever was assigned or read, with no computation here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8068-soma")> _
    Public Property Q06061AA8068soma() As Decimal
        Get
            Return Me.q06061AA8068somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8068somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Clearing this flag suppresses only the A8068-soma element. The plain elements declared
    ''' before it are governed by their own flags.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8068somaSpecified() As Boolean
        Get
            Return Me.q06061AA8068somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8068somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A8169 and A8170 come right after A8068-soma and before A8069. That is the same placement
    ''' after a -soma element that A8160/A8161 and A8164/A8165 have.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8169")> _
    Public Property Q06061AA8169() As Decimal
        Get
            Return Me.q06061AA8169Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8169Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8169Specified() As Boolean
        Get
            Return Me.q06061AA8169FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8169FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The setter takes the value unchanged. A value of 0D is written as 0 when the flag is True
    ''' and left out when it is False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8170")> _
    Public Property Q06061AA8170() As Decimal
        Get
            Return Me.q06061AA8170Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8170Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8170Specified() As Boolean
        Get
            Return Me.q06061AA8170FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8170FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Plain elements A8069 to A8075 are consecutive in declaration, and with them in output order,
    ''' up to the next -soma member.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8069")> _
    Public Property Q06061AA8069() As Decimal
        Get
            Return Me.q06061AA8069Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8069Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8069Specified() As Boolean
        Get
            Return Me.q06061AA8069FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8069FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8070")> _
    Public Property Q06061AA8070() As Decimal
        Get
            Return Me.q06061AA8070Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8070Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8070Specified() As Boolean
        Get
            Return Me.q06061AA8070FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8070FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8071")> _
    Public Property Q06061AA8071() As Decimal
        Get
            Return Me.q06061AA8071Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8071Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8071Specified() As Boolean
        Get
            Return Me.q06061AA8071FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8071FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' With the flag True, a value of -0.00D is written with its sign and scale as Decimal formats
    ''' it. Code that compares output text should compare parsed Decimals instead.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8072")> _
    Public Property Q06061AA8072() As Decimal
        Get
            Return Me.q06061AA8072Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8072Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8072Specified() As Boolean
        Get
            Return Me.q06061AA8072FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8072FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8073")> _
    Public Property Q06061AA8073() As Decimal
        Get
            Return Me.q06061AA8073Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8073Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8073Specified() As Boolean
        Get
            Return Me.q06061AA8073FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8073FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8074")> _
    Public Property Q06061AA8074() As Decimal
        Get
            Return Me.q06061AA8074Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8074Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8074Specified() As Boolean
        Get
            Return Me.q06061AA8074FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8074FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8075")> _
    Public Property Q06061AA8075() As Decimal
        Get
            Return Me.q06061AA8075Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8075Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8075Specified() As Boolean
        Get
            Return Me.q06061AA8075FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8075FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A8076-soma is the last -soma member in this run. It is stored and written exactly as
    ''' assigned, with no link to A8069 through A8075.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8076-soma")> _
    Public Property Q06061AA8076soma() As Decimal
        Get
            Return Me.q06061AA8076somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8076somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Controls only whether A8076-soma is emitted. On read it becomes True only when that element
    ''' appears in the input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8076somaSpecified() As Boolean
        Get
            Return Me.q06061AA8076somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8076somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8077")> _
    Public Property Q06061AA8077() As Decimal
        Get
            Return Me.q06061AA8077Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8077Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8077Specified() As Boolean
        Get
            Return Me.q06061AA8077FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8077FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A8078 is the final value member declared in this class block. Its element follows A8077 in
    ''' output order among these members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8078")> _
    Public Property Q06061AA8078() As Decimal
        Get
            ' Returns the stored Decimal. If the flag is False, the value is not in the output,
            ' even though it can still be read here.
            Return Me.q06061AA8078Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8078Field = value
        End Set
    End Property

    ''' <summary>
    ''' The last Specified flag. Like every other flag here, it is excluded from the XML by
    ''' XmlIgnoreAttribute and only gates whether Q06-061A-A8078 is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06061AA8078Specified() As Boolean
        Get
            Return Me.q06061AA8078FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Stores the flag as given. Setting it True without assigning Q06061AA8078 writes the
            ' value currently stored, which is 0D if nothing else has set it.
            Me.q06061AA8078FieldSpecified = value
        End Set
    End Property
End Class
