' Holds numeric answers as properties that XmlSerializer maps to hyphenated XML element names, and
' pairs each value with a Boolean flag that decides whether its element is written. Each value
' property reads and writes a private backing field, and each Specified property reads and writes
' a separate Boolean field. The serializer does not write a flag as data but finds it by its name
' and checks it before writing the matching element. On serialization a value is written only when
' its flag is True, and on deserialization the serializer sets the flag to True for each element
' it reads. Code that builds an instance must therefore set both the value and its flag.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml
Imports System.Xml.Serialization

Partial Public Class AnexoBType

    ''' <summary>
    ''' Marked XmlIgnore, so it is never written as data of its own. XmlSerializer pairs any public
    ''' Boolean named member-plus-Specified with the member whose name it extends, and reads it
    ''' before writing that member. Its default of False means a new object writes nothing for
    ''' Q064-B5074.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5074Specified As Boolean
        Get
            ' Returns the stored flag as it is. Nothing derives it from the value, so a nonzero
            ' number with this flag False is still left out of the output.
            Return Me.q064B5074FieldSpecified
        End Get
        Set
            ' Assigning the flag leaves every value field untouched. Setting it False hides an
            ' element without clearing its number, and setting it True later brings the old number
            ' back into the output.
            Me.q064B5074FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The attribute string, not the property name, fixes the XML element name. The hyphen in
    ''' Q064-B5075 is legal in XML but not in a VB identifier, so code uses Q064B5075. Renaming the
    ''' property leaves the XML unchanged, while editing the string changes both what is written and
    ''' what is accepted on read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5075")>
    Public Property Q064B5075 As Decimal
        Get
            ' Decimal is a value type, so an element that was never read comes back as 0 rather
            ' than Nothing. Only Q064B5075Specified tells a real 0 apart from an absent element.
            Return Me.q064B5075Field
        End Get
        Set
            ' There is no range or sign check, so any Decimal, negative ones included, is stored
            ' as given. XmlSerializer writes it in invariant culture, so 1234.5 becomes the text
            ' 1234.5 even on a thread whose culture uses a comma separator.
            Me.q064B5075Field = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: Q064B5075 = 0 with this flag True writes
    ''' &lt;Q064-B5075&gt;0&lt;/Q064-B5075&gt;. The same value with the flag False writes no
    ''' Q064-B5075 element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5075Specified As Boolean
        Get
            Return Me.q064B5075FieldSpecified
        End Get
        Set
            ' Neither setter touches the other's field, so value and flag may be assigned in
            ' either order. Both only need to be set before Serialize runs.
            Me.q064B5075FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Incoming text must parse as xs:decimal. The texts 1.5 and -1.5 are read, but 1,5 or the
    ''' exponent form 1E3 make Deserialize throw InvalidOperationException instead of storing
    ''' anything.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5076")>
    Public Property Q064B5076 As Decimal
        Get
            ' Reading the value has no side effect, so code that only inspects Q064B5076 does not
            ' mark it for output.
            Return Me.q064B5076Field
        End Get
        Set
            Me.q064B5076Field = value
        End Set
    End Property

    ''' <summary>
    ''' While deserializing, the serializer sets this to True when Q064-B5076 appears in the input.
    ''' If the element is absent, the flag keeps the Boolean default of False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5076Specified As Boolean
        Get
            Return Me.q064B5076FieldSpecified
        End Get
        Set
            Me.q064B5076FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The file compiles under Option Strict Off, so Q064B5077 = 3.14 (a Double literal) or
    ''' Q064B5077 = "12" compiles with an implicit conversion. A non-numeric string such as "abc"
    ''' fails only at run time, with InvalidCastException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5077")>
    Public Property Q064B5077 As Decimal
        Get
            Return Me.q064B5077Field
        End Get
        Set
            ' Decimal keeps its scale, so 10.50D is written as 10.50 and 10.5D as 10.5. The output
            ' text depends on how the value was produced, not only on its numeric size.
            Me.q064B5077Field = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this True while Q064B5077 still holds its default writes an explicit 0 element. A
    ''' reader then sees the element as present with value 0 rather than absent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5077Specified As Boolean
        Get
            Return Me.q064B5077FieldSpecified
        End Get
        Set
            Me.q064B5077FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5078")>
    Public Property Q064B5078 As Decimal
        Get
            Return Me.q064B5078Field
        End Get
        Set
            ' An empty element such as <Q064-B5078/> cannot be parsed as a decimal. The whole
            ' Deserialize call then fails rather than leaving 0 here.
            Me.q064B5078Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5078Specified As Boolean
        Get
            ' Flags are set per element, so any mix is possible. Q064-B5078 can be written while
            ' its neighbours Q064-B5077 and Q064-B5079 are not, and nothing in this type requires
            ' them to appear together.
            Return Me.q064B5078FieldSpecified
        End Get
        Set
            Me.q064B5078FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Whitespace around the number is tolerated on read: the text " 42.00 " loads as 42.00, and
    ''' the output then carries no surrounding spaces.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5079")>
    Public Property Q064B5079 As Decimal
        Get
            Return Me.q064B5079Field
        End Get
        Set
            Me.q064B5079Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5079Specified As Boolean
        Get
            Return Me.q064B5079FieldSpecified
        End Get
        Set
            Me.q064B5079FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5080")>
    Public Property Q064B5080 As Decimal
        Get
            Return Me.q064B5080Field
        End Get
        Set
            ' Decimal holds 28 to 29 significant digits and a base-ten scale, so a value such as
            ' 0.1 is stored exactly, unlike with Double. Sums built from these properties
            ' therefore pick up no binary rounding error.
            Me.q064B5080Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5080Specified As Boolean
        Get
            Return Me.q064B5080FieldSpecified
        End Get
        Set
            Me.q064B5080FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5081")>
    Public Property Q064B5081 As Decimal
        Get
            Return Me.q064B5081Field
        End Get
        Set
            Me.q064B5081Field = value
        End Set
    End Property

    ''' <summary>
    ''' When copying an answer from one instance to another, the flag has to travel with the value.
    ''' Copying Q064B5081 alone leaves the target's flag False, and the copied number is dropped on
    ''' output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5081Specified As Boolean
        Get
            Return Me.q064B5081FieldSpecified
        End Get
        Set
            Me.q064B5081FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5082")>
    Public Property Q064B5082 As Decimal
        Get
            Return Me.q064B5082Field
        End Get
        Set
            Me.q064B5082Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5082Specified As Boolean
        Get
            ' Nothing clears or resets the flag automatically. After Deserialize, a True flag
            ' stays True even if code later sets Q064B5082 to 0, and that 0 is then written.
            Return Me.q064B5082FieldSpecified
        End Get
        Set
            Me.q064B5082FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5083")>
    Public Property Q064B5083 As Decimal
        Get
            Return Me.q064B5083Field
        End Get
        Set
            Me.q064B5083Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5083Specified As Boolean
        Get
            Return Me.q064B5083FieldSpecified
        End Get
        Set
            Me.q064B5083FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Because the class is Partial, every member name must be unique across all declarations of
    ''' AnexoBType. XmlSerializer treats those declarations as one class when it builds the element
    ''' mapping for Q064-B5084 and its siblings.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5084")>
    Public Property Q064B5084 As Decimal
        Get
            Return Me.q064B5084Field
        End Get
        Set
            Me.q064B5084Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5084Specified As Boolean
        Get
            Return Me.q064B5084FieldSpecified
        End Get
        Set
            Me.q064B5084FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5085")>
    Public Property Q064B5085 As Decimal
        Get
            Return Me.q064B5085Field
        End Get
        Set
            Me.q064B5085Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5085Specified As Boolean
        Get
            Return Me.q064B5085FieldSpecified
        End Get
        Set
            Me.q064B5085FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5086")>
    Public Property Q064B5086 As Decimal
        Get
            Return Me.q064B5086Field
        End Get
        Set
            ' Decimal.MaxValue is accepted here and written in full as its 29-digit integer text.
            ' No rounding is applied on the way out.
            Me.q064B5086Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5086Specified As Boolean
        Get
            Return Me.q064B5086FieldSpecified
        End Get
        Set
            Me.q064B5086FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5087")>
    Public Property Q064B5087 As Decimal
        Get
            Return Me.q064B5087Field
        End Get
        Set
            Me.q064B5087Field = value
        End Set
    End Property

    ''' <summary>
    ''' This flag carries XmlIgnore, so it is never filled from an element named Q064B5087Specified.
    ''' Input XML cannot switch it off directly, only by leaving out Q064-B5087.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5087Specified As Boolean
        Get
            Return Me.q064B5087FieldSpecified
        End Get
        Set
            Me.q064B5087FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5088")>
    Public Property Q064B5088 As Decimal
        Get
            Return Me.q064B5088Field
        End Get
        Set
            Me.q064B5088Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5088Specified As Boolean
        Get
            Return Me.q064B5088FieldSpecified
        End Get
        Set
            Me.q064B5088FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A minus sign is kept on both paths: -0.75 is written as -0.75 and read back unchanged. A
    ''' leading plus, as in +0.75, is accepted on read but never produced on write.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5089")>
    Public Property Q064B5089 As Decimal
        Get
            Return Me.q064B5089Field
        End Get
        Set
            Me.q064B5089Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5089Specified As Boolean
        Get
            Return Me.q064B5089FieldSpecified
        End Get
        Set
            Me.q064B5089FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5090")>
    Public Property Q064B5090 As Decimal
        Get
            Return Me.q064B5090Field
        End Get
        Set
            Me.q064B5090Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5090Specified As Boolean
        Get
            ' Round trip: an object with Q064B5090 = 7 and this flag True serializes to
            ' <Q064-B5090>7</Q064-B5090>. Deserializing that text yields 7 and sets this flag True
            ' again, so the pair comes back unchanged.
            Return Me.q064B5090FieldSpecified
        End Get
        Set
            Me.q064B5090FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5091")>
    Public Property Q064B5091 As Decimal
        Get
            Return Me.q064B5091Field
        End Get
        Set
            Me.q064B5091Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5091Specified As Boolean
        Get
            Return Me.q064B5091FieldSpecified
        End Get
        Set
            Me.q064B5091FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5092")>
    Public Property Q064B5092 As Decimal
        Get
            Return Me.q064B5092Field
        End Get
        Set
            Me.q064B5092Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5092Specified As Boolean
        Get
            Return Me.q064B5092FieldSpecified
        End Get
        Set
            Me.q064B5092FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5093")>
    Public Property Q064B5093 As Decimal
        Get
            Return Me.q064B5093Field
        End Get
        Set
            ' The setter stores the Decimal exactly as given, with no rounding to a fixed number
            ' of places. For example, 3.14159 stays 3.14159 in the written element.
            Me.q064B5093Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5093Specified As Boolean
        Get
            Return Me.q064B5093FieldSpecified
        End Get
        Set
            Me.q064B5093FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5094")>
    Public Property Q064B5094 As Decimal
        Get
            Return Me.q064B5094Field
        End Get
        Set
            Me.q064B5094Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5094Specified As Boolean
        Get
            Return Me.q064B5094FieldSpecified
        End Get
        Set
            Me.q064B5094FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5095")>
    Public Property Q064B5095 As Decimal
        Get
            Return Me.q064B5095Field
        End Get
        Set
            Me.q064B5095Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5095Specified As Boolean
        Get
            Return Me.q064B5095FieldSpecified
        End Get
        Set
            Me.q064B5095FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5096")>
    Public Property Q064B5096 As Decimal
        Get
            Return Me.q064B5096Field
        End Get
        Set
            Me.q064B5096Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5096Specified As Boolean
        Get
            Return Me.q064B5096FieldSpecified
        End Get
        Set
            Me.q064B5096FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' As with every Q064 member, the name in code is the XML name with its single hyphen removed,
    ''' so Q064-B5097 maps to Q064B5097.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5097")>
    Public Property Q064B5097 As Decimal
        Get
            Return Me.q064B5097Field
        End Get
        Set
            Me.q064B5097Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5097Specified As Boolean
        Get
            Return Me.q064B5097FieldSpecified
        End Get
        Set
            Me.q064B5097FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5098")>
    Public Property Q064B5098 As Decimal
        Get
            Return Me.q064B5098Field
        End Get
        Set
            Me.q064B5098Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5098Specified As Boolean
        Get
            Return Me.q064B5098FieldSpecified
        End Get
        Set
            Me.q064B5098FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5099")>
    Public Property Q064B5099 As Decimal
        Get
            Return Me.q064B5099Field
        End Get
        Set
            Me.q064B5099Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5099Specified As Boolean
        Get
            ' A Boolean cannot be Nothing, so tri-state meaning comes from combining this flag
            ' with the value. Flag False means absent, and flag True with 0 means an explicit
            ' zero.
            Return Me.q064B5099FieldSpecified
        End Get
        Set
            Me.q064B5099FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5100")>
    Public Property Q064B5100 As Decimal
        Get
            Return Me.q064B5100Field
        End Get
        Set
            Me.q064B5100Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5100Specified As Boolean
        Get
            Return Me.q064B5100FieldSpecified
        End Get
        Set
            Me.q064B5100FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5101")>
    Public Property Q064B5101 As Decimal
        Get
            Return Me.q064B5101Field
        End Get
        Set
            Me.q064B5101Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5101Specified As Boolean
        Get
            Return Me.q064B5101FieldSpecified
        End Get
        Set
            Me.q064B5101FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5102")>
    Public Property Q064B5102 As Decimal
        Get
            ' XmlSerializer.Deserialize builds a new AnexoBType for each document. Flags from an
            ' earlier object therefore never carry into the new result, which starts with every
            ' flag False except those whose elements are present.
            Return Me.q064B5102Field
        End Get
        Set
            Me.q064B5102Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5102Specified As Boolean
        Get
            Return Me.q064B5102FieldSpecified
        End Get
        Set
            Me.q064B5102FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5103")>
    Public Property Q064B5103 As Decimal
        Get
            Return Me.q064B5103Field
        End Get
        Set
            Me.q064B5103Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5103Specified As Boolean
        Get
            Return Me.q064B5103FieldSpecified
        End Get
        Set
            Me.q064B5103FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5104")>
    Public Property Q064B5104 As Decimal
        Get
            Return Me.q064B5104Field
        End Get
        Set
            Me.q064B5104Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5104Specified As Boolean
        Get
            Return Me.q064B5104FieldSpecified
        End Get
        Set
            Me.q064B5104FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5105")>
    Public Property Q064B5105 As Decimal
        Get
            Return Me.q064B5105Field
        End Get
        Set
            Me.q064B5105Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5105Specified As Boolean
        Get
            Return Me.q064B5105FieldSpecified
        End Get
        Set
            Me.q064B5105FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5106")>
    Public Property Q064B5106 As Decimal
        Get
            Return Me.q064B5106Field
        End Get
        Set
            Me.q064B5106Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5106Specified As Boolean
        Get
            Return Me.q064B5106FieldSpecified
        End Get
        Set
            Me.q064B5106FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5107")>
    Public Property Q064B5107 As Decimal
        Get
            Return Me.q064B5107Field
        End Get
        Set
            Me.q064B5107Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5107Specified As Boolean
        Get
            Return Me.q064B5107FieldSpecified
        End Get
        Set
            Me.q064B5107FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q064-B5108")>
    Public Property Q064B5108 As Decimal
        Get
            Return Me.q064B5108Field
        End Get
        Set
            Me.q064B5108Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5108Specified As Boolean
        Get
            Return Me.q064B5108FieldSpecified
        End Get
        Set
            Me.q064B5108FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last element of the Q064 run. The run holds consecutive Decimal elements from
    ''' Q064-B5075 to Q064-B5109, each with its own flag, before the numbered Q065 triplets begin.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5109")>
    Public Property Q064B5109 As Decimal
        Get
            Return Me.q064B5109Field
        End Get
        Set
            Me.q064B5109Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q064B5109Specified As Boolean
        Get
            Return Me.q064B5109FieldSpecified
        End Get
        Set
            Me.q064B5109FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is the first member of triplet B1501. The -1 element is Long, while its -2 and -3
    ''' siblings are Decimal. Element text with a fraction such as 2.5 makes Deserialize throw
    ''' instead of rounding or truncating.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1501-1")>
    Public Property Q065B15011 As Long
        Get
            Return Me.q065B15011Field
        End Get
        Set
            ' Under Option Strict Off, assigning a Decimal or Double here converts implicitly, and
            ' VB rounds halves to the even neighbour: 2.5 becomes 2 and 3.5 becomes 4. A source
            ' value outside the Long range throws OverflowException.
            Me.q065B15011Field = value
        End Set
    End Property

    ''' <summary>
    ''' This is the flag for the Long member. Its default of False means that a count of 0, or any
    ''' other count, is not written unless this is set True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15011Specified As Boolean
        Get
            Return Me.q065B15011FieldSpecified
        End Get
        Set
            Me.q065B15011FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Dropping both hyphens from Q065-B1501-2 gives the property name Q065B15012. A value member
    ''' with no matching Specified flag would be written by the serializer on every call, even as 0,
    ''' so each member here has its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1501-2")>
    Public Property Q065B15012 As Decimal
        Get
            Return Me.q065B15012Field
        End Get
        Set
            ' The -2 and -3 members are Decimal, so a fractional value such as 12.75 is kept here,
            ' while the -1 member of the same triplet would reject it on read.
            Me.q065B15012Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15012Specified As Boolean
        Get
            Return Me.q065B15012FieldSpecified
        End Get
        Set
            Me.q065B15012FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1501-3")>
    Public Property Q065B15013 As Decimal
        Get
            Return Me.q065B15013Field
        End Get
        Set
            Me.q065B15013Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15013Specified As Boolean
        Get
            Return Me.q065B15013FieldSpecified
        End Get
        Set
            Me.q065B15013FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Triplet B1502 repeats the B1501 layout: Long -1, then Decimal -2 and -3, which makes six
    ''' properties once the flags are counted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1502-1")>
    Public Property Q065B15021 As Long
        Get
            Return Me.q065B15021Field
        End Get
        Set
            Me.q065B15021Field = value
        End Set
    End Property

    ''' <summary>
    ''' The three flags in a triplet are independent. Writing Q065-B1502-1 alone while -2 and -3
    ''' stay unflagged is allowed, and nothing here checks that a triplet is complete.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15021Specified As Boolean
        Get
            Return Me.q065B15021FieldSpecified
        End Get
        Set
            Me.q065B15021FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1502-2")>
    Public Property Q065B15022 As Decimal
        Get
            Return Me.q065B15022Field
        End Get
        Set
            Me.q065B15022Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15022Specified As Boolean
        Get
            Return Me.q065B15022FieldSpecified
        End Get
        Set
            Me.q065B15022FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1502-3")>
    Public Property Q065B15023 As Decimal
        Get
            Return Me.q065B15023Field
        End Get
        Set
            Me.q065B15023Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15023Specified As Boolean
        Get
            Return Me.q065B15023FieldSpecified
        End Get
        Set
            Me.q065B15023FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1503-1")>
    Public Property Q065B15031 As Long
        Get
            ' An absent Q065-B1503-1 reads back as Long 0 with its flag False. Code that adds up
            ' the -1 counts across triplets must test each flag if an absent count has to differ
            ' from a stated zero.
            Return Me.q065B15031Field
        End Get
        Set
            Me.q065B15031Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15031Specified As Boolean
        Get
            Return Me.q065B15031FieldSpecified
        End Get
        Set
            Me.q065B15031FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1503-2")>
    Public Property Q065B15032 As Decimal
        Get
            Return Me.q065B15032Field
        End Get
        Set
            Me.q065B15032Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15032Specified As Boolean
        Get
            Return Me.q065B15032FieldSpecified
        End Get
        Set
            Me.q065B15032FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1503-3")>
    Public Property Q065B15033 As Decimal
        Get
            Return Me.q065B15033Field
        End Get
        Set
            Me.q065B15033Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15033Specified As Boolean
        Get
            Return Me.q065B15033FieldSpecified
        End Get
        Set
            Me.q065B15033FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1504-1")>
    Public Property Q065B15041 As Long
        Get
            Return Me.q065B15041Field
        End Get
        Set
            ' Long covers -9223372036854775808 to 9223372036854775807. Element text one above that
            ' maximum makes Deserialize throw rather than wrap around.
            Me.q065B15041Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15041Specified As Boolean
        Get
            Return Me.q065B15041FieldSpecified
        End Get
        Set
            Me.q065B15041FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1504-2")>
    Public Property Q065B15042 As Decimal
        Get
            Return Me.q065B15042Field
        End Get
        Set
            Me.q065B15042Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15042Specified As Boolean
        Get
            Return Me.q065B15042FieldSpecified
        End Get
        Set
            Me.q065B15042FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1504-3")>
    Public Property Q065B15043 As Decimal
        Get
            Return Me.q065B15043Field
        End Get
        Set
            Me.q065B15043Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15043Specified As Boolean
        Get
            Return Me.q065B15043FieldSpecified
        End Get
        Set
            Me.q065B15043FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1505-1")>
    Public Property Q065B15051 As Long
        Get
            Return Me.q065B15051Field
        End Get
        Set
            ' Long values are written as plain digits with no grouping or decimal point, so 1500
            ' is written as 1500, never as 1,500 or 1500.0.
            Me.q065B15051Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15051Specified As Boolean
        Get
            Return Me.q065B15051FieldSpecified
        End Get
        Set
            Me.q065B15051FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1505-2")>
    Public Property Q065B15052 As Decimal
        Get
            Return Me.q065B15052Field
        End Get
        Set
            Me.q065B15052Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15052Specified As Boolean
        Get
            Return Me.q065B15052FieldSpecified
        End Get
        Set
            Me.q065B15052FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1505-3")>
    Public Property Q065B15053 As Decimal
        Get
            Return Me.q065B15053Field
        End Get
        Set
            Me.q065B15053Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15053Specified As Boolean
        Get
            Return Me.q065B15053FieldSpecified
        End Get
        Set
            Me.q065B15053FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1506-1")>
    Public Property Q065B15061 As Long
        Get
            Return Me.q065B15061Field
        End Get
        Set
            Me.q065B15061Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15061Specified As Boolean
        Get
            Return Me.q065B15061FieldSpecified
        End Get
        Set
            Me.q065B15061FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1506-2")>
    Public Property Q065B15062 As Decimal
        Get
            Return Me.q065B15062Field
        End Get
        Set
            ' No relation between the -2 and -3 Decimal members of a triplet is checked. Giving
            ' both the same number, or -3 a larger value than -2, is stored and written as given.
            Me.q065B15062Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15062Specified As Boolean
        Get
            Return Me.q065B15062FieldSpecified
        End Get
        Set
            Me.q065B15062FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1506-3")>
    Public Property Q065B15063 As Decimal
        Get
            Return Me.q065B15063Field
        End Get
        Set
            Me.q065B15063Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15063Specified As Boolean
        Get
            Return Me.q065B15063FieldSpecified
        End Get
        Set
            Me.q065B15063FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1507-1")>
    Public Property Q065B15071 As Long
        Get
            Return Me.q065B15071Field
        End Get
        Set
            Me.q065B15071Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15071Specified As Boolean
        Get
            Return Me.q065B15071FieldSpecified
        End Get
        Set
            Me.q065B15071FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1507-2")>
    Public Property Q065B15072 As Decimal
        Get
            Return Me.q065B15072Field
        End Get
        Set
            Me.q065B15072Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15072Specified As Boolean
        Get
            Return Me.q065B15072FieldSpecified
        End Get
        Set
            Me.q065B15072FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1507-3")>
    Public Property Q065B15073 As Decimal
        Get
            Return Me.q065B15073Field
        End Get
        Set
            Me.q065B15073Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15073Specified As Boolean
        Get
            Return Me.q065B15073FieldSpecified
        End Get
        Set
            Me.q065B15073FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1508-1")>
    Public Property Q065B15081 As Long
        Get
            Return Me.q065B15081Field
        End Get
        Set
            Me.q065B15081Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15081Specified As Boolean
        Get
            ' This is the flag of the Long member of B1508. It starts False, so a count set to a
            ' positive number such as 3 is still dropped from output until this flag is True.
            Return Me.q065B15081FieldSpecified
        End Get
        Set
            Me.q065B15081FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1508-2")>
    Public Property Q065B15082 As Decimal
        Get
            Return Me.q065B15082Field
        End Get
        Set
            Me.q065B15082Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15082Specified As Boolean
        Get
            Return Me.q065B15082FieldSpecified
        End Get
        Set
            Me.q065B15082FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1508-3")>
    Public Property Q065B15083 As Decimal
        Get
            Return Me.q065B15083Field
        End Get
        Set
            Me.q065B15083Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15083Specified As Boolean
        Get
            Return Me.q065B15083FieldSpecified
        End Get
        Set
            Me.q065B15083FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1509-1")>
    Public Property Q065B15091 As Long
        Get
            Return Me.q065B15091Field
        End Get
        Set
            Me.q065B15091Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15091Specified As Boolean
        Get
            Return Me.q065B15091FieldSpecified
        End Get
        Set
            Me.q065B15091FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1509-2")>
    Public Property Q065B15092 As Decimal
        Get
            Return Me.q065B15092Field
        End Get
        Set
            Me.q065B15092Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15092Specified As Boolean
        Get
            Return Me.q065B15092FieldSpecified
        End Get
        Set
            Me.q065B15092FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1509-3")>
    Public Property Q065B15093 As Decimal
        Get
            Return Me.q065B15093Field
        End Get
        Set
            Me.q065B15093Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15093Specified As Boolean
        Get
            Return Me.q065B15093FieldSpecified
        End Get
        Set
            Me.q065B15093FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The same triplet layout continues from group B1510 on. Group numbers run from 1501 through
    ''' 1514, and in each group the -1 member is the only Long.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1510-1")>
    Public Property Q065B15101 As Long
        Get
            Return Me.q065B15101Field
        End Get
        Set
            Me.q065B15101Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15101Specified As Boolean
        Get
            Return Me.q065B15101FieldSpecified
        End Get
        Set
            Me.q065B15101FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1510-2")>
    Public Property Q065B15102 As Decimal
        Get
            Return Me.q065B15102Field
        End Get
        Set
            Me.q065B15102Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15102Specified As Boolean
        Get
            Return Me.q065B15102FieldSpecified
        End Get
        Set
            Me.q065B15102FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1510-3")>
    Public Property Q065B15103 As Decimal
        Get
            Return Me.q065B15103Field
        End Get
        Set
            Me.q065B15103Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15103Specified As Boolean
        Get
            Return Me.q065B15103FieldSpecified
        End Get
        Set
            Me.q065B15103FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1511-1")>
    Public Property Q065B15111 As Long
        Get
            Return Me.q065B15111Field
        End Get
        Set
            ' There is no lower bound here, so a negative count such as -4 is stored and written
            ' as -4.
            Me.q065B15111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15111Specified As Boolean
        Get
            Return Me.q065B15111FieldSpecified
        End Get
        Set
            Me.q065B15111FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1511-2")>
    Public Property Q065B15112 As Decimal
        Get
            Return Me.q065B15112Field
        End Get
        Set
            Me.q065B15112Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15112Specified As Boolean
        Get
            Return Me.q065B15112FieldSpecified
        End Get
        Set
            Me.q065B15112FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1511-3")>
    Public Property Q065B15113 As Decimal
        Get
            Return Me.q065B15113Field
        End Get
        Set
            Me.q065B15113Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15113Specified As Boolean
        Get
            Return Me.q065B15113FieldSpecified
        End Get
        Set
            Me.q065B15113FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1512-1")>
    Public Property Q065B15121 As Long
        Get
            Return Me.q065B15121Field
        End Get
        Set
            Me.q065B15121Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15121Specified As Boolean
        Get
            ' The serializer sets this flag when Q065-B1512-1 is read, even if its text is 0. A
            ' True flag with value 0 after loading therefore means the input stated zero.
            Return Me.q065B15121FieldSpecified
        End Get
        Set
            Me.q065B15121FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1512-2")>
    Public Property Q065B15122 As Decimal
        Get
            Return Me.q065B15122Field
        End Get
        Set
            Me.q065B15122Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15122Specified As Boolean
        Get
            Return Me.q065B15122FieldSpecified
        End Get
        Set
            Me.q065B15122FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1512-3")>
    Public Property Q065B15123 As Decimal
        Get
            Return Me.q065B15123Field
        End Get
        Set
            Me.q065B15123Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15123Specified As Boolean
        Get
            Return Me.q065B15123FieldSpecified
        End Get
        Set
            Me.q065B15123FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The same mapping applies again: Q065-B1513-1 loses both hyphens to become Q065B15131. The
    ''' attribute string must stay as it is when refactoring, so that existing XML still binds to
    ''' this member.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1513-1")>
    Public Property Q065B15131 As Long
        Get
            Return Me.q065B15131Field
        End Get
        Set
            Me.q065B15131Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15131Specified As Boolean
        Get
            Return Me.q065B15131FieldSpecified
        End Get
        Set
            Me.q065B15131FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1513-2")>
    Public Property Q065B15132 As Decimal
        Get
            Return Me.q065B15132Field
        End Get
        Set
            Me.q065B15132Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15132Specified As Boolean
        Get
            Return Me.q065B15132FieldSpecified
        End Get
        Set
            Me.q065B15132FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1513-3")>
    Public Property Q065B15133 As Decimal
        Get
            Return Me.q065B15133Field
        End Get
        Set
            Me.q065B15133Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15133Specified As Boolean
        Get
            Return Me.q065B15133FieldSpecified
        End Get
        Set
            Me.q065B15133FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group B1514 is the last group and holds two members, the Long -1 and the Decimal -2, instead
    ''' of three.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1514-1")>
    Public Property Q065B15141 As Long
        Get
            Return Me.q065B15141Field
        End Get
        Set
            Me.q065B15141Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15141Specified As Boolean
        Get
            Return Me.q065B15141FieldSpecified
        End Get
        Set
            Me.q065B15141FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q065-B1514-2")>
    Public Property Q065B15142 As Decimal
        Get
            Return Me.q065B15142Field
        End Get
        Set
            ' As with every Decimal member here, the value is held exactly and written in
            ' invariant culture, so 0.05 is stored as 0.05 and written with a dot separator.
            Me.q065B15142Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q065B15142Specified As Boolean
        Get
            ' This is the last flag declared here. Setting it True while Q065B15142 is still at
            ' its default writes <Q065-B1514-2>0</Q065-B1514-2>.
            Return Me.q065B15142FieldSpecified
        End Get
        Set
            Me.q065B15142FieldSpecified = value
        End Set
    End Property

End Class
