' Maps one XML element type's numbered decimal entries, plus one Boolean and two string entries,
' to properties that System.Xml.Serialization.XmlSerializer reads and writes. Each
' XmlElementAttribute gives the exact element name, which holds hyphens a VB identifier cannot,
' and each property name is that element name with the hyphens dropped. Most value properties have
' a Boolean partner whose name adds Specified and which is marked XmlIgnore: the serializer writes
' the element only while that flag is True, and sets it to True when it reads the element. Every
' accessor here only stores or returns its field, so a caller must set a value and its flag
' together.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType

    ''' <summary>
    ''' Control flag, not an element: XmlIgnore keeps it out of the XML, while the Specified suffix
    ''' makes XmlSerializer check it before writing the member Q05A0531AA60894soma, and set it when
    ''' that element is read.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60894somaSpecified() As Boolean
        Get
            ' A new instance returns False here, since Boolean fields start at False, so the
            ' paired element is left out until something sets this flag.
            Return Me.q05A0531AA60894somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting False drops the element on the next write even when its stored value is
            ' nonzero; the value itself is kept and comes back if the flag is set True again.
            Me.q05A0531AA60894somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q05A-0531A-A6090-1 maps to this property by dropping the hyphens. A Decimal is never
    ''' Nothing, so only the Specified flag below decides output: with 1234.5 and the flag True the
    ''' XML holds &lt;Q05A-0531A-A6090-1&gt;1234.5&lt;/Q05A-0531A-A6090-1&gt;, and with the flag
    ''' False nothing is written.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6090-1")> _
    Public Property Q05A0531AA60901() As Decimal
        Get
            ' Before any assignment or read this returns 0D, the Decimal default, so 0 by itself
            ' cannot tell an absent element from an explicit zero.
            Return Me.q05A0531AA60901Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter leaves Q05A0531AA60901Specified alone; assigning 100 without also setting
            ' that flag to True keeps the element out of the written XML.
            Me.q05A0531AA60901Field = value
        End Set
    End Property

    ''' <summary>
    ''' During deserialization XmlSerializer sets this to True when Q05A-0531A-A6090-1 is present.
    ''' When the element is absent, the flag stays False and the value stays 0, which is how a
    ''' caller tells a missing entry from a real zero.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60901Specified() As Boolean
        Get
            Return Me.q05A0531AA60901FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60901FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimals are written and parsed through XmlConvert with invariant formatting, so the text
    ''' always uses a period as the decimal separator whatever the machine's culture. For example,
    ''' 0.5 is written as 0.5, never 0,5.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6090-2")> _
    Public Property Q05A0531AA60902() As Decimal
        Get
            Return Me.q05A0531AA60902Field
        End Get
        Set(ByVal value As Decimal)
            ' Decimal keeps its scale, so 2.50 stored here is written back as 2.50 rather than
            ' 2.5, and a value read from XML round-trips with the same digits.
            Me.q05A0531AA60902Field = value
        End Set
    End Property

    ''' <summary>
    ''' A True flag with the value still at 0 writes an explicit
    ''' &lt;Q05A-0531A-A6090-2&gt;0&lt;/Q05A-0531A-A6090-2&gt;. Whether a zero should appear or be
    ''' left out is decided only by this flag.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60902Specified() As Boolean
        Get
            Return Me.q05A0531AA60902FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60902FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third numbered entry of the A6090 group. The fourth entry of the group is the -soma element
    ''' that follows, and it is held in the same way.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6090-3")> _
    Public Property Q05A0531AA60903() As Decimal
        Get
            Return Me.q05A0531AA60903Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60903Field = value
        End Set
    End Property

    ''' <summary>
    ''' Independent of the other flags in its group: setting A6090-1 and A6090-2 to True while this
    ''' stays False writes those two elements and skips A6090-3.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60903Specified() As Boolean
        Get
            Return Me.q05A0531AA60903FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60903FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element name ends in -soma, and the property keeps soma in its name. Nothing in this
    ''' class computes this value from Q05A0531AA60901 to Q05A0531AA60903; if those hold 1, 2 and 3
    ''' and the caller assigns 10, then 10 is what gets written.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6090-4-soma")> _
    Public Property Q05A0531AA60904soma() As Decimal
        Get
            Return Me.q05A0531AA60904somaField
        End Get
        Set(ByVal value As Decimal)
            ' Stores the given Decimal as is. A negative number or one with many fraction digits
            ' is accepted without any range or scale check here.
            Me.q05A0531AA60904somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Same role as the other Specified flags: leaving it False omits the -soma element even while
    ''' the numbered entries beside it are written.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60904somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60904somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60904somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A6091 group repeats the A6090 layout, with three numbered entries and then a -soma
    ''' entry, each with its own flag, so any element can be present or absent on its own.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6091-1")> _
    Public Property Q05A0531AA60911() As Decimal
        Get
            Return Me.q05A0531AA60911Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60911Field = value
        End Set
    End Property

    ''' <summary>
    ''' True after reading a document that contains Q05A-0531A-A6091-1, even when its text is 0. A
    ''' caller that copies values between instances must copy this flag as well, or the element
    ''' disappears from the copy's output.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60911Specified() As Boolean
        Get
            Return Me.q05A0531AA60911FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60911FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading an element whose number lies outside the Decimal range, roughly plus or minus
    ''' 7.9E28, fails with an exception during deserialization instead of storing a clipped value.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6091-2")> _
    Public Property Q05A0531AA60912() As Decimal
        Get
            Return Me.q05A0531AA60912Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60912Field = value
        End Set
    End Property

    ''' <summary>
    ''' Follows the same flag rule as its neighbours; the serializer never infers it from
    ''' Q05A0531AA60912, so a nonzero value with this flag False is silently left out.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60912Specified() As Boolean
        Get
            Return Me.q05A0531AA60912FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60912FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q05A-0531A-A6091-3 maps to property Q05A0531AA60913: the hyphens go, and the letters
    ''' and digits stay in order.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6091-3")> _
    Public Property Q05A0531AA60913() As Decimal
        Get
            Return Me.q05A0531AA60913Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60913Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60913Specified() As Boolean
        Get
            Return Me.q05A0531AA60913FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60913FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The -soma entry of the A6091 group, assigned directly like every other value here; no code
    ''' in this class keeps it in step with A6091-1 to A6091-3.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6091-4-soma")> _
    Public Property Q05A0531AA60914soma() As Decimal
        Get
            Return Me.q05A0531AA60914somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60914somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Set to True along with Q05A0531AA60914soma when that value should appear in the output; on
    ''' read it reports whether Q05A-0531A-A6091-4-soma was present.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60914somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60914somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60914somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' In the A6092 group, all four entries, numbered 1 to 4, end in -soma, unlike the A6090 and
    ''' A6091 groups, whose first three entries are plain numbered ones.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6092-1-soma")> _
    Public Property Q05A0531AA60921soma() As Decimal
        Get
            Return Me.q05A0531AA60921somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60921somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Tracks only Q05A-0531A-A6092-1-soma. The other three -soma entries of this group each have
    ''' their own flag below.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60921somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60921somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60921somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second -soma entry of A6092. It is stored and returned without change, like the plain
    ''' numbered entries.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6092-2-soma")> _
    Public Property Q05A0531AA60922soma() As Decimal
        Get
            Return Me.q05A0531AA60922somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60922somaField = value
        End Set
    End Property

    ''' <summary>
    ''' On a fresh instance this is False, so none of the A6092 elements are written until their
    ''' flags are set.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60922somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60922somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60922somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element name Q05A-0531A-A6092-3-soma becomes property Q05A0531AA60923soma, with the -soma
    ''' suffix kept as soma.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6092-3-soma")> _
    Public Property Q05A0531AA60923soma() As Decimal
        Get
            Return Me.q05A0531AA60923somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60923somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60923somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60923somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60923somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last entry of the A6092 group. Its flag follows, and without it this value never reaches the
    ''' XML.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6092-4-soma")> _
    Public Property Q05A0531AA60924soma() As Decimal
        Get
            Return Me.q05A0531AA60924somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60924somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60924somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60924somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60924somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A6093 group returns to the A6090 layout, with numbered entries 1 to 3 and then a -soma
    ''' entry.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6093-1")> _
    Public Property Q05A0531AA60931() As Decimal
        Get
            Return Me.q05A0531AA60931Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60931Field = value
        End Set
    End Property

    ''' <summary>
    ''' Reflects presence, not the value: reading
    ''' &lt;Q05A-0531A-A6093-1&gt;0&lt;/Q05A-0531A-A6093-1&gt; leaves this True and the value 0.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60931Specified() As Boolean
        Get
            Return Me.q05A0531AA60931FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60931FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second entry of the A6093 group, handled the same way as A6093-1.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6093-2")> _
    Public Property Q05A0531AA60932() As Decimal
        Get
            Return Me.q05A0531AA60932Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60932Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60932Specified() As Boolean
        Get
            Return Me.q05A0531AA60932FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60932FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third numbered entry of the A6093 group. It is kept apart from the -soma entry that comes
    ''' next.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6093-3")> _
    Public Property Q05A0531AA60933() As Decimal
        Get
            Return Me.q05A0531AA60933Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60933Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60933Specified() As Boolean
        Get
            Return Me.q05A0531AA60933FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60933FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The -soma entry of A6093. As with the earlier groups, its value comes only from an
    ''' assignment or from the XML, never from a calculation in this class.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6093-4-soma")> _
    Public Property Q05A0531AA60934soma() As Decimal
        Get
            Return Me.q05A0531AA60934somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60934somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60934somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60934somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60934somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A6094 group has the same layout: three numbered entries and then a -soma entry, each
    ''' paired with a Specified flag.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6094-1")> _
    Public Property Q05A0531AA60941() As Decimal
        Get
            Return Me.q05A0531AA60941Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60941Field = value
        End Set
    End Property

    ''' <summary>
    ''' Must be True for Q05A-0531A-A6094-1 to be written; the value's setter does not change it.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60941Specified() As Boolean
        Get
            Return Me.q05A0531AA60941FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60941FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element name Q05A-0531A-A6094-2 is fixed by this attribute, so renaming the property
    ''' does not change the XML, but editing the attribute string does.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6094-2")> _
    Public Property Q05A0531AA60942() As Decimal
        Get
            Return Me.q05A0531AA60942Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60942Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60942Specified() As Boolean
        Get
            Return Me.q05A0531AA60942FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60942FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third numbered entry of A6094. Like the others, it defaults to 0 until it is set or read.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6094-3")> _
    Public Property Q05A0531AA60943() As Decimal
        Get
            Return Me.q05A0531AA60943Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60943Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60943Specified() As Boolean
        Get
            Return Me.q05A0531AA60943FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60943FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The -soma entry of A6094. Whatever the numbered entries before it hold, it is written
    ''' exactly as assigned.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6094-4-soma")> _
    Public Property Q05A0531AA60944soma() As Decimal
        Get
            Return Me.q05A0531AA60944somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60944somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60944somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60944somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60944somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A6095 group, like A6092, uses -soma on all four entries, numbered 1 to 4.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6095-1-soma")> _
    Public Property Q05A0531AA60951soma() As Decimal
        Get
            Return Me.q05A0531AA60951somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60951somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A-0531A-A6095-1-soma. A document without that element leaves it False after
    ''' reading.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60951somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60951somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60951somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second -soma entry of A6095, stored unchanged.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6095-2-soma")> _
    Public Property Q05A0531AA60952soma() As Decimal
        Get
            Return Me.q05A0531AA60952somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60952somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60952somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60952somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60952somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third -soma entry of A6095. Its element name keeps the number before the -soma suffix.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6095-3-soma")> _
    Public Property Q05A0531AA60953soma() As Decimal
        Get
            Return Me.q05A0531AA60953somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60953somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60953somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60953somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60953somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth and last -soma entry of A6095; the plain numbered layout starts again with A6096.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6095-4-soma")> _
    Public Property Q05A0531AA60954soma() As Decimal
        Get
            Return Me.q05A0531AA60954somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60954somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60954somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60954somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60954somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A6096 group has three numbered entries and a -soma entry, with the same Specified
    ''' pairing as A6090.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6096-1")> _
    Public Property Q05A0531AA60961() As Decimal
        Get
            Return Me.q05A0531AA60961Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60961Field = value
        End Set
    End Property

    ''' <summary>
    ''' A caller building a document sets this to True only for entries it fills in, so untouched
    ''' A6096 entries are left out instead of appearing as zeros.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60961Specified() As Boolean
        Get
            Return Me.q05A0531AA60961FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60961FieldSpecified = value
        End Set
    End Property

    <XmlElementAttribute("Q05A-0531A-A6096-2")> _
    Public Property Q05A0531AA60962() As Decimal
        Get
            Return Me.q05A0531AA60962Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60962Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60962Specified() As Boolean
        Get
            Return Me.q05A0531AA60962FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60962FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third numbered entry of A6096, with the same defaults and flag rule as the rest.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6096-3")> _
    Public Property Q05A0531AA60963() As Decimal
        Get
            Return Me.q05A0531AA60963Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60963Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60963Specified() As Boolean
        Get
            Return Me.q05A0531AA60963FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60963FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The -soma entry of A6096, assigned directly and never derived from A6096-1 to A6096-3.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6096-4-soma")> _
    Public Property Q05A0531AA60964soma() As Decimal
        Get
            Return Me.q05A0531AA60964somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60964somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60964somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60964somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60964somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A6097 group repeats the layout, with numbered entries 1 to 3 and then -soma.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6097-1")> _
    Public Property Q05A0531AA60971() As Decimal
        Get
            Return Me.q05A0531AA60971Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60971Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60971Specified() As Boolean
        Get
            Return Me.q05A0531AA60971FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60971FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second entry of A6097. Its value is written only while Q05A0531AA60972Specified is True.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6097-2")> _
    Public Property Q05A0531AA60972() As Decimal
        Get
            Return Me.q05A0531AA60972Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60972Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60972Specified() As Boolean
        Get
            Return Me.q05A0531AA60972FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60972FieldSpecified = value
        End Set
    End Property

    <XmlElementAttribute("Q05A-0531A-A6097-3")> _
    Public Property Q05A0531AA60973() As Decimal
        Get
            Return Me.q05A0531AA60973Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60973Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60973Specified() As Boolean
        Get
            Return Me.q05A0531AA60973FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60973FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The -soma entry of A6097. Its flag below decides output on its own, separately from the
    ''' numbered entries.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6097-4-soma")> _
    Public Property Q05A0531AA60974soma() As Decimal
        Get
            Return Me.q05A0531AA60974somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60974somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60974somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60974somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60974somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A6098 group is the last of the Q05A-0531A-A609x groups and has the same three numbered
    ''' entries plus a -soma entry.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6098-1")> _
    Public Property Q05A0531AA60981() As Decimal
        Get
            Return Me.q05A0531AA60981Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60981Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60981Specified() As Boolean
        Get
            Return Me.q05A0531AA60981FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60981FieldSpecified = value
        End Set
    End Property

    <XmlElementAttribute("Q05A-0531A-A6098-2")> _
    Public Property Q05A0531AA60982() As Decimal
        Get
            Return Me.q05A0531AA60982Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60982Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A-0531A-A6098-2: True on read when the element is present, and False otherwise.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60982Specified() As Boolean
        Get
            Return Me.q05A0531AA60982FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60982FieldSpecified = value
        End Set
    End Property

    <XmlElementAttribute("Q05A-0531A-A6098-3")> _
    Public Property Q05A0531AA60983() As Decimal
        Get
            Return Me.q05A0531AA60983Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60983Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60983Specified() As Boolean
        Get
            Return Me.q05A0531AA60983FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60983FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The last -soma entry of the Q05A-0531A groups. It is stored exactly as the caller gives it.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-A6098-4-soma")> _
    Public Property Q05A0531AA60984soma() As Decimal
        Get
            Return Me.q05A0531AA60984somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0531AA60984somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q05A0531AA60984somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60984somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0531AA60984somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' String entry with no Specified partner: XmlSerializer leaves the element out while the value
    ''' is Nothing and writes it whenever the value is any string, so clearing it means assigning
    ''' Nothing.
    ''' </summary>
    <XmlElementAttribute("Q05A-0531A-divulgacao")> _
    Public Property Q05A0531Adivulgacao() As String
        Get
            Return Me.q05A0531AdivulgacaoField
        End Get
        Set(ByVal value As String)
            ' Stored as given, with no length or content check here.
            Me.q05A0531AdivulgacaoField = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean entry, written as true or false in the XML. Because False is also the field's
    ''' default, only Q05A0532AindicadorSpecified tells an explicit false apart from an absent
    ''' element.
    ''' </summary>
    <XmlElementAttribute("Q05A-0532A-indicador")> _
    Public Property Q05A0532Aindicador() As Boolean
        Get
            Return Me.q05A0532AindicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0532AindicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' With this flag False the indicator element is omitted whatever Q05A0532Aindicador holds.
    ''' Reading &lt;Q05A-0532A-indicador&gt;false&lt;/Q05A-0532A-indicador&gt; sets this flag to
    ''' True and the value to False.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q05A0532AindicadorSpecified() As Boolean
        Get
            Return Me.q05A0532AindicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0532AindicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Another string with no flag. Its presence in the output depends only on whether it is
    ''' Nothing.
    ''' </summary>
    <XmlElementAttribute("Q05A-0532A-divulgacao")> _
    Public Property Q05A0532Adivulgacao() As String
        Get
            Return Me.q05A0532AdivulgacaoField
        End Get
        Set(ByVal value As String)
            Me.q05A0532AdivulgacaoField = value
        End Set
    End Property

    ''' <summary>
    ''' The Q06-061A entries start here. They follow the same hyphen-dropping rule, so element
    ''' Q06-061A-A8151 becomes property Q06061AA8151, and each has the same Decimal value plus
    ''' Specified flag pairing.
    ''' </summary>
    <XmlElementAttribute("Q06-061A-A8151")> _
    Public Property Q06061AA8151() As Decimal
        Get
            Return Me.q06061AA8151Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8151Field = value
        End Set
    End Property

    ''' <summary>
    ''' Controls only Q06-061A-A8151. The Q06 entries have no shared flag, so each must be switched
    ''' on separately.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8151Specified() As Boolean
        Get
            Return Me.q06061AA8151FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8151FieldSpecified = value
        End Set
    End Property

    <XmlElementAttribute("Q06-061A-A8152")> _
    Public Property Q06061AA8152() As Decimal
        Get
            Return Me.q06061AA8152Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8152Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8152Specified() As Boolean
        Get
            Return Me.q06061AA8152FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8152FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The numbers in this series run A8151 to A8156, then A8001 to A8011-soma, then A8157 to
    ''' A8159, then A8012 onward. Moving these declarations may change the order of elements in the
    ''' written XML.
    ''' </summary>
    <XmlElementAttribute("Q06-061A-A8153")> _
    Public Property Q06061AA8153() As Decimal
        Get
            Return Me.q06061AA8153Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8153Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8153Specified() As Boolean
        Get
            Return Me.q06061AA8153FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8153FieldSpecified = value
        End Set
    End Property

    <XmlElementAttribute("Q06-061A-A8154")> _
    Public Property Q06061AA8154() As Decimal
        Get
            Return Me.q06061AA8154Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8154Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8154Specified() As Boolean
        Get
            Return Me.q06061AA8154FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8154FieldSpecified = value
        End Set
    End Property

    <XmlElementAttribute("Q06-061A-A8155")> _
    Public Property Q06061AA8155() As Decimal
        Get
            Return Me.q06061AA8155Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8155Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8155Specified() As Boolean
        Get
            Return Me.q06061AA8155FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8155FieldSpecified = value
        End Set
    End Property

    <XmlElementAttribute("Q06-061A-A8156")> _
    Public Property Q06061AA8156() As Decimal
        Get
            Return Me.q06061AA8156Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8156Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8156Specified() As Boolean
        Get
            Return Me.q06061AA8156FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8156FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First of the A8001 to A8010 run. Like A8151 to A8156, it is a plain Decimal entry.
    ''' </summary>
    <XmlElementAttribute("Q06-061A-A8001")> _
    Public Property Q06061AA8001() As Decimal
        Get
            Return Me.q06061AA8001Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8001Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8001Specified() As Boolean
        Get
            Return Me.q06061AA8001FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8001FieldSpecified = value
        End Set
    End Property

    <XmlElementAttribute("Q06-061A-A8002")> _
    Public Property Q06061AA8002() As Decimal
        Get
            Return Me.q06061AA8002Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8002Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8002Specified() As Boolean
        Get
            Return Me.q06061AA8002FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8002FieldSpecified = value
        End Set
    End Property

    <XmlElementAttribute("Q06-061A-A8003")> _
    Public Property Q06061AA8003() As Decimal
        Get
            Return Me.q06061AA8003Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8003Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-061A-A8003, True after a read when that element was present.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8003Specified() As Boolean
        Get
            Return Me.q06061AA8003FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8003FieldSpecified = value
        End Set
    End Property

    <XmlElementAttribute("Q06-061A-A8004")> _
    Public Property Q06061AA8004() As Decimal
        Get
            Return Me.q06061AA8004Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8004Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8004Specified() As Boolean
        Get
            Return Me.q06061AA8004FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8004FieldSpecified = value
        End Set
    End Property

    <XmlElementAttribute("Q06-061A-A8005")> _
    Public Property Q06061AA8005() As Decimal
        Get
            Return Me.q06061AA8005Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8005Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8005Specified() As Boolean
        Get
            Return Me.q06061AA8005FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8005FieldSpecified = value
        End Set
    End Property

    <XmlElementAttribute("Q06-061A-A8006")> _
    Public Property Q06061AA8006() As Decimal
        Get
            Return Me.q06061AA8006Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8006Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8006Specified() As Boolean
        Get
            Return Me.q06061AA8006FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8006FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A8007 in the A80xx run. It defaults to 0 and is left out of the output until its flag is
    ''' True.
    ''' </summary>
    <XmlElementAttribute("Q06-061A-A8007")> _
    Public Property Q06061AA8007() As Decimal
        Get
            Return Me.q06061AA8007Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8007Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8007Specified() As Boolean
        Get
            Return Me.q06061AA8007FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8007FieldSpecified = value
        End Set
    End Property

    <XmlElementAttribute("Q06-061A-A8008")> _
    Public Property Q06061AA8008() As Decimal
        Get
            Return Me.q06061AA8008Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8008Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8008Specified() As Boolean
        Get
            Return Me.q06061AA8008FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8008FieldSpecified = value
        End Set
    End Property

    <XmlElementAttribute("Q06-061A-A8009")> _
    Public Property Q06061AA8009() As Decimal
        Get
            Return Me.q06061AA8009Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8009Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8009Specified() As Boolean
        Get
            Return Me.q06061AA8009FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8009FieldSpecified = value
        End Set
    End Property

    <XmlElementAttribute("Q06-061A-A8010")> _
    Public Property Q06061AA8010() As Decimal
        Get
            Return Me.q06061AA8010Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8010Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8010Specified() As Boolean
        Get
            Return Me.q06061AA8010FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8010FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The only -soma entry in the Q06-061A series. Nothing here totals A8001 to A8010 into it, so
    ''' it holds only what is assigned or read.
    ''' </summary>
    <XmlElementAttribute("Q06-061A-A8011-soma")> _
    Public Property Q06061AA8011soma() As Decimal
        Get
            Return Me.q06061AA8011somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8011somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Must be set alongside Q06061AA8011soma; otherwise an assigned value is never written.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8011somaSpecified() As Boolean
        Get
            Return Me.q06061AA8011somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8011somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A8157 follows the -soma entry instead of A8156, so declaration order here does not follow
    ''' numeric order.
    ''' </summary>
    <XmlElementAttribute("Q06-061A-A8157")> _
    Public Property Q06061AA8157() As Decimal
        Get
            Return Me.q06061AA8157Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8157Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8157Specified() As Boolean
        Get
            Return Me.q06061AA8157FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8157FieldSpecified = value
        End Set
    End Property

    <XmlElementAttribute("Q06-061A-A8158")> _
    Public Property Q06061AA8158() As Decimal
        Get
            Return Me.q06061AA8158Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8158Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8158Specified() As Boolean
        Get
            Return Me.q06061AA8158FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8158FieldSpecified = value
        End Set
    End Property

    <XmlElementAttribute("Q06-061A-A8159")> _
    Public Property Q06061AA8159() As Decimal
        Get
            Return Me.q06061AA8159Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8159Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8159Specified() As Boolean
        Get
            Return Me.q06061AA8159FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8159FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A8012 to A8019 run resumes after A8159, with the same pairing of value and Specified
    ''' flag.
    ''' </summary>
    <XmlElementAttribute("Q06-061A-A8012")> _
    Public Property Q06061AA8012() As Decimal
        Get
            Return Me.q06061AA8012Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8012Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8012Specified() As Boolean
        Get
            Return Me.q06061AA8012FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8012FieldSpecified = value
        End Set
    End Property

    <XmlElementAttribute("Q06-061A-A8013")> _
    Public Property Q06061AA8013() As Decimal
        Get
            Return Me.q06061AA8013Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8013Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8013Specified() As Boolean
        Get
            Return Me.q06061AA8013FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8013FieldSpecified = value
        End Set
    End Property

    <XmlElementAttribute("Q06-061A-A8014")> _
    Public Property Q06061AA8014() As Decimal
        Get
            Return Me.q06061AA8014Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8014Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8014Specified() As Boolean
        Get
            Return Me.q06061AA8014FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8014FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A8015 entry. Reading a value outside the Decimal range makes deserialization fail, as with
    ''' the Q05A entries.
    ''' </summary>
    <XmlElementAttribute("Q06-061A-A8015")> _
    Public Property Q06061AA8015() As Decimal
        Get
            Return Me.q06061AA8015Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8015Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8015Specified() As Boolean
        Get
            Return Me.q06061AA8015FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8015FieldSpecified = value
        End Set
    End Property

    <XmlElementAttribute("Q06-061A-A8016")> _
    Public Property Q06061AA8016() As Decimal
        Get
            Return Me.q06061AA8016Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8016Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8016Specified() As Boolean
        Get
            Return Me.q06061AA8016FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8016FieldSpecified = value
        End Set
    End Property

    <XmlElementAttribute("Q06-061A-A8017")> _
    Public Property Q06061AA8017() As Decimal
        Get
            Return Me.q06061AA8017Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8017Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8017Specified() As Boolean
        Get
            Return Me.q06061AA8017FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8017FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A8018 entry, paired with the flag that follows, like the entries before it.
    ''' </summary>
    <XmlElementAttribute("Q06-061A-A8018")> _
    Public Property Q06061AA8018() As Decimal
        Get
            Return Me.q06061AA8018Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8018Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06061AA8018Specified() As Boolean
        Get
            Return Me.q06061AA8018FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8018FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-061A-A8019 maps to property Q06061AA8019. Its getter and setter only return and
    ''' store the Decimal field, so a new instance reports 0D.
    ''' </summary>
    <XmlElementAttribute("Q06-061A-A8019")> _
    Public Property Q06061AA8019() As Decimal
        Get
            Return Me.q06061AA8019Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8019Field = value
        End Set
    End Property
End Class
