' Maps a long run of optional decimal XML elements onto AnexoCType for XmlSerializer, with one
' value property and one companion Boolean per element. Each value property stores and returns a
' Decimal backing field with no checks. Its XmlElement attribute gives the hyphenated element name
' the XML actually uses. Each companion ...Specified property is hidden from the XML by XmlIgnore,
' but XmlSerializer finds it through its naming convention. The serializer reads it to decide
' whether the matching element is written, and sets it to True when that element is read. Callers
' building an instance must set both the value and its flag, and readers should test the flag
' first, because an absent element and an explicit zero both leave the value at 0.
Partial Public Class AnexoCType

    ''' <summary>
    ''' The attribute string, not the property name, is the element name in the XML. Renaming this
    ''' property leaves the XML unchanged, while editing the string breaks the reading of existing
    ''' documents. Hyphens cannot appear in a VB identifier, so the property name drops them, and
    ''' the name alone cannot be used to rebuild the element name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1659-10")> _
    Public Property Q070723Nota23C165910() As Decimal
        Get
            ' Returns the stored value as a copy, since Decimal is a value type. It is 0 on a
            ' fresh instance and stays 0 after reading a document that lacks this element, so only
            ' Q070723Nota23C165910Specified tells those two cases apart.
            Return Me.q070723Nota23C165910Field
        End Get
        Set
            ' Stores any Decimal as given, with no range check, rounding or sign rule, and without
            ' touching Q070723Nota23C165910Specified. A value set here is not written to XML until
            ' that flag is also True. The scale is kept, so 1.50D is later written as 1.50 rather
            ' than 1.5.
            Me.q070723Nota23C165910Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps this flag from becoming an element of its own. XmlSerializer still finds it
    ''' because its name is the value property's name plus Specified, and that link decides whether
    ''' Q07-0723-Nota23-C1659-10 is emitted. Renaming either member of the pair without the other
    ''' silently breaks the link, and the element would then be written every time.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C165910Specified() As Boolean
        Get
            ' Read by the serializer before writing the element. With the value 250 and this flag
            ' False, nothing is written for Q07-0723-Nota23-C1659-10; with the value 0 and this
            ' flag True, the element is written with the text 0.
            Return Me.q070723Nota23C165910FieldSpecified
        End Get
        Set
            ' Set to True by XmlSerializer when the element appears in the input, and left False
            ' when it is absent. After reading, False therefore means the element was missing, not
            ' that its value was zero. Callers may set this flag before or after the value.
            Me.q070723Nota23C165910FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same mapping as the -10 element above, for the -11 index. The text is parsed with
    ''' invariant-culture decimal rules when read, so 1234.5 is accepted. Text such as 1.2E3 is
    ''' rejected, and the serializer then raises an InvalidOperationException for the whole
    ''' document.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1659-11")> _
    Public Property Q070723Nota23C165911() As Decimal
        Get
            Return Me.q070723Nota23C165911Field
        End Get
        Set
            Me.q070723Nota23C165911Field = value
        End Set
    End Property

    ''' <summary>
    ''' Companion for the -11 element. While it is False, serializing the instance writes nothing
    ''' for Q07-0723-Nota23-C1659-11, whatever number the value property holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C165911Specified() As Boolean
        Get
            Return Me.q070723Nota23C165911FieldSpecified
        End Get
        Set
            Me.q070723Nota23C165911FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First index of the C1660 group, whose attribute strings run from -1 to -11. The property
    ''' name joins the group and index, so Q070723Nota23C16601 is index 1 while Q070723Nota23C166011
    ''' further down is index 11. Check the attribute string, not the digit count, when locating a
    ''' member.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1660-1")> _
    Public Property Q070723Nota23C16601() As Decimal
        Get
            Return Me.q070723Nota23C16601Field
        End Get
        Set
            Me.q070723Nota23C16601Field = value
        End Set
    End Property

    ''' <summary>
    ''' Controls output of Q07-0723-Nota23-C1660-1. A caller that copies a value in from other data
    ''' must set this flag True at the same place. Otherwise the copied value is dropped from the
    ''' output without any error.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16601Specified() As Boolean
        Get
            Return Me.q070723Nota23C16601FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16601FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Writing uses the invariant culture, so 1234.5 is emitted as 1234.5 even where the thread
    ''' culture uses a comma as the decimal separator. The output therefore does not depend on the
    ''' machine that produces it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1660-2")> _
    Public Property Q070723Nota23C16602() As Decimal
        Get
            Return Me.q070723Nota23C16602Field
        End Get
        Set
            Me.q070723Nota23C16602Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16602Specified() As Boolean
        Get
            Return Me.q070723Nota23C16602FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16602FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1660-3")> _
    Public Property Q070723Nota23C16603() As Decimal
        Get
            Return Me.q070723Nota23C16603Field
        End Get
        Set
            Me.q070723Nota23C16603Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16603Specified() As Boolean
        Get
            Return Me.q070723Nota23C16603FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16603FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No Namespace, Order or DataType is set on the attribute. The element therefore takes the
    ''' serializer's default decimal mapping and the namespace of the enclosing type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1660-4")> _
    Public Property Q070723Nota23C16604() As Decimal
        Get
            Return Me.q070723Nota23C16604Field
        End Get
        Set
            Me.q070723Nota23C16604Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16604Specified() As Boolean
        Get
            Return Me.q070723Nota23C16604FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16604FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1660-5")> _
    Public Property Q070723Nota23C16605() As Decimal
        Get
            Return Me.q070723Nota23C16605Field
        End Get
        Set
            Me.q070723Nota23C16605Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16605Specified() As Boolean
        Get
            Return Me.q070723Nota23C16605FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16605FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1660-6")> _
    Public Property Q070723Nota23C16606() As Decimal
        Get
            Return Me.q070723Nota23C16606Field
        End Get
        Set
            Me.q070723Nota23C16606Field = value
        End Set
    End Property

    ''' <summary>
    ''' Companion for -6. The flag and the value are separate fields, so clearing only this flag
    ''' drops the element from output while keeping the number in memory. A caller can thus suppress
    ''' an item without losing it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16606Specified() As Boolean
        Get
            Return Me.q070723Nota23C16606FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16606FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1660-7")> _
    Public Property Q070723Nota23C16607() As Decimal
        Get
            Return Me.q070723Nota23C16607Field
        End Get
        Set
            Me.q070723Nota23C16607Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16607Specified() As Boolean
        Get
            Return Me.q070723Nota23C16607FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16607FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1660-8")> _
    Public Property Q070723Nota23C16608() As Decimal
        Get
            Return Me.q070723Nota23C16608Field
        End Get
        Set
            Me.q070723Nota23C16608Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16608Specified() As Boolean
        Get
            Return Me.q070723Nota23C16608FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16608FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1660-9")> _
    Public Property Q070723Nota23C16609() As Decimal
        Get
            Return Me.q070723Nota23C16609Field
        End Get
        Set
            Me.q070723Nota23C16609Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16609Specified() As Boolean
        Get
            Return Me.q070723Nota23C16609FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16609FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Index -10 of C1660, spelled C166010 in the property name. Values outside the Decimal range,
    ''' such as text with more than 29 integer digits, cannot be stored. Reading such text fails the
    ''' whole deserialization rather than clamping to the largest value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1660-10")> _
    Public Property Q070723Nota23C166010() As Decimal
        Get
            Return Me.q070723Nota23C166010Field
        End Get
        Set
            Me.q070723Nota23C166010Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C166010Specified() As Boolean
        Get
            Return Me.q070723Nota23C166010FieldSpecified
        End Get
        Set
            Me.q070723Nota23C166010FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last index of the C1660 group; the next property starts C1661 with the same layout. Adding
    ''' an index means writing a new value property with its attribute string, plus a matching
    ''' property whose name is exactly the value name followed by Specified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1660-11")> _
    Public Property Q070723Nota23C166011() As Decimal
        Get
            Return Me.q070723Nota23C166011Field
        End Get
        Set
            Me.q070723Nota23C166011Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C166011Specified() As Boolean
        Get
            Return Me.q070723Nota23C166011FieldSpecified
        End Get
        Set
            Me.q070723Nota23C166011FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First index of C1661. The name Q070723Nota23C16611 would look the same for an element
    ''' spelled C16611 with no hyphen. Only the attribute string C1661-1 fixes which element this
    ''' property holds.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1661-1")> _
    Public Property Q070723Nota23C16611() As Decimal
        Get
            Return Me.q070723Nota23C16611Field
        End Get
        Set
            Me.q070723Nota23C16611Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for C1661-1. An element that is present but has empty text does not leave this flag
    ''' False with a 0 value. The empty text fails decimal parsing, and the read throws.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16611Specified() As Boolean
        Get
            Return Me.q070723Nota23C16611FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16611FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1661-2")> _
    Public Property Q070723Nota23C16612() As Decimal
        Get
            Return Me.q070723Nota23C16612Field
        End Get
        Set
            Me.q070723Nota23C16612Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16612Specified() As Boolean
        Get
            Return Me.q070723Nota23C16612FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16612FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1661-3")> _
    Public Property Q070723Nota23C16613() As Decimal
        Get
            Return Me.q070723Nota23C16613Field
        End Get
        Set
            Me.q070723Nota23C16613Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16613Specified() As Boolean
        Get
            Return Me.q070723Nota23C16613FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16613FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1661-4")> _
    Public Property Q070723Nota23C16614() As Decimal
        Get
            Return Me.q070723Nota23C16614Field
        End Get
        Set
            Me.q070723Nota23C16614Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for C1661-4. After a round trip through XmlSerializer, the value comes back as written
    ''' only when this flag was True. A False flag comes back False with the value at 0, whatever
    ''' number was held before.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16614Specified() As Boolean
        Get
            Return Me.q070723Nota23C16614FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16614FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1661-5")> _
    Public Property Q070723Nota23C16615() As Decimal
        Get
            Return Me.q070723Nota23C16615Field
        End Get
        Set
            Me.q070723Nota23C16615Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16615Specified() As Boolean
        Get
            Return Me.q070723Nota23C16615FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16615FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1661-6")> _
    Public Property Q070723Nota23C16616() As Decimal
        Get
            Return Me.q070723Nota23C16616Field
        End Get
        Set
            Me.q070723Nota23C16616Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16616Specified() As Boolean
        Get
            Return Me.q070723Nota23C16616FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16616FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1661-7")> _
    Public Property Q070723Nota23C16617() As Decimal
        Get
            Return Me.q070723Nota23C16617Field
        End Get
        Set
            Me.q070723Nota23C16617Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16617Specified() As Boolean
        Get
            Return Me.q070723Nota23C16617FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16617FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1661-8")> _
    Public Property Q070723Nota23C16618() As Decimal
        Get
            Return Me.q070723Nota23C16618Field
        End Get
        Set
            Me.q070723Nota23C16618Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16618Specified() As Boolean
        Get
            Return Me.q070723Nota23C16618FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16618FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1661-9")> _
    Public Property Q070723Nota23C16619() As Decimal
        Get
            Return Me.q070723Nota23C16619Field
        End Get
        Set
            Me.q070723Nota23C16619Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16619Specified() As Boolean
        Get
            Return Me.q070723Nota23C16619FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16619FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Index -10 of C1661. The getter and setter do no conversion, so any arithmetic on these
    ''' amounts happens in callers. Callers that need the distinction must treat a member whose flag
    ''' is False as absent, not as a real zero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1661-10")> _
    Public Property Q070723Nota23C166110() As Decimal
        Get
            Return Me.q070723Nota23C166110Field
        End Get
        Set
            Me.q070723Nota23C166110Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C166110Specified() As Boolean
        Get
            Return Me.q070723Nota23C166110FieldSpecified
        End Get
        Set
            Me.q070723Nota23C166110FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last of C1661. Whitespace around the number is tolerated on read, so an element whose text
    ''' is " 42 " yields 42 and sets the matching flag True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1661-11")> _
    Public Property Q070723Nota23C166111() As Decimal
        Get
            Return Me.q070723Nota23C166111Field
        End Get
        Set
            Me.q070723Nota23C166111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C166111Specified() As Boolean
        Get
            Return Me.q070723Nota23C166111FieldSpecified
        End Get
        Set
            Me.q070723Nota23C166111FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First index of the C1662 group, laid out like C1660 and C1661 with indexes -1 through -11. A
    ''' leading minus sign is accepted when reading, so -17.25 is stored as a negative number.
    ''' Nothing in these properties rejects negative amounts.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1662-1")> _
    Public Property Q070723Nota23C16621() As Decimal
        Get
            Return Me.q070723Nota23C16621Field
        End Get
        Set
            Me.q070723Nota23C16621Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16621Specified() As Boolean
        Get
            Return Me.q070723Nota23C16621FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16621FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1662-2")> _
    Public Property Q070723Nota23C16622() As Decimal
        Get
            Return Me.q070723Nota23C16622Field
        End Get
        Set
            Me.q070723Nota23C16622Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16622Specified() As Boolean
        Get
            Return Me.q070723Nota23C16622FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16622FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1662-3")> _
    Public Property Q070723Nota23C16623() As Decimal
        Get
            Return Me.q070723Nota23C16623Field
        End Get
        Set
            Me.q070723Nota23C16623Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16623Specified() As Boolean
        Get
            Return Me.q070723Nota23C16623FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16623FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1662-4")> _
    Public Property Q070723Nota23C16624() As Decimal
        Get
            Return Me.q070723Nota23C16624Field
        End Get
        Set
            Me.q070723Nota23C16624Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for C1662-4. Any caller can set it True without assigning a value, and the element is
    ''' then emitted with the text 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16624Specified() As Boolean
        Get
            Return Me.q070723Nota23C16624FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16624FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1662-5")> _
    Public Property Q070723Nota23C16625() As Decimal
        Get
            Return Me.q070723Nota23C16625Field
        End Get
        Set
            Me.q070723Nota23C16625Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16625Specified() As Boolean
        Get
            Return Me.q070723Nota23C16625FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16625FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1662-6")> _
    Public Property Q070723Nota23C16626() As Decimal
        Get
            Return Me.q070723Nota23C16626Field
        End Get
        Set
            Me.q070723Nota23C16626Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16626Specified() As Boolean
        Get
            Return Me.q070723Nota23C16626FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16626FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1662-7")> _
    Public Property Q070723Nota23C16627() As Decimal
        Get
            Return Me.q070723Nota23C16627Field
        End Get
        Set
            Me.q070723Nota23C16627Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16627Specified() As Boolean
        Get
            Return Me.q070723Nota23C16627FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16627FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1662-8")> _
    Public Property Q070723Nota23C16628() As Decimal
        Get
            Return Me.q070723Nota23C16628Field
        End Get
        Set
            Me.q070723Nota23C16628Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16628Specified() As Boolean
        Get
            Return Me.q070723Nota23C16628FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16628FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1662-9")> _
    Public Property Q070723Nota23C16629() As Decimal
        Get
            Return Me.q070723Nota23C16629Field
        End Get
        Set
            Me.q070723Nota23C16629Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16629Specified() As Boolean
        Get
            Return Me.q070723Nota23C16629FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16629FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Index -10 of C1662, named C166210. Decimal holds base-ten fractions exactly, so 0.1 is
    ''' stored and written back as 0.1 with no binary rounding, unlike a Double.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1662-10")> _
    Public Property Q070723Nota23C166210() As Decimal
        Get
            Return Me.q070723Nota23C166210Field
        End Get
        Set
            Me.q070723Nota23C166210Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C166210Specified() As Boolean
        Get
            Return Me.q070723Nota23C166210FieldSpecified
        End Get
        Set
            Me.q070723Nota23C166210FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1662-11")> _
    Public Property Q070723Nota23C166211() As Decimal
        Get
            Return Me.q070723Nota23C166211Field
        End Get
        Set
            Me.q070723Nota23C166211Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C166211Specified() As Boolean
        Get
            Return Me.q070723Nota23C166211FieldSpecified
        End Get
        Set
            Me.q070723Nota23C166211FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First index of C1663, with indexes -1 to -11. XML element matching is exact in case and
    ''' characters. A document spelling the name c1663-1 or C1663_1 leaves this property at 0 with
    ''' its flag False, because the serializer skips elements it does not recognise.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1663-1")> _
    Public Property Q070723Nota23C16631() As Decimal
        Get
            Return Me.q070723Nota23C16631Field
        End Get
        Set
            Me.q070723Nota23C16631Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16631Specified() As Boolean
        Get
            Return Me.q070723Nota23C16631FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16631FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1663-2")> _
    Public Property Q070723Nota23C16632() As Decimal
        Get
            Return Me.q070723Nota23C16632Field
        End Get
        Set
            Me.q070723Nota23C16632Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16632Specified() As Boolean
        Get
            Return Me.q070723Nota23C16632FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16632FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1663-3")> _
    Public Property Q070723Nota23C16633() As Decimal
        Get
            Return Me.q070723Nota23C16633Field
        End Get
        Set
            Me.q070723Nota23C16633Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16633Specified() As Boolean
        Get
            Return Me.q070723Nota23C16633FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16633FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1663-4")> _
    Public Property Q070723Nota23C16634() As Decimal
        Get
            Return Me.q070723Nota23C16634Field
        End Get
        Set
            Me.q070723Nota23C16634Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for C1663-4. Nothing links it to the value automatically. Code that sets
    ''' Q070723Nota23C16634 from optional input should set this flag from the same condition, for
    ''' instance True only when the source supplied a number.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16634Specified() As Boolean
        Get
            Return Me.q070723Nota23C16634FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16634FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1663-5")> _
    Public Property Q070723Nota23C16635() As Decimal
        Get
            Return Me.q070723Nota23C16635Field
        End Get
        Set
            Me.q070723Nota23C16635Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16635Specified() As Boolean
        Get
            Return Me.q070723Nota23C16635FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16635FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1663-6")> _
    Public Property Q070723Nota23C16636() As Decimal
        Get
            Return Me.q070723Nota23C16636Field
        End Get
        Set
            Me.q070723Nota23C16636Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16636Specified() As Boolean
        Get
            Return Me.q070723Nota23C16636FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16636FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1663-7")> _
    Public Property Q070723Nota23C16637() As Decimal
        Get
            Return Me.q070723Nota23C16637Field
        End Get
        Set
            Me.q070723Nota23C16637Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16637Specified() As Boolean
        Get
            Return Me.q070723Nota23C16637FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16637FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1663-8")> _
    Public Property Q070723Nota23C16638() As Decimal
        Get
            Return Me.q070723Nota23C16638Field
        End Get
        Set
            Me.q070723Nota23C16638Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16638Specified() As Boolean
        Get
            Return Me.q070723Nota23C16638FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16638FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1663-9")> _
    Public Property Q070723Nota23C16639() As Decimal
        Get
            Return Me.q070723Nota23C16639Field
        End Get
        Set
            Me.q070723Nota23C16639Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16639Specified() As Boolean
        Get
            Return Me.q070723Nota23C16639FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16639FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Index -10 of C1663. Decimal equality ignores scale, so 5.0 and 5.00 compare equal in code
    ''' even though they are written to XML differently. This matters when comparing a document
    ''' before and after an edit.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1663-10")> _
    Public Property Q070723Nota23C166310() As Decimal
        Get
            Return Me.q070723Nota23C166310Field
        End Get
        Set
            Me.q070723Nota23C166310Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C166310Specified() As Boolean
        Get
            Return Me.q070723Nota23C166310FieldSpecified
        End Get
        Set
            Me.q070723Nota23C166310FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1663-11")> _
    Public Property Q070723Nota23C166311() As Decimal
        Get
            Return Me.q070723Nota23C166311Field
        End Get
        Set
            Me.q070723Nota23C166311Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C166311Specified() As Boolean
        Get
            Return Me.q070723Nota23C166311FieldSpecified
        End Get
        Set
            Me.q070723Nota23C166311FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First index of C1664, another group of eleven indexes. Each property here is a plain read or
    ''' write of a field with no events or validation. Assignments made by the deserializer and by
    ''' callers therefore behave the same.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1664-1")> _
    Public Property Q070723Nota23C16641() As Decimal
        Get
            Return Me.q070723Nota23C16641Field
        End Get
        Set
            Me.q070723Nota23C16641Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16641Specified() As Boolean
        Get
            Return Me.q070723Nota23C16641FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16641FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1664-2")> _
    Public Property Q070723Nota23C16642() As Decimal
        Get
            Return Me.q070723Nota23C16642Field
        End Get
        Set
            Me.q070723Nota23C16642Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16642Specified() As Boolean
        Get
            Return Me.q070723Nota23C16642FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16642FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1664-3")> _
    Public Property Q070723Nota23C16643() As Decimal
        Get
            Return Me.q070723Nota23C16643Field
        End Get
        Set
            Me.q070723Nota23C16643Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16643Specified() As Boolean
        Get
            Return Me.q070723Nota23C16643FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16643FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1664-4")> _
    Public Property Q070723Nota23C16644() As Decimal
        Get
            Return Me.q070723Nota23C16644Field
        End Get
        Set
            Me.q070723Nota23C16644Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for C1664-4. Clearing it does not reset the value, so setting it True later brings back
    ''' the last number stored. A caller that wants a fresh start sets the value to 0 as well as the
    ''' flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16644Specified() As Boolean
        Get
            Return Me.q070723Nota23C16644FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16644FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1664-5")> _
    Public Property Q070723Nota23C16645() As Decimal
        Get
            Return Me.q070723Nota23C16645Field
        End Get
        Set
            Me.q070723Nota23C16645Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16645Specified() As Boolean
        Get
            Return Me.q070723Nota23C16645FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16645FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1664-6")> _
    Public Property Q070723Nota23C16646() As Decimal
        Get
            Return Me.q070723Nota23C16646Field
        End Get
        Set
            Me.q070723Nota23C16646Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16646Specified() As Boolean
        Get
            Return Me.q070723Nota23C16646FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16646FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1664-7")> _
    Public Property Q070723Nota23C16647() As Decimal
        Get
            Return Me.q070723Nota23C16647Field
        End Get
        Set
            Me.q070723Nota23C16647Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16647Specified() As Boolean
        Get
            Return Me.q070723Nota23C16647FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16647FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1664-8")> _
    Public Property Q070723Nota23C16648() As Decimal
        Get
            Return Me.q070723Nota23C16648Field
        End Get
        Set
            Me.q070723Nota23C16648Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16648Specified() As Boolean
        Get
            Return Me.q070723Nota23C16648FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16648FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1664-9")> _
    Public Property Q070723Nota23C16649() As Decimal
        Get
            Return Me.q070723Nota23C16649Field
        End Get
        Set
            Me.q070723Nota23C16649Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16649Specified() As Boolean
        Get
            Return Me.q070723Nota23C16649FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16649FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Index -10 of C1664, named C166410. Thousands separators are not accepted on read, so 1,234.5
    ''' in the input fails while 1234.5 succeeds. Whatever produces the XML must write plain digits
    ''' with a dot as the decimal point.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1664-10")> _
    Public Property Q070723Nota23C166410() As Decimal
        Get
            Return Me.q070723Nota23C166410Field
        End Get
        Set
            Me.q070723Nota23C166410Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C166410Specified() As Boolean
        Get
            Return Me.q070723Nota23C166410FieldSpecified
        End Get
        Set
            Me.q070723Nota23C166410FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last index of C1664. The pair of properties gives a caller three states to observe: absent,
    ''' present as zero, and present with another number. Only the Specified flag separates the
    ''' first two.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1664-11")> _
    Public Property Q070723Nota23C166411() As Decimal
        Get
            Return Me.q070723Nota23C166411Field
        End Get
        Set
            Me.q070723Nota23C166411Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C166411Specified() As Boolean
        Get
            Return Me.q070723Nota23C166411FieldSpecified
        End Get
        Set
            Me.q070723Nota23C166411FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First index of C1665, which here runs only from -1 to -5, not the eleven indexes of C1660
    ''' through C1664. A loop or mapping table over these members must not assume eleven per group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1665-1")> _
    Public Property Q070723Nota23C16651() As Decimal
        Get
            Return Me.q070723Nota23C16651Field
        End Get
        Set
            Me.q070723Nota23C16651Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16651Specified() As Boolean
        Get
            Return Me.q070723Nota23C16651FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16651FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Index -2 of C1665. Assignment in an object initializer works like any other assignment. A
    ''' new instance built With { .Q070723Nota23C16652 = 3D, .Q070723Nota23C16652Specified = True }
    ''' writes this element with the text 3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1665-2")> _
    Public Property Q070723Nota23C16652() As Decimal
        Get
            Return Me.q070723Nota23C16652Field
        End Get
        Set
            Me.q070723Nota23C16652Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16652Specified() As Boolean
        Get
            Return Me.q070723Nota23C16652FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16652FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1665-3")> _
    Public Property Q070723Nota23C16653() As Decimal
        Get
            Return Me.q070723Nota23C16653Field
        End Get
        Set
            Me.q070723Nota23C16653Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16653Specified() As Boolean
        Get
            Return Me.q070723Nota23C16653FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16653FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1665-4")> _
    Public Property Q070723Nota23C16654() As Decimal
        Get
            Return Me.q070723Nota23C16654Field
        End Get
        Set
            Me.q070723Nota23C16654Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for C1665-4. Reading a document where this element carries extra attributes still sets
    ''' the flag True, because XmlSerializer skips unknown attributes instead of failing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16654Specified() As Boolean
        Get
            Return Me.q070723Nota23C16654FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16654FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last value in this run, C1665-5. Its name and flag follow the same pairing rule as every
    ''' pair above. New C1665 indexes would continue from here, each with its own hyphenated
    ''' attribute string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1665-5")> _
    Public Property Q070723Nota23C16655() As Decimal
        Get
            Return Me.q070723Nota23C16655Field
        End Get
        Set
            Me.q070723Nota23C16655Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for C1665-5. Like its siblings it is public and independent of its value. Whether the
    ''' element is written depends only on what callers, or an earlier deserialization, left in this
    ''' flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16655Specified() As Boolean
        Get
            Return Me.q070723Nota23C16655FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16655FieldSpecified = value
        End Set
    End Property

End Class
