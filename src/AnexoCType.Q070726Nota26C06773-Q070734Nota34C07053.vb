' Holds a run of decimal, Boolean and string values as public properties that XmlSerializer maps,
' through their XmlElement attributes, onto hyphen-named XML elements, with each getter and setter
' simply reading or writing one backing field. Most Decimal and Boolean values are paired with an
' XmlIgnore'd property whose name adds Specified. The serializer writes the value's element only
' while that flag is True, and it sets the flag to True when it reads the element, so a stored 0
' or False can be told apart from an absent element. String comment properties have no flag and
' are left out while Nothing. No setter touches its partner, so a caller that assigns a value must
' also raise its flag.
Partial Public Class AnexoCType

    ''' <summary>
    ''' The element name contains hyphens, which a VB identifier cannot hold, so this attribute is
    ''' what ties the property to its XML name. Renaming the property leaves the XML unchanged.
    ''' Editing the string changes the element that is written, and it is also the only element name
    ''' that is read back into this value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-C0677-3")> _
    Public Property Q070726Nota26C06773() As Decimal
        Get
            ' Returns the stored decimal whether or not the element was present. On a fresh
            ' instance, or after reading XML that lacked this element, the value is 0D, so check
            ' Q070726Nota26C06773Specified before treating 0 as a real value.
            Return Me.q070726Nota26C06773Field
        End Get
        Set(ByVal value As Decimal)
            ' Only the value is stored here. Assigning 150.75 while the Specified flag stays False
            ' writes no Q07-0726-Nota26-C0677-3 element at all, and reading that output back
            ' yields 0 with the flag False.
            Me.q070726Nota26C06773Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore stops the flag from being written as an element of its own. The serializer finds
    ''' the flag only by name, the value property's name plus Specified, so renaming one of the pair
    ''' without the other breaks the link between them.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070726Nota26C06773Specified() As Boolean
        Get
            ' After deserialization this is True when the input contained the matching element and
            ' False when it did not.
            Return Me.q070726Nota26C06773FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting this to True while the value is still 0 writes the element with the text 0.
            ' A reader then sees a present zero rather than a missing entry.
            Me.q070726Nota26C06773FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimals are written through XmlConvert, so 1234.5 always appears as 1234.5, with a dot and
    ''' no grouping, whatever the current thread culture is. Input in a culture format such as
    ''' 1.234,5 fails to read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-C0677-4")> _
    Public Property Q070726Nota26C06774() As Decimal
        Get
            Return Me.q070726Nota26C06774Field
        End Get
        Set(ByVal value As Decimal)
            ' Text in this element that is not a valid decimal, for example abc, makes
            ' XmlSerializer.Deserialize throw an InvalidOperationException for the whole document
            ' instead of assigning a value here.
            Me.q070726Nota26C06774Field = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer checks this flag before writing the Q07-0726-Nota26-C0677-4 element and
    ''' raises it when that element is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070726Nota26C06774Specified() As Boolean
        Get
            Return Me.q070726Nota26C06774FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Clearing this to False after a read drops the element from the next serialization,
            ' even though the decimal itself is kept and can be restored by raising the flag
            ' again.
            Me.q070726Nota26C06774FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Strings need no Specified flag, because a Nothing value leaves the element out. Any other
    ''' text is written with XML escaping, so a comment containing &lt; is stored as &amp;lt; and
    ''' comes back unchanged after a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-comentario")> _
    Public Property Q070726Nota26comentario() As String
        Get
            ' Returns Nothing when the input had no Q07-0726-Nota26-comentario element, so callers
            ' that concatenate or measure the text should allow for Nothing.
            Return Me.q070726Nota26comentarioField
        End Get
        Set(ByVal value As String)
            ' No length or content check is made here, so whatever string is assigned is what gets
            ' serialized.
            Me.q070726Nota26comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean elements are written as true or false. On reading, XmlConvert also accepts 1 and 0,
    ''' so an input of 1 sets this to True and raises its Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0727-Nota27-indicador")> _
    Public Property Q070727Nota27indicador() As Boolean
        Get
            ' False is also the default, so a False result alone cannot show whether the element
            ' was present. Q070727Nota27indicadorSpecified carries that answer.
            Return Me.q070727Nota27indicadorField
        End Get
        Set(ByVal value As Boolean)
            ' Assigning True here without raising the flag still leaves the
            ' Q07-0727-Nota27-indicador element out of the output.
            Me.q070727Nota27indicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' With this flag False and the indicator True, the serialized document holds no indicator
    ''' element, and reading it back gives False for both properties.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070727Nota27indicadorSpecified() As Boolean
        Get
            Return Me.q070727Nota27indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070727Nota27indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The Nota27 comment is independent of its indicator. It is written whenever it is not
    ''' Nothing, even when the indicator's flag is False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0727-Nota27-comentario")> _
    Public Property Q070727Nota27comentario() As String
        Get
            Return Me.q070727Nota27comentarioField
        End Get
        Set(ByVal value As String)
            Me.q070727Nota27comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the Nota28 group. Its indicator is followed by the largest block of paired decimal
    ''' properties in this class, and then by the group's comment string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-indicador")> _
    Public Property Q070728Nota28indicador() As Boolean
        Get
            Return Me.q070728Nota28indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28indicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' As with the other indicators, this flag, not the Boolean value, decides whether the element
    ''' appears.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28indicadorSpecified() As Boolean
        Get
            Return Me.q070728Nota28indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The Nota28 decimals run from code C0685 to code C0701, with two entries per code ending in
    ''' -1 and -2, giving 34 values, each with its own Specified flag. Each value is written or
    ''' skipped on its own, so a document may carry C0685-1 without C0685-2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0685-1")> _
    Public Property Q070728Nota28C06851() As Decimal
        Get
            ' For example, input containing only Q07-0728-Nota28-C0685-1 with the text 42.00
            ' leaves this getter returning 42.00 with its flag True, while Q070728Nota28C06852
            ' stays 0 with its flag False.
            Return Me.q070728Nota28C06851Field
        End Get
        Set(ByVal value As Decimal)
            ' Decimal keeps the scale it is given, so 42.00 read from XML is written back as
            ' 42.00, while assigning 42D here writes 42.
            Me.q070728Nota28C06851Field = value
        End Set
    End Property

    ''' <summary>
    ''' This flag covers C0685-1 alone. Raising it says nothing about the -2 entry below, whose flag
    ''' must be set separately.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06851Specified() As Boolean
        Get
            Return Me.q070728Nota28C06851FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06851FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This element name differs from the one above only in its final -2. XmlSerializer skips input
    ''' elements whose names match no attribute, so a typo in either string leaves the value unread
    ''' instead of raising an error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0685-2")> _
    Public Property Q070728Nota28C06852() As Decimal
        Get
            Return Me.q070728Nota28C06852Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06852Field = value
        End Set
    End Property

    ''' <summary>
    ''' Must be True before serialization whenever C0685-2 holds a value that should reach the
    ''' document, including zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06852Specified() As Boolean
        Get
            Return Me.q070728Nota28C06852FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06852FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' For example, with Q070728Nota28C06861 set to 10 and its flag True, and Q070728Nota28C06862
    ''' set to 5 with its flag False, the output holds a single C0686-1 element containing 10.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0686-1")> _
    Public Property Q070728Nota28C06861() As Decimal
        Get
            Return Me.q070728Nota28C06861Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06861Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06861Specified() As Boolean
        Get
            Return Me.q070728Nota28C06861FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06861FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0686-2")> _
    Public Property Q070728Nota28C06862() As Decimal
        Get
            Return Me.q070728Nota28C06862Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06862Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06862Specified() As Boolean
        Get
            Return Me.q070728Nota28C06862FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06862FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0687-1")> _
    Public Property Q070728Nota28C06871() As Decimal
        Get
            ' Like every decimal getter here, this returns the raw field with no rounding or range
            ' check, so any Decimal value, including a negative one, passes straight through.
            Return Me.q070728Nota28C06871Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06871Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06871Specified() As Boolean
        Get
            Return Me.q070728Nota28C06871FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting this flag to False removes the C0687-1 element from the output while the
            ' stored value survives, so setting it to True again restores the old number.
            Me.q070728Nota28C06871FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0687-2")> _
    Public Property Q070728Nota28C06872() As Decimal
        Get
            Return Me.q070728Nota28C06872Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06872Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06872Specified() As Boolean
        Get
            Return Me.q070728Nota28C06872FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06872FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A Decimal holds at most 28 or 29 significant digits. An input number beyond that range, such
    ''' as a 31-digit integer, makes deserialization fail rather than being rounded.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0688-1")> _
    Public Property Q070728Nota28C06881() As Decimal
        Get
            Return Me.q070728Nota28C06881Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06881Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06881Specified() As Boolean
        Get
            Return Me.q070728Nota28C06881FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06881FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlConvert accepts a leading minus sign and surrounding whitespace, so an element containing
    ''' " -250.5 " is read as -250.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0688-2")> _
    Public Property Q070728Nota28C06882() As Decimal
        Get
            Return Me.q070728Nota28C06882Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06882Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06882Specified() As Boolean
        Get
            Return Me.q070728Nota28C06882FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06882FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0689-1")> _
    Public Property Q070728Nota28C06891() As Decimal
        Get
            Return Me.q070728Nota28C06891Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06891Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06891Specified() As Boolean
        Get
            Return Me.q070728Nota28C06891FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06891FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0689-2")> _
    Public Property Q070728Nota28C06892() As Decimal
        Get
            Return Me.q070728Nota28C06892Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06892Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06892Specified() As Boolean
        Get
            Return Me.q070728Nota28C06892FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06892FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0690-1")> _
    Public Property Q070728Nota28C06901() As Decimal
        Get
            Return Me.q070728Nota28C06901Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06901Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06901Specified() As Boolean
        Get
            Return Me.q070728Nota28C06901FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06901FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0690-2")> _
    Public Property Q070728Nota28C06902() As Decimal
        Get
            Return Me.q070728Nota28C06902Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06902Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06902Specified() As Boolean
        Get
            Return Me.q070728Nota28C06902FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06902FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Exponent notation such as 1E3 is not accepted for decimals by XmlConvert, so input written
    ''' that way fails to read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0691-1")> _
    Public Property Q070728Nota28C06911() As Decimal
        Get
            Return Me.q070728Nota28C06911Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06911Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06911Specified() As Boolean
        Get
            Return Me.q070728Nota28C06911FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06911FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0691-2")> _
    Public Property Q070728Nota28C06912() As Decimal
        Get
            Return Me.q070728Nota28C06912Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06912Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06912Specified() As Boolean
        Get
            Return Me.q070728Nota28C06912FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06912FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Thousands separators are not accepted either, so an element containing 1,000 makes
    ''' deserialization fail instead of yielding 1000.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0692-1")> _
    Public Property Q070728Nota28C06921() As Decimal
        Get
            Return Me.q070728Nota28C06921Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06921Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06921Specified() As Boolean
        Get
            Return Me.q070728Nota28C06921FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06921FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0692-2")> _
    Public Property Q070728Nota28C06922() As Decimal
        Get
            Return Me.q070728Nota28C06922Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06922Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06922Specified() As Boolean
        Get
            Return Me.q070728Nota28C06922FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06922FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0693-1")> _
    Public Property Q070728Nota28C06931() As Decimal
        Get
            Return Me.q070728Nota28C06931Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06931Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06931Specified() As Boolean
        Get
            Return Me.q070728Nota28C06931FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06931FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0693-2")> _
    Public Property Q070728Nota28C06932() As Decimal
        Get
            Return Me.q070728Nota28C06932Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06932Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06932Specified() As Boolean
        Get
            Return Me.q070728Nota28C06932FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06932FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' When building an instance in code, assign the value and raise its flag. The order of the two
    ''' assignments does not matter, because neither setter reads the other's field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0694-1")> _
    Public Property Q070728Nota28C06941() As Decimal
        Get
            Return Me.q070728Nota28C06941Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06941Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06941Specified() As Boolean
        Get
            Return Me.q070728Nota28C06941FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06941FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0694-2")> _
    Public Property Q070728Nota28C06942() As Decimal
        Get
            Return Me.q070728Nota28C06942Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06942Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06942Specified() As Boolean
        Get
            Return Me.q070728Nota28C06942FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06942FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0695-1")> _
    Public Property Q070728Nota28C06951() As Decimal
        Get
            Return Me.q070728Nota28C06951Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06951Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06951Specified() As Boolean
        Get
            Return Me.q070728Nota28C06951FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06951FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0695-2")> _
    Public Property Q070728Nota28C06952() As Decimal
        Get
            Return Me.q070728Nota28C06952Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06952Field = value
        End Set
    End Property

    ''' <summary>
    ''' Values and flags are plain fields with no locking, so an instance being filled on one thread
    ''' should not be serialized on another at the same time.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06952Specified() As Boolean
        Get
            Return Me.q070728Nota28C06952FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06952FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0696-1")> _
    Public Property Q070728Nota28C06961() As Decimal
        Get
            Return Me.q070728Nota28C06961Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06961Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06961Specified() As Boolean
        Get
            Return Me.q070728Nota28C06961FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06961FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0696-2")> _
    Public Property Q070728Nota28C06962() As Decimal
        Get
            Return Me.q070728Nota28C06962Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06962Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06962Specified() As Boolean
        Get
            Return Me.q070728Nota28C06962FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06962FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0697-1")> _
    Public Property Q070728Nota28C06971() As Decimal
        Get
            Return Me.q070728Nota28C06971Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06971Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06971Specified() As Boolean
        Get
            Return Me.q070728Nota28C06971FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06971FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0697-2")> _
    Public Property Q070728Nota28C06972() As Decimal
        Get
            Return Me.q070728Nota28C06972Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06972Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06972Specified() As Boolean
        Get
            Return Me.q070728Nota28C06972FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06972FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0698-1")> _
    Public Property Q070728Nota28C06981() As Decimal
        Get
            Return Me.q070728Nota28C06981Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06981Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06981Specified() As Boolean
        Get
            Return Me.q070728Nota28C06981FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06981FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0698-2")> _
    Public Property Q070728Nota28C06982() As Decimal
        Get
            Return Me.q070728Nota28C06982Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06982Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06982Specified() As Boolean
        Get
            Return Me.q070728Nota28C06982FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06982FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0699-1")> _
    Public Property Q070728Nota28C06991() As Decimal
        Get
            Return Me.q070728Nota28C06991Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06991Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06991Specified() As Boolean
        Get
            Return Me.q070728Nota28C06991FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06991FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0699-2")> _
    Public Property Q070728Nota28C06992() As Decimal
        Get
            Return Me.q070728Nota28C06992Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C06992Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C06992Specified() As Boolean
        Get
            Return Me.q070728Nota28C06992FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C06992FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0700-1")> _
    Public Property Q070728Nota28C07001() As Decimal
        Get
            Return Me.q070728Nota28C07001Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C07001Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C07001Specified() As Boolean
        Get
            Return Me.q070728Nota28C07001FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C07001FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0700-2")> _
    Public Property Q070728Nota28C07002() As Decimal
        Get
            Return Me.q070728Nota28C07002Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C07002Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C07002Specified() As Boolean
        Get
            Return Me.q070728Nota28C07002FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C07002FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C0701 is the last code of the Nota28 block, and its -2 entry is the final paired decimal
    ''' before the group's comment string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0701-1")> _
    Public Property Q070728Nota28C07011() As Decimal
        Get
            Return Me.q070728Nota28C07011Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C07011Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C07011Specified() As Boolean
        Get
            Return Me.q070728Nota28C07011FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C07011FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-C0701-2")> _
    Public Property Q070728Nota28C07012() As Decimal
        Get
            Return Me.q070728Nota28C07012Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070728Nota28C07012Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070728Nota28C07012Specified() As Boolean
        Get
            Return Me.q070728Nota28C07012FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070728Nota28C07012FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The Nota28 comment is written whenever it is not Nothing, regardless of how many of the 34
    ''' decimal flags are raised.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0728-Nota28-comentario")> _
    Public Property Q070728Nota28comentario() As String
        Get
            Return Me.q070728Nota28comentarioField
        End Get
        Set(ByVal value As String)
            Me.q070728Nota28comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Nota29 through Nota32 each consist only of an indicator, with its flag, and a comment
    ''' string. None of them has decimal values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0729-Nota29-indicador")> _
    Public Property Q070729Nota29indicador() As Boolean
        Get
            Return Me.q070729Nota29indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q070729Nota29indicadorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070729Nota29indicadorSpecified() As Boolean
        Get
            Return Me.q070729Nota29indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070729Nota29indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The Nota29 comment follows the same rule as the other comment strings: it is present in the
    ''' output exactly when it is not Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0729-Nota29-comentario")> _
    Public Property Q070729Nota29comentario() As String
        Get
            Return Me.q070729Nota29comentarioField
        End Get
        Set(ByVal value As String)
            Me.q070729Nota29comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' The Nota30 indicator is written only while Q070730Nota30indicadorSpecified is True, whatever
    ''' its Boolean value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0730-Nota30-indicador")> _
    Public Property Q070730Nota30indicador() As Boolean
        Get
            Return Me.q070730Nota30indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q070730Nota30indicadorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070730Nota30indicadorSpecified() As Boolean
        Get
            Return Me.q070730Nota30indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070730Nota30indicadorFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0730-Nota30-comentario")> _
    Public Property Q070730Nota30comentario() As String
        Get
            Return Me.q070730Nota30comentarioField
        End Get
        Set(ByVal value As String)
            Me.q070730Nota30comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' For example, reading input that has a Q07-0731-Nota31-comentario element but no indicator
    ''' element leaves this property False with its flag False, while the comment holds the text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0731-Nota31-indicador")> _
    Public Property Q070731Nota31indicador() As Boolean
        Get
            Return Me.q070731Nota31indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q070731Nota31indicadorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070731Nota31indicadorSpecified() As Boolean
        Get
            Return Me.q070731Nota31indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070731Nota31indicadorFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0731-Nota31-comentario")> _
    Public Property Q070731Nota31comentario() As String
        Get
            Return Me.q070731Nota31comentarioField
        End Get
        Set(ByVal value As String)
            Me.q070731Nota31comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' The Nota32 indicator, together with its flag and comment, has the same shape as Nota29
    ''' through Nota31, so code that handles one of these groups can treat the others alike.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0732-Nota32-indicador")> _
    Public Property Q070732Nota32indicador() As Boolean
        Get
            Return Me.q070732Nota32indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q070732Nota32indicadorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070732Nota32indicadorSpecified() As Boolean
        Get
            Return Me.q070732Nota32indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070732Nota32indicadorFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0732-Nota32-comentario")> _
    Public Property Q070732Nota32comentario() As String
        Get
            Return Me.q070732Nota32comentarioField
        End Get
        Set(ByVal value As String)
            Me.q070732Nota32comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the Nota33 group. Its indicator precedes a block of decimals grouped by code.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0733-Nota33-indicador")> _
    Public Property Q070733Nota33indicador() As Boolean
        Get
            Return Me.q070733Nota33indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q070733Nota33indicadorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070733Nota33indicadorSpecified() As Boolean
        Get
            Return Me.q070733Nota33indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070733Nota33indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The Nota33 decimals cover codes C0702, C0703 and C0704, with four entries each ending in -1
    ''' to -4, giving 12 values, each with its own Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0733-Nota33-C0702-1")> _
    Public Property Q070733Nota33C07021() As Decimal
        Get
            Return Me.q070733Nota33C07021Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070733Nota33C07021Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070733Nota33C07021Specified() As Boolean
        Get
            Return Me.q070733Nota33C07021FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070733Nota33C07021FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0733-Nota33-C0702-2")> _
    Public Property Q070733Nota33C07022() As Decimal
        Get
            Return Me.q070733Nota33C07022Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070733Nota33C07022Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070733Nota33C07022Specified() As Boolean
        Get
            Return Me.q070733Nota33C07022FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070733Nota33C07022FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0733-Nota33-C0702-3")> _
    Public Property Q070733Nota33C07023() As Decimal
        Get
            Return Me.q070733Nota33C07023Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070733Nota33C07023Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070733Nota33C07023Specified() As Boolean
        Get
            Return Me.q070733Nota33C07023FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070733Nota33C07023FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The -4 suffix is the highest in the Nota33 block. Each suffix maps to its own property and
    ''' flag, so filling -1 to -3 does not cause -4 to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0733-Nota33-C0702-4")> _
    Public Property Q070733Nota33C07024() As Decimal
        Get
            Return Me.q070733Nota33C07024Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070733Nota33C07024Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070733Nota33C07024Specified() As Boolean
        Get
            Return Me.q070733Nota33C07024FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070733Nota33C07024FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0733-Nota33-C0703-1")> _
    Public Property Q070733Nota33C07031() As Decimal
        Get
            Return Me.q070733Nota33C07031Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070733Nota33C07031Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070733Nota33C07031Specified() As Boolean
        Get
            Return Me.q070733Nota33C07031FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070733Nota33C07031FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0733-Nota33-C0703-2")> _
    Public Property Q070733Nota33C07032() As Decimal
        Get
            Return Me.q070733Nota33C07032Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070733Nota33C07032Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070733Nota33C07032Specified() As Boolean
        Get
            Return Me.q070733Nota33C07032FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070733Nota33C07032FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' For example, with Q070733Nota33C07033 set to 0.5 and its flag True, the output contains a
    ''' Q07-0733-Nota33-C0703-3 element with the text 0.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0733-Nota33-C0703-3")> _
    Public Property Q070733Nota33C07033() As Decimal
        Get
            Return Me.q070733Nota33C07033Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070733Nota33C07033Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070733Nota33C07033Specified() As Boolean
        Get
            Return Me.q070733Nota33C07033FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070733Nota33C07033FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0733-Nota33-C0703-4")> _
    Public Property Q070733Nota33C07034() As Decimal
        Get
            Return Me.q070733Nota33C07034Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070733Nota33C07034Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070733Nota33C07034Specified() As Boolean
        Get
            Return Me.q070733Nota33C07034FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070733Nota33C07034FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0733-Nota33-C0704-1")> _
    Public Property Q070733Nota33C07041() As Decimal
        Get
            Return Me.q070733Nota33C07041Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070733Nota33C07041Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070733Nota33C07041Specified() As Boolean
        Get
            Return Me.q070733Nota33C07041FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070733Nota33C07041FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0733-Nota33-C0704-2")> _
    Public Property Q070733Nota33C07042() As Decimal
        Get
            Return Me.q070733Nota33C07042Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070733Nota33C07042Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070733Nota33C07042Specified() As Boolean
        Get
            Return Me.q070733Nota33C07042FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070733Nota33C07042FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other Nota33 entries, C0704-3 is independent of its neighbours. Reading a document
    ''' that lacks it leaves this value at 0D with its flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0733-Nota33-C0704-3")> _
    Public Property Q070733Nota33C07043() As Decimal
        Get
            Return Me.q070733Nota33C07043Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070733Nota33C07043Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070733Nota33C07043Specified() As Boolean
        Get
            Return Me.q070733Nota33C07043FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070733Nota33C07043FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0733-Nota33-C0704-4")> _
    Public Property Q070733Nota33C07044() As Decimal
        Get
            Return Me.q070733Nota33C07044Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070733Nota33C07044Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070733Nota33C07044Specified() As Boolean
        Get
            Return Me.q070733Nota33C07044FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070733Nota33C07044FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The Nota33 comment closes the group and, being a string, has no Specified partner.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0733-Nota33-comentario")> _
    Public Property Q070733Nota33comentario() As String
        Get
            Return Me.q070733Nota33comentarioField
        End Get
        Set(ByVal value As String)
            Me.q070733Nota33comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the Nota34 group. Its indicator and flag follow the same rules as the earlier groups.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-indicador")> _
    Public Property Q070734Nota34indicador() As Boolean
        Get
            Return Me.q070734Nota34indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34indicadorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070734Nota34indicadorSpecified() As Boolean
        Get
            Return Me.q070734Nota34indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Nota34 has three entries for code C0705, ending in -1 to -3. Each one carries its value
    ''' through its own field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0705-1")> _
    Public Property Q070734Nota34C07051() As Decimal
        Get
            Return Me.q070734Nota34C07051Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07051Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070734Nota34C07051Specified() As Boolean
        Get
            Return Me.q070734Nota34C07051FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07051FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' For example, with the C0705-2 value set to 7.25 and its flag True, the output holds a
    ''' Q07-0734-Nota34-C0705-2 element with the text 7.25. Reading that element back yields 7.25
    ''' with the flag raised.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0705-2")> _
    Public Property Q070734Nota34C07052() As Decimal
        Get
            Return Me.q070734Nota34C07052Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07052Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070734Nota34C07052Specified() As Boolean
        Get
            Return Me.q070734Nota34C07052FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07052FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other decimals, this C0705-3 entry maps to its hyphenated element name through the
    ''' attribute, and its value must be a valid XmlConvert decimal when read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0705-3")> _
    Public Property Q070734Nota34C07053() As Decimal
        Get
            ' Returns the stored third C0705 entry, which is 0D until it is assigned or read from
            ' XML.
            Return Me.q070734Nota34C07053Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07053Field = value
        End Set
    End Property

End Class
