' Stores one block of numeric answers as properties that XmlSerializer reads and writes, each a
' Decimal or Long kept in a like-named ...Field member and paired with a Boolean ...Specified
' flag. The XmlElementAttribute on each value property gives the exact hyphenated element name it
' maps to, for example Q07A0704AC54302 maps to "Q07A-0704A-C5430-2". The flags carry
' XmlIgnoreAttribute, so they never appear as elements themselves. XmlSerializer checks a flag to
' decide whether to write its element, and sets the flag to True when it reads that element. Codes
' run in groups from C5429 to C5438, where suffix -1 is a Long and the later suffixes are Decimal.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type
    Inherits System.Object

    ''' <summary>
    ''' XmlSerializer links this flag to Q07A0704AC54291 only by the name prefix before "Specified".
    ''' If either property is renamed so the prefixes no longer match, the link is silently lost,
    ''' and the value element is then written every time instead of being suppressed when the flag
    ''' is False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54291Specified() As Boolean
        Get
            Return Me.q07A0704AC54291FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting False only suppresses the element on output. The stored number is not
            ' cleared, so Q07A0704AC54291 still returns its old value afterwards. Code that means
            ' "has an answer" must test this flag rather than compare the number with zero.
            Me.q07A0704AC54291FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The attribute supplies the name "Q07A-0704A-C5429-2" because XML names may contain hyphens
    ''' but Visual Basic identifiers may not, so the property name is the same code with the hyphens
    ''' dropped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5429-2")> _
    Public Property Q07A0704AC54292() As Decimal
        Get
            Return Me.q07A0704AC54292Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter does no range or sign check, so negative amounts and long fractions are
            ' stored exactly as given. It also leaves Q07A0704AC54292Specified untouched, so
            ' assigning 75.25 on its own still produces no C5429-2 element in the output.
            Me.q07A0704AC54292Field = value
        End Set
    End Property

    ''' <summary>
    ''' When XmlSerializer reads a document that contains "Q07A-0704A-C5429-2", it fills the value
    ''' and then sets this flag to True. When the element is absent, neither member is touched, and
    ''' both keep whatever the instance already held.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54292Specified() As Boolean
        Get
            Return Me.q07A0704AC54292FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54292FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal keeps base-10 fractions exact to 28 or more significant digits. For example, 0.1
    ''' plus 0.2 taken from properties like this one is exactly 0.3, where Double arithmetic would
    ''' give a tiny error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5429-3")> _
    Public Property Q07A0704AC54293() As Decimal
        Get
            Return Me.q07A0704AC54293Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54293Field = value
        End Set
    End Property

    ''' <summary>
    ''' To send an explicit zero, set this flag to True and leave the value at 0. The output then
    ''' contains &lt;Q07A-0704A-C5429-3&gt;0&lt;/Q07A-0704A-C5429-3&gt; instead of omitting the
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54293Specified() As Boolean
        Get
            Return Me.q07A0704AC54293FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54293FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5429-4")> _
    Public Property Q07A0704AC54294() As Decimal
        Get
            Return Me.q07A0704AC54294Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54294Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54294Specified() As Boolean
        Get
            Return Me.q07A0704AC54294FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54294FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element names are matched exactly and case-sensitively. An incoming
    ''' &lt;q07a-0704a-c5429-5&gt; would not fill this property, and this flag would stay as it was.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5429-5")> _
    Public Property Q07A0704AC54295() As Decimal
        Get
            Return Me.q07A0704AC54295Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54295Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54295Specified() As Boolean
        Get
            Return Me.q07A0704AC54295FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54295FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A typo in this attribute string fails quietly rather than at compile time. XmlSerializer
    ''' treats elements it cannot match as unknown and skips them, so a misspelt name means the
    ''' value is never loaded and never written under the expected name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5429-6")> _
    Public Property Q07A0704AC54296() As Decimal
        Get
            Return Me.q07A0704AC54296Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54296Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54296Specified() As Boolean
        Get
            Return Me.q07A0704AC54296FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54296FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last Decimal of the C5429 group. The next property starts group C5430, and its
    ''' -1 entry is a Long again.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5429-7")> _
    Public Property Q07A0704AC54297() As Decimal
        Get
            Return Me.q07A0704AC54297Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54297Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54297Specified() As Boolean
        Get
            Return Me.q07A0704AC54297FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54297FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Holds a whole number read from "Q07A-0704A-C5430-1" as a 64-bit signed Long. Element text
    ''' with a fraction, such as "3.5", makes XmlSerializer.Deserialize throw
    ''' InvalidOperationException instead of rounding the number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5430-1")> _
    Public Property Q07A0704AC54301() As Long
        Get
            Return Me.q07A0704AC54301Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54301Field = value
        End Set
    End Property

    ''' <summary>
    ''' The Long and this flag are separate fields, and nothing here keeps them in step. For
    ''' example, a value of 42 with this flag False yields no C5430-1 element at all, and the 42 is
    ''' silently dropped from the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54301Specified() As Boolean
        Get
            Return Me.q07A0704AC54301FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54301FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An empty element such as &lt;Q07A-0704A-C5430-2/&gt; cannot be read, because an empty string
    ''' does not parse as a Decimal, and deserialization fails. To mean "no answer", leave the
    ''' element out so this flag stays False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5430-2")> _
    Public Property Q07A0704AC54302() As Decimal
        Get
            Return Me.q07A0704AC54302Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54302Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54302Specified() As Boolean
        Get
            Return Me.q07A0704AC54302FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54302FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5430-3")> _
    Public Property Q07A0704AC54303() As Decimal
        Get
            Return Me.q07A0704AC54303Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54303Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54303Specified() As Boolean
        Get
            Return Me.q07A0704AC54303FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54303FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Incoming Decimal text is parsed without exponent notation, so "1E3" is rejected while "1000"
    ''' and "-1000.00" are accepted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5430-4")> _
    Public Property Q07A0704AC54304() As Decimal
        Get
            Return Me.q07A0704AC54304Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54304Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54304Specified() As Boolean
        Get
            Return Me.q07A0704AC54304FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54304FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5430-5")> _
    Public Property Q07A0704AC54305() As Decimal
        Get
            Return Me.q07A0704AC54305Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54305Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54305Specified() As Boolean
        Get
            Return Me.q07A0704AC54305FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54305FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5430-6")> _
    Public Property Q07A0704AC54306() As Decimal
        Get
            Return Me.q07A0704AC54306Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54306Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54306Specified() As Boolean
        Get
            Return Me.q07A0704AC54306FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54306FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is the final Decimal of C5430. It works like the other -2 to -7 entries: the value
    ''' alone never causes output, only the value together with its flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5430-7")> _
    Public Property Q07A0704AC54307() As Decimal
        Get
            Return Me.q07A0704AC54307Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54307Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54307Specified() As Boolean
        Get
            Return Me.q07A0704AC54307FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54307FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Incoming Long text accepts a leading sign, so "-5" reads as -5. Group separators are
    ''' rejected, so "1,000" makes deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5431-1")> _
    Public Property Q07A0704AC54311() As Long
        Get
            Return Me.q07A0704AC54311Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54311Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54311Specified() As Boolean
        Get
            Return Me.q07A0704AC54311FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The flag can also be set before the value. If Q07A0704AC54311Specified = True and
            ' the value is assigned 12 later, serialization writes 12, because the value is read
            ' only when serialization happens.
            Me.q07A0704AC54311FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5431-2")> _
    Public Property Q07A0704AC54312() As Decimal
        Get
            Return Me.q07A0704AC54312Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54312Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54312Specified() As Boolean
        Get
            Return Me.q07A0704AC54312FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54312FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal keeps its scale. Reading "10.50" stores 10.50 with two decimal places, and
    ''' serializing writes "10.50" back, not "10.5", so a round trip keeps the number as it was
    ''' written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5431-3")> _
    Public Property Q07A0704AC54313() As Decimal
        Get
            Return Me.q07A0704AC54313Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54313Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54313Specified() As Boolean
        Get
            Return Me.q07A0704AC54313FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54313FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5431-4")> _
    Public Property Q07A0704AC54314() As Decimal
        Get
            Return Me.q07A0704AC54314Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54314Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54314Specified() As Boolean
        Get
            Return Me.q07A0704AC54314FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54314FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The name passed to XmlElementAttribute is the only link between this property and
    ''' "Q07A-0704A-C5431-5". Renaming the property keeps the XML unchanged, while editing the
    ''' string changes the document format.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5431-5")> _
    Public Property Q07A0704AC54315() As Decimal
        Get
            Return Me.q07A0704AC54315Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54315Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54315Specified() As Boolean
        Get
            Return Me.q07A0704AC54315FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54315FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5431-6")> _
    Public Property Q07A0704AC54316() As Decimal
        Get
            Return Me.q07A0704AC54316Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54316Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54316Specified() As Boolean
        Get
            Return Me.q07A0704AC54316FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54316FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5431-7")> _
    Public Property Q07A0704AC54317() As Decimal
        Get
            Return Me.q07A0704AC54317Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54317Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54317Specified() As Boolean
        Get
            Return Me.q07A0704AC54317FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54317FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The Long range reaches 9,223,372,036,854,775,807. A value such as 9,223,372,036,854,775,808
    ''' in the incoming text makes deserialization fail instead of wrapping around.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5432-1")> _
    Public Property Q07A0704AC54321() As Long
        Get
            Return Me.q07A0704AC54321Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54321Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54321Specified() As Boolean
        Get
            Return Me.q07A0704AC54321FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54321FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5432-2")> _
    Public Property Q07A0704AC54322() As Decimal
        Get
            ' Returns the stored number whatever this flag says. Reading here cannot tell "element
            ' absent" apart from "element present with 0"; only Q07A0704AC54322Specified can.
            Return Me.q07A0704AC54322Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54322Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54322Specified() As Boolean
        Get
            Return Me.q07A0704AC54322FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54322FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5432-3")> _
    Public Property Q07A0704AC54323() As Decimal
        Get
            Return Me.q07A0704AC54323Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54323Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54323Specified() As Boolean
        Get
            Return Me.q07A0704AC54323FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54323FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5432-4")> _
    Public Property Q07A0704AC54324() As Decimal
        Get
            Return Me.q07A0704AC54324Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54324Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54324Specified() As Boolean
        Get
            Return Me.q07A0704AC54324FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54324FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal values are capped at 79,228,162,514,264,337,593,543,950,335. Longer digit strings in
    ''' the XML make deserialization fail, while values inside that range load exactly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5432-5")> _
    Public Property Q07A0704AC54325() As Decimal
        Get
            Return Me.q07A0704AC54325Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54325Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54325Specified() As Boolean
        Get
            Return Me.q07A0704AC54325FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54325FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5432-6")> _
    Public Property Q07A0704AC54326() As Decimal
        Get
            Return Me.q07A0704AC54326Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54326Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54326Specified() As Boolean
        Get
            Return Me.q07A0704AC54326FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54326FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5432-7")> _
    Public Property Q07A0704AC54327() As Decimal
        Get
            Return Me.q07A0704AC54327Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54327Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54327Specified() As Boolean
        Get
            Return Me.q07A0704AC54327FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54327FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Long entry of group C5433. It uses the same -1 pattern as C5430 to C5432, so any
    ''' code that walks the groups by suffix can rely on -1 being whole numbers in every group
    ''' shown.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5433-1")> _
    Public Property Q07A0704AC54331() As Long
        Get
            Return Me.q07A0704AC54331Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54331Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54331Specified() As Boolean
        Get
            Return Me.q07A0704AC54331FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Because XmlIgnoreAttribute hides this flag, a document can never set it directly. It
            ' becomes True on read only when the C5433-1 element itself is present.
            Me.q07A0704AC54331FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5433-2")> _
    Public Property Q07A0704AC54332() As Decimal
        Get
            Return Me.q07A0704AC54332Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54332Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54332Specified() As Boolean
        Get
            Return Me.q07A0704AC54332FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54332FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5433-3")> _
    Public Property Q07A0704AC54333() As Decimal
        Get
            Return Me.q07A0704AC54333Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54333Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54333Specified() As Boolean
        Get
            Return Me.q07A0704AC54333FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54333FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Whitespace around the number inside the element is trimmed on read, so " 12.5 " loads as
    ''' 12.5. Whitespace inside the number, such as "12 5", is rejected.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5433-4")> _
    Public Property Q07A0704AC54334() As Decimal
        Get
            Return Me.q07A0704AC54334Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54334Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54334Specified() As Boolean
        Get
            Return Me.q07A0704AC54334FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54334FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5433-5")> _
    Public Property Q07A0704AC54335() As Decimal
        Get
            Return Me.q07A0704AC54335Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54335Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54335Specified() As Boolean
        Get
            Return Me.q07A0704AC54335FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54335FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5433-6")> _
    Public Property Q07A0704AC54336() As Decimal
        Get
            Return Me.q07A0704AC54336Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54336Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54336Specified() As Boolean
        Get
            Return Me.q07A0704AC54336FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54336FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5433-7")> _
    Public Property Q07A0704AC54337() As Decimal
        Get
            Return Me.q07A0704AC54337Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54337Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54337Specified() As Boolean
        Get
            Return Me.q07A0704AC54337FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54337FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Long entry of C5434. Converting it to Integer elsewhere would overflow above
    ''' 2,147,483,647, so callers should keep it as Long.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5434-1")> _
    Public Property Q07A0704AC54341() As Long
        Get
            Return Me.q07A0704AC54341Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54341Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54341Specified() As Boolean
        Get
            ' This is a plain read. There is no lazy default or computation, so two reads with no
            ' set in between always return the same Boolean.
            Return Me.q07A0704AC54341FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54341FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5434-2")> _
    Public Property Q07A0704AC54342() As Decimal
        Get
            Return Me.q07A0704AC54342Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54342Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54342Specified() As Boolean
        Get
            Return Me.q07A0704AC54342FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54342FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5434-3")> _
    Public Property Q07A0704AC54343() As Decimal
        Get
            Return Me.q07A0704AC54343Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54343Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54343Specified() As Boolean
        Get
            Return Me.q07A0704AC54343FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54343FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5434-4")> _
    Public Property Q07A0704AC54344() As Decimal
        Get
            Return Me.q07A0704AC54344Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54344Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54344Specified() As Boolean
        Get
            Return Me.q07A0704AC54344FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54344FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Negative values are written with a leading minus, so -250.75 serializes as "-250.75". On
    ''' read, the same text parses back to -250.75 with its scale kept.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5434-5")> _
    Public Property Q07A0704AC54345() As Decimal
        Get
            Return Me.q07A0704AC54345Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54345Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54345Specified() As Boolean
        Get
            Return Me.q07A0704AC54345FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54345FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5434-6")> _
    Public Property Q07A0704AC54346() As Decimal
        Get
            Return Me.q07A0704AC54346Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54346Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54346Specified() As Boolean
        Get
            Return Me.q07A0704AC54346FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54346FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5434-7")> _
    Public Property Q07A0704AC54347() As Decimal
        Get
            Return Me.q07A0704AC54347Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54347Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54347Specified() As Boolean
        Get
            Return Me.q07A0704AC54347FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54347FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Holds whole numbers for "Q07A-0704A-C5435-1". A Decimal value from elsewhere must be
    ''' converted before it is assigned, and the conversion decides how any fraction is rounded
    ''' before it reaches the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5435-1")> _
    Public Property Q07A0704AC54351() As Long
        Get
            Return Me.q07A0704AC54351Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54351Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54351Specified() As Boolean
        Get
            Return Me.q07A0704AC54351FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54351FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5435-2")> _
    Public Property Q07A0704AC54352() As Decimal
        Get
            Return Me.q07A0704AC54352Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning a new number does not change Q07A0704AC54352Specified. Overwriting a value
            ' that came from XML keeps the flag True, while overwriting one on a new object keeps
            ' it False.
            Me.q07A0704AC54352Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54352Specified() As Boolean
        Get
            Return Me.q07A0704AC54352FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54352FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5435-3")> _
    Public Property Q07A0704AC54353() As Decimal
        Get
            Return Me.q07A0704AC54353Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54353Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54353Specified() As Boolean
        Get
            Return Me.q07A0704AC54353FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54353FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5435-4")> _
    Public Property Q07A0704AC54354() As Decimal
        Get
            Return Me.q07A0704AC54354Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54354Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54354Specified() As Boolean
        Get
            Return Me.q07A0704AC54354FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54354FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like every Decimal element here, it sets no DataType or IsNullable on the attribute. The
    ''' default xs:decimal mapping therefore applies, and the paired flag is the only way to express
    ''' absence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5435-5")> _
    Public Property Q07A0704AC54355() As Decimal
        Get
            Return Me.q07A0704AC54355Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54355Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54355Specified() As Boolean
        Get
            Return Me.q07A0704AC54355FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54355FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5435-6")> _
    Public Property Q07A0704AC54356() As Decimal
        Get
            Return Me.q07A0704AC54356Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54356Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54356Specified() As Boolean
        Get
            Return Me.q07A0704AC54356FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54356FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5435-7")> _
    Public Property Q07A0704AC54357() As Decimal
        Get
            Return Me.q07A0704AC54357Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54357Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54357Specified() As Boolean
        Get
            Return Me.q07A0704AC54357FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54357FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Long entry of C5436. Sign, range and format follow the same rules as the earlier
    ''' -1 entries, because each -1 entry is declared the same way.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5436-1")> _
    Public Property Q07A0704AC54361() As Long
        Get
            Return Me.q07A0704AC54361Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54361Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54361Specified() As Boolean
        Get
            Return Me.q07A0704AC54361FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54361FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5436-2")> _
    Public Property Q07A0704AC54362() As Decimal
        Get
            Return Me.q07A0704AC54362Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54362Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54362Specified() As Boolean
        Get
            Return Me.q07A0704AC54362FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54362FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5436-3")> _
    Public Property Q07A0704AC54363() As Decimal
        Get
            Return Me.q07A0704AC54363Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54363Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54363Specified() As Boolean
        Get
            Return Me.q07A0704AC54363FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54363FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This entry maps to "Q07A-0704A-C5436-4". Changing the type from Decimal to Double would
    ''' change the output text for values such as 0.1 sums, and so change the document format.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5436-4")> _
    Public Property Q07A0704AC54364() As Decimal
        Get
            Return Me.q07A0704AC54364Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54364Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54364Specified() As Boolean
        Get
            Return Me.q07A0704AC54364FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54364FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5436-5")> _
    Public Property Q07A0704AC54365() As Decimal
        Get
            Return Me.q07A0704AC54365Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54365Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54365Specified() As Boolean
        Get
            Return Me.q07A0704AC54365FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54365FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5436-6")> _
    Public Property Q07A0704AC54366() As Decimal
        Get
            Return Me.q07A0704AC54366Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54366Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54366Specified() As Boolean
        Get
            Return Me.q07A0704AC54366FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54366FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5436-7")> _
    Public Property Q07A0704AC54367() As Decimal
        Get
            Return Me.q07A0704AC54367Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54367Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54367Specified() As Boolean
        Get
            Return Me.q07A0704AC54367FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54367FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Long entry of C5437. It stays independent of the C5437 Decimals; nothing here
    ''' adds the Decimals up or checks them against this count or code.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5437-1")> _
    Public Property Q07A0704AC54371() As Long
        Get
            Return Me.q07A0704AC54371Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54371Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54371Specified() As Boolean
        Get
            Return Me.q07A0704AC54371FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54371FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5437-2")> _
    Public Property Q07A0704AC54372() As Decimal
        Get
            Return Me.q07A0704AC54372Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54372Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54372Specified() As Boolean
        Get
            ' Serialization reads this getter once per object being written. Returning False there
            ' drops "Q07A-0704A-C5437-2" from that object's output, whatever the Decimal holds.
            Return Me.q07A0704AC54372FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54372FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5437-3")> _
    Public Property Q07A0704AC54373() As Decimal
        Get
            Return Me.q07A0704AC54373Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54373Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54373Specified() As Boolean
        Get
            Return Me.q07A0704AC54373FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54373FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5437-4")> _
    Public Property Q07A0704AC54374() As Decimal
        Get
            Return Me.q07A0704AC54374Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54374Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54374Specified() As Boolean
        Get
            Return Me.q07A0704AC54374FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54374FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An element that appears with text that does not parse, such as "abc", stops the whole
    ''' Deserialize call. Partial results are not returned, so one bad entry fails the entire
    ''' document.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5437-5")> _
    Public Property Q07A0704AC54375() As Decimal
        Get
            Return Me.q07A0704AC54375Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54375Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54375Specified() As Boolean
        Get
            Return Me.q07A0704AC54375FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54375FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5437-6")> _
    Public Property Q07A0704AC54376() As Decimal
        Get
            Return Me.q07A0704AC54376Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54376Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54376Specified() As Boolean
        Get
            Return Me.q07A0704AC54376FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54376FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5437-7")> _
    Public Property Q07A0704AC54377() As Decimal
        Get
            Return Me.q07A0704AC54377Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54377Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54377Specified() As Boolean
        Get
            Return Me.q07A0704AC54377FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54377FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Long entry of the last group, C5438. It follows the same value-plus-flag pattern
    ''' and the same whole-number parsing rules as the earlier -1 entries.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5438-1")> _
    Public Property Q07A0704AC54381() As Long
        Get
            Return Me.q07A0704AC54381Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54381Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54381Specified() As Boolean
        Get
            Return Me.q07A0704AC54381FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54381FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This Decimal is paired with Q07A0704AC54382Specified. Both must be set for
    ''' "Q07A-0704A-C5438-2" to be written, for example 3.75 with the flag True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5438-2")> _
    Public Property Q07A0704AC54382() As Decimal
        Get
            Return Me.q07A0704AC54382Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54382Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0704AC54382Specified() As Boolean
        Get
            Return Me.q07A0704AC54382FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54382FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last value property shown, mapped to "Q07A-0704A-C5438-3". It is read and
    ''' written in the same way as the other Decimal entries.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5438-3")> _
    Public Property Q07A0704AC54383() As Decimal
        Get
            Return Me.q07A0704AC54383Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter stores the value unchanged. It does no rounding, so a value with more
            ' decimal places than the receiving system expects is written with all of them.
            Me.q07A0704AC54383Field = value
        End Set
    End Property
End Class
