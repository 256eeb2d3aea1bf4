' Binds a block of decimal XML elements of AnexoASNCType, named from Q05A-05071A-A5580-5 to
' Q05A-05071A-A5589-3-soma, to properties that XmlSerializer reads and writes. Element properties
' are paired with a Boolean flag whose name is the property name plus Specified. Each flag carries
' XmlIgnore, so it never appears in the XML, but it decides whether its element is written and is
' set when that element is read. Getters and setters only pass values to and from backing fields,
' with no validation, rounding or arithmetic, and this holds for the -soma elements too. A setter
' never sets its flag, so callers must assign both the value and the flag before serializing.
Imports System
Imports System.Xml.Serialization
Imports System.Xml

Partial Public Class AnexoASNCType

    ''' <summary>
    ''' The attribute holds the XML element name "Q05A-05071A-A5580-5". Hyphens are illegal in a VB
    ''' identifier, so the property name drops them, and Q05A-05071A-A5580-5 becomes
    ''' Q05A05071AA55805. The document must match the string, not the property name. Renaming the
    ''' property leaves the XML unchanged, but editing the string does not.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5580-5")>
    Public Property Q05A05071AA55805() As Decimal
        Get
            ' Returns the stored field as it is. If a document without this element was read, the
            ' field holds Decimal's default of 0, which looks the same as an explicit 0. Check
            ' Q05A05071AA55805Specified to tell the two apart.
            Return Me.q05A05071AA55805Field
        End Get
        Set
            ' Only the value changes here. Q05A05071AA55805Specified keeps its old state, so a
            ' value assigned in code while the flag is still False is left out when the object is
            ' serialized.
            Me.q05A05071AA55805Field = Value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML. XmlSerializer still finds it through the name
    ''' pattern, property name plus Specified. On write it emits Q05A-05071A-A5580-5 only when the
    ''' flag is True, and on read it sets the flag to True when that element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55805Specified() As Boolean
        Get
            ' A new instance returns False, because a Boolean field starts as False. The element
            ' therefore stays out of the output until a caller or deserialization sets the flag.
            Return Me.q05A05071AA55805FieldSpecified
        End Get
        Set
            ' Setting True without assigning a value writes the element with 0. Setting False
            ' hides the stored value on write but does not clear it, so the getter of
            ' Q05A05071AA55805 still returns it.
            Me.q05A05071AA55805FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5580-6" the same way. The value is written as a child element, not an
    ''' attribute, because the member uses XmlElementAttribute. Of the A5580 row, this file maps
    ''' only positions 5, 6 and 8-soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5580-6")>
    Public Property Q05A05071AA55806() As Decimal
        Get
            Return Me.q05A05071AA55806Field
        End Get
        Set
            ' Assigning 0 here is not the same as leaving the element out. The element is omitted
            ' only when Q05A05071AA55806Specified is False.
            Me.q05A05071AA55806Field = Value
        End Set
    End Property

    ''' <summary>
    ''' The link to Q05A05071AA55806 rests only on the exact name. If one of the two is renamed
    ''' without the other, XmlSerializer no longer sees a flag and writes the value on every
    ''' serialization, 0 included.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55806Specified() As Boolean
        Get
            ' Returns the stored flag, which is not derived from the value. A value of 0 does not
            ' make it False, and a nonzero value does not make it True.
            Return Me.q05A05071AA55806FieldSpecified
        End Get
        Set
            Me.q05A05071AA55806FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05A-05071A-A5580-8-soma" keeps its suffix in the property name, giving
    ''' Q05A05071AA55808soma. The value is stored and returned like any other. Nothing in this class
    ''' derives it from Q05A05071AA55805 or Q05A05071AA55806, so any relation between them is kept,
    ''' if at all, by the code that fills the object.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5580-8-soma")>
    Public Property Q05A05071AA55808soma() As Decimal
        Get
            Return Me.q05A05071AA55808somaField
        End Get
        Set
            ' Any Decimal is accepted, including negatives and zero, and it is stored without
            ' rounding. No check compares it with the other A5580 values.
            Me.q05A05071AA55808somaField = Value
        End Set
    End Property

    ''' <summary>
    ''' This flag is independent of the flags for A5580 positions 5 and 6. The -8-soma element can
    ''' be written while they are omitted, or omitted while they are written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55808somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55808somaFieldSpecified
        End Get
        Set
            Me.q05A05071AA55808somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The A5581 row starts here. This file maps its positions 1 to 6 and 8-soma, each as a decimal
    ''' with its own flag. The same name rule applies, so "Q05A-05071A-A5581-1" becomes
    ''' Q05A05071AA55811.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5581-1")>
    Public Property Q05A05071AA55811() As Decimal
        Get
            ' Returns the value with no conversion. XmlSerializer has already turned the XML text
            ' into a Decimal as xs:decimal. Text it cannot parse, or a number outside the Decimal
            ' range, makes Deserialize throw before the value reaches this property.
            Return Me.q05A05071AA55811Field
        End Get
        Set
            ' XmlSerializer writes the Decimal in invariant form with a period as the separator.
            ' The thread culture at write time therefore does not change the element text.
            Me.q05A05071AA55811Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Read example: a document whose Q05A-05071A-A5581-1 element holds the text 1234.5 leaves
    ''' Q05A05071AA55811 at 1234.5 and this flag True. Without that element, the value stays 0 and
    ''' the flag stays False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55811Specified() As Boolean
        Get
            Return Me.q05A05071AA55811FieldSpecified
        End Get
        Set
            Me.q05A05071AA55811FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' "Q05A-05071A-A5581-2" binds here. The property name is the element name with its three
    ''' hyphens removed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5581-2")>
    Public Property Q05A05071AA55812() As Decimal
        Get
            Return Me.q05A05071AA55812Field
        End Get
        Set
            ' No range or sign check is made, so negative numbers and zero are stored. Decimal
            ' keeps the given digits without binary rounding, so 0.1 stays exactly 0.1.
            Me.q05A05071AA55812Field = Value
        End Set
    End Property

    ''' <summary>
    ''' This must be True for Q05A-05071A-A5581-2 to appear on write. Assigning Q05A05071AA55812
    ''' does not raise it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55812Specified() As Boolean
        Get
            Return Me.q05A05071AA55812FieldSpecified
        End Get
        Set
            Me.q05A05071AA55812FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5581-3" to Q05A05071AA55813. No Namespace argument is given, so the
    ''' element uses the namespace in effect for the enclosing type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5581-3")>
    Public Property Q05A05071AA55813() As Decimal
        Get
            Return Me.q05A05071AA55813Field
        End Get
        Set
            ' A round trip through XML with Q05A05071AA55813Specified False loses this value. The
            ' value is not written, so an object read back from that XML holds 0.
            Me.q05A05071AA55813Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55813Specified() As Boolean
        Get
            ' Returns exactly what was last assigned or set by deserialization. Nothing here
            ' recomputes it.
            Return Me.q05A05071AA55813FieldSpecified
        End Get
        Set
            Me.q05A05071AA55813FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5581-4" to Q05A05071AA55814.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5581-4")>
    Public Property Q05A05071AA55814() As Decimal
        Get
            Return Me.q05A05071AA55814Field
        End Get
        Set
            Me.q05A05071AA55814Field = Value
        End Set
    End Property

    ''' <summary>
    ''' When copying one AnexoASNCType into another, copy this flag together with Q05A05071AA55814.
    ''' If only the value is copied, the target does not write the element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55814Specified() As Boolean
        Get
            Return Me.q05A05071AA55814FieldSpecified
        End Get
        Set
            Me.q05A05071AA55814FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5581-5" to Q05A05071AA55815.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5581-5")>
    Public Property Q05A05071AA55815() As Decimal
        Get
            Return Me.q05A05071AA55815Field
        End Get
        Set
            Me.q05A05071AA55815Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55815Specified() As Boolean
        Get
            Return Me.q05A05071AA55815FieldSpecified
        End Get
        Set
            ' Setting False before a write leaves Q05A-05071A-A5581-5 out of the output while its
            ' value stays in memory.
            Me.q05A05071AA55815FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5581-6", the last plain position this file maps in the A5581 row.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5581-6")>
    Public Property Q05A05071AA55816() As Decimal
        Get
            Return Me.q05A05071AA55816Field
        End Get
        Set
            Me.q05A05071AA55816Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55816Specified() As Boolean
        Get
            Return Me.q05A05071AA55816FieldSpecified
        End Get
        Set
            Me.q05A05071AA55816FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5581-8-soma" to Q05A05071AA55818soma. The value is kept as stored and is
    ''' never derived from Q05A05071AA55811 through Q05A05071AA55816.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5581-8-soma")>
    Public Property Q05A05071AA55818soma() As Decimal
        Get
            Return Me.q05A05071AA55818somaField
        End Get
        Set
            ' The setter accepts whatever the caller assigns, with no reference to the A5581
            ' position values.
            Me.q05A05071AA55818somaField = Value
        End Set
    End Property

    ''' <summary>
    ''' This flag is separate from the six A5581 position flags. Setting those flags does not turn
    ''' this element on, and this flag does not turn them on.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55818somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55818somaFieldSpecified
        End Get
        Set
            Me.q05A05071AA55818somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The A5582 row starts here with the same shape as A5581: positions 1 to 6 plus 8-soma.
    ''' "Q05A-05071A-A5582-1" becomes Q05A05071AA55821.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5582-1")>
    Public Property Q05A05071AA55821() As Decimal
        Get
            ' Returns 0 on an instance that was neither given this element on read nor assigned in
            ' code, because Decimal fields start at 0.
            Return Me.q05A05071AA55821Field
        End Get
        Set
            Me.q05A05071AA55821Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Deserializing a document without Q05A-05071A-A5582-1 leaves this flag False. Serializing
    ''' that object again therefore does not add the element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55821Specified() As Boolean
        Get
            Return Me.q05A05071AA55821FieldSpecified
        End Get
        Set
            Me.q05A05071AA55821FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5582-2" to Q05A05071AA55822.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5582-2")>
    Public Property Q05A05071AA55822() As Decimal
        Get
            Return Me.q05A05071AA55822Field
        End Get
        Set
            ' Assigning here leaves Q05A05071AA55822Specified as it was. A value set after
            ' deserialization keeps the flag state the document gave it.
            Me.q05A05071AA55822Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55822Specified() As Boolean
        Get
            Return Me.q05A05071AA55822FieldSpecified
        End Get
        Set
            Me.q05A05071AA55822FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5582-3" to Q05A05071AA55823.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5582-3")>
    Public Property Q05A05071AA55823() As Decimal
        Get
            Return Me.q05A05071AA55823Field
        End Get
        Set
            Me.q05A05071AA55823Field = Value
        End Set
    End Property

    ''' <summary>
    ''' A True flag with a value never assigned writes 0 for Q05A-05071A-A5582-3.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55823Specified() As Boolean
        Get
            Return Me.q05A05071AA55823FieldSpecified
        End Get
        Set
            Me.q05A05071AA55823FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5582-4" to Q05A05071AA55824.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5582-4")>
    Public Property Q05A05071AA55824() As Decimal
        Get
            Return Me.q05A05071AA55824Field
        End Get
        Set
            Me.q05A05071AA55824Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55824Specified() As Boolean
        Get
            Return Me.q05A05071AA55824FieldSpecified
        End Get
        Set
            Me.q05A05071AA55824FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5582-5" to Q05A05071AA55825.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5582-5")>
    Public Property Q05A05071AA55825() As Decimal
        Get
            Return Me.q05A05071AA55825Field
        End Get
        Set
            Me.q05A05071AA55825Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55825Specified() As Boolean
        Get
            Return Me.q05A05071AA55825FieldSpecified
        End Get
        Set
            Me.q05A05071AA55825FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5582-6", the last plain A5582 position mapped here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5582-6")>
    Public Property Q05A05071AA55826() As Decimal
        Get
            Return Me.q05A05071AA55826Field
        End Get
        Set
            Me.q05A05071AA55826Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55826Specified() As Boolean
        Get
            Return Me.q05A05071AA55826FieldSpecified
        End Get
        Set
            Me.q05A05071AA55826FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5582-8-soma" to Q05A05071AA55828soma. It is stored like any other value
    ''' and is never derived from the A5582 positions.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5582-8-soma")>
    Public Property Q05A05071AA55828soma() As Decimal
        Get
            Return Me.q05A05071AA55828somaField
        End Get
        Set
            Me.q05A05071AA55828somaField = Value
        End Set
    End Property

    ''' <summary>
    ''' This flag is independent of the A5582 position flags, so this element can be written alone.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55828somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55828somaFieldSpecified
        End Get
        Set
            Me.q05A05071AA55828somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The A5583 row starts here with positions 1 to 6 plus 8-soma. "Q05A-05071A-A5583-1" becomes
    ''' Q05A05071AA55831.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5583-1")>
    Public Property Q05A05071AA55831() As Decimal
        Get
            Return Me.q05A05071AA55831Field
        End Get
        Set
            Me.q05A05071AA55831Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55831Specified() As Boolean
        Get
            Return Me.q05A05071AA55831FieldSpecified
        End Get
        Set
            Me.q05A05071AA55831FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5583-2" to Q05A05071AA55832.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5583-2")>
    Public Property Q05A05071AA55832() As Decimal
        Get
            Return Me.q05A05071AA55832Field
        End Get
        Set
            Me.q05A05071AA55832Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55832Specified() As Boolean
        Get
            Return Me.q05A05071AA55832FieldSpecified
        End Get
        Set
            Me.q05A05071AA55832FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5583-3" to Q05A05071AA55833.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5583-3")>
    Public Property Q05A05071AA55833() As Decimal
        Get
            Return Me.q05A05071AA55833Field
        End Get
        Set
            Me.q05A05071AA55833Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55833Specified() As Boolean
        Get
            Return Me.q05A05071AA55833FieldSpecified
        End Get
        Set
            Me.q05A05071AA55833FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5583-4" to Q05A05071AA55834.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5583-4")>
    Public Property Q05A05071AA55834() As Decimal
        Get
            Return Me.q05A05071AA55834Field
        End Get
        Set
            Me.q05A05071AA55834Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55834Specified() As Boolean
        Get
            Return Me.q05A05071AA55834FieldSpecified
        End Get
        Set
            Me.q05A05071AA55834FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5583-5" to Q05A05071AA55835.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5583-5")>
    Public Property Q05A05071AA55835() As Decimal
        Get
            Return Me.q05A05071AA55835Field
        End Get
        Set
            Me.q05A05071AA55835Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55835Specified() As Boolean
        Get
            Return Me.q05A05071AA55835FieldSpecified
        End Get
        Set
            Me.q05A05071AA55835FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5583-6" to Q05A05071AA55836.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5583-6")>
    Public Property Q05A05071AA55836() As Decimal
        Get
            Return Me.q05A05071AA55836Field
        End Get
        Set
            Me.q05A05071AA55836Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55836Specified() As Boolean
        Get
            Return Me.q05A05071AA55836FieldSpecified
        End Get
        Set
            Me.q05A05071AA55836FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5583-8-soma" to Q05A05071AA55838soma. It is stored and returned as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5583-8-soma")>
    Public Property Q05A05071AA55838soma() As Decimal
        Get
            Return Me.q05A05071AA55838somaField
        End Get
        Set
            Me.q05A05071AA55838somaField = Value
        End Set
    End Property

    ''' <summary>
    ''' On read, this is set only by the presence of Q05A-05071A-A5583-8-soma, not by any A5583
    ''' position element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55838somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55838somaFieldSpecified
        End Get
        Set
            Me.q05A05071AA55838somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The A5584 row maps positions 1 to 7 plus 8-soma, one position more than the A5581 to A5583
    ''' rows. "Q05A-05071A-A5584-1" becomes Q05A05071AA55841.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5584-1")>
    Public Property Q05A05071AA55841() As Decimal
        Get
            Return Me.q05A05071AA55841Field
        End Get
        Set
            Me.q05A05071AA55841Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55841Specified() As Boolean
        Get
            Return Me.q05A05071AA55841FieldSpecified
        End Get
        Set
            Me.q05A05071AA55841FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5584-2" to Q05A05071AA55842.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5584-2")>
    Public Property Q05A05071AA55842() As Decimal
        Get
            Return Me.q05A05071AA55842Field
        End Get
        Set
            Me.q05A05071AA55842Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55842Specified() As Boolean
        Get
            Return Me.q05A05071AA55842FieldSpecified
        End Get
        Set
            Me.q05A05071AA55842FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5584-3" to Q05A05071AA55843.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5584-3")>
    Public Property Q05A05071AA55843() As Decimal
        Get
            Return Me.q05A05071AA55843Field
        End Get
        Set
            Me.q05A05071AA55843Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55843Specified() As Boolean
        Get
            Return Me.q05A05071AA55843FieldSpecified
        End Get
        Set
            Me.q05A05071AA55843FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5584-4" to Q05A05071AA55844.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5584-4")>
    Public Property Q05A05071AA55844() As Decimal
        Get
            Return Me.q05A05071AA55844Field
        End Get
        Set
            Me.q05A05071AA55844Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55844Specified() As Boolean
        Get
            Return Me.q05A05071AA55844FieldSpecified
        End Get
        Set
            Me.q05A05071AA55844FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5584-5" to Q05A05071AA55845.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5584-5")>
    Public Property Q05A05071AA55845() As Decimal
        Get
            Return Me.q05A05071AA55845Field
        End Get
        Set
            Me.q05A05071AA55845Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55845Specified() As Boolean
        Get
            Return Me.q05A05071AA55845FieldSpecified
        End Get
        Set
            Me.q05A05071AA55845FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5584-6" to Q05A05071AA55846.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5584-6")>
    Public Property Q05A05071AA55846() As Decimal
        Get
            Return Me.q05A05071AA55846Field
        End Get
        Set
            Me.q05A05071AA55846Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55846Specified() As Boolean
        Get
            Return Me.q05A05071AA55846FieldSpecified
        End Get
        Set
            Me.q05A05071AA55846FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5584-7" to Q05A05071AA55847. In this file, position 7 appears in the
    ''' A5584, A5586, A5587 and A5588 rows.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5584-7")>
    Public Property Q05A05071AA55847() As Decimal
        Get
            Return Me.q05A05071AA55847Field
        End Get
        Set
            Me.q05A05071AA55847Field = Value
        End Set
    End Property

    ''' <summary>
    ''' This flag works like the others. A -7 element read from XML sets it True, and clearing it
    ''' drops the element on the next write.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55847Specified() As Boolean
        Get
            Return Me.q05A05071AA55847FieldSpecified
        End Get
        Set
            Me.q05A05071AA55847FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5584-8-soma" to Q05A05071AA55848soma. It is stored as given and never
    ''' recomputed from positions 1 to 7.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5584-8-soma")>
    Public Property Q05A05071AA55848soma() As Decimal
        Get
            Return Me.q05A05071AA55848somaField
        End Get
        Set
            Me.q05A05071AA55848somaField = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55848somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55848somaFieldSpecified
        End Get
        Set
            Me.q05A05071AA55848somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' This file maps A5585 positions 2 to 6 and 8-soma, so Q05A05071AA55852, from
    ''' "Q05A-05071A-A5585-2", is the first property of that row.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5585-2")>
    Public Property Q05A05071AA55852() As Decimal
        Get
            Return Me.q05A05071AA55852Field
        End Get
        Set
            Me.q05A05071AA55852Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55852Specified() As Boolean
        Get
            Return Me.q05A05071AA55852FieldSpecified
        End Get
        Set
            Me.q05A05071AA55852FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5585-3" to Q05A05071AA55853.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5585-3")>
    Public Property Q05A05071AA55853() As Decimal
        Get
            Return Me.q05A05071AA55853Field
        End Get
        Set
            Me.q05A05071AA55853Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55853Specified() As Boolean
        Get
            Return Me.q05A05071AA55853FieldSpecified
        End Get
        Set
            Me.q05A05071AA55853FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5585-4" to Q05A05071AA55854.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5585-4")>
    Public Property Q05A05071AA55854() As Decimal
        Get
            Return Me.q05A05071AA55854Field
        End Get
        Set
            Me.q05A05071AA55854Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55854Specified() As Boolean
        Get
            Return Me.q05A05071AA55854FieldSpecified
        End Get
        Set
            Me.q05A05071AA55854FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5585-5" to Q05A05071AA55855.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5585-5")>
    Public Property Q05A05071AA55855() As Decimal
        Get
            Return Me.q05A05071AA55855Field
        End Get
        Set
            Me.q05A05071AA55855Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55855Specified() As Boolean
        Get
            Return Me.q05A05071AA55855FieldSpecified
        End Get
        Set
            Me.q05A05071AA55855FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5585-6" to Q05A05071AA55856.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5585-6")>
    Public Property Q05A05071AA55856() As Decimal
        Get
            Return Me.q05A05071AA55856Field
        End Get
        Set
            Me.q05A05071AA55856Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55856Specified() As Boolean
        Get
            Return Me.q05A05071AA55856FieldSpecified
        End Get
        Set
            Me.q05A05071AA55856FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5585-8-soma" to Q05A05071AA55858soma. It is held independently of the
    ''' A5585 positions.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5585-8-soma")>
    Public Property Q05A05071AA55858soma() As Decimal
        Get
            Return Me.q05A05071AA55858somaField
        End Get
        Set
            Me.q05A05071AA55858somaField = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55858somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55858somaFieldSpecified
        End Get
        Set
            Me.q05A05071AA55858somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The A5586 row maps positions 1 to 7 plus 8-soma. "Q05A-05071A-A5586-1" becomes
    ''' Q05A05071AA55861.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5586-1")>
    Public Property Q05A05071AA55861() As Decimal
        Get
            Return Me.q05A05071AA55861Field
        End Get
        Set
            Me.q05A05071AA55861Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55861Specified() As Boolean
        Get
            Return Me.q05A05071AA55861FieldSpecified
        End Get
        Set
            Me.q05A05071AA55861FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5586-2" to Q05A05071AA55862.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5586-2")>
    Public Property Q05A05071AA55862() As Decimal
        Get
            Return Me.q05A05071AA55862Field
        End Get
        Set
            Me.q05A05071AA55862Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55862Specified() As Boolean
        Get
            Return Me.q05A05071AA55862FieldSpecified
        End Get
        Set
            Me.q05A05071AA55862FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5586-3" to Q05A05071AA55863.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5586-3")>
    Public Property Q05A05071AA55863() As Decimal
        Get
            Return Me.q05A05071AA55863Field
        End Get
        Set
            Me.q05A05071AA55863Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55863Specified() As Boolean
        Get
            Return Me.q05A05071AA55863FieldSpecified
        End Get
        Set
            Me.q05A05071AA55863FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5586-4" to Q05A05071AA55864.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5586-4")>
    Public Property Q05A05071AA55864() As Decimal
        Get
            Return Me.q05A05071AA55864Field
        End Get
        Set
            Me.q05A05071AA55864Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55864Specified() As Boolean
        Get
            Return Me.q05A05071AA55864FieldSpecified
        End Get
        Set
            Me.q05A05071AA55864FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5586-5" to Q05A05071AA55865.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5586-5")>
    Public Property Q05A05071AA55865() As Decimal
        Get
            Return Me.q05A05071AA55865Field
        End Get
        Set
            Me.q05A05071AA55865Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55865Specified() As Boolean
        Get
            Return Me.q05A05071AA55865FieldSpecified
        End Get
        Set
            Me.q05A05071AA55865FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5586-6" to Q05A05071AA55866.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5586-6")>
    Public Property Q05A05071AA55866() As Decimal
        Get
            Return Me.q05A05071AA55866Field
        End Get
        Set
            Me.q05A05071AA55866Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55866Specified() As Boolean
        Get
            Return Me.q05A05071AA55866FieldSpecified
        End Get
        Set
            Me.q05A05071AA55866FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5586-7" to Q05A05071AA55867.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5586-7")>
    Public Property Q05A05071AA55867() As Decimal
        Get
            Return Me.q05A05071AA55867Field
        End Get
        Set
            Me.q05A05071AA55867Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55867Specified() As Boolean
        Get
            Return Me.q05A05071AA55867FieldSpecified
        End Get
        Set
            Me.q05A05071AA55867FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5586-8-soma" to Q05A05071AA55868soma. The stored value is whatever was
    ''' last read or assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5586-8-soma")>
    Public Property Q05A05071AA55868soma() As Decimal
        Get
            Return Me.q05A05071AA55868somaField
        End Get
        Set
            Me.q05A05071AA55868somaField = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55868somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55868somaFieldSpecified
        End Get
        Set
            Me.q05A05071AA55868somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The A5587 row maps positions 1 to 7 plus 8-soma. "Q05A-05071A-A5587-1" becomes
    ''' Q05A05071AA55871.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5587-1")>
    Public Property Q05A05071AA55871() As Decimal
        Get
            Return Me.q05A05071AA55871Field
        End Get
        Set
            Me.q05A05071AA55871Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55871Specified() As Boolean
        Get
            Return Me.q05A05071AA55871FieldSpecified
        End Get
        Set
            Me.q05A05071AA55871FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5587-2" to Q05A05071AA55872.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5587-2")>
    Public Property Q05A05071AA55872() As Decimal
        Get
            Return Me.q05A05071AA55872Field
        End Get
        Set
            Me.q05A05071AA55872Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55872Specified() As Boolean
        Get
            Return Me.q05A05071AA55872FieldSpecified
        End Get
        Set
            Me.q05A05071AA55872FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5587-3" to Q05A05071AA55873.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5587-3")>
    Public Property Q05A05071AA55873() As Decimal
        Get
            Return Me.q05A05071AA55873Field
        End Get
        Set
            Me.q05A05071AA55873Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55873Specified() As Boolean
        Get
            Return Me.q05A05071AA55873FieldSpecified
        End Get
        Set
            Me.q05A05071AA55873FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5587-4" to Q05A05071AA55874.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5587-4")>
    Public Property Q05A05071AA55874() As Decimal
        Get
            Return Me.q05A05071AA55874Field
        End Get
        Set
            Me.q05A05071AA55874Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55874Specified() As Boolean
        Get
            Return Me.q05A05071AA55874FieldSpecified
        End Get
        Set
            Me.q05A05071AA55874FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5587-5" to Q05A05071AA55875.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5587-5")>
    Public Property Q05A05071AA55875() As Decimal
        Get
            Return Me.q05A05071AA55875Field
        End Get
        Set
            Me.q05A05071AA55875Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55875Specified() As Boolean
        Get
            Return Me.q05A05071AA55875FieldSpecified
        End Get
        Set
            Me.q05A05071AA55875FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5587-6" to Q05A05071AA55876.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5587-6")>
    Public Property Q05A05071AA55876() As Decimal
        Get
            Return Me.q05A05071AA55876Field
        End Get
        Set
            Me.q05A05071AA55876Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55876Specified() As Boolean
        Get
            Return Me.q05A05071AA55876FieldSpecified
        End Get
        Set
            Me.q05A05071AA55876FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5587-7" to Q05A05071AA55877.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5587-7")>
    Public Property Q05A05071AA55877() As Decimal
        Get
            Return Me.q05A05071AA55877Field
        End Get
        Set
            Me.q05A05071AA55877Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55877Specified() As Boolean
        Get
            Return Me.q05A05071AA55877FieldSpecified
        End Get
        Set
            Me.q05A05071AA55877FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5587-8-soma" to Q05A05071AA55878soma. It is not derived from the A5587
    ''' positions.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5587-8-soma")>
    Public Property Q05A05071AA55878soma() As Decimal
        Get
            Return Me.q05A05071AA55878somaField
        End Get
        Set
            Me.q05A05071AA55878somaField = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55878somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55878somaFieldSpecified
        End Get
        Set
            Me.q05A05071AA55878somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The A5588 row maps positions 1 to 7 plus 8-soma. "Q05A-05071A-A5588-1" becomes
    ''' Q05A05071AA55881.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5588-1")>
    Public Property Q05A05071AA55881() As Decimal
        Get
            Return Me.q05A05071AA55881Field
        End Get
        Set
            Me.q05A05071AA55881Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55881Specified() As Boolean
        Get
            Return Me.q05A05071AA55881FieldSpecified
        End Get
        Set
            Me.q05A05071AA55881FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5588-2" to Q05A05071AA55882.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5588-2")>
    Public Property Q05A05071AA55882() As Decimal
        Get
            Return Me.q05A05071AA55882Field
        End Get
        Set
            Me.q05A05071AA55882Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55882Specified() As Boolean
        Get
            Return Me.q05A05071AA55882FieldSpecified
        End Get
        Set
            Me.q05A05071AA55882FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5588-3" to Q05A05071AA55883.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5588-3")>
    Public Property Q05A05071AA55883() As Decimal
        Get
            Return Me.q05A05071AA55883Field
        End Get
        Set
            Me.q05A05071AA55883Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55883Specified() As Boolean
        Get
            Return Me.q05A05071AA55883FieldSpecified
        End Get
        Set
            Me.q05A05071AA55883FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5588-4" to Q05A05071AA55884.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5588-4")>
    Public Property Q05A05071AA55884() As Decimal
        Get
            Return Me.q05A05071AA55884Field
        End Get
        Set
            Me.q05A05071AA55884Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55884Specified() As Boolean
        Get
            Return Me.q05A05071AA55884FieldSpecified
        End Get
        Set
            Me.q05A05071AA55884FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5588-5" to Q05A05071AA55885.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5588-5")>
    Public Property Q05A05071AA55885() As Decimal
        Get
            Return Me.q05A05071AA55885Field
        End Get
        Set
            Me.q05A05071AA55885Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55885Specified() As Boolean
        Get
            Return Me.q05A05071AA55885FieldSpecified
        End Get
        Set
            Me.q05A05071AA55885FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5588-6" to Q05A05071AA55886.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5588-6")>
    Public Property Q05A05071AA55886() As Decimal
        Get
            Return Me.q05A05071AA55886Field
        End Get
        Set
            Me.q05A05071AA55886Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55886Specified() As Boolean
        Get
            Return Me.q05A05071AA55886FieldSpecified
        End Get
        Set
            Me.q05A05071AA55886FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5588-7" to Q05A05071AA55887.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5588-7")>
    Public Property Q05A05071AA55887() As Decimal
        Get
            Return Me.q05A05071AA55887Field
        End Get
        Set
            Me.q05A05071AA55887Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55887Specified() As Boolean
        Get
            Return Me.q05A05071AA55887FieldSpecified
        End Get
        Set
            Me.q05A05071AA55887FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5588-8-soma" to Q05A05071AA55888soma. It is held separately from
    ''' positions 1 to 7.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5588-8-soma")>
    Public Property Q05A05071AA55888soma() As Decimal
        Get
            Return Me.q05A05071AA55888somaField
        End Get
        Set
            Me.q05A05071AA55888somaField = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the last -8-soma flag in the file. Like the others, it is set on read only by its
    ''' own element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55888somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55888somaFieldSpecified
        End Get
        Set
            Me.q05A05071AA55888somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The A5589 row has only -soma elements, at positions 1, 2 and 3. Here the suffix follows the
    ''' position digit, so "Q05A-05071A-A5589-1-soma" becomes Q05A05071AA55891soma. In the earlier
    ''' rows, soma follows position 8.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5589-1-soma")>
    Public Property Q05A05071AA55891soma() As Decimal
        Get
            Return Me.q05A05071AA55891somaField
        End Get
        Set
            ' The value is stored as assigned. None of the earlier rows or their -8-soma values
            ' feed into it.
            Me.q05A05071AA55891somaField = Value
        End Set
    End Property

    ''' <summary>
    ''' This flag controls whether Q05A-05071A-A5589-1-soma is written, and it is set True when that
    ''' element is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55891somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55891somaFieldSpecified
        End Get
        Set
            Me.q05A05071AA55891somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5589-2-soma" to Q05A05071AA55892soma, with the same hyphen removal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5589-2-soma")>
    Public Property Q05A05071AA55892soma() As Decimal
        Get
            Return Me.q05A05071AA55892somaField
        End Get
        Set
            Me.q05A05071AA55892somaField = Value
        End Set
    End Property

    ''' <summary>
    ''' This flag controls Q05A-05071A-A5589-2-soma only, independently of the flag for the -1-soma
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55892somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55892somaFieldSpecified
        End Get
        Set
            Me.q05A05071AA55892somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q05A-05071A-A5589-3-soma" to Q05A05071AA55893soma, the last element mapped in this
    ''' file.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5589-3-soma")>
    Public Property Q05A05071AA55893soma() As Decimal
        Get
            ' Returns the stored Decimal, which is 0 until a value is read or assigned.
            Return Me.q05A05071AA55893somaField
        End Get
        Set
            ' Stores the value as given, with no range or sign check.
            Me.q05A05071AA55893somaField = Value
        End Set
    End Property

End Class
