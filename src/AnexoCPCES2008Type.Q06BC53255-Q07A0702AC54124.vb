' Maps a fixed set of XML elements onto typed properties so that
' System.Xml.Serialization.XmlSerializer can write them out and read them back. Most Decimal and
' Boolean value properties are paired with an XmlIgnore'd flag named after them plus Specified.
' The serializer checks that flag to decide whether to emit the element, and sets it to True when
' it reads the element in. Each property is a plain pass-through to its backing field, with no
' validation, rounding or link between a value and its flag, so callers set the flag themselves.
' The XML names come from the attribute strings, whose hyphens a VB identifier cannot hold.
Partial Public Class AnexoCPCES2008Type
    ''' <summary>
    ''' The serializer binds this property to the element name in this attribute, never to the
    ''' property name, so renaming the property leaves the XML unchanged while editing this string
    ''' changes the format. The Decimal is written through XmlConvert with the invariant culture, so
    ''' 1234.5 always appears as 1234.5, with a dot and no grouping separator, whatever the
    ''' machine's regional settings.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5325-5")>
    Public Property Q06BC53255() As Decimal
        Get
            ' Returns the stored value unchanged. A Decimal field starts at 0, so a result of 0
            ' does not show whether the element was ever set or read; test Q06BC53255Specified
            ' first.
            Return Me.q06BC53255Field
        End Get
        Set(value As Decimal)
            ' Stores the value and nothing else: Q06BC53255Specified is not touched. Assigning
            ' 12.5 while that flag is still False means the serializer leaves Q06B-C5325-5 out and
            ' the 12.5 never reaches the output.
            Me.q06BC53255Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with Q06BC53255 by
    ''' the name suffix Specified: on writing it emits the element only while this is True, and on
    ''' reading it sets this to True when the element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53255Specified() As Boolean
        Get
            ' A new instance reports False here, the Boolean default, so it serializes with
            ' Q06B-C5325-5 absent until a caller opts in.
            Return Me.q06BC53255FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting True while the value is still 0 writes the element with content 0, which a
            ' reader cannot tell apart from a real zero; to drop the element, set this back to
            ' False.
            Me.q06BC53255FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The same value-plus-flag pair repeats for each element in the Q06B-C5325 series, whose
    ''' suffix runs from 5 to 22. Pairs share no state, so filling in this element never marks a
    ''' neighbouring one as specified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5325-6")>
    Public Property Q06BC53256() As Decimal
        Get
            Return Me.q06BC53256Field
        End Get
        Set(value As Decimal)
            ' Decimal keeps its scale and XmlConvert writes it out: assigning 1.50 writes 1.50
            ' rather than 1.5, and reading 1.50 back restores the two-place scale.
            Me.q06BC53256Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53256Specified() As Boolean
        Get
            ' Code that copies this element to another object needs to copy this flag along with
            ' Q06BC53256, or the copy either loses the value or writes a stale 0.
            Return Me.q06BC53256FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53256FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Negative amounts pass through unchanged: -3.25 is written as -3.25 and read back the same,
    ''' since the property applies no sign or range rule.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5325-7")>
    Public Property Q06BC53257() As Decimal
        Get
            Return Me.q06BC53257Field
        End Get
        Set(value As Decimal)
            Me.q06BC53257Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53257Specified() As Boolean
        Get
            Return Me.q06BC53257FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53257FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' On reading, element names are matched exactly and case-sensitively, so an element spelled in
    ''' another case or without its hyphens does not bind here; the serializer skips unknown
    ''' elements and raises its UnknownElement event instead of failing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5325-8")>
    Public Property Q06BC53258() As Decimal
        Get
            Return Me.q06BC53258Field
        End Get
        Set(value As Decimal)
            Me.q06BC53258Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53258Specified() As Boolean
        Get
            Return Me.q06BC53258FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53258FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' If the element is present but its text is not a valid decimal, for example empty, parsing
    ''' fails and Deserialize throws an InvalidOperationException carrying the parse error as its
    ''' inner exception.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5325-9")>
    Public Property Q06BC53259() As Decimal
        Get
            Return Me.q06BC53259Field
        End Get
        Set(value As Decimal)
            Me.q06BC53259Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53259Specified() As Boolean
        Get
            Return Me.q06BC53259FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53259FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' From this element on the suffix has two digits; only the attribute string fixes the XML
    ''' name, so it must be kept character for character when the class is edited.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5325-10")>
    Public Property Q06BC532510() As Decimal
        Get
            Return Me.q06BC532510Field
        End Get
        Set(value As Decimal)
            Me.q06BC532510Field = value
        End Set
    End Property

    ''' <summary>
    ''' After Deserialize, a True here is the only sign that Q06B-C5325-10 appeared in the input,
    ''' because its value may legitimately be 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532510Specified() As Boolean
        Get
            Return Me.q06BC532510FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC532510FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5325-11")>
    Public Property Q06BC5325111() As Decimal
        Get
            Return Me.q06BC5325111Field
        End Get
        Set(value As Decimal)
            Me.q06BC5325111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC5325111Specified() As Boolean
        Get
            Return Me.q06BC5325111FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC5325111FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Text outside the Decimal range, roughly plus or minus 7.9 times ten to the 28th, cannot be
    ''' parsed into this property, and Deserialize then fails for the whole document rather than for
    ''' this element alone.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5325-12")>
    Public Property Q06BC5325121() As Decimal
        Get
            Return Me.q06BC5325121Field
        End Get
        Set(value As Decimal)
            Me.q06BC5325121Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC5325121Specified() As Boolean
        Get
            Return Me.q06BC5325121FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC5325121FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5325-13")>
    Public Property Q06BC5325131() As Decimal
        Get
            Return Me.q06BC5325131Field
        End Get
        Set(value As Decimal)
            Me.q06BC5325131Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC5325131Specified() As Boolean
        Get
            Return Me.q06BC5325131FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC5325131FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer goes through the public property, not the field, so any logic later added to
    ''' this getter or setter runs on every write and read of Q06B-C5325-14.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5325-14")>
    Public Property Q06BC532514() As Decimal
        Get
            Return Me.q06BC532514Field
        End Get
        Set(value As Decimal)
            Me.q06BC532514Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532514Specified() As Boolean
        Get
            Return Me.q06BC532514FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC532514FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5325-15")>
    Public Property Q06BC532515() As Decimal
        Get
            Return Me.q06BC532515Field
        End Get
        Set(value As Decimal)
            Me.q06BC532515Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532515Specified() As Boolean
        Get
            Return Me.q06BC532515FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC532515FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal holds 28 to 29 significant digits; 1 divided by 3 is stored as
    ''' 0.3333333333333333333333333333 and written with all those digits, with no rounding applied
    ''' here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5325-16")>
    Public Property Q06BC532516() As Decimal
        Get
            Return Me.q06BC532516Field
        End Get
        Set(value As Decimal)
            Me.q06BC532516Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532516Specified() As Boolean
        Get
            Return Me.q06BC532516FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC532516FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5325-17")>
    Public Property Q06BC532517() As Decimal
        Get
            Return Me.q06BC532517Field
        End Get
        Set(value As Decimal)
            Me.q06BC532517Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532517Specified() As Boolean
        Get
            Return Me.q06BC532517FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC532517FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Because Decimal is a value type, the getter hands back a copy; changing the returned number
    ''' has no effect on this instance until it is assigned back.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5325-18")>
    Public Property Q06BC532518() As Decimal
        Get
            Return Me.q06BC532518Field
        End Get
        Set(value As Decimal)
            Me.q06BC532518Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532518Specified() As Boolean
        Get
            Return Me.q06BC532518FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC532518FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5325-19")>
    Public Property Q06BC532519() As Decimal
        Get
            Return Me.q06BC532519Field
        End Get
        Set(value As Decimal)
            Me.q06BC532519Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532519Specified() As Boolean
        Get
            Return Me.q06BC532519FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC532519FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing links this element to the others in the series: no totals, ordering or cross-checks
    ''' are computed here, so any such rule must be enforced by the code that fills the object.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5325-20")>
    Public Property Q06BC532520() As Decimal
        Get
            Return Me.q06BC532520Field
        End Get
        Set(value As Decimal)
            Me.q06BC532520Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532520Specified() As Boolean
        Get
            Return Me.q06BC532520FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC532520FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5325-21")>
    Public Property Q06BC532521() As Decimal
        Get
            Return Me.q06BC532521Field
        End Get
        Set(value As Decimal)
            Me.q06BC532521Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532521Specified() As Boolean
        Get
            Return Me.q06BC532521FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC532521FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q06B-C5325-22 closes the Q06B-C5325 series; the next property switches to a Boolean element
    ''' under a different prefix.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5325-22")>
    Public Property Q06BC532522() As Decimal
        Get
            Return Me.q06BC532522Field
        End Get
        Set(value As Decimal)
            Me.q06BC532522Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532522Specified() As Boolean
        Get
            Return Me.q06BC532522FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing the flag is enough to remove the element from the next serialization; the
            ' stored value is kept and reappears if the flag is set to True again.
            Me.q06BC532522FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A Boolean element, written as true or false. On reading, XmlConvert also accepts 1 and 0, so
    ''' input 1 yields True; any other text makes Deserialize fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0701A-indicador")>
    Public Property Q07A0701Aindicador() As Boolean
        Get
            ' False is both the default and a real answer, so this getter alone cannot say whether
            ' Q07A-0701A-indicador was present; Q07A0701AindicadorSpecified can.
            Return Me.q07A0701AindicadorField
        End Get
        Set(value As Boolean)
            ' Assigning False and then setting the flag to True writes an explicit false element,
            ' which is different output from leaving the element out.
            Me.q07A0701AindicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' Same Specified convention as the Decimal elements: the serializer writes
    ''' Q07A-0701A-indicador only while this is True, and sets it when the element is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0701AindicadorSpecified() As Boolean
        Get
            Return Me.q07A0701AindicadorFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0701AindicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' DataType base64Binary makes the serializer write the bytes as base64 text and decode them
    ''' into a new array on reading; the three bytes 1, 2, 3 are written as AQID. This element has
    ''' no Specified flag: a Nothing array leaves it out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0701A-pdf", DataType:="base64Binary")>
    Public Property Q07A0701Apdf() As Byte()
        Get
            ' Returns the stored array reference, not a copy, so writing into the returned array
            ' changes what this object will serialize.
            Return Me.q07A0701ApdfField
        End Get
        Set(value As Byte())
            ' Keeps the caller's array reference as is, so later changes the caller makes to that
            ' array also show up here; assigning Nothing removes the element from the output.
            Me.q07A0701ApdfField = value
        End Set
    End Property

    ''' <summary>
    ''' Start of the Q07A-0702A series: groups C5401 to C5412, each with element suffixes 1 to 4,
    ''' all Decimal and handled with the value-plus-Specified pattern used in the Q06B-C5325 series.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5401-1")>
    Public Property Q07A0702AC54011() As Decimal
        Get
            Return Me.q07A0702AC54011Field
        End Get
        Set(value As Decimal)
            ' As elsewhere, assigning here does not mark the element specified; code filling this
            ' element also needs Q07A0702AC54011Specified set to True to have it written.
            Me.q07A0702AC54011Field = value
        End Set
    End Property

    ''' <summary>
    ''' Set this True to emit Q07A-0702A-C5401-1; after Deserialize it is True exactly when that
    ''' element was in the input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54011Specified() As Boolean
        Get
            Return Me.q07A0702AC54011FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54011FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The second element of group C5401 is independent of the first: setting one value or flag
    ''' leaves the other elements of the group as they were.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5401-2")>
    Public Property Q07A0702AC54012() As Decimal
        Get
            Return Me.q07A0702AC54012Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54012Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54012Specified() As Boolean
        Get
            Return Me.q07A0702AC54012FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54012FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Two instances with equal values here can still serialize differently if their flags differ,
    ''' so comparisons of these objects should include the Specified flags.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5401-3")>
    Public Property Q07A0702AC54013() As Decimal
        Get
            Return Me.q07A0702AC54013Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54013Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54013Specified() As Boolean
        Get
            Return Me.q07A0702AC54013FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54013FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5401-4")>
    Public Property Q07A0702AC54014() As Decimal
        Get
            Return Me.q07A0702AC54014Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54014Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54014Specified() As Boolean
        Get
            Return Me.q07A0702AC54014FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54014FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group C5402 repeats the four-suffix layout of C5401; the property name drops the hyphens, so
    ''' element C5402-1 maps to the property suffix C54021.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5402-1")>
    Public Property Q07A0702AC54021() As Decimal
        Get
            Return Me.q07A0702AC54021Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54021Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54021Specified() As Boolean
        Get
            Return Me.q07A0702AC54021FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54021FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5402-2")>
    Public Property Q07A0702AC54022() As Decimal
        Get
            Return Me.q07A0702AC54022Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54022Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54022Specified() As Boolean
        Get
            Return Me.q07A0702AC54022FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54022FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A value read from Q07A-0702A-C5402-3 keeps the scale of its text, so 100 and 100.00 compare
    ''' equal as Decimals yet write back differently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5402-3")>
    Public Property Q07A0702AC54023() As Decimal
        Get
            Return Me.q07A0702AC54023Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54023Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54023Specified() As Boolean
        Get
            Return Me.q07A0702AC54023FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54023FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5402-4")>
    Public Property Q07A0702AC54024() As Decimal
        Get
            Return Me.q07A0702AC54024Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54024Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54024Specified() As Boolean
        Get
            Return Me.q07A0702AC54024FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54024FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group C5403 begins; as in the other groups, only the attribute string decides which XML
    ''' element fills this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5403-1")>
    Public Property Q07A0702AC54031() As Decimal
        Get
            Return Me.q07A0702AC54031Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54031Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54031Specified() As Boolean
        Get
            Return Me.q07A0702AC54031FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54031FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5403-2")>
    Public Property Q07A0702AC54032() As Decimal
        Get
            Return Me.q07A0702AC54032Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54032Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54032Specified() As Boolean
        Get
            Return Me.q07A0702AC54032FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54032FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' When an input document lacks Q07A-0702A-C5403-3, Deserialize does not assign this property
    ''' or its flag, so both keep whatever the new instance started with.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5403-3")>
    Public Property Q07A0702AC54033() As Decimal
        Get
            Return Me.q07A0702AC54033Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54033Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54033Specified() As Boolean
        Get
            Return Me.q07A0702AC54033FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54033FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5403-4")>
    Public Property Q07A0702AC54034() As Decimal
        Get
            Return Me.q07A0702AC54034Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54034Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54034Specified() As Boolean
        Get
            Return Me.q07A0702AC54034FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54034FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group C5404 begins. Leading zeros in input text, as in 007.5, parse to 7.5, and the value is
    ''' written back without them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5404-1")>
    Public Property Q07A0702AC54041() As Decimal
        Get
            Return Me.q07A0702AC54041Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54041Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54041Specified() As Boolean
        Get
            Return Me.q07A0702AC54041FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54041FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5404-2")>
    Public Property Q07A0702AC54042() As Decimal
        Get
            Return Me.q07A0702AC54042Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54042Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54042Specified() As Boolean
        Get
            Return Me.q07A0702AC54042FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54042FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A plus sign in the input, as in +4, is accepted by the parser and read as 4; the written
    ''' value does not carry it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5404-3")>
    Public Property Q07A0702AC54043() As Decimal
        Get
            Return Me.q07A0702AC54043Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54043Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54043Specified() As Boolean
        Get
            Return Me.q07A0702AC54043FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54043FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5404-4")>
    Public Property Q07A0702AC54044() As Decimal
        Get
            Return Me.q07A0702AC54044Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54044Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54044Specified() As Boolean
        Get
            Return Me.q07A0702AC54044FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54044FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group C5405 begins. The setters below raise no event, so code watching this object for
    ''' changes has to re-read these properties.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5405-1")>
    Public Property Q07A0702AC54051() As Decimal
        Get
            Return Me.q07A0702AC54051Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54051Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54051Specified() As Boolean
        Get
            Return Me.q07A0702AC54051FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54051FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5405-2")>
    Public Property Q07A0702AC54052() As Decimal
        Get
            Return Me.q07A0702AC54052Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54052Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54052Specified() As Boolean
        Get
            Return Me.q07A0702AC54052FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54052FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5405-3")>
    Public Property Q07A0702AC54053() As Decimal
        Get
            Return Me.q07A0702AC54053Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54053Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54053Specified() As Boolean
        Get
            Return Me.q07A0702AC54053FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54053FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5405-4")>
    Public Property Q07A0702AC54054() As Decimal
        Get
            Return Me.q07A0702AC54054Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54054Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54054Specified() As Boolean
        Get
            Return Me.q07A0702AC54054FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54054FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5406-1")>
    Public Property Q07A0702AC54061() As Decimal
        Get
            Return Me.q07A0702AC54061Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54061Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54061Specified() As Boolean
        Get
            Return Me.q07A0702AC54061FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54061FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5406-2")>
    Public Property Q07A0702AC54062() As Decimal
        Get
            Return Me.q07A0702AC54062Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54062Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54062Specified() As Boolean
        Get
            Return Me.q07A0702AC54062FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54062FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5406-3")>
    Public Property Q07A0702AC54063() As Decimal
        Get
            Return Me.q07A0702AC54063Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54063Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54063Specified() As Boolean
        Get
            Return Me.q07A0702AC54063FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54063FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5406-4")>
    Public Property Q07A0702AC54064() As Decimal
        Get
            Return Me.q07A0702AC54064Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54064Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54064Specified() As Boolean
        Get
            Return Me.q07A0702AC54064FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54064FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group C5407 begins. Because each value is a plain Decimal, absence can only be expressed
    ''' through the separate flag, never by a Nothing value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5407-1")>
    Public Property Q07A0702AC54071() As Decimal
        Get
            Return Me.q07A0702AC54071Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54071Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54071Specified() As Boolean
        Get
            Return Me.q07A0702AC54071FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54071FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5407-2")>
    Public Property Q07A0702AC54072() As Decimal
        Get
            Return Me.q07A0702AC54072Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54072Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54072Specified() As Boolean
        Get
            Return Me.q07A0702AC54072FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54072FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5407-3")>
    Public Property Q07A0702AC54073() As Decimal
        Get
            Return Me.q07A0702AC54073Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54073Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54073Specified() As Boolean
        Get
            Return Me.q07A0702AC54073FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54073FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5407-4")>
    Public Property Q07A0702AC54074() As Decimal
        Get
            Return Me.q07A0702AC54074Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54074Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54074Specified() As Boolean
        Get
            Return Me.q07A0702AC54074FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54074FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group C5408 begins; Decimal arithmetic on these values is exact for decimal fractions, so
    ''' 0.1 plus 0.2 gives 0.3 when callers add elements together.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5408-1")>
    Public Property Q07A0702AC54081() As Decimal
        Get
            Return Me.q07A0702AC54081Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54081Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54081Specified() As Boolean
        Get
            Return Me.q07A0702AC54081FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54081FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5408-2")>
    Public Property Q07A0702AC54082() As Decimal
        Get
            Return Me.q07A0702AC54082Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54082Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54082Specified() As Boolean
        Get
            Return Me.q07A0702AC54082FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54082FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5408-3")>
    Public Property Q07A0702AC54083() As Decimal
        Get
            Return Me.q07A0702AC54083Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54083Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54083Specified() As Boolean
        Get
            Return Me.q07A0702AC54083FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54083FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5408-4")>
    Public Property Q07A0702AC54084() As Decimal
        Get
            Return Me.q07A0702AC54084Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54084Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54084Specified() As Boolean
        Get
            Return Me.q07A0702AC54084FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54084FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group C5409 begins. The serializer takes each value through its getter at write time, so the
    ''' last assignment made before Serialize is the one that appears in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5409-1")>
    Public Property Q07A0702AC54091() As Decimal
        Get
            Return Me.q07A0702AC54091Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54091Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54091Specified() As Boolean
        Get
            Return Me.q07A0702AC54091FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54091FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5409-2")>
    Public Property Q07A0702AC54092() As Decimal
        Get
            Return Me.q07A0702AC54092Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54092Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54092Specified() As Boolean
        Get
            Return Me.q07A0702AC54092FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54092FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5409-3")>
    Public Property Q07A0702AC54093() As Decimal
        Get
            Return Me.q07A0702AC54093Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54093Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54093Specified() As Boolean
        Get
            Return Me.q07A0702AC54093FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54093FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5409-4")>
    Public Property Q07A0702AC54094() As Decimal
        Get
            Return Me.q07A0702AC54094Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54094Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54094Specified() As Boolean
        Get
            Return Me.q07A0702AC54094FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54094FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group C5410 begins; each element can be present or absent on its own, so a group may appear
    ''' in the XML with only some of its four suffixes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5410-1")>
    Public Property Q07A0702AC54101() As Decimal
        Get
            Return Me.q07A0702AC54101Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54101Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54101Specified() As Boolean
        Get
            Return Me.q07A0702AC54101FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54101FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5410-2")>
    Public Property Q07A0702AC54102() As Decimal
        Get
            Return Me.q07A0702AC54102Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54102Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54102Specified() As Boolean
        Get
            Return Me.q07A0702AC54102FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54102FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5410-3")>
    Public Property Q07A0702AC54103() As Decimal
        Get
            Return Me.q07A0702AC54103Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54103Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54103Specified() As Boolean
        Get
            Return Me.q07A0702AC54103FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54103FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5410-4")>
    Public Property Q07A0702AC54104() As Decimal
        Get
            Return Me.q07A0702AC54104Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54104Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54104Specified() As Boolean
        Get
            Return Me.q07A0702AC54104FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54104FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group C5411 begins. A round trip through Serialize and Deserialize returns the same Decimal
    ''' and the same scale for a specified element, for example 2.000 stays 2.000.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5411-1")>
    Public Property Q07A0702AC54111() As Decimal
        Get
            Return Me.q07A0702AC54111Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54111Specified() As Boolean
        Get
            Return Me.q07A0702AC54111FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54111FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5411-2")>
    Public Property Q07A0702AC54112() As Decimal
        Get
            Return Me.q07A0702AC54112Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54112Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54112Specified() As Boolean
        Get
            Return Me.q07A0702AC54112FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54112FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5411-3")>
    Public Property Q07A0702AC54113() As Decimal
        Get
            Return Me.q07A0702AC54113Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54113Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54113Specified() As Boolean
        Get
            Return Me.q07A0702AC54113FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54113FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5411-4")>
    Public Property Q07A0702AC54114() As Decimal
        Get
            Return Me.q07A0702AC54114Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54114Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54114Specified() As Boolean
        Get
            Return Me.q07A0702AC54114FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54114FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group C5412 begins, the last group of the Q07A-0702A series.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5412-1")>
    Public Property Q07A0702AC54121() As Decimal
        Get
            Return Me.q07A0702AC54121Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54121Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54121Specified() As Boolean
        Get
            Return Me.q07A0702AC54121FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54121FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5412-2")>
    Public Property Q07A0702AC54122() As Decimal
        Get
            Return Me.q07A0702AC54122Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54122Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54122Specified() As Boolean
        Get
            Return Me.q07A0702AC54122FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54122FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5412-3")>
    Public Property Q07A0702AC54123() As Decimal
        Get
            Return Me.q07A0702AC54123Field
        End Get
        Set(value As Decimal)
            Me.q07A0702AC54123Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54123Specified() As Boolean
        Get
            Return Me.q07A0702AC54123FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07A0702AC54123FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Final element, Q07A-0702A-C5412-4; its accessors are the same pass-throughs as the rest,
    ''' storing and returning the Decimal exactly as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5412-4")>
    Public Property Q07A0702AC54124() As Decimal
        Get
            Return Me.q07A0702AC54124Field
        End Get
        Set(value As Decimal)
            ' Stores the value with no range or sign check, so any Decimal is accepted, including
            ' negative values and values with many decimal places.
            Me.q07A0702AC54124Field = value
        End Set
    End Property
End Class
