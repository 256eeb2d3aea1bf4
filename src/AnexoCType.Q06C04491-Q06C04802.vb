' Maps a block of optional decimal XML elements, named Q06-C0449-1 through Q06-C0480-2, onto
' properties of the partial class AnexoCType so that XmlSerializer can read and write them. Each
' element has a Decimal property carrying its XmlElementAttribute name, paired with a Boolean
' property ending in Specified. XmlSerializer treats that Boolean as the element's presence flag:
' when writing, it emits the element only if the flag is True, and when reading, it sets the flag
' to True for each element it finds. The properties only pass values to and from their backing
' fields, so a caller must set both the value and its flag, in either order, for an element to
' appear in the output. Codes C0449 to C0454 carry four numbered elements each and codes C0455 to
' C0480 carry two, giving 76 value and flag pairs.
Imports System.Xml.Serialization

Partial Public Class AnexoCType

    ''' <summary>
    ''' Serialized as element Q06-C0449-1. The hyphenated name exists only in this attribute, so
    ''' renaming the property leaves the XML unchanged, but editing the string changes which element
    ''' is read and written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0449-1")> _
    Public Property Q06C04491() As Decimal
        Get
            ' Returns the stored number whether or not Q06C04491Specified is True, so this value
            ' alone cannot tell an absent element from a present one.
            Return Me.q06C04491Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the number without touching the flag. For example, assigning 125.50 here
            ' while the flag stays False still leaves Q06-C0449-1 out of the serialized output.
            Me.q06C04491Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag from being written as an element of its own. XmlSerializer still
    ''' finds it by its name, Q06C04491 plus Specified, and uses it to decide whether Q06-C0449-1 is
    ''' emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04491Specified() As Boolean
        Get
            Return Me.q06C04491FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' After deserialization this holds True only if Q06-C0449-1 was in the input; when the
            ' element is missing, the serializer does not assign the flag, so it keeps whatever
            ' value it had.
            Me.q06C04491FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0449-2, the second of four numbered elements under code C0449. Each is written
    ''' and read on its own, so any subset of the four can appear.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0449-2")> _
    Public Property Q06C04492() As Decimal
        Get
            Return Me.q06C04492Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04492Field = value
        End Set
    End Property

    ''' <summary>
    ''' Presence flag for Q06-C0449-2. The exact name Q06C04492Specified, the Public access and the
    ''' Boolean type are what let XmlSerializer pair it with the value property.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04492Specified() As Boolean
        Get
            Return Me.q06C04492FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04492FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0449-3. When the flag is True a value of 0 is still written as an element; only
    ''' the flag, never the number, decides presence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0449-3")> _
    Public Property Q06C04493() As Decimal
        Get
            Return Me.q06C04493Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04493Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0449-3. Setting it False drops the element from output while the stored number
    ''' stays readable through Q06C04493.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04493Specified() As Boolean
        Get
            Return Me.q06C04493FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04493FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0449-4, the last under C0449. XmlSerializer formats the Decimal independently
    ''' of culture, so 1234.5 is written as 1234.5 even where the regional decimal separator is a
    ''' comma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0449-4")> _
    Public Property Q06C04494() As Decimal
        Get
            Return Me.q06C04494Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04494Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0449-4. On reading, XmlSerializer sets it to True in the same pass that fills
    ''' Q06C04494 from the element text.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04494Specified() As Boolean
        Get
            Return Me.q06C04494FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04494FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0450-1, the first of four under code C0450. The property name is the element
    ''' name with its hyphens removed, so Q06-C0450-1 becomes Q06C04501.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0450-1")> _
    Public Property Q06C04501() As Decimal
        Get
            Return Me.q06C04501Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04501Field = value
        End Set
    End Property

    ''' <summary>
    ''' Decides whether Q06-C0450-1 is written; it is independent of the flags of the other C0450
    ''' elements.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04501Specified() As Boolean
        Get
            Return Me.q06C04501FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04501FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0450-2. Negative numbers pass through unchanged, because neither accessor
    ''' checks sign or range.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0450-2")> _
    Public Property Q06C04502() As Decimal
        Get
            Return Me.q06C04502Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04502Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0450-2. It must be True for the value to reach the XML, even when the value
    ''' was just assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04502Specified() As Boolean
        Get
            Return Me.q06C04502FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04502FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0450-3. If the input text is not a valid decimal or lies outside the Decimal
    ''' range, deserialization throws instead of setting this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0450-3")> _
    Public Property Q06C04503() As Decimal
        Get
            Return Me.q06C04503Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04503Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0450-3, set to True by the serializer only when the element text parsed
    ''' successfully.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04503Specified() As Boolean
        Get
            Return Me.q06C04503FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04503FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0450-4, the last under C0450. An empty element in the input cannot be parsed as
    ''' a Decimal and makes deserialization throw.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0450-4")> _
    Public Property Q06C04504() As Decimal
        Get
            Return Me.q06C04504Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04504Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0450-4. It is excluded from the XML by XmlIgnore and read only by the
    ''' serializer's presence logic.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04504Specified() As Boolean
        Get
            Return Me.q06C04504FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04504FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0451-1, the first of four under code C0451. The Decimal keeps its scale, so
    ''' 10.00 assigned here is written as 10.00 rather than 10.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0451-1")> _
    Public Property Q06C04511() As Decimal
        Get
            Return Me.q06C04511Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04511Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0451-1. Leaving it False omits the element entirely; no empty tag is written
    ''' in its place.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04511Specified() As Boolean
        Get
            Return Me.q06C04511FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04511FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0451-2. Decimal keeps up to 28 to 29 significant digits, so values read from
    ''' XML are held without binary rounding.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0451-2")> _
    Public Property Q06C04512() As Decimal
        Get
            Return Me.q06C04512Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04512Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0451-2. Code that copies data between instances has to copy this flag along
    ''' with Q06C04512, or the element is lost on output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04512Specified() As Boolean
        Get
            Return Me.q06C04512FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04512FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0451-3, mapped by name alone. The attribute sets no namespace, so the element
    ''' takes the namespace in effect for the containing type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0451-3")> _
    Public Property Q06C04513() As Decimal
        Get
            Return Me.q06C04513Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04513Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0451-3. Its setter only stores the Boolean and does not reset or validate the
    ''' value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04513Specified() As Boolean
        Get
            Return Me.q06C04513FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04513FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0451-4, the last under C0451. Reading and writing go through this property, so
    ''' any logic added to its accessors also runs during serialization.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0451-4")> _
    Public Property Q06C04514() As Decimal
        Get
            Return Me.q06C04514Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04514Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0451-4, checked by the serializer before Q06C04514 is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04514Specified() As Boolean
        Get
            Return Me.q06C04514FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04514FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0452-1, the first of four under code C0452. Reading the property when the
    ''' element was absent returns the field's current value, not an error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0452-1")> _
    Public Property Q06C04521() As Decimal
        Get
            Return Me.q06C04521Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04521Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0452-1. Checking it is the only way to tell whether Q06-C0452-1 was present in
    ''' the deserialized XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04521Specified() As Boolean
        Get
            Return Me.q06C04521FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04521FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0452-2. Assigning the same number twice has no further effect, since the setter
    ''' simply overwrites the field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0452-2")> _
    Public Property Q06C04522() As Decimal
        Get
            Return Me.q06C04522Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04522Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0452-2. Setting it True with no value assigned writes whatever number the
    ''' field holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04522Specified() As Boolean
        Get
            Return Me.q06C04522FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04522FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0452-3. Changing the Decimal type here changes how the element text is parsed
    ''' and formatted on both read and write.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0452-3")> _
    Public Property Q06C04523() As Decimal
        Get
            Return Me.q06C04523Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04523Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0452-3. If this property is renamed, XmlSerializer stops pairing it with
    ''' Q06C04523, and the element is then always written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04523Specified() As Boolean
        Get
            Return Me.q06C04523FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04523FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0452-4, the last of the four under C0452 and the end of that group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0452-4")> _
    Public Property Q06C04524() As Decimal
        Get
            Return Me.q06C04524Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04524Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0452-4. The serializer reads it during output and assigns it during input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04524Specified() As Boolean
        Get
            Return Me.q06C04524FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04524FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0453-1, the first of four under code C0453. For example, input containing
    ''' Q06-C0453-1 with text 0.5 leaves this property at 0.5 and Q06C04531Specified True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0453-1")> _
    Public Property Q06C04531() As Decimal
        Get
            Return Me.q06C04531Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04531Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0453-1. A round trip of read then write keeps the element only because this
    ''' flag was set on reading.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04531Specified() As Boolean
        Get
            Return Me.q06C04531FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04531FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0453-2. The value is held as Decimal, so amounts such as 0.1 plus 0.2 sum to
    ''' exactly 0.3 in later arithmetic.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0453-2")> _
    Public Property Q06C04532() As Decimal
        Get
            Return Me.q06C04532Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04532Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0453-2, independent of the flag of every other element in this block.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04532Specified() As Boolean
        Get
            Return Me.q06C04532FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04532FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0453-3. The name string must match the schema text exactly, including case and
    ''' hyphens, or the element is ignored on reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0453-3")> _
    Public Property Q06C04533() As Decimal
        Get
            Return Me.q06C04533Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04533Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0453-3. An input element whose name differs only in case does not set it,
    ''' because XML element names are case-sensitive.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04533Specified() As Boolean
        Get
            Return Me.q06C04533FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04533FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0453-4, the last under C0453.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0453-4")> _
    Public Property Q06C04534() As Decimal
        Get
            Return Me.q06C04534Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04534Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0453-4. When it is False the element is left out, whatever Q06C04534 holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04534Specified() As Boolean
        Get
            Return Me.q06C04534FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04534FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0454-1, the first of four under code C0454 and the last code in this block with
    ''' four numbered elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0454-1")> _
    Public Property Q06C04541() As Decimal
        Get
            Return Me.q06C04541Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04541Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0454-1, paired with Q06C04541 by its Specified suffix.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04541Specified() As Boolean
        Get
            Return Me.q06C04541FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04541FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0454-2. Surrounding whitespace in the element text is tolerated when the
    ''' serializer parses the number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0454-2")> _
    Public Property Q06C04542() As Decimal
        Get
            Return Me.q06C04542Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04542Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0454-2. It stays True after a later read of the property; only an explicit
    ''' assignment clears it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04542Specified() As Boolean
        Get
            Return Me.q06C04542FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04542FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0454-3. Exponent notation such as 1E3 in the input is not accepted for a
    ''' Decimal element and makes deserialization throw.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0454-3")> _
    Public Property Q06C04543() As Decimal
        Get
            Return Me.q06C04543Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04543Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0454-3, consulted only by XmlSerializer and by callers that check presence.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04543Specified() As Boolean
        Get
            Return Me.q06C04543FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04543FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0454-4, the last of the four-element groups. From code C0455 onward each code
    ''' has only the -1 and -2 elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0454-4")> _
    Public Property Q06C04544() As Decimal
        Get
            Return Me.q06C04544Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04544Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0454-4. It closes the four-element part of this block.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04544Specified() As Boolean
        Get
            Return Me.q06C04544FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04544FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0455-1, the first of two under code C0455. Like every value here, it is written
    ''' only when its flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0455-1")> _
    Public Property Q06C04551() As Decimal
        Get
            Return Me.q06C04551Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04551Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0455-1, named as the value property plus the Specified suffix.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04551Specified() As Boolean
        Get
            Return Me.q06C04551FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04551FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0455-2. For example, with Q06C04552 = 3 and its flag True, the output contains
    ''' Q06-C0455-2 with text 3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0455-2")> _
    Public Property Q06C04552() As Decimal
        Get
            Return Me.q06C04552Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04552Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0455-2. Clearing it before serializing suppresses the element without losing
    ''' the number in memory.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04552Specified() As Boolean
        Get
            Return Me.q06C04552FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04552FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0456-1, the first of two under code C0456.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0456-1")> _
    Public Property Q06C04561() As Decimal
        Get
            Return Me.q06C04561Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04561Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0456-1. A fresh read from XML leaves it untouched when the element is missing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04561Specified() As Boolean
        Get
            Return Me.q06C04561FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04561FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0456-2. The element's text is its only content; the attribute maps no XML
    ''' attributes or child elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0456-2")> _
    Public Property Q06C04562() As Decimal
        Get
            Return Me.q06C04562Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04562Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0456-2, paired by name with Q06C04562.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04562Specified() As Boolean
        Get
            Return Me.q06C04562FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04562FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0457-1, the first of two under code C0457. Assignment stores the number as
    ''' given, with no rounding to a fixed number of decimal places.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0457-1")> _
    Public Property Q06C04571() As Decimal
        Get
            Return Me.q06C04571Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04571Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0457-1. Both the flag and the value are needed to produce the element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04571Specified() As Boolean
        Get
            Return Me.q06C04571FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04571FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0457-2, the second element under C0457.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0457-2")> _
    Public Property Q06C04572() As Decimal
        Get
            Return Me.q06C04572Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04572Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0457-2, set True by the serializer when Q06-C0457-2 is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04572Specified() As Boolean
        Get
            Return Me.q06C04572FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04572FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0458-1, the first of two under code C0458. A value like -0.75 is written with
    ''' its sign and fraction unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0458-1")> _
    Public Property Q06C04581() As Decimal
        Get
            Return Me.q06C04581Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04581Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0458-1. It is hidden from the XML by XmlIgnore.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04581Specified() As Boolean
        Get
            Return Me.q06C04581FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04581FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0458-2, the second under C0458.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0458-2")> _
    Public Property Q06C04582() As Decimal
        Get
            Return Me.q06C04582Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04582Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0458-2. If it is False the serializer skips Q06C04582 entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04582Specified() As Boolean
        Get
            Return Me.q06C04582FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04582FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0459-1, the first of two under code C0459. Reading input with text 42 stores 42
    ''' here and marks the flag True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0459-1")> _
    Public Property Q06C04591() As Decimal
        Get
            Return Me.q06C04591Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04591Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0459-1, the presence marker the serializer pairs with Q06C04591.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04591Specified() As Boolean
        Get
            Return Me.q06C04591FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04591FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0459-2, the second under C0459.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0459-2")> _
    Public Property Q06C04592() As Decimal
        Get
            Return Me.q06C04592Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04592Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0459-2. Setting it independently of the value is allowed; the two are stored
    ''' separately.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04592Specified() As Boolean
        Get
            Return Me.q06C04592FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04592FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0460-1, the first of two under code C0460. The mapping comes only from the
    ''' attribute string Q06-C0460-1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0460-1")> _
    Public Property Q06C04601() As Decimal
        Get
            Return Me.q06C04601Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04601Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0460-1, governing whether that element is emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04601Specified() As Boolean
        Get
            Return Me.q06C04601FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04601FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0460-2, the second under C0460.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0460-2")> _
    Public Property Q06C04602() As Decimal
        Get
            Return Me.q06C04602Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04602Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0460-2. It is set by the serializer on input and read by it on output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04602Specified() As Boolean
        Get
            Return Me.q06C04602FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04602FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0461-1, the first of two under code C0461. Trailing zeros in the input, as in
    ''' 7.50, are kept in the Decimal's scale and written back the same way.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0461-1")> _
    Public Property Q06C04611() As Decimal
        Get
            Return Me.q06C04611Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04611Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0461-1, paired with Q06C04611.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04611Specified() As Boolean
        Get
            Return Me.q06C04611FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04611FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0461-2, the second under C0461.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0461-2")> _
    Public Property Q06C04612() As Decimal
        Get
            Return Me.q06C04612Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04612Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0461-2. Callers should check it before treating Q06C04612 as supplied data.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04612Specified() As Boolean
        Get
            Return Me.q06C04612FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04612FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0462-1, the first of two under code C0462.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0462-1")> _
    Public Property Q06C04621() As Decimal
        Get
            Return Me.q06C04621Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04621Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0462-1. With the flag False the element is absent from the output, not written
    ''' as zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04621Specified() As Boolean
        Get
            Return Me.q06C04621FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04621FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0462-2, the second under C0462. Its value is read and written through this
    ''' property alone.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0462-2")> _
    Public Property Q06C04622() As Decimal
        Get
            Return Me.q06C04622Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04622Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0462-2, matched by name to Q06C04622.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04622Specified() As Boolean
        Get
            Return Me.q06C04622FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04622FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0463-1, the first of two under code C0463. For example, assigning 1000 with the
    ''' flag True writes 1000 with no grouping separators.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0463-1")> _
    Public Property Q06C04631() As Decimal
        Get
            Return Me.q06C04631Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04631Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0463-1. It must be set explicitly, because assigning Q06C04631 leaves it
    ''' unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04631Specified() As Boolean
        Get
            Return Me.q06C04631FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04631FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0463-2, the second under C0463.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0463-2")> _
    Public Property Q06C04632() As Decimal
        Get
            Return Me.q06C04632Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04632Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0463-2, kept out of the XML by XmlIgnore.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04632Specified() As Boolean
        Get
            Return Me.q06C04632FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04632FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0464-1, the first of two under code C0464.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0464-1")> _
    Public Property Q06C04641() As Decimal
        Get
            Return Me.q06C04641Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04641Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0464-1. When it is True after reading, it confirms that Q06C04641 came from
    ''' the input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04641Specified() As Boolean
        Get
            Return Me.q06C04641FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04641FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0464-2, the second under C0464. Text with thousands separators, such as 1,000,
    ''' fails to parse and stops deserialization.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0464-2")> _
    Public Property Q06C04642() As Decimal
        Get
            Return Me.q06C04642Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04642Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0464-2, paired with Q06C04642.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04642Specified() As Boolean
        Get
            Return Me.q06C04642FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04642FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0465-1, the first of two under code C0465.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0465-1")> _
    Public Property Q06C04651() As Decimal
        Get
            Return Me.q06C04651Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04651Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0465-1. The serializer decides on output from this flag alone.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04651Specified() As Boolean
        Get
            Return Me.q06C04651FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04651FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0465-2, the second under C0465.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0465-2")> _
    Public Property Q06C04652() As Decimal
        Get
            Return Me.q06C04652Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04652Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0465-2. It stays separate from the value, so clearing it does not zero
    ''' Q06C04652.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04652Specified() As Boolean
        Get
            Return Me.q06C04652FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04652FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0466-1, the first of two under code C0466. Reading input with text 0 sets the
    ''' value to 0 and the flag to True, which differs from the element being absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0466-1")> _
    Public Property Q06C04661() As Decimal
        Get
            Return Me.q06C04661Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04661Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0466-1, distinguishing a supplied zero from a missing element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04661Specified() As Boolean
        Get
            Return Me.q06C04661FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04661FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0466-2, the second under C0466.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0466-2")> _
    Public Property Q06C04662() As Decimal
        Get
            Return Me.q06C04662Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04662Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0466-2, paired by name with Q06C04662.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04662Specified() As Boolean
        Get
            Return Me.q06C04662FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04662FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0467-1, the first of two under code C0467.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0467-1")> _
    Public Property Q06C04671() As Decimal
        Get
            Return Me.q06C04671Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04671Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0467-1. It must stay Public and Boolean for XmlSerializer to use it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04671Specified() As Boolean
        Get
            Return Me.q06C04671FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04671FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0467-2, the second under C0467. The accessors add no conversion, so the value
    ''' read is exactly the value stored.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0467-2")> _
    Public Property Q06C04672() As Decimal
        Get
            Return Me.q06C04672Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04672Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0467-2, set on input when Q06-C0467-2 is found.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04672Specified() As Boolean
        Get
            Return Me.q06C04672FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04672FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0468-1, the first of two under code C0468.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0468-1")> _
    Public Property Q06C04681() As Decimal
        Get
            Return Me.q06C04681Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04681Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0468-1. If it is False the element is left out of the written XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04681Specified() As Boolean
        Get
            Return Me.q06C04681FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04681FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0468-2, the second under C0468. A leading plus sign in the input, as in +5,
    ''' parses to 5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0468-2")> _
    Public Property Q06C04682() As Decimal
        Get
            Return Me.q06C04682Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04682Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0468-2, paired with Q06C04682.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04682Specified() As Boolean
        Get
            Return Me.q06C04682FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04682FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0469-1, the first of two under code C0469.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0469-1")> _
    Public Property Q06C04691() As Decimal
        Get
            Return Me.q06C04691Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04691Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0469-1, read by XmlSerializer before it writes Q06C04691.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04691Specified() As Boolean
        Get
            Return Me.q06C04691FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04691FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0469-2, the second under C0469.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0469-2")> _
    Public Property Q06C04692() As Decimal
        Get
            Return Me.q06C04692Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04692Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0469-2. Its state persists across repeated serializations until it is
    ''' reassigned.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04692Specified() As Boolean
        Get
            Return Me.q06C04692FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04692FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0470-1, the first of two under code C0470. For example, serializing the same
    ''' instance twice with the flag True writes the element both times.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0470-1")> _
    Public Property Q06C04701() As Decimal
        Get
            Return Me.q06C04701Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04701Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0470-1, tied to Q06C04701 by its name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04701Specified() As Boolean
        Get
            Return Me.q06C04701FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04701FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0470-2, the second under C0470.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0470-2")> _
    Public Property Q06C04702() As Decimal
        Get
            Return Me.q06C04702Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04702Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0470-2. XmlIgnore keeps it from appearing as an element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04702Specified() As Boolean
        Get
            Return Me.q06C04702FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04702FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0471-1, the first of two under code C0471.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0471-1")> _
    Public Property Q06C04711() As Decimal
        Get
            Return Me.q06C04711Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04711Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0471-1. It is True after reading only if the element was present in the input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04711Specified() As Boolean
        Get
            Return Me.q06C04711FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04711FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0471-2, the second under C0471. No default value is declared in the attribute,
    ''' so presence rests on the flag alone.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0471-2")> _
    Public Property Q06C04712() As Decimal
        Get
            Return Me.q06C04712Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04712Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0471-2, paired with Q06C04712.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04712Specified() As Boolean
        Get
            Return Me.q06C04712FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04712FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0472-1, the first of two under code C0472.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0472-1")> _
    Public Property Q06C04721() As Decimal
        Get
            Return Me.q06C04721Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04721Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0472-1. To emit the element, set it to True along with the value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04721Specified() As Boolean
        Get
            Return Me.q06C04721FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04721FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0472-2, the second under C0472.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0472-2")> _
    Public Property Q06C04722() As Decimal
        Get
            Return Me.q06C04722Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04722Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0472-2, consulted by XmlSerializer on output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04722Specified() As Boolean
        Get
            Return Me.q06C04722FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04722FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0473-1, the first of two under code C0473. A value of 0.001 is written as
    ''' 0.001, because Decimal output does not switch to exponent form.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0473-1")> _
    Public Property Q06C04731() As Decimal
        Get
            Return Me.q06C04731Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04731Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0473-1, matched to Q06C04731 by its Specified suffix.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04731Specified() As Boolean
        Get
            Return Me.q06C04731FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04731FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0473-2, the second under C0473.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0473-2")> _
    Public Property Q06C04732() As Decimal
        Get
            Return Me.q06C04732Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04732Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0473-2. Clearing it removes only this element from output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04732Specified() As Boolean
        Get
            Return Me.q06C04732FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04732FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0474-1, the first of two under code C0474.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0474-1")> _
    Public Property Q06C04741() As Decimal
        Get
            Return Me.q06C04741Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04741Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0474-1, set True by the serializer when the element is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04741Specified() As Boolean
        Get
            Return Me.q06C04741FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04741FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0474-2, the second under C0474.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0474-2")> _
    Public Property Q06C04742() As Decimal
        Get
            Return Me.q06C04742Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04742Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0474-2, paired with Q06C04742.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04742Specified() As Boolean
        Get
            Return Me.q06C04742FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04742FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0475-1, the first of two under code C0475. Like its siblings, it holds any
    ''' Decimal with no bounds applied here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0475-1")> _
    Public Property Q06C04751() As Decimal
        Get
            Return Me.q06C04751Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04751Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0475-1. It decides presence even when the value is 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04751Specified() As Boolean
        Get
            Return Me.q06C04751FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04751FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0475-2, the second under C0475.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0475-2")> _
    Public Property Q06C04752() As Decimal
        Get
            Return Me.q06C04752Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04752Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0475-2, hidden from XML output by XmlIgnore.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04752Specified() As Boolean
        Get
            Return Me.q06C04752FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04752FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0476-1, the first of two under code C0476.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0476-1")> _
    Public Property Q06C04761() As Decimal
        Get
            Return Me.q06C04761Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04761Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0476-1, paired by name with Q06C04761.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04761Specified() As Boolean
        Get
            Return Me.q06C04761FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04761FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0476-2, the second under C0476.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0476-2")> _
    Public Property Q06C04762() As Decimal
        Get
            Return Me.q06C04762Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04762Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0476-2. It must be True for Q06-C0476-2 to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04762Specified() As Boolean
        Get
            Return Me.q06C04762FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04762FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0477-1, the first of two under code C0477. For example, input text 99.99 is
    ''' stored as 99.99 with scale 2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0477-1")> _
    Public Property Q06C04771() As Decimal
        Get
            Return Me.q06C04771Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04771Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0477-1, set on input alongside the value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04771Specified() As Boolean
        Get
            Return Me.q06C04771FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04771FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0477-2, the second under C0477.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0477-2")> _
    Public Property Q06C04772() As Decimal
        Get
            Return Me.q06C04772Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04772Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0477-2, paired with Q06C04772.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04772Specified() As Boolean
        Get
            Return Me.q06C04772FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04772FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0478-1, the first of two under code C0478.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0478-1")> _
    Public Property Q06C04781() As Decimal
        Get
            Return Me.q06C04781Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04781Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0478-1. It is left unchanged when the element is missing from the input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04781Specified() As Boolean
        Get
            Return Me.q06C04781FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04781FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0478-2, the second under C0478.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0478-2")> _
    Public Property Q06C04782() As Decimal
        Get
            Return Me.q06C04782Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04782Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0478-2, read by the serializer to decide whether to emit the element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04782Specified() As Boolean
        Get
            Return Me.q06C04782FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04782FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0479-1, the first of two under code C0479.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0479-1")> _
    Public Property Q06C04791() As Decimal
        Get
            Return Me.q06C04791Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04791Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0479-1, matched to Q06C04791 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04791Specified() As Boolean
        Get
            Return Me.q06C04791FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04791FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0479-2, the second under C0479.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0479-2")> _
    Public Property Q06C04792() As Decimal
        Get
            Return Me.q06C04792Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04792Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0479-2. Setting it False omits the element while Q06C04792 keeps its number.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04792Specified() As Boolean
        Get
            Return Me.q06C04792FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04792FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0480-1, the first of two under code C0480, the last code in this block.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0480-1")> _
    Public Property Q06C04801() As Decimal
        Get
            Return Me.q06C04801Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04801Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0480-1, paired with Q06C04801.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04801Specified() As Boolean
        Get
            Return Me.q06C04801FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04801FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q06-C0480-2, the final element mapped in this block. It is read and written through
    ''' the same value and flag pattern as every element above.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0480-2")> _
    Public Property Q06C04802() As Decimal
        Get
            Return Me.q06C04802Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06C04802Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06-C0480-2, the last presence flag here. Like the others, it must be set True for
    ''' the element to be serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06C04802Specified() As Boolean
        Get
            Return Me.q06C04802FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06C04802FieldSpecified = value
        End Set
    End Property

End Class
