' Stores a run of decimal amounts, each tied to an XML element name given in its attribute, and
' most of them paired with a Boolean that says whether that amount is present. Code that fills the
' object assigns an amount and then sets its partner flag. XmlSerializer reads the flag to decide
' whether to emit the element. When reading, it assigns the parsed amount through the setter and
' marks the flag True. An amount and its flag are linked only by their names, so the caller must
' set and check each pair together. Every accessor only reads or writes one backing field, with no
' validation, rounding or totalling.
Imports System
Imports System.Xml.Serialization
Imports System.CodeDom.Compiler
Imports System.Windows.Forms


Partial Public Class AnexoBType
    
    ''' <summary>
    ''' Each amount in this class has a Boolean partner with the same name plus "Specified".
    ''' XmlSerializer links the two by name, and the flag decides whether the element is written
    ''' at all. If you rename one without the other, the link is silently lost and the amount is
    ''' always written. XmlIgnore keeps the flag itself from being treated as data.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03083Specified() As Boolean
        Get
            ' Returning the field untouched means this reports exactly the last value assigned,
            ' whether by calling code or by the serializer while reading a document.
            Return Me.q04B03083FieldSpecified
        End Get
        Set
            ' When reading, the serializer sets this flag True only if the element is present.
            ' A False flag after loading therefore means the element was absent, not that its
            ' value was zero.
            Me.q04B03083FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The XML name is taken from the attribute string, not the property name. VB identifiers
    ''' cannot contain hyphens, so they are dropped: Q04B03084 maps to "Q04-B0308-4". Renaming
    ''' the property leaves the output unchanged; editing the string changes the element that is
    ''' written and read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0308-4")>  _
    Public Property Q04B03084() As Decimal
        Get
            ' Decimal is a value type, so this returns a copy. Calling Math.Round or any other
            ' operation on the result leaves the stored amount unchanged until the result is
            ' assigned back through the setter.
            Return Me.q04B03084Field
        End Get
        Set
            ' The setter stores only the amount and never touches the flag. Assigning 150.75
            ' here on its own writes nothing; the caller must also set Q04B03084Specified to
            ' True.
            Me.q04B03084Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' With the flag True and the amount 0, the element is written with the value 0. With the
    ''' flag False, the element is left out. Decimal has no Nothing state and defaults to 0, so
    ''' this flag is the only way to tell an entered zero from a blank field.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03084Specified() As Boolean
        Get
            ' The flag getter does nothing beyond returning the field. The writer or calling code
            ' can read it any number of times without changing the state of the pair.
            Return Me.q04B03084FieldSpecified
        End Get
        Set
            ' Setting the flag back to False does not clear the amount. The old value stays in
            ' place and reappears in the output if the flag is later set to True again.
            Me.q04B03084FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal values are written in invariant form, whatever the Windows regional settings.
    ''' 1234.5 is written "1234.5", never "1234,5". The scale is kept, so 1234.50 is written
    ''' "1234.50". Any rounding the return needs must be done before assigning.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0309-1")>  _
    Public Property Q04B03091() As Decimal
        Get
            ' Reading the amount while its flag is False returns whatever is stored: 0 on a new
            ' instance, or the last value assigned before the flag was cleared. Check
            ' Q04B03091Specified first wherever an absent field and a zero must be told apart.
            Return Me.q04B03091Field
        End Get
        Set
            ' No range, sign or rounding check is applied here, and negative amounts are
            ' accepted as given. Any limit the return format imposes has to be checked before
            ' assignment or before serializing.
            Me.q04B03091Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03091Specified() As Boolean
        Get
            Return Me.q04B03091FieldSpecified
        End Get
        Set
            ' When copying one instance to another, copy each amount together with its flag.
            ' Copying only the amounts produces an object that serializes with none of them.
            Me.q04B03091FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' On reading, text that cannot be parsed as an xsd:decimal makes Deserialize throw
    ''' InvalidOperationException for the whole document, not just this field. So does a number
    ''' outside the Decimal range of about ±7.9E28.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0309-2")>  _
    Public Property Q04B03092() As Decimal
        Get
            ' Parsing keeps the written scale. Reading <Q04-B0309-2>-12.30</Q04-B0309-2> returns
            ' -12.30 here with two decimal places, and the same read sets the flag partner to
            ' True.
            Return Me.q04B03092Field
        End Get
        Set
            ' Assigning the same amount twice has no further effect. The value is simply
            ' replaced, with nothing accumulated or recorded.
            Me.q04B03092Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03092Specified() As Boolean
        Get
            Return Me.q04B03092FieldSpecified
        End Get
        Set
            ' The flag can be set True while the amount is still at its default. That writes
            ' an explicit 0 rather than leaving the element out, so set it only once the field
            ' has really been filled in.
            Me.q04B03092FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Worked case: with Q04B03093 = 250D and Q04B03093Specified = True, the writer emits
    ''' &lt;Q04-B0309-3&gt;250&lt;/Q04-B0309-3&gt;. With the same 250 stored and the flag False, no
    ''' Q04-B0309-3 element appears at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0309-3")>  _
    Public Property Q04B03093() As Decimal
        Get
            Return Me.q04B03093Field
        End Get
        Set
            ' An element with no text, such as <Q04-B0309-3/>, has no digits to parse, so it fails
            ' the read of the whole document. It does not arrive here as 0.
            Me.q04B03093Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03093Specified() As Boolean
        Get
            Return Me.q04B03093FieldSpecified
        End Get
        Set
            Me.q04B03093FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Every element name in this class must be unique. If two members map to the same string,
    ''' such as a copied block whose attribute was not edited, the XmlSerializer constructor
    ''' throws InvalidOperationException for the type. The failure comes at that point, not when
    ''' the duplicate field is used.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0309-4")>  _
    Public Property Q04B03094() As Decimal
        Get
            Return Me.q04B03094Field
        End Get
        Set
            ' A freshly created instance has every amount at 0 and every flag False, so
            ' serializing it writes none of these elements.
            Me.q04B03094Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03094Specified() As Boolean
        Get
            ' During writing, this flag is checked before the amount. When it is False, the amount
            ' plays no part in the output, so Q04B03094 may hold any leftover value without
            ' changing the XML.
            Return Me.q04B03094FieldSpecified
        End Get
        Set
            Me.q04B03094FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Property names follow the pattern Q04B + four-digit code + suffix, and the element name
    ''' inserts hyphens around the same parts. Q04B03101 becomes "Q04-B0310-1". When adding a
    ''' field, build both names from the same code and suffix so they stay in step.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0310-1")>  _
    Public Property Q04B03101() As Decimal
        Get
            ' Assigning an Integer such as 1500 widens to 1500D with scale 0, which is written as
            ' 1500. Assigning 1500.0D instead keeps one decimal place and is written as 1500.0.
            Return Me.q04B03101Field
        End Get
        Set
            Me.q04B03101Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Both accessors here only read and write the stored flag. Nothing ties it to the amount's
    ''' value, so a zero amount with a True flag and a non-zero amount with a False flag are
    ''' both accepted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03101Specified() As Boolean
        Get
            Return Me.q04B03101FieldSpecified
        End Get
        Set
            Me.q04B03101FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XML names are case-sensitive. An input element spelled q04-b0310-2 does not match this
    ''' attribute, so its amount is not loaded. The string must match the document character for
    ''' character.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0310-2")>  _
    Public Property Q04B03102() As Decimal
        Get
            Return Me.q04B03102Field
        End Get
        Set
            ' Converting a Double outside the Decimal range, such as 1E30, throws
            ' OverflowException before this setter runs, so the stored amount keeps its previous
            ' value.
            Me.q04B03102Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03102Specified() As Boolean
        Get
            Return Me.q04B03102FieldSpecified
        End Get
        Set
            Me.q04B03102FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0310-3")>  _
    Public Property Q04B03103() As Decimal
        Get
            ' Large values are written as plain digits, never in exponent notation.
            ' Decimal.MaxValue is written as 79228162514264337593543950335, so the length of the
            ' written text grows with the number of digits.
            Return Me.q04B03103Field
        End Get
        Set
            Me.q04B03103Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03103Specified() As Boolean
        Get
            Return Me.q04B03103FieldSpecified
        End Get
        Set
            Me.q04B03103FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No Namespace argument is given, so this element is written and expected in the namespace of
    ''' the enclosing type's element. A document that puts Q04-B0310-4 in a different namespace
    ''' leaves this property unread.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0310-4")>  _
    Public Property Q04B03104() As Decimal
        Get
            Return Me.q04B03104Field
        End Get
        Set
            Me.q04B03104Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03104Specified() As Boolean
        Get
            Return Me.q04B03104FieldSpecified
        End Get
        Set
            Me.q04B03104FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' None of these attributes sets Order, so the output order follows the order in which the
    ''' serializer finds the members. Moving a property block within the class can move its
    ''' element in the written XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0311-1")>  _
    Public Property Q04B03111() As Decimal
        Get
            ' Set the amount before its flag, or both in one step. If the flag is set first and
            ' filling stops there, the element is written with whatever amount was already stored.
            Return Me.q04B03111Field
        End Get
        Set
            Me.q04B03111Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03111Specified() As Boolean
        Get
            Return Me.q04B03111FieldSpecified
        End Get
        Set
            Me.q04B03111FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An input element whose name matches no attribute string here, such as Q04-B0311-5, is not
    ''' stored in any property. The serializer hands it to its unknown-node handling, and reading
    ''' continues with the next element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0311-2")>  _
    Public Property Q04B03112() As Decimal
        Get
            Return Me.q04B03112Field
        End Get
        Set
            Me.q04B03112Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading an instance back and writing it again keeps the same set of elements. The flags
    ''' set during reading are what decide which elements are written again.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03112Specified() As Boolean
        Get
            Return Me.q04B03112FieldSpecified
        End Get
        Set
            Me.q04B03112FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0311-3")>  _
    Public Property Q04B03113() As Decimal
        Get
            Return Me.q04B03113Field
        End Get
        Set
            ' Input text follows xsd:decimal: an optional sign, digits and one decimal point, with
            ' surrounding spaces tolerated. So +42.10 loads as 42.10, while text such as 1,234.50
            ' or 1.5E3 is rejected and fails the read.
            Me.q04B03113Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03113Specified() As Boolean
        Get
            Return Me.q04B03113FieldSpecified
        End Get
        Set
            Me.q04B03113FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0311-4")>  _
    Public Property Q04B03114() As Decimal
        Get
            Return Me.q04B03114Field
        End Get
        Set
            ' Round before this assignment. As a worked case, Math.Round(10.005D, 2) gives 10.00
            ' under the default to-even rule, while Math.Round(10.005D, 2,
            ' MidpointRounding.AwayFromZero) gives 10.01. Whichever is passed here is written
            ' unchanged.
            Me.q04B03114Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03114Specified() As Boolean
        Get
            ' To return this pair to the state of a fresh instance, set Q04B03114Specified to
            ' False and Q04B03114 to 0. Clearing only the flag keeps the old amount ready to be
            ' written again.
            Return Me.q04B03114FieldSpecified
        End Get
        Set
            Me.q04B03114FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0312-1")>  _
    Public Property Q04B03121() As Decimal
        Get
            Return Me.q04B03121Field
        End Get
        Set
            ' The serializer fills this property through this public setter when reading. Any
            ' statement added here also runs for each Q04-B0312-1 element loaded, not only for
            ' assignments made by calling code.
            Me.q04B03121Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03121Specified() As Boolean
        Get
            ' Compare this pair with the next. If Q04B03121 = 0 with its flag True and Q04B03122 =
            ' 0 with its flag False, only <Q04-B0312-1>0</Q04-B0312-1> is written. A later read
            ' restores 0 and True for the first pair and leaves the second at 0 and False.
            Return Me.q04B03121FieldSpecified
        End Get
        Set
            Me.q04B03121FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0312-2")>  _
    Public Property Q04B03122() As Decimal
        Get
            Return Me.q04B03122Field
        End Get
        Set
            Me.q04B03122Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03122Specified() As Boolean
        Get
            Return Me.q04B03122FieldSpecified
        End Get
        Set
            Me.q04B03122FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Property Q04B03123, element Q04-B0312-3 and flag Q04B03123Specified form one unit. All three
    ''' must change together if the code or suffix changes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0312-3")>  _
    Public Property Q04B03123() As Decimal
        Get
            Return Me.q04B03123Field
        End Get
        Set
            Me.q04B03123Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03123Specified() As Boolean
        Get
            Return Me.q04B03123FieldSpecified
        End Get
        Set
            Me.q04B03123FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A pair of members only has an effect on output when the amount has a matching Specified
    ''' partner. Keep value and flag declared as a pair when adding or removing fields.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0312-4")>  _
    Public Property Q04B03124() As Decimal
        Get
            Return Me.q04B03124Field
        End Get
        Set
            Me.q04B03124Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03124Specified() As Boolean
        Get
            Return Me.q04B03124FieldSpecified
        End Get
        Set
            Me.q04B03124FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0313-1")>  _
    Public Property Q04B03131() As Decimal
        Get
            ' A negative value such as -350.25 is written with a leading minus,
            ' <Q04-B0313-1>-350.25</Q04-B0313-1>, and reads back as the same negative amount.
            Return Me.q04B03131Field
        End Get
        Set
            Me.q04B03131Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03131Specified() As Boolean
        Get
            Return Me.q04B03131FieldSpecified
        End Get
        Set
            Me.q04B03131FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0313-2")>  _
    Public Property Q04B03132() As Decimal
        Get
            Return Me.q04B03132Field
        End Get
        Set
            ' Assigning here does not mark the instance as changed in any way. Code that needs to
            ' know which amounts were edited must track that itself.
            Me.q04B03132Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03132Specified() As Boolean
        Get
            Return Me.q04B03132FieldSpecified
        End Get
        Set
            Me.q04B03132FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0313-3")>  _
    Public Property Q04B03133() As Decimal
        Get
            Return Me.q04B03133Field
        End Get
        Set
            Me.q04B03133Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03133Specified() As Boolean
        Get
            Return Me.q04B03133FieldSpecified
        End Get
        Set
            Me.q04B03133FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0313-4")>  _
    Public Property Q04B03134() As Decimal
        Get
            Return Me.q04B03134Field
        End Get
        Set
            Me.q04B03134Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03134Specified() As Boolean
        Get
            Return Me.q04B03134FieldSpecified
        End Get
        Set
            Me.q04B03134FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Code 0314 uses the same four-suffix layout as codes 0309 through 0319. This group runs from
    ''' Q04-B0314-1 to Q04-B0314-4, each with its own value property and flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0314-1")>  _
    Public Property Q04B03141() As Decimal
        Get
            Return Me.q04B03141Field
        End Get
        Set
            Me.q04B03141Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03141Specified() As Boolean
        Get
            Return Me.q04B03141FieldSpecified
        End Get
        Set
            Me.q04B03141FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0314-2")>  _
    Public Property Q04B03142() As Decimal
        Get
            Return Me.q04B03142Field
        End Get
        Set
            Me.q04B03142Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03142Specified() As Boolean
        Get
            Return Me.q04B03142FieldSpecified
        End Get
        Set
            Me.q04B03142FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0314-3")>  _
    Public Property Q04B03143() As Decimal
        Get
            Return Me.q04B03143Field
        End Get
        Set
            Me.q04B03143Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03143Specified() As Boolean
        Get
            Return Me.q04B03143FieldSpecified
        End Get
        Set
            Me.q04B03143FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0314-4")>  _
    Public Property Q04B03144() As Decimal
        Get
            Return Me.q04B03144Field
        End Get
        Set
            Me.q04B03144Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03144Specified() As Boolean
        Get
            Return Me.q04B03144FieldSpecified
        End Get
        Set
            Me.q04B03144FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0315-1")>  _
    Public Property Q04B03151() As Decimal
        Get
            Return Me.q04B03151Field
        End Get
        Set
            Me.q04B03151Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03151Specified() As Boolean
        Get
            Return Me.q04B03151FieldSpecified
        End Get
        Set
            Me.q04B03151FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0315-2")>  _
    Public Property Q04B03152() As Decimal
        Get
            ' Converting a Double to Decimal keeps at most 15 significant digits. So CDec(1.0R /
            ' 3.0R) stores 0.333333333333333, and that is what gets written.
            Return Me.q04B03152Field
        End Get
        Set
            Me.q04B03152Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03152Specified() As Boolean
        Get
            Return Me.q04B03152FieldSpecified
        End Get
        Set
            Me.q04B03152FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0315-3")>  _
    Public Property Q04B03153() As Decimal
        Get
            Return Me.q04B03153Field
        End Get
        Set
            Me.q04B03153Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03153Specified() As Boolean
        Get
            ' After reading a document containing <Q04-B0315-3>7</Q04-B0315-3>, this returns True
            ' and Q04B03153 returns 7. For a document without that element, both stay at their
            ' defaults, False and 0.
            Return Me.q04B03153FieldSpecified
        End Get
        Set
            Me.q04B03153FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0315-4")>  _
    Public Property Q04B03154() As Decimal
        Get
            Return Me.q04B03154Field
        End Get
        Set
            Me.q04B03154Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03154Specified() As Boolean
        Get
            Return Me.q04B03154FieldSpecified
        End Get
        Set
            Me.q04B03154FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0316-1")>  _
    Public Property Q04B03161() As Decimal
        Get
            Return Me.q04B03161Field
        End Get
        Set
            Me.q04B03161Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03161Specified() As Boolean
        Get
            Return Me.q04B03161FieldSpecified
        End Get
        Set
            Me.q04B03161FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0316-2")>  _
    Public Property Q04B03162() As Decimal
        Get
            Return Me.q04B03162Field
        End Get
        Set
            Me.q04B03162Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03162Specified() As Boolean
        Get
            Return Me.q04B03162FieldSpecified
        End Get
        Set
            Me.q04B03162FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0316-3")>  _
    Public Property Q04B03163() As Decimal
        Get
            Return Me.q04B03163Field
        End Get
        Set
            Me.q04B03163Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03163Specified() As Boolean
        Get
            Return Me.q04B03163FieldSpecified
        End Get
        Set
            Me.q04B03163FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-B0316-4 ends the 0316 group. Adding a -5 suffix needs a new property Q04B03165, a flag
    ''' Q04B03165Specified and an attribute string Q04-B0316-5, all three built from the same code.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0316-4")>  _
    Public Property Q04B03164() As Decimal
        Get
            Return Me.q04B03164Field
        End Get
        Set
            Me.q04B03164Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03164Specified() As Boolean
        Get
            Return Me.q04B03164FieldSpecified
        End Get
        Set
            Me.q04B03164FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0317-1")>  _
    Public Property Q04B03171() As Decimal
        Get
            Return Me.q04B03171Field
        End Get
        Set
            Me.q04B03171Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03171Specified() As Boolean
        Get
            Return Me.q04B03171FieldSpecified
        End Get
        Set
            Me.q04B03171FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0317-2")>  _
    Public Property Q04B03172() As Decimal
        Get
            ' Compare amounts as Decimal values, not as text. 5.0D = 5D is True, yet the two are
            ' written as 5.0 and 5, so comparing the written output would report a difference
            ' where the numbers agree.
            Return Me.q04B03172Field
        End Get
        Set
            Me.q04B03172Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03172Specified() As Boolean
        Get
            Return Me.q04B03172FieldSpecified
        End Get
        Set
            Me.q04B03172FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0317-3")>  _
    Public Property Q04B03173() As Decimal
        Get
            Return Me.q04B03173Field
        End Get
        Set
            Me.q04B03173Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03173Specified() As Boolean
        Get
            Return Me.q04B03173FieldSpecified
        End Get
        Set
            Me.q04B03173FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0317-4")>  _
    Public Property Q04B03174() As Decimal
        Get
            Return Me.q04B03174Field
        End Get
        Set
            Me.q04B03174Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03174Specified() As Boolean
        Get
            Return Me.q04B03174FieldSpecified
        End Get
        Set
            Me.q04B03174FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0318-1")>  _
    Public Property Q04B03181() As Decimal
        Get
            ' Arithmetic results carry their scale into the output. 2.50D * 2.0D gives 5.000,
            ' which is written as 5.000 if assigned here unrounded.
            Return Me.q04B03181Field
        End Get
        Set
            Me.q04B03181Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03181Specified() As Boolean
        Get
            Return Me.q04B03181FieldSpecified
        End Get
        Set
            Me.q04B03181FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0318-2")>  _
    Public Property Q04B03182() As Decimal
        Get
            Return Me.q04B03182Field
        End Get
        Set
            Me.q04B03182Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03182Specified() As Boolean
        Get
            Return Me.q04B03182FieldSpecified
        End Get
        Set
            Me.q04B03182FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0318-3")>  _
    Public Property Q04B03183() As Decimal
        Get
            ' A quotient such as 10D / 3D gives 3.3333333333333333333333333333, and that full
            ' string is written unless the caller rounds it first.
            Return Me.q04B03183Field
        End Get
        Set
            Me.q04B03183Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03183Specified() As Boolean
        Get
            Return Me.q04B03183FieldSpecified
        End Get
        Set
            Me.q04B03183FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0318-4")>  _
    Public Property Q04B03184() As Decimal
        Get
            Return Me.q04B03184Field
        End Get
        Set
            Me.q04B03184Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03184Specified() As Boolean
        Get
            Return Me.q04B03184FieldSpecified
        End Get
        Set
            Me.q04B03184FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0319-1")>  _
    Public Property Q04B03191() As Decimal
        Get
            Return Me.q04B03191Field
        End Get
        Set
            ' An overflowing sum such as Decimal.MaxValue + 1D throws OverflowException in the
            ' caller's expression. This setter is never reached, and the stored amount stays as it
            ' was.
            Me.q04B03191Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03191Specified() As Boolean
        Get
            Return Me.q04B03191FieldSpecified
        End Get
        Set
            Me.q04B03191FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0319-2")>  _
    Public Property Q04B03192() As Decimal
        Get
            Return Me.q04B03192Field
        End Get
        Set
            Me.q04B03192Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03192Specified() As Boolean
        Get
            Return Me.q04B03192FieldSpecified
        End Get
        Set
            Me.q04B03192FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0319-3")>  _
    Public Property Q04B03193() As Decimal
        Get
            ' A getter call made before the pair is filled returns 0 and cannot signal an error.
            ' Code that requires this field must check Q04B03193Specified and report the gap
            ' itself.
            Return Me.q04B03193Field
        End Get
        Set
            Me.q04B03193Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03193Specified() As Boolean
        Get
            Return Me.q04B03193FieldSpecified
        End Get
        Set
            Me.q04B03193FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0319-4")>  _
    Public Property Q04B03194() As Decimal
        Get
            Return Me.q04B03194Field
        End Get
        Set
            Me.q04B03194Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03194Specified() As Boolean
        Get
            Return Me.q04B03194FieldSpecified
        End Get
        Set
            Me.q04B03194FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' From Q04-B0320 on, each code has only the suffixes -1 and -2, where earlier codes had -1
    ''' to -4. A further suffix needs its own value property and Specified partner, each with
    ''' its own element name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0320-1")>  _
    Public Property Q04B03201() As Decimal
        Get
            ' Summing amounts without checking their flags mixes in leftovers. With 100 stored in
            ' Q04B03201 and its flag False, and 40 in Q04B03202 with its flag True, the sum is
            ' 140, while the written XML shows only 40.
            Return Me.q04B03201Field
        End Get
        Set
            Me.q04B03201Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This flag and the amount property must keep exactly these names (Q04B03201 and
    ''' Q04B03201Specified) for the serializer to link them. Changing the case or adding a
    ''' character breaks the link.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03201Specified() As Boolean
        Get
            Return Me.q04B03201FieldSpecified
        End Get
        Set
            Me.q04B03201FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0320-2")>  _
    Public Property Q04B03202() As Decimal
        Get
            Return Me.q04B03202Field
        End Get
        Set
            Me.q04B03202Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03202Specified() As Boolean
        Get
            ' Deriving the flag from the amount, as in Q04B03202Specified = (Q04B03202 <> 0),
            ' drops a zero that was really entered. An amount of 0 then gives False, and the
            ' element disappears from the output.
            Return Me.q04B03202FieldSpecified
        End Get
        Set
            Me.q04B03202FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0321-1")>  _
    Public Property Q04B03211() As Decimal
        Get
            Return Me.q04B03211Field
        End Get
        Set
            Me.q04B03211Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03211Specified() As Boolean
        Get
            ' Deserialize builds a new instance rather than updating an existing one. To combine a
            ' document with values already in memory, copy the wanted pairs across after reading.
            Return Me.q04B03211FieldSpecified
        End Get
        Set
            Me.q04B03211FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0321-2")>  _
    Public Property Q04B03212() As Decimal
        Get
            Return Me.q04B03212Field
        End Get
        Set
            Me.q04B03212Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03212Specified() As Boolean
        Get
            Return Me.q04B03212FieldSpecified
        End Get
        Set
            Me.q04B03212FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer accesses every amount and flag through these public properties. Making a
    ''' setter non-public, or removing it, stops the value from being read back when
    ''' deserializing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0322-1")>  _
    Public Property Q04B03221() As Decimal
        Get
            Return Me.q04B03221Field
        End Get
        Set
            ' Subtracting equal amounts with different scales keeps the larger scale. 100.00D -
            ' 100D gives 0.00, which is written as 0.00 rather than 0.
            Me.q04B03221Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03221Specified() As Boolean
        Get
            Return Me.q04B03221FieldSpecified
        End Get
        Set
            Me.q04B03221FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0322-2")>  _
    Public Property Q04B03222() As Decimal
        Get
            Return Me.q04B03222Field
        End Get
        Set
            Me.q04B03222Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03222Specified() As Boolean
        Get
            Return Me.q04B03222FieldSpecified
        End Get
        Set
            Me.q04B03222FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0323-1")>  _
    Public Property Q04B03231() As Decimal
        Get
            ' The returned value keeps the scale it was stored with. 3.10D comes back with two
            ' decimal places and formats with both of them.
            Return Me.q04B03231Field
        End Get
        Set
            Me.q04B03231Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03231Specified() As Boolean
        Get
            Return Me.q04B03231FieldSpecified
        End Get
        Set
            Me.q04B03231FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0323-2")>  _
    Public Property Q04B03232() As Decimal
        Get
            Return Me.q04B03232Field
        End Get
        Set
            Me.q04B03232Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03232Specified() As Boolean
        Get
            Return Me.q04B03232FieldSpecified
        End Get
        Set
            Me.q04B03232FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0324-1")>  _
    Public Property Q04B03241() As Decimal
        Get
            ' Math.Round(123.456D, 2) assigned here stores 123.46. Decimal.Truncate(123.456D)
            ' would store 123 and drop the fraction entirely.
            Return Me.q04B03241Field
        End Get
        Set
            Me.q04B03241Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03241Specified() As Boolean
        Get
            Return Me.q04B03241FieldSpecified
        End Get
        Set
            Me.q04B03241FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0324-2")>  _
    Public Property Q04B03242() As Decimal
        Get
            Return Me.q04B03242Field
        End Get
        Set
            Me.q04B03242Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03242Specified() As Boolean
        Get
            Return Me.q04B03242FieldSpecified
        End Get
        Set
            Me.q04B03242FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0325-1")>  _
    Public Property Q04B03251() As Decimal
        Get
            Return Me.q04B03251Field
        End Get
        Set
            ' No event is raised and no other member changes when this runs. Code holding an
            ' earlier read of this amount keeps the old value until it reads the property again.
            Me.q04B03251Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03251Specified() As Boolean
        Get
            Return Me.q04B03251FieldSpecified
        End Get
        Set
            Me.q04B03251FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0325-2")>  _
    Public Property Q04B03252() As Decimal
        Get
            Return Me.q04B03252Field
        End Get
        Set
            Me.q04B03252Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03252Specified() As Boolean
        Get
            Return Me.q04B03252FieldSpecified
        End Get
        Set
            Me.q04B03252FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0326-1")>  _
    Public Property Q04B03261() As Decimal
        Get
            ' A document value written with leading zeros, such as 007.5, parses to 7.5. Writing
            ' the instance again emits 7.5, so the zeros are lost.
            Return Me.q04B03261Field
        End Get
        Set
            Me.q04B03261Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03261Specified() As Boolean
        Get
            Return Me.q04B03261FieldSpecified
        End Get
        Set
            Me.q04B03261FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0326-2")>  _
    Public Property Q04B03262() As Decimal
        Get
            Return Me.q04B03262Field
        End Get
        Set
            Me.q04B03262Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03262Specified() As Boolean
        Get
            Return Me.q04B03262FieldSpecified
        End Get
        Set
            Me.q04B03262FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0327-1")>  _
    Public Property Q04B03271() As Decimal
        Get
            Return Me.q04B03271Field
        End Get
        Set
            ' This amount and Q04B03272 below share code 0327 but nothing else. Each is read,
            ' written and flagged on its own, so filling one never implies the other.
            Me.q04B03271Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03271Specified() As Boolean
        Get
            Return Me.q04B03271FieldSpecified
        End Get
        Set
            Me.q04B03271FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0327-2")>  _
    Public Property Q04B03272() As Decimal
        Get
            Return Me.q04B03272Field
        End Get
        Set
            Me.q04B03272Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03272Specified() As Boolean
        Get
            Return Me.q04B03272FieldSpecified
        End Get
        Set
            Me.q04B03272FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0328-1")>  _
    Public Property Q04B03281() As Decimal
        Get
            ' In VB, Q04B03281 = Nothing is True whenever the amount is 0, because Nothing becomes
            ' the Decimal default here. That test cannot detect an absent field; only the flag
            ' partner records absence.
            Return Me.q04B03281Field
        End Get
        Set
            Me.q04B03281Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03281Specified() As Boolean
        Get
            Return Me.q04B03281FieldSpecified
        End Get
        Set
            Me.q04B03281FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0328-2")>  _
    Public Property Q04B03282() As Decimal
        Get
            Return Me.q04B03282Field
        End Get
        Set
            Me.q04B03282Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03282Specified() As Boolean
        Get
            Return Me.q04B03282FieldSpecified
        End Get
        Set
            Me.q04B03282FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0329-1")>  _
    Public Property Q04B03291() As Decimal
        Get
            Return Me.q04B03291Field
        End Get
        Set
            ' Assigning Nothing stores 0D, since Nothing converts to the Decimal default. The flag
            ' is not affected, so if it is True the output then holds 0.
            Me.q04B03291Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03291Specified() As Boolean
        Get
            Return Me.q04B03291FieldSpecified
        End Get
        Set
            Me.q04B03291FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0329-2")>  _
    Public Property Q04B03292() As Decimal
        Get
            Return Me.q04B03292Field
        End Get
        Set
            Me.q04B03292Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03292Specified() As Boolean
        Get
            Return Me.q04B03292FieldSpecified
        End Get
        Set
            Me.q04B03292FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Amounts are never summed or cross-checked in this class. Any totals that relate these
    ''' fields must be computed and assigned by the caller before serializing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0330-1")>  _
    Public Property Q04B03301() As Decimal
        Get
            Return Me.q04B03301Field
        End Get
        Set
            Me.q04B03301Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03301Specified() As Boolean
        Get
            Return Me.q04B03301FieldSpecified
        End Get
        Set
            Me.q04B03301FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0330-2")>  _
    Public Property Q04B03302() As Decimal
        Get
            Return Me.q04B03302Field
        End Get
        Set
            ' If the caller computes a total into this property, do it after every source amount
            ' is final. Nothing here recomputes it when a source changes, and the flag must still
            ' be set True for the total to be written.
            Me.q04B03302Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03302Specified() As Boolean
        Get
            Return Me.q04B03302FieldSpecified
        End Get
        Set
            Me.q04B03302FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0331-1")>  _
    Public Property Q04B03311() As Decimal
        Get
            Return Me.q04B03311Field
        End Get
        Set
            Me.q04B03311Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03311Specified() As Boolean
        Get
            Return Me.q04B03311FieldSpecified
        End Get
        Set
            Me.q04B03311FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0331-2")>  _
    Public Property Q04B03312() As Decimal
        Get
            Return Me.q04B03312Field
        End Get
        Set
            Me.q04B03312Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03312Specified() As Boolean
        Get
            Return Me.q04B03312FieldSpecified
        End Get
        Set
            Me.q04B03312FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0332-1")>  _
    Public Property Q04B03321() As Decimal
        Get
            Return Me.q04B03321Field
        End Get
        Set
            Me.q04B03321Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03321Specified() As Boolean
        Get
            Return Me.q04B03321FieldSpecified
        End Get
        Set
            Me.q04B03321FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0332-2")>  _
    Public Property Q04B03322() As Decimal
        Get
            Return Me.q04B03322Field
        End Get
        Set
            Me.q04B03322Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03322Specified() As Boolean
        Get
            Return Me.q04B03322FieldSpecified
        End Get
        Set
            Me.q04B03322FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0333-1")>  _
    Public Property Q04B03331() As Decimal
        Get
            Return Me.q04B03331Field
        End Get
        Set
            ' Nothing links or deduplicates amounts. Setting 500 in both Q04B03331 and Q04B03332,
            ' with both flags True, writes two separate elements with the same value.
            Me.q04B03331Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03331Specified() As Boolean
        Get
            Return Me.q04B03331FieldSpecified
        End Get
        Set
            Me.q04B03331FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0333-2")>  _
    Public Property Q04B03332() As Decimal
        Get
            Return Me.q04B03332Field
        End Get
        Set
            Me.q04B03332Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03332Specified() As Boolean
        Get
            Return Me.q04B03332FieldSpecified
        End Get
        Set
            Me.q04B03332FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0334-1")>  _
    Public Property Q04B03341() As Decimal
        Get
            Return Me.q04B03341Field
        End Get
        Set
            ' Comparing a pair across two instances needs both parts. Equal amounts with different
            ' flags produce different XML, while different amounts with both flags False produce
            ' the same XML.
            Me.q04B03341Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03341Specified() As Boolean
        Get
            Return Me.q04B03341FieldSpecified
        End Get
        Set
            Me.q04B03341FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0334-2")>  _
    Public Property Q04B03342() As Decimal
        Get
            Return Me.q04B03342Field
        End Get
        Set
            Me.q04B03342Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03342Specified() As Boolean
        Get
            Return Me.q04B03342FieldSpecified
        End Get
        Set
            Me.q04B03342FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Only the value property for Q04-B0335-1 is declared here, ending the block that started
    ''' with the -1 to -4 codes. The same rules on element names and uniqueness apply to it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0335-1")>  _
    Public Property Q04B03351() As Decimal
        Get
            ' Like every amount above, this returns the stored Decimal with its scale intact. That
            ' is exactly the text the writer emits for Q04-B0335-1 when the element is written.
            Return Me.q04B03351Field
        End Get
        Set
            ' No range check is applied. An amount such as -0.01D is stored as given and written
            ' as -0.01.
            Me.q04B03351Field = value
        End Set
    End Property
    
End Class
