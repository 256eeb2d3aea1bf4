' Maps a run of numeric XML elements onto properties that XmlSerializer reads and writes, binding
' each hyphenated element name to a property that only passes a backing field through, with no
' checks or conversion. Most values are Decimal, but the -1 member of groups C5476 to C5479 is
' Long. Nearly every value property has a Boolean ...Specified partner. XmlSerializer checks that
' flag before writing the element and sets it to True when a read finds the element, so the pair
' together decides whether the element appears. Code that fills an instance by hand must set both
' the value and its flag. A value whose flag is False is left out of the output.
Partial Public Class AnexoCPCES2008Type

    ''' <summary>
    ''' XmlIgnore keeps this Boolean from becoming an element of its own. XmlSerializer matches it
    ''' by name to Q07A0704AC54754, uses it to decide whether that element is written, and sets it
    ''' to True on read when the element appears. For the pattern to be recognised, the name must
    ''' stay the value property's name plus Specified, and the property must stay public read/write.
    ''' Otherwise a value-type element is written every time.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54754Specified() As Boolean
        Get
            ' Returns the stored flag as it is, not worked out from the value. A non-zero amount
            ' with this flag False is still left out of the output.
            Return Me.q07A0704AC54754FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting False after a read drops the element on the next write, while the value
            ' field keeps its number. This removes one element without touching the others.
            Me.q07A0704AC54754FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Binds the property to the element Q07A-0704A-C5475-5. Across the file, each property name is
    ''' its element name with the hyphens removed, so Q07A-0704A-C5475-5 becomes Q07A0704AC54755.
    ''' Renaming the property leaves the XML unchanged, but editing the string changes which element
    ''' is read and written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5475-5")>
    Public Property Q07A0704AC54755() As Decimal
        Get
            ' Decimal is a value type, so before any assignment or read this returns 0, not
            ' Nothing. A stored 0 and an absent element can be told apart only through
            ' Q07A0704AC54755Specified.
            Return Me.q07A0704AC54755Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value and nothing else. Assigning 12.5 here leaves
            ' q07A0704AC54755FieldSpecified unchanged, so the element stays out of the output
            ' until the Specified property is also set to True.
            Me.q07A0704AC54755Field = value
        End Set
    End Property

    ''' <summary>
    ''' On read, XmlSerializer sets this to True when Q07A-0704A-C5475-5 is present. When the
    ''' element is absent, the flag is left untouched and the value keeps whatever it held.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54755Specified() As Boolean
        Get
            Return Me.q07A0704AC54755FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54755FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal text is read and written through XmlConvert with the invariant culture. So 1234.5 is
    ''' written with a period as the separator on any machine, and text such as 1.234,5 fails to
    ''' parse on read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5475-6")>
    Public Property Q07A0704AC54756() As Decimal
        Get
            Return Me.q07A0704AC54756Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter accepts negative amounts and zero alike. Any range rule for this element
            ' has to be applied by the code that fills the instance.
            Me.q07A0704AC54756Field = value
        End Set
    End Property

    ''' <summary>
    ''' If this flag is True but Q07A0704AC54756 was never assigned, the element is still written,
    ''' carrying the default 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54756Specified() As Boolean
        Get
            Return Me.q07A0704AC54756FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54756FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal keeps the scale of the text it was parsed from. An element holding 1.50 is written
    ''' back as 1.50, not 1.5, although 1.50 and 1.5 compare equal in code.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5475-7")>
    Public Property Q07A0704AC54757() As Decimal
        Get
            Return Me.q07A0704AC54757Field
        End Get
        Set(ByVal value As Decimal)
            ' An empty element or blank text is not read as 0. Parsing an empty string into
            ' Decimal fails, and XmlSerializer reports the whole read as an
            ' InvalidOperationException.
            Me.q07A0704AC54757Field = value
        End Set
    End Property

    ''' <summary>
    ''' Code that copies values into another instance by hand must copy this flag along with
    ''' Q07A0704AC54757. Otherwise the copy leaves the element out when written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54757Specified() As Boolean
        Get
            Return Me.q07A0704AC54757FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54757FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This -1 member of group C5476 is Long, while -2 to -7 of the same group are Decimal. Its
    ''' element text must be a whole number: 3.0 or 3.5 fails on read, where the Decimal neighbours
    ''' would accept either.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5476-1")>
    Public Property Q07A0704AC54761() As Long
        Get
            ' Returns 0 until assigned or read. The range is that of Long, -9223372036854775808 to
            ' 9223372036854775807, and element text beyond it fails on read rather than being
            ' clipped.
            Return Me.q07A0704AC54761Field
        End Get
        Set(ByVal value As Long)
            ' Moving a figure in from one of the Decimal neighbours needs a conversion. CLng
            ' rounds halves to the even neighbour, so 2.5 becomes 2 and 3.5 becomes 4.
            Me.q07A0704AC54761Field = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike Decimal, a Long does not keep the form of its source text. Leading zeros such as 007
    ''' are read as 7 and written back as 7, so round-tripped output can differ from the input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54761Specified() As Boolean
        Get
            Return Me.q07A0704AC54761FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54761FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group C5476 continues here with Decimal for -2 through -7. C5477, C5478 and C5479 repeat
    ''' this layout of one Long followed by six Decimals.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5476-2")>
    Public Property Q07A0704AC54762() As Decimal
        Get
            Return Me.q07A0704AC54762Field
        End Get
        Set(ByVal value As Decimal)
            ' The getters and setters take no lock. Changing these properties on one thread while
            ' another serializes the same instance can give output that mixes old and new values.
            Me.q07A0704AC54762Field = value
        End Set
    End Property

    ''' <summary>
    ''' To blank this element in the output, clear this flag. Setting Q07A0704AC54762 to 0 while the
    ''' flag stays True writes an element holding 0 instead of removing it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54762Specified() As Boolean
        Get
            Return Me.q07A0704AC54762FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54762FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer includes only public properties that have both a getter and a setter. Removing
    ''' the setter of a value property like this one would make the serializer skip it on both read
    ''' and write.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5476-3")>
    Public Property Q07A0704AC54763() As Decimal
        Get
            Return Me.q07A0704AC54763Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54763Field = value
        End Set
    End Property

    ''' <summary>
    ''' White space before and after the number is accepted on read, so an element whose text is 42
    ''' with surrounding spaces yields 42 in Q07A0704AC54763.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54763Specified() As Boolean
        Get
            Return Me.q07A0704AC54763FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54763FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Summing a group, for example -2 to -7 of C5476, uses Decimal arithmetic. Totals beyond about
    ''' 7.9E28 raise an OverflowException instead of wrapping round.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5476-4")>
    Public Property Q07A0704AC54764() As Decimal
        Get
            Return Me.q07A0704AC54764Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54764Field = value
        End Set
    End Property

    ''' <summary>
    ''' Each getter here reads only its own flag field, so every element is included or left out on
    ''' its own. Setting this flag affects no other element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54764Specified() As Boolean
        Get
            Return Me.q07A0704AC54764FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54764FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The value passes through unchanged in both directions. Apart from parsing and formatting,
    ''' nothing rounds, scales or converts between the element text and the stored Decimal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5476-5")>
    Public Property Q07A0704AC54765() As Decimal
        Get
            Return Me.q07A0704AC54765Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54765Field = value
        End Set
    End Property

    ''' <summary>
    ''' Exponent text such as 2.5E2 is rejected for Decimal elements because XmlConvert parses
    ''' Decimal without exponent support. The text has to be 250.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54765Specified() As Boolean
        Get
            Return Me.q07A0704AC54765FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54765FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5476-6")>
    Public Property Q07A0704AC54766() As Decimal
        Get
            Return Me.q07A0704AC54766Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54766Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54766Specified() As Boolean
        Get
            Return Me.q07A0704AC54766FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54766FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' -7 closes group C5476. The next element, Q07A-0704A-C5477-1, starts a new group that again
    ''' begins with a Long.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5476-7")>
    Public Property Q07A0704AC54767() As Decimal
        Get
            Return Me.q07A0704AC54767Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54767Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54767Specified() As Boolean
        Get
            Return Me.q07A0704AC54767FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54767FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No Order is given in these attributes, so element order in the output follows the order in
    ''' which reflection reports members, which in practice follows declaration. Moving this block
    ''' can move Q07A-0704A-C5477-1 in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5477-1")>
    Public Property Q07A0704AC54771() As Long
        Get
            Return Me.q07A0704AC54771Field
        End Get
        Set(ByVal value As Long)
            ' Deserialization assigns through this same setter, so any logic later added to a
            ' setter also runs while a document is read.
            Me.q07A0704AC54771Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54771Specified() As Boolean
        Get
            Return Me.q07A0704AC54771FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54771FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is Decimal, like the members after -1 in every group. Whole-number text such as 40
    ''' reads without error here and is written back as 40.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5477-2")>
    Public Property Q07A0704AC54772() As Decimal
        Get
            Return Me.q07A0704AC54772Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54772Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54772Specified() As Boolean
        Get
            Return Me.q07A0704AC54772FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54772FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5477-3")>
    Public Property Q07A0704AC54773() As Decimal
        Get
            Return Me.q07A0704AC54773Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54773Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54773Specified() As Boolean
        Get
            Return Me.q07A0704AC54773FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54773FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal equality ignores scale. A check such as Q07A0704AC54774 = 0 treats 0, 0.0 and 0.00
    ''' alike, even though each is written back differently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5477-4")>
    Public Property Q07A0704AC54774() As Decimal
        Get
            Return Me.q07A0704AC54774Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54774Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54774Specified() As Boolean
        Get
            Return Me.q07A0704AC54774FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54774FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5477-5")>
    Public Property Q07A0704AC54775() As Decimal
        Get
            Return Me.q07A0704AC54775Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54775Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54775Specified() As Boolean
        Get
            Return Me.q07A0704AC54775FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54775FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5477-6")>
    Public Property Q07A0704AC54776() As Decimal
        Get
            Return Me.q07A0704AC54776Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54776Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54776Specified() As Boolean
        Get
            Return Me.q07A0704AC54776FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54776FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5477-7")>
    Public Property Q07A0704AC54777() As Decimal
        Get
            Return Me.q07A0704AC54777Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54777Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54777Specified() As Boolean
        Get
            Return Me.q07A0704AC54777FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54777FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group C5478 again starts with a Long. A value set from code is written as plain digits, with
    ''' a leading minus for negatives and no group separators.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5478-1")>
    Public Property Q07A0704AC54781() As Long
        Get
            Return Me.q07A0704AC54781Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54781Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54781Specified() As Boolean
        Get
            Return Me.q07A0704AC54781FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54781FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5478-2")>
    Public Property Q07A0704AC54782() As Decimal
        Get
            Return Me.q07A0704AC54782Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54782Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54782Specified() As Boolean
        Get
            Return Me.q07A0704AC54782FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54782FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element text whose magnitude exceeds the Decimal limit of about 7.9E28 makes the read fail
    ''' instead of storing a clipped value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5478-3")>
    Public Property Q07A0704AC54783() As Decimal
        Get
            Return Me.q07A0704AC54783Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54783Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54783Specified() As Boolean
        Get
            Return Me.q07A0704AC54783FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54783FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5478-4")>
    Public Property Q07A0704AC54784() As Decimal
        Get
            Return Me.q07A0704AC54784Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54784Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54784Specified() As Boolean
        Get
            Return Me.q07A0704AC54784FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54784FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5478-5")>
    Public Property Q07A0704AC54785() As Decimal
        Get
            Return Me.q07A0704AC54785Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54785Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54785Specified() As Boolean
        Get
            Return Me.q07A0704AC54785FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54785FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5478-6")>
    Public Property Q07A0704AC54786() As Decimal
        Get
            Return Me.q07A0704AC54786Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54786Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54786Specified() As Boolean
        Get
            Return Me.q07A0704AC54786FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54786FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5478-7")>
    Public Property Q07A0704AC54787() As Decimal
        Get
            Return Me.q07A0704AC54787Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54787Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54787Specified() As Boolean
        Get
            Return Me.q07A0704AC54787FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54787FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last Long in the file. After this member, every property accepts fractional
    ''' text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5479-1")>
    Public Property Q07A0704AC54791() As Long
        Get
            Return Me.q07A0704AC54791Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54791Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54791Specified() As Boolean
        Get
            Return Me.q07A0704AC54791FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54791FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5479-2")>
    Public Property Q07A0704AC54792() As Decimal
        Get
            Return Me.q07A0704AC54792Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54792Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54792Specified() As Boolean
        Get
            Return Me.q07A0704AC54792FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54792FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5479-3")>
    Public Property Q07A0704AC54793() As Decimal
        Get
            Return Me.q07A0704AC54793Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54793Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54793Specified() As Boolean
        Get
            Return Me.q07A0704AC54793FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54793FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5479-4")>
    Public Property Q07A0704AC54794() As Decimal
        Get
            Return Me.q07A0704AC54794Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54794Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54794Specified() As Boolean
        Get
            Return Me.q07A0704AC54794FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54794FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5479-5")>
    Public Property Q07A0704AC54795() As Decimal
        Get
            Return Me.q07A0704AC54795Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54795Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54795Specified() As Boolean
        Get
            Return Me.q07A0704AC54795FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54795FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5479-6")>
    Public Property Q07A0704AC54796() As Decimal
        Get
            Return Me.q07A0704AC54796Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54796Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54796Specified() As Boolean
        Get
            Return Me.q07A0704AC54796FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54796FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' -7 of C5479 ends the Q07A-0704A run. The properties that follow use the Q07A-0705A prefix
    ''' and come in groups numbered -1 to -5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5479-7")>
    Public Property Q07A0704AC54797() As Decimal
        Get
            Return Me.q07A0704AC54797Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54797Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54797Specified() As Boolean
        Get
            Return Me.q07A0704AC54797FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54797FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' From here to the end of the file, every property is Decimal, including each -1 member.
    ''' Q07A-0705A-C5480-1 therefore accepts both 5 and 5.25, where the Long members above would
    ''' reject 5.25.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5480-1")>
    Public Property Q07A0705AC54801() As Decimal
        Get
            Return Me.q07A0705AC54801Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54801Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag is paired by the value property's name, not by the element string. So
    ''' Q07A0705AC54801Specified goes with the element Q07A-0705A-C5480-1.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54801Specified() As Boolean
        Get
            Return Me.q07A0705AC54801FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54801FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5480-2")>
    Public Property Q07A0705AC54802() As Decimal
        Get
            Return Me.q07A0705AC54802Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54802Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54802Specified() As Boolean
        Get
            Return Me.q07A0705AC54802FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54802FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5480-3")>
    Public Property Q07A0705AC54803() As Decimal
        Get
            Return Me.q07A0705AC54803Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54803Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54803Specified() As Boolean
        Get
            Return Me.q07A0705AC54803FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54803FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5480-4")>
    Public Property Q07A0705AC54804() As Decimal
        Get
            Return Me.q07A0705AC54804Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54804Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54804Specified() As Boolean
        Get
            Return Me.q07A0705AC54804FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54804FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5480-5")>
    Public Property Q07A0705AC54805() As Decimal
        Get
            Return Me.q07A0705AC54805Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54805Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54805Specified() As Boolean
        Get
            Return Me.q07A0705AC54805FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54805FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group C5481 has the same five Decimal members as C5480, and groups C5482 through C5485 below
    ''' repeat that layout.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5481-1")>
    Public Property Q07A0705AC54811() As Decimal
        Get
            Return Me.q07A0705AC54811Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54811Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54811Specified() As Boolean
        Get
            Return Me.q07A0705AC54811FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54811FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5481-2")>
    Public Property Q07A0705AC54812() As Decimal
        Get
            Return Me.q07A0705AC54812Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54812Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54812Specified() As Boolean
        Get
            Return Me.q07A0705AC54812FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54812FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5481-3")>
    Public Property Q07A0705AC54813() As Decimal
        Get
            Return Me.q07A0705AC54813Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54813Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54813Specified() As Boolean
        Get
            Return Me.q07A0705AC54813FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54813FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5481-4")>
    Public Property Q07A0705AC54814() As Decimal
        Get
            Return Me.q07A0705AC54814Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54814Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54814Specified() As Boolean
        Get
            Return Me.q07A0705AC54814FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54814FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5481-5")>
    Public Property Q07A0705AC54815() As Decimal
        Get
            Return Me.q07A0705AC54815Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54815Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54815Specified() As Boolean
        Get
            Return Me.q07A0705AC54815FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54815FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5482-1")>
    Public Property Q07A0705AC54821() As Decimal
        Get
            Return Me.q07A0705AC54821Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54821Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54821Specified() As Boolean
        Get
            Return Me.q07A0705AC54821FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54821FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5482-2")>
    Public Property Q07A0705AC54822() As Decimal
        Get
            Return Me.q07A0705AC54822Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54822Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54822Specified() As Boolean
        Get
            Return Me.q07A0705AC54822FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54822FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5482-3")>
    Public Property Q07A0705AC54823() As Decimal
        Get
            Return Me.q07A0705AC54823Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54823Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54823Specified() As Boolean
        Get
            Return Me.q07A0705AC54823FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54823FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5482-4")>
    Public Property Q07A0705AC54824() As Decimal
        Get
            Return Me.q07A0705AC54824Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54824Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54824Specified() As Boolean
        Get
            Return Me.q07A0705AC54824FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54824FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5482-5")>
    Public Property Q07A0705AC54825() As Decimal
        Get
            Return Me.q07A0705AC54825Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54825Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54825Specified() As Boolean
        Get
            Return Me.q07A0705AC54825FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54825FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5483-1")>
    Public Property Q07A0705AC54831() As Decimal
        Get
            Return Me.q07A0705AC54831Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54831Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54831Specified() As Boolean
        Get
            Return Me.q07A0705AC54831FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54831FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5483-2")>
    Public Property Q07A0705AC54832() As Decimal
        Get
            Return Me.q07A0705AC54832Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54832Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54832Specified() As Boolean
        Get
            Return Me.q07A0705AC54832FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54832FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5483-3")>
    Public Property Q07A0705AC54833() As Decimal
        Get
            Return Me.q07A0705AC54833Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54833Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54833Specified() As Boolean
        Get
            Return Me.q07A0705AC54833FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54833FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5483-4")>
    Public Property Q07A0705AC54834() As Decimal
        Get
            Return Me.q07A0705AC54834Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54834Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54834Specified() As Boolean
        Get
            Return Me.q07A0705AC54834FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54834FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5483-5")>
    Public Property Q07A0705AC54835() As Decimal
        Get
            Return Me.q07A0705AC54835Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54835Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54835Specified() As Boolean
        Get
            Return Me.q07A0705AC54835FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54835FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Negative text such as -12.75 parses, because a leading sign is allowed. A trailing minus
    ''' sign or parentheses make the read fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5484-1")>
    Public Property Q07A0705AC54841() As Decimal
        Get
            Return Me.q07A0705AC54841Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54841Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54841Specified() As Boolean
        Get
            Return Me.q07A0705AC54841FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54841FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5484-2")>
    Public Property Q07A0705AC54842() As Decimal
        Get
            Return Me.q07A0705AC54842Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54842Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54842Specified() As Boolean
        Get
            Return Me.q07A0705AC54842FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54842FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5484-3")>
    Public Property Q07A0705AC54843() As Decimal
        Get
            Return Me.q07A0705AC54843Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54843Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54843Specified() As Boolean
        Get
            Return Me.q07A0705AC54843FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54843FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5484-4")>
    Public Property Q07A0705AC54844() As Decimal
        Get
            Return Me.q07A0705AC54844Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54844Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54844Specified() As Boolean
        Get
            Return Me.q07A0705AC54844FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54844FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5484-5")>
    Public Property Q07A0705AC54845() As Decimal
        Get
            Return Me.q07A0705AC54845Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54845Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54845Specified() As Boolean
        Get
            Return Me.q07A0705AC54845FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54845FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' These accessors check no totals or relations between the C5485 members or any other group.
    ''' Such checks have to run on the values after a read completes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5485-1")>
    Public Property Q07A0705AC54851() As Decimal
        Get
            Return Me.q07A0705AC54851Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54851Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54851Specified() As Boolean
        Get
            Return Me.q07A0705AC54851FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54851FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5485-2")>
    Public Property Q07A0705AC54852() As Decimal
        Get
            Return Me.q07A0705AC54852Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54852Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54852Specified() As Boolean
        Get
            Return Me.q07A0705AC54852FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54852FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5485-3")>
    Public Property Q07A0705AC54853() As Decimal
        Get
            Return Me.q07A0705AC54853Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54853Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54853Specified() As Boolean
        Get
            Return Me.q07A0705AC54853FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54853FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5485-4")>
    Public Property Q07A0705AC54854() As Decimal
        Get
            Return Me.q07A0705AC54854Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54854Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54854Specified() As Boolean
        Get
            Return Me.q07A0705AC54854FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54854FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5485-5")>
    Public Property Q07A0705AC54855() As Decimal
        Get
            Return Me.q07A0705AC54855Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54855Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54855Specified() As Boolean
        Get
            Return Me.q07A0705AC54855FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54855FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group C5486 begins here and runs only to -4 in this file.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5486-1")>
    Public Property Q07A0705AC54861() As Decimal
        Get
            Return Me.q07A0705AC54861Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54861Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54861Specified() As Boolean
        Get
            Return Me.q07A0705AC54861FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54861FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5486-2")>
    Public Property Q07A0705AC54862() As Decimal
        Get
            Return Me.q07A0705AC54862Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54862Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54862Specified() As Boolean
        Get
            Return Me.q07A0705AC54862FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54862FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5486-3")>
    Public Property Q07A0705AC54863() As Decimal
        Get
            Return Me.q07A0705AC54863Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54863Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0705AC54863Specified() As Boolean
        Get
            Return Me.q07A0705AC54863FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54863FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last mapping in the file. Its accessors only pass q07A0705AC54864Field through, so the
    ''' element text becomes this Decimal after parsing and nothing more.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0705A-C5486-4")>
    Public Property Q07A0705AC54864() As Decimal
        Get
            Return Me.q07A0705AC54864Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54864Field = value
        End Set
    End Property

End Class
