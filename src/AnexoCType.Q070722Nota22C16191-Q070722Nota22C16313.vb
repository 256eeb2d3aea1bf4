' Binds a run of numeric XML elements, named Q07-0722-Nota22-C1619-2 through
' Q07-0722-Nota22-C1631-3, to properties of the partial class AnexoCType so that XmlSerializer
' from System.Xml.Serialization can read and write them. Each element-mapped property is a plain
' get/set over a backing field. The -1 element of every group from C1620 to C1631 is typed Long,
' and the -2 to -5 elements are Decimal. Each such property is paired with an XmlIgnore Boolean
' whose name ends in Specified, and XmlSerializer uses that pairing to decide whether the element
' is written and to record whether it was read. Neither setter updates the other, so callers must
' set both the value and its flag. Option Strict Off lets assignments to the Long properties
' narrow other numeric types implicitly, with rounding.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Partial Public Class AnexoCType
    
    ''' <summary>
    ''' XmlIgnore keeps this flag from becoming an element of its own. XmlSerializer still reads it
    ''' by name convention, because a public Boolean named XSpecified governs whether a member named
    ''' X is serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16191Specified() As Boolean
        Get
            ' The getter returns the stored flag as it is; nothing derives it from the number, so
            ' a stored value of 0 with this flag True still produces an element.
            Return Me.q070722Nota22C16191FieldSpecified
        End Get
        Set
            ' Setting False makes the serializer skip the element on output whatever number is
            ' stored. When deserializing, the serializer sets True only if the element is present
            ' in the input.
            Me.q070722Nota22C16191FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XML element names contain hyphens, which VB identifiers cannot, so the property name drops
    ''' them: "Q07-0722-Nota22-C1619-2" becomes Q070722Nota22C16192. Only the attribute string has
    ''' to match the documents, so keep it exact when adding or renaming members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1619-2")>  _
    Public Property Q070722Nota22C16192() As Decimal
        Get
            ' Decimal is a value type, so a read before any assignment gives 0 rather than
            ' Nothing. Only the paired Specified flag tells a supplied 0 apart from an absent
            ' element.
            Return Me.q070722Nota22C16192Field
        End Get
        Set
            ' The setter stores the value without range, sign or scale checks and leaves the
            ' Specified flag untouched. Setting 12.5 here while the flag stays False writes no
            ' element at all.
            Me.q070722Nota22C16192Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Ignored by XmlSerializer as an element, this flag is the switch for the C1619-2 element
    ''' above. Without it, the serializer would always emit that Decimal, including the default 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16192Specified() As Boolean
        Get
            Return Me.q070722Nota22C16192FieldSpecified
        End Get
        Set
            ' Flipping this to True with no value ever assigned makes the serializer write the
            ' element with content 0.
            Me.q070722Nota22C16192FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The -3 element follows the same Decimal-plus-flag pattern as -2. The attribute string, not
    ''' the declaration position, decides the element name this value maps to.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1619-3")>  _
    Public Property Q070722Nota22C16193() As Decimal
        Get
            Return Me.q070722Nota22C16193Field
        End Get
        Set
            ' Assignment replaces the previous number outright. Under Option Strict Off, a Double
            ' such as 0.1 is converted implicitly to Decimal here, so the stored value is the
            ' Decimal rounding of that Double.
            Me.q070722Nota22C16193Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Kept out of the XML by XmlIgnore. Its Boolean value alone controls whether
    ''' Q07-0722-Nota22-C1619-3 is emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16193Specified() As Boolean
        Get
            Return Me.q070722Nota22C16193FieldSpecified
        End Get
        Set
            ' During deserialization the serializer calls this with True after reading the
            ' element, so a round trip of a document preserves which elements were present.
            Me.q070722Nota22C16193FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' When written, the Decimal is formatted in XML Schema lexical form with a period as the
    ''' decimal separator, independent of the current culture. For example, 1234.5 is written as
    ''' 1234.5 even where the culture uses a comma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1619-4")>  _
    Public Property Q070722Nota22C16194() As Decimal
        Get
            Return Me.q070722Nota22C16194Field
        End Get
        Set
            ' Decimal holds up to 28 or 29 significant digits with a magnitude below about 7.9E28.
            ' Values outside that range fail in whatever conversion produced them, before they
            ' reach this setter.
            Me.q070722Nota22C16194Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag for Q07-0722-Nota22-C1619-4 defaults to False on a new instance, so that element
    ''' stays out of the output until a caller opts in.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16194Specified() As Boolean
        Get
            Return Me.q070722Nota22C16194FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16194FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' On input, the element text must parse as an XML decimal, such as "-3.25". Non-numeric text
    ''' makes the Deserialize call fail rather than leaving 0 here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1619-5")>  _
    Public Property Q070722Nota22C16195() As Decimal
        Get
            Return Me.q070722Nota22C16195Field
        End Get
        Set
            Me.q070722Nota22C16195Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last Specified flag of the C1619 group. As with its siblings, it must be set
    ''' together with the value, because the two are stored in separate fields.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16195Specified() As Boolean
        Get
            Return Me.q070722Nota22C16195FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16195FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The -1 element of this group is typed Long, unlike its -2 to -5 siblings, which are Decimal.
    ''' An input element holding "7.5" therefore cannot be read into it, while "7" can.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1620-1")>  _
    Public Property Q070722Nota22C16201() As Long
        Get
            ' Long is a value type, so an unset property reads 0. Use Q070722Nota22C16201Specified
            ' to tell whether that 0 came from the document.
            Return Me.q070722Nota22C16201Field
        End Get
        Set
            ' Under Option Strict Off, assigning a Decimal narrows it with banker's rounding: 2.5
            ' is stored as 2 and 3.5 as 4. A Decimal of 1E19 exceeds Long's maximum of
            ' 9223372036854775807 and throws OverflowException.
            Me.q070722Nota22C16201Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This flag governs the Long element Q07-0722-Nota22-C1620-1 and is ignored as XML content
    ''' itself.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16201Specified() As Boolean
        Get
            Return Me.q070722Nota22C16201FieldSpecified
        End Get
        Set
            ' Writing True with no value ever assigned emits the element with content 0. Writing
            ' False suppresses it even when a nonzero Long is stored.
            Me.q070722Nota22C16201FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Starting from the -2 element, each group switches back to Decimal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1620-2")>  _
    Public Property Q070722Nota22C16202() As Decimal
        Get
            Return Me.q070722Nota22C16202Field
        End Get
        Set
            ' The value is stored verbatim. No arithmetic links this field to the -1 Long of the
            ' same group or to any other sibling.
            Me.q070722Nota22C16202Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16202Specified() As Boolean
        Get
            Return Me.q070722Nota22C16202FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16202FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlElementAttribute sets no type or order here, so the serializer writes the value with its
    ''' default Decimal mapping under exactly this element name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1620-3")>  _
    Public Property Q070722Nota22C16203() As Decimal
        Get
            Return Me.q070722Nota22C16203Field
        End Get
        Set
            Me.q070722Nota22C16203Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16203Specified() As Boolean
        Get
            Return Me.q070722Nota22C16203FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16203FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Renaming this property leaves the XML unaffected, because the attribute string fixes the
    ''' element name. Editing the string changes which element is read and written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1620-4")>  _
    Public Property Q070722Nota22C16204() As Decimal
        Get
            Return Me.q070722Nota22C16204Field
        End Get
        Set
            Me.q070722Nota22C16204Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16204Specified() As Boolean
        Get
            Return Me.q070722Nota22C16204FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16204FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The -5 element closes the C1620 group. The next group restarts at a Long -1 element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1620-5")>  _
    Public Property Q070722Nota22C16205() As Decimal
        Get
            Return Me.q070722Nota22C16205Field
        End Get
        Set
            Me.q070722Nota22C16205Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the presence flag for Q07-0722-Nota22-C1620-5. Its default of False means a freshly
    ''' constructed instance serializes without this element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16205Specified() As Boolean
        Get
            Return Me.q070722Nota22C16205FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16205FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C1621 group repeats the C1620 layout: a Long for -1, then four Decimals, each with its
    ''' own Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1621-1")>  _
    Public Property Q070722Nota22C16211() As Long
        Get
            Return Me.q070722Nota22C16211Field
        End Get
        Set
            ' A Double assigned here is rounded under the implicit conversion allowed by Option
            ' Strict Off. For example, 4.5 becomes 4 and 5.5 becomes 6, because ties round to
            ' even.
            Me.q070722Nota22C16211Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer consults this Boolean only because of its Specified suffix. Renaming it breaks
    ''' the pairing, and the Long element would then always be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16211Specified() As Boolean
        Get
            Return Me.q070722Nota22C16211FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16211FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each Decimal element has its own independent flag, so any subset of the five elements in a
    ''' group can appear in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1621-2")>  _
    Public Property Q070722Nota22C16212() As Decimal
        Get
            Return Me.q070722Nota22C16212Field
        End Get
        Set
            Me.q070722Nota22C16212Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16212Specified() As Boolean
        Get
            Return Me.q070722Nota22C16212FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16212FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1621-3")>  _
    Public Property Q070722Nota22C16213() As Decimal
        Get
            Return Me.q070722Nota22C16213Field
        End Get
        Set
            Me.q070722Nota22C16213Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16213Specified() As Boolean
        Get
            Return Me.q070722Nota22C16213FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16213FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1621-4")>  _
    Public Property Q070722Nota22C16214() As Decimal
        Get
            Return Me.q070722Nota22C16214Field
        End Get
        Set
            Me.q070722Nota22C16214Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16214Specified() As Boolean
        Get
            Return Me.q070722Nota22C16214FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16214FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1621-5")>  _
    Public Property Q070722Nota22C16215() As Decimal
        Get
            Return Me.q070722Nota22C16215Field
        End Get
        Set
            Me.q070722Nota22C16215Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16215Specified() As Boolean
        Get
            Return Me.q070722Nota22C16215FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16215FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C1622 group again opens with a Long -1 element. Its input text must be an integer within
    ''' the Long range, or deserialization fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1622-1")>  _
    Public Property Q070722Nota22C16221() As Long
        Get
            Return Me.q070722Nota22C16221Field
        End Get
        Set
            ' No clamping is done. A negative number such as -15 is stored and serialized as -15.
            Me.q070722Nota22C16221Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag and the value sit in separate fields. Resetting the value to 0 leaves this flag as
    ''' it was, and vice versa.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16221Specified() As Boolean
        Get
            Return Me.q070722Nota22C16221FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16221FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This Decimal uses the same culture-independent XML formatting as its siblings, so output
    ''' does not vary with the machine's regional settings.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1622-2")>  _
    Public Property Q070722Nota22C16222() As Decimal
        Get
            Return Me.q070722Nota22C16222Field
        End Get
        Set
            Me.q070722Nota22C16222Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16222Specified() As Boolean
        Get
            Return Me.q070722Nota22C16222FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16222FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1622-3")>  _
    Public Property Q070722Nota22C16223() As Decimal
        Get
            Return Me.q070722Nota22C16223Field
        End Get
        Set
            Me.q070722Nota22C16223Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16223Specified() As Boolean
        Get
            Return Me.q070722Nota22C16223FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16223FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1622-4")>  _
    Public Property Q070722Nota22C16224() As Decimal
        Get
            Return Me.q070722Nota22C16224Field
        End Get
        Set
            Me.q070722Nota22C16224Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16224Specified() As Boolean
        Get
            Return Me.q070722Nota22C16224FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16224FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1622-5")>  _
    Public Property Q070722Nota22C16225() As Decimal
        Get
            Return Me.q070722Nota22C16225Field
        End Get
        Set
            Me.q070722Nota22C16225Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16225Specified() As Boolean
        Get
            Return Me.q070722Nota22C16225FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16225FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Group C1623 repeats the Long-then-Decimal shape. Code that iterates these groups by name
    ''' must allow for the first member being Long.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1623-1")>  _
    Public Property Q070722Nota22C16231() As Long
        Get
            Return Me.q070722Nota22C16231Field
        End Get
        Set
            ' When a caller passes a String under Option Strict Off, the implicit conversion
            ' parses it with the current culture, unlike XML input, which is parsed
            ' culture-independently.
            Me.q070722Nota22C16231Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16231Specified() As Boolean
        Get
            Return Me.q070722Nota22C16231FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16231FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Decimal -2 element of C1623 reads and writes independently of the group's Long -1
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1623-2")>  _
    Public Property Q070722Nota22C16232() As Decimal
        Get
            Return Me.q070722Nota22C16232Field
        End Get
        Set
            Me.q070722Nota22C16232Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16232Specified() As Boolean
        Get
            Return Me.q070722Nota22C16232FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16232FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1623-3")>  _
    Public Property Q070722Nota22C16233() As Decimal
        Get
            Return Me.q070722Nota22C16233Field
        End Get
        Set
            Me.q070722Nota22C16233Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16233Specified() As Boolean
        Get
            Return Me.q070722Nota22C16233FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16233FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1623-4")>  _
    Public Property Q070722Nota22C16234() As Decimal
        Get
            Return Me.q070722Nota22C16234Field
        End Get
        Set
            Me.q070722Nota22C16234Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16234Specified() As Boolean
        Get
            Return Me.q070722Nota22C16234FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16234FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1623-5")>  _
    Public Property Q070722Nota22C16235() As Decimal
        Get
            Return Me.q070722Nota22C16235Field
        End Get
        Set
            Me.q070722Nota22C16235Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16235Specified() As Boolean
        Get
            Return Me.q070722Nota22C16235FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16235FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The -1 element of C1624 holds whole numbers only. Fractional input text is rejected when
    ''' deserializing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1624-1")>  _
    Public Property Q070722Nota22C16241() As Long
        Get
            Return Me.q070722Nota22C16241Field
        End Get
        Set
            Me.q070722Nota22C16241Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Clearing this flag is the way to omit Q07-0722-Nota22-C1624-1 from the output. Storing 0
    ''' alone still writes "0" if the flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16241Specified() As Boolean
        Get
            Return Me.q070722Nota22C16241FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16241FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1624-2")>  _
    Public Property Q070722Nota22C16242() As Decimal
        Get
            Return Me.q070722Nota22C16242Field
        End Get
        Set
            ' Assigning the same value twice has no side effect beyond the store. No change
            ' notification is raised by any setter here.
            Me.q070722Nota22C16242Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16242Specified() As Boolean
        Get
            Return Me.q070722Nota22C16242FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16242FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1624-3")>  _
    Public Property Q070722Nota22C16243() As Decimal
        Get
            Return Me.q070722Nota22C16243Field
        End Get
        Set
            Me.q070722Nota22C16243Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16243Specified() As Boolean
        Get
            Return Me.q070722Nota22C16243FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16243FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1624-4")>  _
    Public Property Q070722Nota22C16244() As Decimal
        Get
            Return Me.q070722Nota22C16244Field
        End Get
        Set
            Me.q070722Nota22C16244Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16244Specified() As Boolean
        Get
            Return Me.q070722Nota22C16244FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16244FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1624-5")>  _
    Public Property Q070722Nota22C16245() As Decimal
        Get
            Return Me.q070722Nota22C16245Field
        End Get
        Set
            Me.q070722Nota22C16245Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16245Specified() As Boolean
        Get
            Return Me.q070722Nota22C16245FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16245FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Group C1625 keeps the pattern of one Long followed by four Decimals.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1625-1")>  _
    Public Property Q070722Nota22C16251() As Long
        Get
            Return Me.q070722Nota22C16251Field
        End Get
        Set
            ' Overflow from an implicit narrowing conversion happens here, at assignment, not
            ' later at serialization time.
            Me.q070722Nota22C16251Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16251Specified() As Boolean
        Get
            Return Me.q070722Nota22C16251FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16251FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1625-2")>  _
    Public Property Q070722Nota22C16252() As Decimal
        Get
            Return Me.q070722Nota22C16252Field
        End Get
        Set
            Me.q070722Nota22C16252Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16252Specified() As Boolean
        Get
            Return Me.q070722Nota22C16252FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16252FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1625-3")>  _
    Public Property Q070722Nota22C16253() As Decimal
        Get
            Return Me.q070722Nota22C16253Field
        End Get
        Set
            Me.q070722Nota22C16253Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16253Specified() As Boolean
        Get
            Return Me.q070722Nota22C16253FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16253FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1625-4")>  _
    Public Property Q070722Nota22C16254() As Decimal
        Get
            Return Me.q070722Nota22C16254Field
        End Get
        Set
            Me.q070722Nota22C16254Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16254Specified() As Boolean
        Get
            Return Me.q070722Nota22C16254FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16254FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1625-5")>  _
    Public Property Q070722Nota22C16255() As Decimal
        Get
            Return Me.q070722Nota22C16255Field
        End Get
        Set
            Me.q070722Nota22C16255Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16255Specified() As Boolean
        Get
            Return Me.q070722Nota22C16255FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16255FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Long -1 element of C1626 maps to the text "Q07-0722-Nota22-C1626-1" exactly. XML names
    ''' are case-sensitive, so that string must match the documents character for character.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1626-1")>  _
    Public Property Q070722Nota22C16261() As Long
        Get
            Return Me.q070722Nota22C16261Field
        End Get
        Set
            Me.q070722Nota22C16261Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This flag's default of False on a new instance means deserializing a document without this
    ''' element leaves it False and the value at 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16261Specified() As Boolean
        Get
            Return Me.q070722Nota22C16261FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16261FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' As a Decimal, values such as 0.10 and 0.1 compare equal in code, even though a Decimal keeps
    ''' the number of decimal places it was given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1626-2")>  _
    Public Property Q070722Nota22C16262() As Decimal
        Get
            Return Me.q070722Nota22C16262Field
        End Get
        Set
            Me.q070722Nota22C16262Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16262Specified() As Boolean
        Get
            Return Me.q070722Nota22C16262FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16262FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1626-3")>  _
    Public Property Q070722Nota22C16263() As Decimal
        Get
            Return Me.q070722Nota22C16263Field
        End Get
        Set
            Me.q070722Nota22C16263Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16263Specified() As Boolean
        Get
            Return Me.q070722Nota22C16263FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16263FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1626-4")>  _
    Public Property Q070722Nota22C16264() As Decimal
        Get
            Return Me.q070722Nota22C16264Field
        End Get
        Set
            Me.q070722Nota22C16264Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16264Specified() As Boolean
        Get
            Return Me.q070722Nota22C16264FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16264FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1626-5")>  _
    Public Property Q070722Nota22C16265() As Decimal
        Get
            Return Me.q070722Nota22C16265Field
        End Get
        Set
            Me.q070722Nota22C16265Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16265Specified() As Boolean
        Get
            Return Me.q070722Nota22C16265FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16265FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Group C1627 starts with its Long member. The Decimals that follow accept fractional input
    ''' text, and this member does not.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1627-1")>  _
    Public Property Q070722Nota22C16271() As Long
        Get
            Return Me.q070722Nota22C16271Field
        End Get
        Set
            ' The value is held in a 64-bit field, so any integer from -9223372036854775808 to
            ' 9223372036854775807 round-trips unchanged.
            Me.q070722Nota22C16271Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16271Specified() As Boolean
        Get
            Return Me.q070722Nota22C16271FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16271FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1627-2")>  _
    Public Property Q070722Nota22C16272() As Decimal
        Get
            Return Me.q070722Nota22C16272Field
        End Get
        Set
            Me.q070722Nota22C16272Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16272Specified() As Boolean
        Get
            Return Me.q070722Nota22C16272FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16272FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1627-3")>  _
    Public Property Q070722Nota22C16273() As Decimal
        Get
            Return Me.q070722Nota22C16273Field
        End Get
        Set
            Me.q070722Nota22C16273Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16273Specified() As Boolean
        Get
            Return Me.q070722Nota22C16273FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16273FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1627-4")>  _
    Public Property Q070722Nota22C16274() As Decimal
        Get
            Return Me.q070722Nota22C16274Field
        End Get
        Set
            Me.q070722Nota22C16274Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16274Specified() As Boolean
        Get
            Return Me.q070722Nota22C16274FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16274FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1627-5")>  _
    Public Property Q070722Nota22C16275() As Decimal
        Get
            Return Me.q070722Nota22C16275Field
        End Get
        Set
            Me.q070722Nota22C16275Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16275Specified() As Boolean
        Get
            Return Me.q070722Nota22C16275FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16275FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C1628 group follows the same Long-then-four-Decimals layout. Adding a sixth element to a
    ''' group needs a new value property, a Specified property and their fields.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1628-1")>  _
    Public Property Q070722Nota22C16281() As Long
        Get
            Return Me.q070722Nota22C16281Field
        End Get
        Set
            ' The setter performs no validation, so business rules for this element must be
            ' enforced by whoever assigns it.
            Me.q070722Nota22C16281Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16281Specified() As Boolean
        Get
            Return Me.q070722Nota22C16281FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16281FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1628-2")>  _
    Public Property Q070722Nota22C16282() As Decimal
        Get
            Return Me.q070722Nota22C16282Field
        End Get
        Set
            Me.q070722Nota22C16282Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16282Specified() As Boolean
        Get
            Return Me.q070722Nota22C16282FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16282FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1628-3")>  _
    Public Property Q070722Nota22C16283() As Decimal
        Get
            Return Me.q070722Nota22C16283Field
        End Get
        Set
            Me.q070722Nota22C16283Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16283Specified() As Boolean
        Get
            Return Me.q070722Nota22C16283FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16283FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1628-4")>  _
    Public Property Q070722Nota22C16284() As Decimal
        Get
            Return Me.q070722Nota22C16284Field
        End Get
        Set
            Me.q070722Nota22C16284Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16284Specified() As Boolean
        Get
            Return Me.q070722Nota22C16284FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16284FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1628-5")>  _
    Public Property Q070722Nota22C16285() As Decimal
        Get
            Return Me.q070722Nota22C16285Field
        End Get
        Set
            Me.q070722Nota22C16285Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16285Specified() As Boolean
        Get
            Return Me.q070722Nota22C16285FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16285FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Long -1 element of C1629 is read by parsing the element text as xs:long. Surrounding
    ''' whitespace is tolerated, but a decimal point is not.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1629-1")>  _
    Public Property Q070722Nota22C16291() As Long
        Get
            Return Me.q070722Nota22C16291Field
        End Get
        Set
            ' Narrowing from Decimal, Single or Double is implicit under Option Strict Off, with
            ' ties rounding to even. For example, 0.5 becomes 0 and 1.5 becomes 2.
            Me.q070722Nota22C16291Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer writes Q07-0722-Nota22-C1629-1 only while this returns True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16291Specified() As Boolean
        Get
            Return Me.q070722Nota22C16291FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16291FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1629-2")>  _
    Public Property Q070722Nota22C16292() As Decimal
        Get
            Return Me.q070722Nota22C16292Field
        End Get
        Set
            Me.q070722Nota22C16292Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16292Specified() As Boolean
        Get
            Return Me.q070722Nota22C16292FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16292FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1629-3")>  _
    Public Property Q070722Nota22C16293() As Decimal
        Get
            Return Me.q070722Nota22C16293Field
        End Get
        Set
            Me.q070722Nota22C16293Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16293Specified() As Boolean
        Get
            Return Me.q070722Nota22C16293FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16293FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1629-4")>  _
    Public Property Q070722Nota22C16294() As Decimal
        Get
            Return Me.q070722Nota22C16294Field
        End Get
        Set
            Me.q070722Nota22C16294Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16294Specified() As Boolean
        Get
            Return Me.q070722Nota22C16294FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16294FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1629-5")>  _
    Public Property Q070722Nota22C16295() As Decimal
        Get
            Return Me.q070722Nota22C16295Field
        End Get
        Set
            Me.q070722Nota22C16295Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16295Specified() As Boolean
        Get
            Return Me.q070722Nota22C16295FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16295FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' C1630 repeats the layout, with its -1 member typed Long and the rest Decimal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1630-1")>  _
    Public Property Q070722Nota22C16301() As Long
        Get
            Return Me.q070722Nota22C16301Field
        End Get
        Set
            ' Any previous value is overwritten. Because Long is a value type, the field holds its
            ' own copy, with nothing shared with the caller.
            Me.q070722Nota22C16301Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16301Specified() As Boolean
        Get
            Return Me.q070722Nota22C16301FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16301FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XML input for this Decimal must use a period as the separator and no exponent, so "1E3" is
    ''' not accepted while "1000" is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1630-2")>  _
    Public Property Q070722Nota22C16302() As Decimal
        Get
            Return Me.q070722Nota22C16302Field
        End Get
        Set
            Me.q070722Nota22C16302Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16302Specified() As Boolean
        Get
            Return Me.q070722Nota22C16302FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16302FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1630-3")>  _
    Public Property Q070722Nota22C16303() As Decimal
        Get
            Return Me.q070722Nota22C16303Field
        End Get
        Set
            Me.q070722Nota22C16303Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16303Specified() As Boolean
        Get
            Return Me.q070722Nota22C16303FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16303FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1630-4")>  _
    Public Property Q070722Nota22C16304() As Decimal
        Get
            Return Me.q070722Nota22C16304Field
        End Get
        Set
            Me.q070722Nota22C16304Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16304Specified() As Boolean
        Get
            Return Me.q070722Nota22C16304FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16304FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1630-5")>  _
    Public Property Q070722Nota22C16305() As Decimal
        Get
            Return Me.q070722Nota22C16305Field
        End Get
        Set
            Me.q070722Nota22C16305Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16305Specified() As Boolean
        Get
            Return Me.q070722Nota22C16305FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16305FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C1631 group begins with its Long member, like every group from C1620 onward.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1631-1")>  _
    Public Property Q070722Nota22C16311() As Long
        Get
            ' The getter returns whatever was last stored or deserialized. It is 0 if neither has
            ' happened.
            Return Me.q070722Nota22C16311Field
        End Get
        Set
            ' A fractional value assigned here is rounded to even, so 6.5 becomes 6. A magnitude
            ' beyond the Long range throws at this assignment.
            Me.q070722Nota22C16311Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag for the final Long element is excluded from the XML by XmlIgnore and consulted only
    ''' through the Specified naming convention.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16311Specified() As Boolean
        Get
            Return Me.q070722Nota22C16311FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16311FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This Decimal element serializes only when its flag below is True. Its value is otherwise
    ''' carried in memory but never written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1631-2")>  _
    Public Property Q070722Nota22C16312() As Decimal
        Get
            Return Me.q070722Nota22C16312Field
        End Get
        Set
            Me.q070722Nota22C16312Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16312Specified() As Boolean
        Get
            Return Me.q070722Nota22C16312FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16312FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The -3 element is the last mapping of the class here, and it still follows the
    ''' value-plus-flag pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1631-3")>  _
    Public Property Q070722Nota22C16313() As Decimal
        Get
            Return Me.q070722Nota22C16313Field
        End Get
        Set
            ' The last Decimal setter also stores its value unchecked and leaves its flag alone.
            ' Set Q070722Nota22C16313Specified to True as well when the element must appear.
            Me.q070722Nota22C16313Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the presence flag for Q07-0722-Nota22-C1631-3. The serializer sets it when the
    ''' element is read and honors it when writing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16313Specified() As Boolean
        Get
            ' Returning False here keeps the last element out of the output even if a nonzero
            ' Decimal is stored.
            Return Me.q070722Nota22C16313FieldSpecified
        End Get
        Set
            ' Assigning True with no value set produces the element with content 0. Assigning
            ' False suppresses it until the flag is set again.
            Me.q070722Nota22C16313FieldSpecified = value
        End Set
    End Property
    
End Class
