' Maps a run of Decimal amounts of AnexoBType to XML elements for
' System.Xml.Serialization.XmlSerializer. Each amount property is bound to the element named in
' its XmlElement attribute, and that name is the property name with hyphens added, as Q063AB38077
' maps to Q063A-B3807-7. Each amount is paired with a Boolean Specified property. The serializer
' reads the flag before writing the element, and sets it to True when it reads that element from
' the input, so an amount stays out of the XML unless its flag is True. The flags carry XmlIgnore
' and are never written as elements themselves. Getters and setters only copy to and from backing
' fields with no checks, so callers must set each amount and its flag together.
Imports System.Xml.Serialization

Partial Public Class AnexoBType

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3807-7")> _
    Public Property Q063AB38077() As Decimal
        Get
            ' Returns the amount read from element Q063A-B3807-7. When that element was absent
            ' from the input this is the Decimal default of 0, so check Q063AB38077Specified to
            ' tell a real zero from a missing value.
            Return Me.q063AB38077Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores any Decimal, zero and negative included, without checks. It does not set
            ' Q063AB38077Specified, so the amount stays out of the output until that flag is True.
            Me.q063AB38077Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38077Specified() As Boolean
        Get
            ' The serializer calls this before writing Q063A-B3807-7. False means the element is
            ' left out altogether, not written as 0.
            Return Me.q063AB38077FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer sets this to True when Q063A-B3807-7 appears in the input. Callers
            ' set it themselves when filling the object for output.
            Me.q063AB38077FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3807-8")> _
    Public Property Q063AB38078() As Decimal
        Get
            ' Backs element Q063A-B3807-8. The hyphens in the element name are dropped in the
            ' property name, so B3807-8 becomes the suffix B38078.
            Return Me.q063AB38078Field
        End Get
        Set(ByVal value As Decimal)
            ' The order of this setter and Q063AB38078Specified does not matter, since both only
            ' write fields and the serializer reads them together at output time.
            Me.q063AB38078Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38078Specified() As Boolean
        Get
            ' XmlIgnore keeps this flag from becoming an element of its own, so it only decides
            ' whether Q063A-B3807-8 is written.
            Return Me.q063AB38078FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting False after an amount was assigned drops Q063A-B3807-8 from the next
            ' serialization but leaves the stored amount in its field.
            Me.q063AB38078FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3807-9")> _
    Public Property Q063AB38079() As Decimal
        Get
            ' Parsed from element Q063A-B3807-9 in the invariant culture, so input like 1250.75 is
            ' read with a period as separator whatever the machine's regional settings.
            Return Me.q063AB38079Field
        End Get
        Set(ByVal value As Decimal)
            ' Input with more digits than Decimal can hold fails during deserialization before
            ' this setter is reached. Values that fit are stored as given, with their scale kept.
            Me.q063AB38079Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38079Specified() As Boolean
        Get
            Return Me.q063AB38079FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Only this setter changes the flag. The amount setter of Q063AB38079 never touches
            ' it.
            Me.q063AB38079FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3808-1")> _
    Public Property Q063AB38081() As Decimal
        Get
            ' Serialized as element Q063A-B3808-1. The element names jump from B3807-9 to B3808-1,
            ' and the property names jump the same way from 38079 to 38081, with no 38080.
            Return Me.q063AB38081Field
        End Get
        Set(ByVal value As Decimal)
            ' An empty element such as <Q063A-B3808-1/> cannot be parsed as a Decimal, so
            ' deserialization fails instead of storing 0 here.
            Me.q063AB38081Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38081Specified() As Boolean
        Get
            ' With True here and an amount of 1500.25, the output holds
            ' <Q063A-B3808-1>1500.25</Q063A-B3808-1>. With False the element is absent.
            Return Me.q063AB38081FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38081FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3808-2")> _
    Public Property Q063AB38082() As Decimal
        Get
            ' Element Q063A-B3808-2 maps here. A new instance returns 0 until an amount is
            ' assigned or read from XML.
            Return Me.q063AB38082Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38082Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38082Specified() As Boolean
        Get
            Return Me.q063AB38082FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' To mark the amount as not given, set False here rather than assigning 0, because a 0
            ' with the flag True is written out as a real zero.
            Me.q063AB38082FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3808-3")> _
    Public Property Q063AB38083() As Decimal
        Get
            ' Returns the field as stored, with its scale, so 10.00 read from element
            ' Q063A-B3808-3 comes back as 10.00.
            Return Me.q063AB38083Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38083Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38083Specified() As Boolean
        Get
            ' On a deserialized object, False means Q063A-B3808-3 was not in the source document.
            Return Me.q063AB38083FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38083FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3808-4")> _
    Public Property Q063AB38084() As Decimal
        Get
            ' Mapped to Q063A-B3808-4. Decimal is a value type, so this getter never returns
            ' Nothing, which is why absence needs the separate flag.
            Return Me.q063AB38084Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38084Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38084Specified() As Boolean
        Get
            ' XmlSerializer finds this flag by name, the amount property's name plus Specified, so
            ' renaming either one breaks the pairing.
            Return Me.q063AB38084FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38084FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3808-5")> _
    Public Property Q063AB38085() As Decimal
        Get
            ' Returns the last Decimal stored for Q063A-B3808-5, whether it came from
            ' deserialization or from a caller.
            Return Me.q063AB38085Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38085Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38085Specified() As Boolean
        Get
            Return Me.q063AB38085FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Affects only whether Q063A-B3808-5 is written. The setter writes no other field.
            Me.q063AB38085FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3808-6")> _
    Public Property Q063AB38086() As Decimal
        Get
            ' The XmlElement attribute supplies the hyphenated name Q063A-B3808-6, since a hyphen
            ' cannot appear in a Visual Basic identifier.
            Return Me.q063AB38086Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38086Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38086Specified() As Boolean
        Get
            Return Me.q063AB38086FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Left False, Q063A-B3808-6 is dropped on output even if Q063AB38086 holds a nonzero
            ' amount.
            Me.q063AB38086FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3808-7")> _
    Public Property Q063AB38087() As Decimal
        Get
            ' A document holding 42 in Q063A-B3808-7 deserializes to 42 here, and
            ' Q063AB38087Specified becomes True.
            Return Me.q063AB38087Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38087Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38087Specified() As Boolean
        Get
            Return Me.q063AB38087FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Assigning True without ever setting Q063AB38087 writes the default 0 for
            ' Q063A-B3808-7.
            Me.q063AB38087FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3808-8")> _
    Public Property Q063AB38088() As Decimal
        Get
            ' Reading this does not check the flag, so callers who must tell 0 from absent look at
            ' Q063AB38088Specified first.
            Return Me.q063AB38088Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38088Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38088Specified() As Boolean
        Get
            Return Me.q063AB38088FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Deserialization sets this to True whenever Q063A-B3808-8 is present, even when its
            ' content is 0.
            Me.q063AB38088FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3808-9")> _
    Public Property Q063AB38089() As Decimal
        Get
            ' Maps element Q063A-B3808-9, the last of the B3808 names before they move on to
            ' B3809-1.
            Return Me.q063AB38089Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38089Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38089Specified() As Boolean
        Get
            Return Me.q063AB38089FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Nothing links this flag to the amount, so the caller decides when Q063AB38089 is
            ' ready to be written.
            Me.q063AB38089FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3809-1")> _
    Public Property Q063AB38091() As Decimal
        Get
            ' Element Q063A-B3809-1 starts the B3809 names, and the property suffix 38091 again
            ' drops the hyphen.
            Return Me.q063AB38091Field
        End Get
        Set(ByVal value As Decimal)
            ' XmlSerializer uses this setter on input, so it must stay public and writable for
            ' Q063A-B3809-1 to be read back.
            Me.q063AB38091Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38091Specified() As Boolean
        Get
            ' Both accessors of this flag must also stay public, because XmlSerializer looks it up
            ' among public members.
            Return Me.q063AB38091FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38091FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3809-2")> _
    Public Property Q063AB38092() As Decimal
        Get
            ' Returns the amount for Q063A-B3809-2 straight from its field, with no conversion or
            ' rounding.
            Return Me.q063AB38092Field
        End Get
        Set(ByVal value As Decimal)
            ' Any rounding to a fixed number of decimals must happen before this call, so 12.345
            ' is stored and written as 12.345.
            Me.q063AB38092Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38092Specified() As Boolean
        Get
            Return Me.q063AB38092FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38092FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3809-3")> _
    Public Property Q063AB38093() As Decimal
        Get
            Return Me.q063AB38093Field
        End Get
        Set(ByVal value As Decimal)
            ' Negative amounts are accepted, so -250 is written as -250 in Q063A-B3809-3.
            Me.q063AB38093Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38093Specified() As Boolean
        Get
            Return Me.q063AB38093FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' A round trip keeps this consistent: the element is written only when this is True,
            ' and the flag reads back True only when the element is present.
            Me.q063AB38093FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3809-4")> _
    Public Property Q063AB38094() As Decimal
        Get
            Return Me.q063AB38094Field
        End Get
        Set(ByVal value As Decimal)
            ' Each assignment replaces whatever was read earlier from Q063A-B3809-4.
            Me.q063AB38094Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38094Specified() As Boolean
        Get
            Return Me.q063AB38094FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' For example, an amount of 80 with True here gives <Q063A-B3809-4>80</Q063A-B3809-4>.
            Me.q063AB38094FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3809-5")> _
    Public Property Q063AB38095() As Decimal
        Get
            Return Me.q063AB38095Field
        End Get
        Set(ByVal value As Decimal)
            ' This is the only write to the field returned by the getter above.
            Me.q063AB38095Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38095Specified() As Boolean
        Get
            Return Me.q063AB38095FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Must be True for Q063A-B3809-5 to be written, whatever the amount.
            Me.q063AB38095FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3809-6")> _
    Public Property Q063AB38096() As Decimal
        Get
            Return Me.q063AB38096Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning 0 does not leave Q063A-B3809-6 out; only the flag controls that.
            Me.q063AB38096Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38096Specified() As Boolean
        Get
            Return Me.q063AB38096FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The flag starts False on construction, so Q063A-B3809-6 is left out unless it is
            ' turned on.
            Me.q063AB38096FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3809-7")> _
    Public Property Q063AB38097() As Decimal
        Get
            Return Me.q063AB38097Field
        End Get
        Set(ByVal value As Decimal)
            ' A plain field write with no locking, so callers must coordinate if they share an
            ' instance between threads.
            Me.q063AB38097Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38097Specified() As Boolean
        Get
            Return Me.q063AB38097FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' After deserialization this is True only for documents that contained Q063A-B3809-7.
            Me.q063AB38097FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3809-8")> _
    Public Property Q063AB38098() As Decimal
        Get
            Return Me.q063AB38098Field
        End Get
        Set(ByVal value As Decimal)
            ' A parsed input such as 7.00 keeps both decimals here and is written back as 7.00.
            Me.q063AB38098Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38098Specified() As Boolean
        Get
            Return Me.q063AB38098FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' When building a document, set this along with the amount for Q063A-B3809-8.
            Me.q063AB38098FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3809-9")> _
    Public Property Q063AB38099() As Decimal
        Get
            ' Element Q063A-B3809-9 ends the B3809 names, and the next property is Q063AB38101,
            ' which skips 38100.
            Return Me.q063AB38099Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38099Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38099Specified() As Boolean
        Get
            ' Returns the flag that decides whether Q063A-B3809-9 is written.
            Return Me.q063AB38099FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38099FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3810-1")> _
    Public Property Q063AB38101() As Decimal
        Get
            ' Element Q063A-B3810-1 maps to suffix 38101 by dropping the hyphen, so the suffix now
            ' has five digits after the B.
            Return Me.q063AB38101Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38101Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38101Specified() As Boolean
        Get
            Return Me.q063AB38101FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer sets this on reading Q063A-B3810-1, and a new object starts it as
            ' False.
            Me.q063AB38101FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3810-2")> _
    Public Property Q063AB38102() As Decimal
        Get
            ' Amount of element Q063A-B3810-2, or 0 when it has never been assigned or read.
            Return Me.q063AB38102Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38102Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38102Specified() As Boolean
        Get
            Return Me.q063AB38102FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Clearing this leaves out Q063A-B3810-2 without losing the stored amount.
            Me.q063AB38102FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3810-3")> _
    Public Property Q063AB38103() As Decimal
        Get
            ' Getter for Q063A-B3810-3. The serializer reads it only to produce that element's
            ' text.
            Return Me.q063AB38103Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38103Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38103Specified() As Boolean
        Get
            Return Me.q063AB38103FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' True writes Q063A-B3810-3; False leaves it out of the output.
            Me.q063AB38103FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3810-4")> _
    Public Property Q063AB38104() As Decimal
        Get
            ' Maps element Q063A-B3810-4. The getter does not check Q063AB38104Specified.
            Return Me.q063AB38104Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38104Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38104Specified() As Boolean
        Get
            Return Me.q063AB38104FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set this to True along with the amount, or Q063A-B3810-4 is left out of the output.
            Me.q063AB38104FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3810-5")> _
    Public Property Q063AB38105() As Decimal
        Get
            ' Returns the amount for Q063A-B3810-5, which Decimal holds exactly to 28 or more
            ' significant digits.
            Return Me.q063AB38105Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38105Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38105Specified() As Boolean
        Get
            Return Me.q063AB38105FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' A repeated assignment just keeps the last Boolean given for Q063A-B3810-5.
            Me.q063AB38105FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3810-6")> _
    Public Property Q063AB38106() As Decimal
        Get
            ' Amount bound to element Q063A-B3810-6.
            Return Me.q063AB38106Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38106Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38106Specified() As Boolean
        Get
            Return Me.q063AB38106FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set to True on reading Q063A-B3810-6, and checked before writing it.
            Me.q063AB38106FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3810-7")> _
    Public Property Q063AB38107() As Decimal
        Get
            ' Amount for Q063A-B3810-7. It holds decimal fractions such as 0.1 exactly, unlike
            ' Double.
            Return Me.q063AB38107Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38107Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38107Specified() As Boolean
        Get
            Return Me.q063AB38107FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' False leaves out Q063A-B3810-7 even when Q063AB38107 is nonzero.
            Me.q063AB38107FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3810-8")> _
    Public Property Q063AB38108() As Decimal
        Get
            ' Amount for element Q063A-B3810-8, with its scale kept from input to output.
            Return Me.q063AB38108Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38108Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38108Specified() As Boolean
        Get
            Return Me.q063AB38108FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Marks Q063A-B3810-8 for output; writing True with no amount set emits 0.
            Me.q063AB38108FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3810-9")> _
    Public Property Q063AB38109() As Decimal
        Get
            ' Element Q063A-B3810-9 ends the B3810 names, and the next property, Q063AB38111,
            ' skips 38110.
            Return Me.q063AB38109Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38109Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38109Specified() As Boolean
        Get
            Return Me.q063AB38109FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Decides whether Q063A-B3810-9 is written.
            Me.q063AB38109FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3811-1")> _
    Public Property Q063AB38111() As Decimal
        Get
            ' Element Q063A-B3811-1 maps here by the same hyphen-dropping rule, to suffix 38111.
            Return Me.q063AB38111Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38111Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38111Specified() As Boolean
        Get
            Return Me.q063AB38111FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer sets this when it reads Q063A-B3811-1.
            Me.q063AB38111FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3811-2")> _
    Public Property Q063AB38112() As Decimal
        Get
            ' Amount of Q063A-B3811-2, 0 until it is assigned or read.
            Return Me.q063AB38112Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38112Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38112Specified() As Boolean
        Get
            Return Me.q063AB38112FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Controls only Q063A-B3811-2. No other flag is written by this setter.
            Me.q063AB38112FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3811-3")> _
    Public Property Q063AB38113() As Decimal
        Get
            ' Returns the amount stored for Q063A-B3811-3.
            Return Me.q063AB38113Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38113Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38113Specified() As Boolean
        Get
            Return Me.q063AB38113FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Whether Q063A-B3811-3 appears in the output.
            Me.q063AB38113FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3811-4")> _
    Public Property Q063AB38114() As Decimal
        Get
            ' Amount of Q063A-B3811-4. An empty element in the input makes deserialization fail
            ' rather than yield 0.
            Return Me.q063AB38114Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38114Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38114Specified() As Boolean
        Get
            Return Me.q063AB38114FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' True together with an amount of 99.9 writes <Q063A-B3811-4>99.9</Q063A-B3811-4>.
            Me.q063AB38114FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3811-5")> _
    Public Property Q063AB38115() As Decimal
        Get
            ' Bound to element Q063A-B3811-5.
            Return Me.q063AB38115Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38115Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38115Specified() As Boolean
        Get
            Return Me.q063AB38115FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Flag for Q063A-B3811-5. It stays False on a new object until it is set.
            Me.q063AB38115FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3811-6")> _
    Public Property Q063AB38116() As Decimal
        Get
            ' Amount for Q063A-B3811-6, returned unchanged.
            Return Me.q063AB38116Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38116Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38116Specified() As Boolean
        Get
            Return Me.q063AB38116FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Leaves out Q063A-B3811-6 when False, whatever the amount.
            Me.q063AB38116FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3811-7")> _
    Public Property Q063AB38117() As Decimal
        Get
            ' Amount for element Q063A-B3811-7.
            Return Me.q063AB38117Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38117Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38117Specified() As Boolean
        Get
            Return Me.q063AB38117FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer sets this to True when Q063A-B3811-7 is present in the input.
            Me.q063AB38117FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3811-8")> _
    Public Property Q063AB38118() As Decimal
        Get
            ' Amount of Q063A-B3811-8, written in invariant form with a period separator.
            Return Me.q063AB38118Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38118Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38118Specified() As Boolean
        Get
            Return Me.q063AB38118FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set this together with Q063AB38118, since neither setter updates the other.
            Me.q063AB38118FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3811-9")> _
    Public Property Q063AB38119() As Decimal
        Get
            ' Element Q063A-B3811-9 ends the B3811 names, and the next property is 38121.
            Return Me.q063AB38119Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38119Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38119Specified() As Boolean
        Get
            Return Me.q063AB38119FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Decides whether Q063A-B3811-9 is written.
            Me.q063AB38119FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3812-1")> _
    Public Property Q063AB38121() As Decimal
        Get
            ' Element Q063A-B3812-1 maps to suffix 38121.
            Return Me.q063AB38121Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38121Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38121Specified() As Boolean
        Get
            Return Me.q063AB38121FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Becomes True on reading Q063A-B3812-1, and otherwise keeps its False default.
            Me.q063AB38121FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3812-2")> _
    Public Property Q063AB38122() As Decimal
        Get
            ' Amount of Q063A-B3812-2, 0 if it is never set.
            Return Me.q063AB38122Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38122Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38122Specified() As Boolean
        Get
            Return Me.q063AB38122FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Only this flag decides whether Q063A-B3812-2 is written.
            Me.q063AB38122FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3812-3")> _
    Public Property Q063AB38123() As Decimal
        Get
            ' Amount for Q063A-B3812-3.
            Return Me.q063AB38123Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38123Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38123Specified() As Boolean
        Get
            Return Me.q063AB38123FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' True writes Q063A-B3812-3, and False leaves it out.
            Me.q063AB38123FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3812-4")> _
    Public Property Q063AB38124() As Decimal
        Get
            ' Amount for Q063A-B3812-4. The getter does not look at the flag.
            Return Me.q063AB38124Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38124Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38124Specified() As Boolean
        Get
            Return Me.q063AB38124FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' For Q063A-B3812-4 to be written, set this to True along with the amount.
            Me.q063AB38124FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3812-5")> _
    Public Property Q063AB38125() As Decimal
        Get
            ' Amount bound to Q063A-B3812-5.
            Return Me.q063AB38125Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38125Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38125Specified() As Boolean
        Get
            Return Me.q063AB38125FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The flag for Q063A-B3812-5 is kept apart from the amount's field.
            Me.q063AB38125FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3812-6")> _
    Public Property Q063AB38126() As Decimal
        Get
            ' Amount of Q063A-B3812-6, stored exactly as assigned.
            Return Me.q063AB38126Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38126Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38126Specified() As Boolean
        Get
            Return Me.q063AB38126FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Leaves out Q063A-B3812-6 while False.
            Me.q063AB38126FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3812-7")> _
    Public Property Q063AB38127() As Decimal
        Get
            ' Amount for element Q063A-B3812-7.
            Return Me.q063AB38127Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38127Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38127Specified() As Boolean
        Get
            Return Me.q063AB38127FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set to True after Q063A-B3812-7 is read back from XML.
            Me.q063AB38127FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3812-8")> _
    Public Property Q063AB38128() As Decimal
        Get
            ' Amount of Q063A-B3812-8. Negative values are kept and written with a minus sign.
            Return Me.q063AB38128Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38128Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38128Specified() As Boolean
        Get
            Return Me.q063AB38128FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Writing True with no amount assigned outputs 0 for Q063A-B3812-8.
            Me.q063AB38128FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3812-9")> _
    Public Property Q063AB38129() As Decimal
        Get
            ' Element Q063A-B3812-9 ends the B3812 names, and the next property is 38131.
            Return Me.q063AB38129Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38129Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38129Specified() As Boolean
        Get
            Return Me.q063AB38129FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Decides whether Q063A-B3812-9 is written.
            Me.q063AB38129FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3813-1")> _
    Public Property Q063AB38131() As Decimal
        Get
            ' Element Q063A-B3813-1 maps to suffix 38131.
            Return Me.q063AB38131Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38131Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38131Specified() As Boolean
        Get
            Return Me.q063AB38131FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer sets this to True when Q063A-B3813-1 is in the input.
            Me.q063AB38131FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3813-2")> _
    Public Property Q063AB38132() As Decimal
        Get
            ' Amount of Q063A-B3813-2, 0 by default.
            Return Me.q063AB38132Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38132Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38132Specified() As Boolean
        Get
            Return Me.q063AB38132FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' While False, Q063A-B3813-2 is left out of the output.
            Me.q063AB38132FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3813-3")> _
    Public Property Q063AB38133() As Decimal
        Get
            ' Amount for Q063A-B3813-3.
            Return Me.q063AB38133Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38133Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38133Specified() As Boolean
        Get
            Return Me.q063AB38133FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Flag for Q063A-B3813-3, read before that element is written.
            Me.q063AB38133FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3813-4")> _
    Public Property Q063AB38134() As Decimal
        Get
            ' Amount of Q063A-B3813-4. Input too large for Decimal fails before reaching this
            ' property.
            Return Me.q063AB38134Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38134Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38134Specified() As Boolean
        Get
            Return Me.q063AB38134FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set this to True along with the amount, or Q063A-B3813-4 is left out.
            Me.q063AB38134FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3813-5")> _
    Public Property Q063AB38135() As Decimal
        Get
            ' Amount bound to Q063A-B3813-5.
            Return Me.q063AB38135Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38135Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38135Specified() As Boolean
        Get
            Return Me.q063AB38135FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The flag for Q063A-B3813-5 is independent of its amount.
            Me.q063AB38135FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3813-6")> _
    Public Property Q063AB38136() As Decimal
        Get
            ' Amount for Q063A-B3813-6, returned as stored.
            Return Me.q063AB38136Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38136Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38136Specified() As Boolean
        Get
            Return Me.q063AB38136FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' False leaves out Q063A-B3813-6.
            Me.q063AB38136FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3813-7")> _
    Public Property Q063AB38137() As Decimal
        Get
            ' Amount for element Q063A-B3813-7.
            Return Me.q063AB38137Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38137Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38137Specified() As Boolean
        Get
            Return Me.q063AB38137FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' True after Q063A-B3813-7 has been deserialized.
            Me.q063AB38137FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3813-8")> _
    Public Property Q063AB38138() As Decimal
        Get
            ' Amount of Q063A-B3813-8, with its scale kept, so 5.10 stays 5.10.
            Return Me.q063AB38138Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38138Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38138Specified() As Boolean
        Get
            Return Me.q063AB38138FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set to True so that Q063A-B3813-8 is written.
            Me.q063AB38138FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3813-9")> _
    Public Property Q063AB38139() As Decimal
        Get
            ' Element Q063A-B3813-9 ends the B3813 names, and the next property is 38141.
            Return Me.q063AB38139Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38139Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38139Specified() As Boolean
        Get
            Return Me.q063AB38139FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Decides whether Q063A-B3813-9 is written.
            Me.q063AB38139FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3814-1")> _
    Public Property Q063AB38141() As Decimal
        Get
            ' Element Q063A-B3814-1 maps to suffix 38141.
            Return Me.q063AB38141Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38141Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38141Specified() As Boolean
        Get
            Return Me.q063AB38141FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer sets this on reading Q063A-B3814-1.
            Me.q063AB38141FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3814-2")> _
    Public Property Q063AB38142() As Decimal
        Get
            ' Amount of Q063A-B3814-2, 0 until it is set.
            Return Me.q063AB38142Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38142Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38142Specified() As Boolean
        Get
            Return Me.q063AB38142FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Only this flag controls whether Q063A-B3814-2 is written.
            Me.q063AB38142FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3814-3")> _
    Public Property Q063AB38143() As Decimal
        Get
            ' Amount for Q063A-B3814-3.
            Return Me.q063AB38143Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38143Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38143Specified() As Boolean
        Get
            Return Me.q063AB38143FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' True writes Q063A-B3814-3, and False leaves it out.
            Me.q063AB38143FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3814-4")> _
    Public Property Q063AB38144() As Decimal
        Get
            ' Amount for Q063A-B3814-4. Check Q063AB38144Specified to tell 0 from absent.
            Return Me.q063AB38144Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38144Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38144Specified() As Boolean
        Get
            Return Me.q063AB38144FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set together with Q063AB38144 when building output.
            Me.q063AB38144FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3814-5")> _
    Public Property Q063AB38145() As Decimal
        Get
            ' Amount bound to Q063A-B3814-5.
            Return Me.q063AB38145Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38145Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38145Specified() As Boolean
        Get
            Return Me.q063AB38145FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Flag for Q063A-B3814-5, False on a new object.
            Me.q063AB38145FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3814-6")> _
    Public Property Q063AB38146() As Decimal
        Get
            ' Amount of Q063A-B3814-6, stored with no checks.
            Return Me.q063AB38146Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38146Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38146Specified() As Boolean
        Get
            Return Me.q063AB38146FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Leaves out Q063A-B3814-6 while False.
            Me.q063AB38146FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3814-7")> _
    Public Property Q063AB38147() As Decimal
        Get
            ' Amount for element Q063A-B3814-7.
            Return Me.q063AB38147Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38147Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38147Specified() As Boolean
        Get
            Return Me.q063AB38147FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set to True when Q063A-B3814-7 is read from XML.
            Me.q063AB38147FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3814-8")> _
    Public Property Q063AB38148() As Decimal
        Get
            ' Amount of Q063A-B3814-8, written in invariant Decimal form.
            Return Me.q063AB38148Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38148Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38148Specified() As Boolean
        Get
            Return Me.q063AB38148FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' True with no amount assigned writes 0 for Q063A-B3814-8.
            Me.q063AB38148FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3814-9")> _
    Public Property Q063AB38149() As Decimal
        Get
            ' Element Q063A-B3814-9 ends the B3814 names, and the next property is 38151.
            Return Me.q063AB38149Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38149Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38149Specified() As Boolean
        Get
            Return Me.q063AB38149FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Decides whether Q063A-B3814-9 is written.
            Me.q063AB38149FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3815-1")> _
    Public Property Q063AB38151() As Decimal
        Get
            ' Element Q063A-B3815-1 maps to suffix 38151.
            Return Me.q063AB38151Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38151Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38151Specified() As Boolean
        Get
            Return Me.q063AB38151FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer sets this to True when Q063A-B3815-1 is present.
            Me.q063AB38151FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3815-2")> _
    Public Property Q063AB38152() As Decimal
        Get
            ' Amount of Q063A-B3815-2, 0 by default.
            Return Me.q063AB38152Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38152Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38152Specified() As Boolean
        Get
            Return Me.q063AB38152FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Q063A-B3815-2 is left out of the output while this is False.
            Me.q063AB38152FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3815-3")> _
    Public Property Q063AB38153() As Decimal
        Get
            ' Amount for Q063A-B3815-3.
            Return Me.q063AB38153Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38153Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38153Specified() As Boolean
        Get
            Return Me.q063AB38153FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Flag for Q063A-B3815-3, checked at output time.
            Me.q063AB38153FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3815-4")> _
    Public Property Q063AB38154() As Decimal
        Get
            ' Amount of Q063A-B3815-4, returned unchanged.
            Return Me.q063AB38154Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38154Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38154Specified() As Boolean
        Get
            Return Me.q063AB38154FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set this to True along with the amount, or Q063A-B3815-4 is left out.
            Me.q063AB38154FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3815-5")> _
    Public Property Q063AB38155() As Decimal
        Get
            ' Amount bound to Q063A-B3815-5.
            Return Me.q063AB38155Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38155Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38155Specified() As Boolean
        Get
            Return Me.q063AB38155FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The flag for Q063A-B3815-5 is independent of its amount.
            Me.q063AB38155FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3815-6")> _
    Public Property Q063AB38156() As Decimal
        Get
            ' Amount for Q063A-B3815-6.
            Return Me.q063AB38156Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38156Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38156Specified() As Boolean
        Get
            Return Me.q063AB38156FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' False leaves out Q063A-B3815-6.
            Me.q063AB38156FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3815-7")> _
    Public Property Q063AB38157() As Decimal
        Get
            ' Amount for Q063A-B3815-7, the last mapped element here, after Q063A-B3815-6.
            Return Me.q063AB38157Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38157Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q063AB38157Specified() As Boolean
        Get
            Return Me.q063AB38157FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Decides whether Q063A-B3815-7 is written, and the serializer sets it to True when it
            ' reads that element.
            Me.q063AB38157FieldSpecified = value
        End Set
    End Property

End Class
