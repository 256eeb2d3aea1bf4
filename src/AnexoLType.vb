' Holds one annex of a declaration as a plain data object that XmlSerializer writes to and reads
' from XML in the namespace named on the class. There are 79 numbered amount lines, each a Decimal
' property paired with a Boolean property of the same name plus "Specified". The table 07 option
' is a Boolean with the same kind of flag. On write, the serializer emits a line's element only
' when its flag is True. On read, it stores each value it finds and sets that line's flag. No
' member checks, totals or links lines, so every rule between amounts is left to callers.
Imports System.Xml.Serialization

''' <summary>
''' The namespace in XmlTypeAttribute is combined with each element name when elements are matched,
''' so a Q03-L01 element in another namespace is not this line. A document whose elements use a
''' different namespace matches no property, and every amount stays 0 with its flag False.
''' SerializableAttribute lets runtime formatters copy the private fields, and the flags travel with
''' the amounts, so such a copy keeps each line's set-or-unset state. DebuggerStepThroughAttribute
''' makes step-into pass over these small accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")> _
Public Class AnexoLType

    ''' <summary>
    ''' Backing store for Q03-L01. A Decimal cannot be Nothing, so an unset line holds 0. Only the
    ''' paired flag tells that apart from an entered 0.
    ''' </summary>
    Private q03L01Field As Decimal

    ''' <summary>
    ''' True means Q03-L01 is written. False means it is left out, whatever q03L01Field holds.
    ''' </summary>
    Private q03L01FieldSpecified As Boolean

    ''' <summary>
    ''' Every field starts at its type's default when an instance is created: amounts at 0 and flags
    ''' at False. A new instance serialized before any setter runs therefore gives this type's
    ''' element with no line elements inside it, not a row of zeros.
    ''' </summary>
    Private q03L02Field As Decimal

    ''' <summary>
    ''' A flag field changes only through its Specified property, set by a caller or by the
    ''' serializer on read. Nothing links it to the value field beside it, so the two can disagree.
    ''' An amount of 250 with the flag False is a held line that is not sent.
    ''' </summary>
    Private q03L02FieldSpecified As Boolean

    Private q03L03Field As Decimal

    Private q03L03FieldSpecified As Boolean

    Private q03L04Field As Decimal

    Private q03L04FieldSpecified As Boolean

    Private q03L05Field As Decimal

    Private q03L05FieldSpecified As Boolean

    Private q03L06Field As Decimal

    Private q03L06FieldSpecified As Boolean

    Private q03L07Field As Decimal

    Private q03L07FieldSpecified As Boolean

    Private q03L08Field As Decimal

    Private q03L08FieldSpecified As Boolean

    Private q03L09Field As Decimal

    Private q03L09FieldSpecified As Boolean

    Private q03L10Field As Decimal

    Private q03L10FieldSpecified As Boolean

    Private q03L11Field As Decimal

    Private q03L11FieldSpecified As Boolean

    Private q03L12Field As Decimal

    Private q03L12FieldSpecified As Boolean

    Private q03L13Field As Decimal

    Private q03L13FieldSpecified As Boolean

    Private q03L14Field As Decimal

    Private q03L14FieldSpecified As Boolean

    Private q03L15Field As Decimal

    Private q03L15FieldSpecified As Boolean

    Private q03L16Field As Decimal

    Private q03L16FieldSpecified As Boolean

    Private q03L17Field As Decimal

    Private q03L17FieldSpecified As Boolean

    Private q03L18Field As Decimal

    Private q03L18FieldSpecified As Boolean

    Private q03L19Field As Decimal

    Private q03L19FieldSpecified As Boolean

    ''' <summary>
    ''' The fields for L64 to L68 sit after L19 here. Field order has no effect on the XML, because
    ''' XmlSerializer works through the public properties, not these private fields.
    ''' </summary>
    Private q03L64Field As Decimal

    Private q03L64FieldSpecified As Boolean

    Private q03L65Field As Decimal

    Private q03L65FieldSpecified As Boolean

    Private q03L66Field As Decimal

    Private q03L66FieldSpecified As Boolean

    Private q03L67Field As Decimal

    Private q03L67FieldSpecified As Boolean

    Private q03L68Field As Decimal

    Private q03L68FieldSpecified As Boolean

    ''' <summary>
    ''' Table 04 starts with L20 to L36. Its further lines L69 to L79 come after L36, in the same
    ''' way that L64 to L68 come after L19 in table 03.
    ''' </summary>
    Private q04L20Field As Decimal

    Private q04L20FieldSpecified As Boolean

    Private q04L21Field As Decimal

    Private q04L21FieldSpecified As Boolean

    Private q04L22Field As Decimal

    Private q04L22FieldSpecified As Boolean

    Private q04L23Field As Decimal

    Private q04L23FieldSpecified As Boolean

    Private q04L24Field As Decimal

    Private q04L24FieldSpecified As Boolean

    Private q04L25Field As Decimal

    Private q04L25FieldSpecified As Boolean

    Private q04L26Field As Decimal

    Private q04L26FieldSpecified As Boolean

    Private q04L27Field As Decimal

    Private q04L27FieldSpecified As Boolean

    Private q04L28Field As Decimal

    Private q04L28FieldSpecified As Boolean

    Private q04L29Field As Decimal

    Private q04L29FieldSpecified As Boolean

    Private q04L30Field As Decimal

    Private q04L30FieldSpecified As Boolean

    Private q04L31Field As Decimal

    Private q04L31FieldSpecified As Boolean

    Private q04L32Field As Decimal

    Private q04L32FieldSpecified As Boolean

    Private q04L33Field As Decimal

    Private q04L33FieldSpecified As Boolean

    Private q04L34Field As Decimal

    Private q04L34FieldSpecified As Boolean

    Private q04L35Field As Decimal

    Private q04L35FieldSpecified As Boolean

    Private q04L36Field As Decimal

    Private q04L36FieldSpecified As Boolean

    ''' <summary>
    ''' Q04-L69 begins the eleven later lines of table 04, which run to L79 and come before the
    ''' first line of table 05.
    ''' </summary>
    Private q04L69Field As Decimal

    Private q04L69FieldSpecified As Boolean

    Private q04L70Field As Decimal

    Private q04L70FieldSpecified As Boolean

    Private q04L71Field As Decimal

    Private q04L71FieldSpecified As Boolean

    Private q04L72Field As Decimal

    Private q04L72FieldSpecified As Boolean

    Private q04L73Field As Decimal

    Private q04L73FieldSpecified As Boolean

    Private q04L74Field As Decimal

    Private q04L74FieldSpecified As Boolean

    Private q04L75Field As Decimal

    Private q04L75FieldSpecified As Boolean

    Private q04L76Field As Decimal

    Private q04L76FieldSpecified As Boolean

    Private q04L77Field As Decimal

    Private q04L77FieldSpecified As Boolean

    Private q04L78Field As Decimal

    Private q04L78FieldSpecified As Boolean

    Private q04L79Field As Decimal

    Private q04L79FieldSpecified As Boolean

    ''' <summary>
    ''' Table 05 has eight lines, L37 to L44, with no later additions, so its line numbers and its
    ''' declared order agree.
    ''' </summary>
    Private q05L37Field As Decimal

    Private q05L37FieldSpecified As Boolean

    Private q05L38Field As Decimal

    Private q05L38FieldSpecified As Boolean

    Private q05L39Field As Decimal

    Private q05L39FieldSpecified As Boolean

    Private q05L40Field As Decimal

    Private q05L40FieldSpecified As Boolean

    Private q05L41Field As Decimal

    Private q05L41FieldSpecified As Boolean

    Private q05L42Field As Decimal

    Private q05L42FieldSpecified As Boolean

    Private q05L43Field As Decimal

    Private q05L43FieldSpecified As Boolean

    Private q05L44Field As Decimal

    Private q05L44FieldSpecified As Boolean

    ''' <summary>
    ''' Table 06 has twelve contiguous lines, L45 to L56, each with its own independent flag.
    ''' </summary>
    Private q06L45Field As Decimal

    Private q06L45FieldSpecified As Boolean

    Private q06L46Field As Decimal

    Private q06L46FieldSpecified As Boolean

    Private q06L47Field As Decimal

    Private q06L47FieldSpecified As Boolean

    Private q06L48Field As Decimal

    Private q06L48FieldSpecified As Boolean

    Private q06L49Field As Decimal

    Private q06L49FieldSpecified As Boolean

    Private q06L50Field As Decimal

    Private q06L50FieldSpecified As Boolean

    Private q06L51Field As Decimal

    Private q06L51FieldSpecified As Boolean

    Private q06L52Field As Decimal

    Private q06L52FieldSpecified As Boolean

    Private q06L53Field As Decimal

    Private q06L53FieldSpecified As Boolean

    Private q06L54Field As Decimal

    Private q06L54FieldSpecified As Boolean

    Private q06L55Field As Decimal

    Private q06L55FieldSpecified As Boolean

    Private q06L56Field As Decimal

    Private q06L56FieldSpecified As Boolean

    ''' <summary>
    ''' The only entry that is not an amount. As a Boolean it defaults to False, so without
    ''' q07opcaoFieldSpecified an unanswered option and an explicit "no" would look the same.
    ''' </summary>
    Private q07opcaoField As Boolean

    ''' <summary>
    ''' This flag starts False, so the option stays out of the output until a caller or a read sets
    ''' it True.
    ''' </summary>
    Private q07opcaoFieldSpecified As Boolean

    ''' <summary>
    ''' The three amount lines of table 07 have flags of their own and do not depend on the option
    ''' field or its flag.
    ''' </summary>
    Private q07L57Field As Decimal

    Private q07L57FieldSpecified As Boolean

    Private q07L58Field As Decimal

    Private q07L58FieldSpecified As Boolean

    Private q07L59Field As Decimal

    Private q07L59FieldSpecified As Boolean

    ''' <summary>
    ''' Table 08 has one line, stored in the same value-plus-flag form as the others.
    ''' </summary>
    Private q08L60Field As Decimal

    Private q08L60FieldSpecified As Boolean

    ''' <summary>
    ''' Table 09 holds the last three of the 79 amount lines, L61 to L63.
    ''' </summary>
    Private q09L61Field As Decimal

    Private q09L61FieldSpecified As Boolean

    Private q09L62Field As Decimal

    Private q09L62FieldSpecified As Boolean

    Private q09L63Field As Decimal

    ''' <summary>
    ''' With this last flag the class holds 80 value fields and 80 flags and no other state, so
    ''' those 160 fields describe an instance completely. XmlSerializer needs a public parameterless
    ''' constructor. VB supplies one because the class declares none, and adding only a constructor
    ''' with parameters would stop the serializer from creating instances on read.
    ''' </summary>
    Private q09L63FieldSpecified As Boolean

    ''' <summary>
    ''' The element name Q03-L01 contains a hyphen, which a VB identifier cannot, so the XML name is
    ''' fixed in the attribute. Renaming the property leaves the XML unchanged. Editing the string
    ''' changes what is written and what is recognised on read. An element whose name no longer
    ''' matches is skipped on read, leaving the value 0 and its flag False. Decimals are written
    ''' with the invariant culture and keep the value's scale: 1234.50D goes out as "1234.50" and
    ''' 1234.5D as "1234.5", whatever the thread culture.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-L01")> _
    Public Property Q03L01() As Decimal
        Get
            ' Returns 0 for a line that was never set or was absent from the XML. Check
            ' Q03L01Specified before treating it as an entered zero.
            Return Me.q03L01Field
        End Get
        Set(ByVal value As Decimal)
            ' Setting the amount does not set Q03L01Specified. A caller must also set that to
            ' True, or the amount is silently left out. For example, Q03L01 = 500 with the flag
            ' still False writes no Q03-L01 element.
            Me.q03L01Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer still pairs it with Q03L01 by
    ''' the "Specified" suffix, reading it on write and setting it on read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03L01Specified() As Boolean
        Get
            Return Me.q03L01FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting the flag to False drops the line from output but keeps the stored amount.
            ' Setting it back to True writes that old amount again.
            Me.q03L01FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q03-L02 keeps the Q03-L01 contract. Reading &lt;Q03-L02&gt;0&lt;/Q03-L02&gt; stores 0 and
    ''' sets Q03L02Specified to True, so writing the object back reproduces that element. A document
    ''' without Q03-L02 leaves the flag False, and the line also stays out on the next write.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-L02")> _
    Public Property Q03L02() As Decimal
        Get
            Return Me.q03L02Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter stores any Decimal with no range or sign check, so -150.75 is kept and
            ' later written as "-150.75". Limits on a line's sign or size have to be applied by
            ' the caller before serializing, because nothing here refuses a value.
            Me.q03L02Field = value
        End Set
    End Property

    ''' <summary>
    ''' The value setter and the flag setter never read each other, so the order in which a caller
    ''' sets them makes no difference. Only the state of the pair at the moment Serialize runs
    ''' decides the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03L02Specified() As Boolean
        Get
            Return Me.q03L02FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03L02FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' On read the element text is parsed as an invariant-culture numeral with an optional sign and
    ''' decimal point, and surrounding whitespace is dropped, so " 12.5 " becomes 12.5. Text such as
    ''' "1,5", "1E3" or "abc", or an empty element, makes deserialization fail with an exception. It
    ''' does not leave the line at 0 with its flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-L03")> _
    Public Property Q03L03() As Decimal
        Get
            Return Me.q03L03Field
        End Get
        Set(ByVal value As Decimal)
            ' Decimal keeps 28 to 29 significant digits and this setter rounds nothing, so 10.005
            ' is written as "10.005". Rounding has to happen before assignment. For example,
            ' Decimal.Round(10.005D, 2) gives 10.00 under its default round-half-to-even rule, and
            ' that is then written as "10.00".
            Me.q03L03Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03L03Specified() As Boolean
        Get
            Return Me.q03L03FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03L03FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' To take a line out of the output, its flag must be False. Setting Q03L04 to 0 while
    ''' Q03L04Specified stays True still writes &lt;Q03-L04&gt;0&lt;/Q03-L04&gt;, which a reader of
    ''' the document sees as an entered zero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-L04")> _
    Public Property Q03L04() As Decimal
        Get
            Return Me.q03L04Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03L04Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03L04Specified() As Boolean
        Get
            Return Me.q03L04FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03L04FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Two instances agree on Q03-L05 only when both the amount and the flag match. An amount of 0
    ''' with the flag False and 0 with the flag True return the same getter value but give different
    ''' XML: one has no element and the other has a zero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-L05")> _
    Public Property Q03L05() As Decimal
        Get
            Return Me.q03L05Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03L05Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03L05Specified() As Boolean
        Get
            Return Me.q03L05FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03L05FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Copying a line between instances takes two assignments, target.Q03L06 = source.Q03L06 and
    ''' target.Q03L06Specified = source.Q03L06Specified. Copying the amount alone leaves the
    ''' target's old flag deciding whether the new amount is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-L06")> _
    Public Property Q03L06() As Decimal
        Get
            Return Me.q03L06Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03L06Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03L06Specified() As Boolean
        Get
            Return Me.q03L06FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03L06FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A hidden line still holds its amount. If Q03L07 is set to 300 with the flag True and the
    ''' flag is later set False, the getter keeps returning 300 while the XML leaves the line out. A
    ''' total built from getters alone would therefore count 300 that is never sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-L07")> _
    Public Property Q03L07() As Decimal
        Get
            Return Me.q03L07Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03L07Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnoreAttribute means no element in a document can set this flag directly. Only the
    ''' presence of a Q03-L07 element, seen by the serializer during a read, turns it True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03L07Specified() As Boolean
        Get
            Return Me.q03L07FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03L07FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-L08")> _
    Public Property Q03L08() As Decimal
        Get
            Return Me.q03L08Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03L08Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03L08Specified() As Boolean
        Get
            Return Me.q03L08FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03L08FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each element's text is read independently of the others. A malformed Q03-L09 makes the whole
    ''' read fail even when every other line is well formed, so no partly filled instance is
    ''' returned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-L09")> _
    Public Property Q03L09() As Decimal
        Get
            Return Me.q03L09Field
        End Get
        Set(ByVal value As Decimal)
            ' Decimal arithmetic carries scale into the result, and that scale reaches the XML
            ' text. For example, 0.10D * 3 gives 0.30, and 0.10D * 0.10D gives 0.0100, which is
            ' written with four decimals. A computed amount may need rounding before it is
            ' assigned here.
            Me.q03L09Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03L09Specified() As Boolean
        Get
            Return Me.q03L09FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03L09FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer pairs Q03L10 with Q03L10Specified by name. If the property is renamed, the
    ''' flag must be renamed to match, or the pairing is lost: the element is then written whatever
    ''' the flag holds, and the flag becomes an ignored property. The attribute string keeps the XML
    ''' name fixed through such a rename.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-L10")> _
    Public Property Q03L10() As Decimal
        Get
            Return Me.q03L10Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03L10Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03L10Specified() As Boolean
        Get
            Return Me.q03L10FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03L10FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Elements are written in the order these properties are declared, so Q03-L11 falls between
    ''' Q03-L10 and Q03-L12 when both are set. Unset neighbours leave no gap, placeholder or empty
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-L11")> _
    Public Property Q03L11() As Decimal
        Get
            Return Me.q03L11Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03L11Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03L11Specified() As Boolean
        Get
            Return Me.q03L11FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03L11FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-L12")> _
    Public Property Q03L12() As Decimal
        Get
            Return Me.q03L12Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03L12Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03L12Specified() As Boolean
        Get
            Return Me.q03L12FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03L12FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A numeral too large for Decimal, such as one with thirty integer digits, makes the read fail
    ''' with an exception rather than being clipped to the largest Decimal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-L13")> _
    Public Property Q03L13() As Decimal
        Get
            Return Me.q03L13Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03L13Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03L13Specified() As Boolean
        Get
            Return Me.q03L13FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03L13FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-L14")> _
    Public Property Q03L14() As Decimal
        Get
            Return Me.q03L14Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03L14Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03L14Specified() As Boolean
        Get
            Return Me.q03L14FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03L14FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An instance reused for a second document keeps every line set earlier, flag included, until
    ''' the caller resets both. Lines left over from the first document are written again unless
    ''' their flags are set back to False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-L15")> _
    Public Property Q03L15() As Decimal
        Get
            Return Me.q03L15Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03L15Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03L15Specified() As Boolean
        Get
            Return Me.q03L15FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03L15FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-L16")> _
    Public Property Q03L16() As Decimal
        Get
            Return Me.q03L16Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03L16Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03L16Specified() As Boolean
        Get
            Return Me.q03L16FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03L16FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The class is a reference type, so every holder of the same instance sees a change made
    ''' through any one of them. Setting Q03L17 in one place changes what each holder serializes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-L17")> _
    Public Property Q03L17() As Decimal
        Get
            Return Me.q03L17Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03L17Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03L17Specified() As Boolean
        Get
            Return Me.q03L17FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03L17FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-L18")> _
    Public Property Q03L18() As Decimal
        Get
            Return Me.q03L18Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03L18Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03L18Specified() As Boolean
        Get
            Return Me.q03L18FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03L18FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q03-L19 ends the contiguous run of table 03. The next declared element is Q03-L64, not
    ''' Q04-L20.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-L19")> _
    Public Property Q03L19() As Decimal
        Get
            Return Me.q03L19Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03L19Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03L19Specified() As Boolean
        Get
            Return Me.q03L19FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03L19FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q03-L64 is declared after Q03-L19, so it is written after that line and before the remaining
    ''' lines up to Q03-L68. Moving this property among the others changes where its element appears
    ''' in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-L64")> _
    Public Property Q03L64() As Decimal
        Get
            Return Me.q03L64Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03L64Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03L64Specified() As Boolean
        Get
            Return Me.q03L64FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03L64FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-L65")> _
    Public Property Q03L65() As Decimal
        Get
            Return Me.q03L65Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03L65Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03L65Specified() As Boolean
        Get
            Return Me.q03L65FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03L65FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-L66")> _
    Public Property Q03L66() As Decimal
        Get
            Return Me.q03L66Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03L66Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03L66Specified() As Boolean
        Get
            Return Me.q03L66FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03L66FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-L67")> _
    Public Property Q03L67() As Decimal
        Get
            Return Me.q03L67Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03L67Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03L67Specified() As Boolean
        Get
            Return Me.q03L67FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03L67FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q03-L68 is the last line of table 03. The next declared property opens table 04, so these
    ''' five later lines always come between L19 and Q04-L20.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-L68")> _
    Public Property Q03L68() As Decimal
        Get
            Return Me.q03L68Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03L68Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03L68Specified() As Boolean
        Get
            Return Me.q03L68FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03L68FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Table 04 starts here. Its flags are independent of those in table 03, so setting a line in
    ''' one table sets nothing in the other, and a table with no flags set contributes no elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-L20")> _
    Public Property Q04L20() As Decimal
        Get
            Return Me.q04L20Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L20Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L20Specified() As Boolean
        Get
            Return Me.q04L20FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L20FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like every amount line, Q04-L21 can be read, written and cleared alone. Setting only this
    ''' pair in table 04 writes one element for the whole table.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-L21")> _
    Public Property Q04L21() As Decimal
        Get
            Return Me.q04L21Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L21Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L21Specified() As Boolean
        Get
            Return Me.q04L21FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L21FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-L22")> _
    Public Property Q04L22() As Decimal
        Get
            Return Me.q04L22Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L22Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L22Specified() As Boolean
        Get
            Return Me.q04L22FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L22FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-L23")> _
    Public Property Q04L23() As Decimal
        Get
            Return Me.q04L23Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L23Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L23Specified() As Boolean
        Get
            Return Me.q04L23FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L23FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-L24")> _
    Public Property Q04L24() As Decimal
        Get
            Return Me.q04L24Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L24Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L24Specified() As Boolean
        Get
            Return Me.q04L24FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L24FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-L25")> _
    Public Property Q04L25() As Decimal
        Get
            Return Me.q04L25Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L25Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L25Specified() As Boolean
        Get
            Return Me.q04L25FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L25FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-L26")> _
    Public Property Q04L26() As Decimal
        Get
            Return Me.q04L26Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L26Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L26Specified() As Boolean
        Get
            Return Me.q04L26FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L26FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-L27")> _
    Public Property Q04L27() As Decimal
        Get
            Return Me.q04L27Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L27Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L27Specified() As Boolean
        Get
            Return Me.q04L27FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L27FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-L28")> _
    Public Property Q04L28() As Decimal
        Get
            Return Me.q04L28Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L28Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L28Specified() As Boolean
        Get
            Return Me.q04L28FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L28FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-L29")> _
    Public Property Q04L29() As Decimal
        Get
            Return Me.q04L29Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L29Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L29Specified() As Boolean
        Get
            Return Me.q04L29FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L29FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A caller that has no figure for Q04-L30 leaves the flag False. Entering 0 with the flag True
    ''' produces a different document, with an explicit zero element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-L30")> _
    Public Property Q04L30() As Decimal
        Get
            Return Me.q04L30Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L30Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L30Specified() As Boolean
        Get
            Return Me.q04L30FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L30FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-L31")> _
    Public Property Q04L31() As Decimal
        Get
            Return Me.q04L31Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L31Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L31Specified() As Boolean
        Get
            Return Me.q04L31FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L31FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-L32")> _
    Public Property Q04L32() As Decimal
        Get
            Return Me.q04L32Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L32Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L32Specified() As Boolean
        Get
            Return Me.q04L32FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L32FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-L33")> _
    Public Property Q04L33() As Decimal
        Get
            Return Me.q04L33Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L33Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L33Specified() As Boolean
        Get
            Return Me.q04L33FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L33FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-L34")> _
    Public Property Q04L34() As Decimal
        Get
            Return Me.q04L34Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L34Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L34Specified() As Boolean
        Get
            Return Me.q04L34FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L34FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-L35")> _
    Public Property Q04L35() As Decimal
        Get
            Return Me.q04L35Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L35Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L35Specified() As Boolean
        Get
            Return Me.q04L35FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L35FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04-L36 ends the contiguous run of table 04. The next declared property is Q04-L69, not
    ''' Q05-L37.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-L36")> _
    Public Property Q04L36() As Decimal
        Get
            Return Me.q04L36Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L36Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L36Specified() As Boolean
        Get
            Return Me.q04L36FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L36FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04-L69 starts the later lines of table 04. They are written after Q04-L36 and before any
    ''' line of table 05, in the order declared here, up to Q04-L79.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-L69")> _
    Public Property Q04L69() As Decimal
        Get
            Return Me.q04L69Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L69Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L69Specified() As Boolean
        Get
            Return Me.q04L69FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L69FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-L70")> _
    Public Property Q04L70() As Decimal
        Get
            Return Me.q04L70Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L70Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L70Specified() As Boolean
        Get
            Return Me.q04L70FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L70FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-L71")> _
    Public Property Q04L71() As Decimal
        Get
            Return Me.q04L71Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L71Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L71Specified() As Boolean
        Get
            Return Me.q04L71FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L71FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-L72")> _
    Public Property Q04L72() As Decimal
        Get
            Return Me.q04L72Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L72Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L72Specified() As Boolean
        Get
            Return Me.q04L72FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L72FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-L73")> _
    Public Property Q04L73() As Decimal
        Get
            Return Me.q04L73Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L73Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L73Specified() As Boolean
        Get
            Return Me.q04L73FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L73FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading does not check the document against its schema. Missing lines, or values the schema
    ''' would refuse but that still parse as Decimal, load without complaint, and Q04L74Specified
    ''' only reports whether the element was there.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-L74")> _
    Public Property Q04L74() As Decimal
        Get
            Return Me.q04L74Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L74Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L74Specified() As Boolean
        Get
            Return Me.q04L74FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L74FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-L75")> _
    Public Property Q04L75() As Decimal
        Get
            Return Me.q04L75Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L75Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L75Specified() As Boolean
        Get
            Return Me.q04L75FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L75FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-L76")> _
    Public Property Q04L76() As Decimal
        Get
            Return Me.q04L76Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L76Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L76Specified() As Boolean
        Get
            Return Me.q04L76FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L76FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-L77")> _
    Public Property Q04L77() As Decimal
        Get
            Return Me.q04L77Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L77Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L77Specified() As Boolean
        Get
            Return Me.q04L77FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L77FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-L78")> _
    Public Property Q04L78() As Decimal
        Get
            Return Me.q04L78Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L78Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L78Specified() As Boolean
        Get
            Return Me.q04L78FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04L78FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04-L79 is the last line of table 04. The next declared element opens table 05.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-L79")> _
    Public Property Q04L79() As Decimal
        Get
            Return Me.q04L79Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04L79Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04L79Specified() As Boolean
        Get
            Return Me.q04L79FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' As with every flag here, setting this one True with no amount ever assigned writes
            ' <Q04-L79>0</Q04-L79>, because the untouched value field still holds its default 0.
            Me.q04L79FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Table 05 and then table 06 follow in plain numeric order. Each line uses the same
    ''' value-plus-flag pair as above.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-L37")> _
    Public Property Q05L37() As Decimal
        Get
            Return Me.q05L37Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05L37Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05L37Specified() As Boolean
        Get
            Return Me.q05L37FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05L37FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The read fills each property separately. A document that lists Q05-L38 but not Q05-L37 sets
    ''' only Q05L38Specified, and Q05L37Specified stays False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-L38")> _
    Public Property Q05L38() As Decimal
        Get
            Return Me.q05L38Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05L38Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05L38Specified() As Boolean
        Get
            Return Me.q05L38FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05L38FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-L39")> _
    Public Property Q05L39() As Decimal
        Get
            Return Me.q05L39Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05L39Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05L39Specified() As Boolean
        Get
            Return Me.q05L39FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05L39FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-L40")> _
    Public Property Q05L40() As Decimal
        Get
            Return Me.q05L40Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05L40Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05L40Specified() As Boolean
        Get
            Return Me.q05L40FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05L40FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-L41")> _
    Public Property Q05L41() As Decimal
        Get
            Return Me.q05L41Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05L41Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05L41Specified() As Boolean
        Get
            Return Me.q05L41FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05L41FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Two instances holding the same amounts and flags are still not equal under Equals, since the
    ''' class compares by reference. Comparing them needs a check of each amount and flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-L42")> _
    Public Property Q05L42() As Decimal
        Get
            Return Me.q05L42Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05L42Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05L42Specified() As Boolean
        Get
            Return Me.q05L42FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05L42FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-L43")> _
    Public Property Q05L43() As Decimal
        Get
            Return Me.q05L43Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05L43Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05L43Specified() As Boolean
        Get
            Return Me.q05L43FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05L43FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05-L44 closes table 05, the shortest table with more than one line, and the next declared
    ''' element is Q06-L45.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-L44")> _
    Public Property Q05L44() As Decimal
        Get
            Return Me.q05L44Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05L44Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05L44Specified() As Boolean
        Get
            Return Me.q05L44FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05L44FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Table 06 follows table 05 directly in declaration order, so its elements are written after
    ''' any set line of table 05.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-L45")> _
    Public Property Q06L45() As Decimal
        Get
            Return Me.q06L45Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06L45Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06L45Specified() As Boolean
        Get
            Return Me.q06L45FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06L45FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-L46")> _
    Public Property Q06L46() As Decimal
        Get
            Return Me.q06L46Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06L46Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06L46Specified() As Boolean
        Get
            Return Me.q06L46FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06L46FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-L47")> _
    Public Property Q06L47() As Decimal
        Get
            Return Me.q06L47Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06L47Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06L47Specified() As Boolean
        Get
            Return Me.q06L47FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06L47FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-L48")> _
    Public Property Q06L48() As Decimal
        Get
            Return Me.q06L48Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06L48Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06L48Specified() As Boolean
        Get
            Return Me.q06L48FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06L48FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-L49")> _
    Public Property Q06L49() As Decimal
        Get
            Return Me.q06L49Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06L49Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06L49Specified() As Boolean
        Get
            Return Me.q06L49FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06L49FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Setting a flag True on any one line, here Q06-L50, is enough for that line to appear. No
    ''' other flag is needed, and nothing here marks a table as present or absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-L50")> _
    Public Property Q06L50() As Decimal
        Get
            Return Me.q06L50Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06L50Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06L50Specified() As Boolean
        Get
            Return Me.q06L50FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06L50FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-L51")> _
    Public Property Q06L51() As Decimal
        Get
            Return Me.q06L51Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06L51Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06L51Specified() As Boolean
        Get
            Return Me.q06L51FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06L51FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-L52")> _
    Public Property Q06L52() As Decimal
        Get
            Return Me.q06L52Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06L52Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06L52Specified() As Boolean
        Get
            Return Me.q06L52FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06L52FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-L53")> _
    Public Property Q06L53() As Decimal
        Get
            Return Me.q06L53Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06L53Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06L53Specified() As Boolean
        Get
            Return Me.q06L53FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06L53FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-L54")> _
    Public Property Q06L54() As Decimal
        Get
            Return Me.q06L54Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06L54Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06L54Specified() As Boolean
        Get
            Return Me.q06L54FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06L54FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-L55")> _
    Public Property Q06L55() As Decimal
        Get
            Return Me.q06L55Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06L55Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06L55Specified() As Boolean
        Get
            Return Me.q06L55FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06L55FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q06-L56 closes table 06. The next declared element is the table 07 option, not an amount.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-L56")> _
    Public Property Q06L56() As Decimal
        Get
            Return Me.q06L56Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06L56Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06L56Specified() As Boolean
        Get
            Return Me.q06L56FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06L56FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The option is written as "true" or "false". On read, "1" and "0" are accepted as well and
    ''' surrounding whitespace is ignored. Any other text makes deserialization fail with an
    ''' exception.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-opcao")> _
    Public Property Q07opcao() As Boolean
        Get
            Return Me.q07opcaoField
        End Get
        Set(ByVal value As Boolean)
            ' The setter leaves Q07opcaoSpecified untouched. Setting Q07opcao to True while the
            ' flag stays False writes no element, so the "yes" is lost from the output.
            Me.q07opcaoField = value
        End Set
    End Property

    ''' <summary>
    ''' Same pairing rule as the amounts: leaving this False drops the option entirely, which is the
    ''' only way to send neither yes nor no. After a read, Q07opcao False with this flag False means
    ''' the element was absent. Q07opcao False with this flag True means an explicit false was read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07opcaoSpecified() As Boolean
        Get
            Return Me.q07opcaoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07opcaoFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Amount lines of table 07 come after the option. Setting Q07opcao does not set any of these
    ''' flags, nor the reverse.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-L57")> _
    Public Property Q07L57() As Decimal
        Get
            Return Me.q07L57Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07L57Field = value
        End Set
    End Property

    ''' <summary>
    ''' This flag is independent of the option's flag. Q07-L57 can be written while the option is
    ''' left out, and the option can be written with no table 07 amounts.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07L57Specified() As Boolean
        Get
            Return Me.q07L57FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07L57FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-L58")> _
    Public Property Q07L58() As Decimal
        Get
            Return Me.q07L58Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07L58Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07L58Specified() As Boolean
        Get
            Return Me.q07L58FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07L58FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q07-L59 is the last line of table 07. The next declared element is the single table 08 line.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-L59")> _
    Public Property Q07L59() As Decimal
        Get
            Return Me.q07L59Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07L59Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07L59Specified() As Boolean
        Get
            Return Me.q07L59FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07L59FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The single line of table 08. An unset line is left out rather than written as 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-L60")> _
    Public Property Q08L60() As Decimal
        Get
            ' After a read this returns the parsed amount only if Q08L60Specified is True.
            ' Otherwise it is the default 0, or whatever a caller stored earlier on this instance.
            Return Me.q08L60Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08L60Field = value
        End Set
    End Property

    ''' <summary>
    ''' With one line in table 08, this flag alone decides whether the document has any table 08
    ''' content.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08L60Specified() As Boolean
        Get
            Return Me.q08L60FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q08L60FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Table 09 closes the annex. These are the last elements written for this type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-L61")> _
    Public Property Q09L61() As Decimal
        Get
            Return Me.q09L61Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09L61Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09L61Specified() As Boolean
        Get
            Return Me.q09L61FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09L61FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Lines of table 09 are independent. Setting only Q09-L63 and its flag writes that one
    ''' element, with no Q09-L61 or Q09-L62 before it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-L62")> _
    Public Property Q09L62() As Decimal
        Get
            Return Me.q09L62Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09L62Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09L62Specified() As Boolean
        Get
            Return Me.q09L62FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09L62FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q09-L63 is the last declared property, so when set its element is the last child written for
    ''' this type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-L63")> _
    Public Property Q09L63() As Decimal
        Get
            Return Me.q09L63Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09L63Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09L63Specified() As Boolean
        Get
            Return Me.q09L63FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' No step has to run before serialization. The serializer reads the current field
            ' values through these properties, so any change made up to the call to Serialize is
            ' written.
            Me.q09L63FieldSpecified = value
        End Set
    End Property
End Class
