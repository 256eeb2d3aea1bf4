' Holds part of the numeric answers of AnexoCPCES2008Type for XML serialization with
' System.Xml.Serialization. Each value property is bound to one XML element by its XmlElement
' attribute and is paired with a Boolean ...Specified property that the XmlSerializer reads to
' decide whether that element is written at all. Every accessor is a plain get or set over a
' backing field with no checks, so any Decimal or Short value passes through unchanged. Callers
' must keep each value and its flag in step: a value whose flag is False is dropped on output.
' After reading XML, the flag records whether the element was present in the input.
Option Explicit On
Option Strict On

Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type

    ''' <summary>
    ''' Presence flag for element 'Q06B-C5316-3'. XmlIgnore keeps the flag itself out of the XML;
    ''' without it the serializer would write the Boolean as an element of its own. The serializer
    ''' still finds it through the naming pattern of value name plus 'Specified' and consults it on
    ''' every write.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53163Specified() As Boolean
        Get
            ' Reads False on a freshly built object, so the element stays out of the output until
            ' a caller or the deserializer sets it.
            Return Me.q06BC53163FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting False suppresses the element on output but leaves the stored value as it
            ' was, so setting True again restores the same number.
            Me.q06BC53163FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Written and read as element 'Q06B-C5316-4'. The XML name comes only from this attribute
    ''' string, so renaming the property leaves the format unchanged. Editing the string means
    ''' elements under the old name no longer bind to this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5316-4")>
    Public Property Q06BC53164() As Decimal
        Get
            ' Returns 0 both when the element was absent and when it held 0; read
            ' Q06BC53164Specified to tell those two cases apart.
            Return Me.q06BC53164Field
        End Get
        Set(ByVal value As Decimal)
            ' No sign, range or scale check is done, so a negative or very large Decimal is stored
            ' and later written exactly as given. Assigning here does not set Q06BC53164Specified.
            Me.q06BC53164Field = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: set Q06BC53164 = 12.5 and leave this False, and nothing is written for
    ''' 'Q06B-C5316-4'. Set this True as well, and the output carries
    ''' &lt;Q06B-C5316-4&gt;12.5&lt;/Q06B-C5316-4&gt;.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53164Specified() As Boolean
        Get
            Return Me.q06BC53164FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53164FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5316-5'. XmlSerializer formats and parses Decimal with invariant culture, so
    ''' the decimal separator in the XML is '.' whatever the machine's regional settings are.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5316-5")>
    Public Property Q06BC53165() As Decimal
        Get
            ' Hands back the field without rounding; any scale that was parsed or assigned is kept
            ' in the Decimal.
            Return Me.q06BC53165Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53165Field = value
        End Set
    End Property

    ''' <summary>
    ''' When deserializing, the serializer sets this True as soon as it reads 'Q06B-C5316-5'. When
    ''' the element is missing, it keeps its prior value, which is False on a new object.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53165Specified() As Boolean
        Get
            Return Me.q06BC53165FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53165FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5316-6'. It follows the same value-plus-flag pattern as the members above, so
    ''' both members must be filled together when the object is built in code.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5316-6")>
    Public Property Q06BC53166() As Decimal
        Get
            Return Me.q06BC53166Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning 0 does not remove the element: with the flag True, the output still holds
            ' <Q06B-C5316-6>0</Q06B-C5316-6>.
            Me.q06BC53166Field = value
        End Set
    End Property

    ''' <summary>
    ''' Because the flag and value live in separate fields, clearing one has no effect on the other;
    ''' reset both to return this entry to its empty state.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53166Specified() As Boolean
        Get
            Return Me.q06BC53166FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53166FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5316-7', Decimal like the rest of this run from -4 up to -22.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5316-7")>
    Public Property Q06BC53167() As Decimal
        Get
            Return Me.q06BC53167Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53167Field = value
        End Set
    End Property

    ''' <summary>
    ''' Checked by the serializer before it reads Q06BC53167, so the value getter is not consulted
    ''' when this is False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53167Specified() As Boolean
        Get
            Return Me.q06BC53167FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53167FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5316-8'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5316-8")>
    Public Property Q06BC53168() As Decimal
        Get
            Return Me.q06BC53168Field
        End Get
        Set(ByVal value As Decimal)
            ' Any Decimal is accepted here. Range rules for this entry are not enforced in this
            ' class and must be applied by whoever fills it.
            Me.q06BC53168Field = value
        End Set
    End Property

    ''' <summary>
    ''' True after reading input that contains 'Q06B-C5316-8', even if the element's content was 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53168Specified() As Boolean
        Get
            Return Me.q06BC53168FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53168FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5316-9'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5316-9")>
    Public Property Q06BC53169() As Decimal
        Get
            Return Me.q06BC53169Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53169Field = value
        End Set
    End Property

    ''' <summary>
    ''' Its default of False means a freshly built object serializes with this element omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53169Specified() As Boolean
        Get
            Return Me.q06BC53169FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53169FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5316-10'. Its property name simply appends 10, unlike -11 to -13 below.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5316-10")>
    Public Property Q06BC531610() As Decimal
        Get
            Return Me.q06BC531610Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531610Field = value
        End Set
    End Property

    ''' <summary>
    ''' Paired with Q06BC531610 by name; renaming either member without the other breaks the pairing
    ''' the serializer relies on.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531610Specified() As Boolean
        Get
            Return Me.q06BC531610FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531610FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5316-11' is reached through Q06BC5316111, a name ending in 111 rather than
    ''' 11. Code must use this exact name, because the attribute fixes only the XML side.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5316-11")>
    Public Property Q06BC5316111() As Decimal
        Get
            Return Me.q06BC5316111Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5316111Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for 'Q06B-C5316-11'; its name carries the same extra digit as the value property, which
    ''' keeps the name-plus-'Specified' pairing intact.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC5316111Specified() As Boolean
        Get
            Return Me.q06BC5316111FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5316111FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5316-12', held in Q06BC5316121 with the same extra trailing 1 in the name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5316-12")>
    Public Property Q06BC5316121() As Decimal
        Get
            Return Me.q06BC5316121Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5316121Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for 'Q06B-C5316-12'.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC5316121Specified() As Boolean
        Get
            Return Me.q06BC5316121FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5316121FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5316-13', held in Q06BC5316131, the last of the three names in this block
    ''' that carry the extra digit.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5316-13")>
    Public Property Q06BC5316131() As Decimal
        Get
            Return Me.q06BC5316131Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5316131Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for 'Q06B-C5316-13'.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC5316131Specified() As Boolean
        Get
            Return Me.q06BC5316131FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5316131FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5316-14' returns to the plain naming, Q06BC531614, without the extra digit.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5316-14")>
    Public Property Q06BC531614() As Decimal
        Get
            Return Me.q06BC531614Field
        End Get
        Set(ByVal value As Decimal)
            ' Stored as given; no link is kept to any other entry of the block, so totals or
            ' cross-checks are not derived here.
            Me.q06BC531614Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531614Specified() As Boolean
        Get
            Return Me.q06BC531614FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531614FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5316-15'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5316-15")>
    Public Property Q06BC531615() As Decimal
        Get
            Return Me.q06BC531615Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531615Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531615Specified() As Boolean
        Get
            Return Me.q06BC531615FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531615FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5316-16'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5316-16")>
    Public Property Q06BC531616() As Decimal
        Get
            Return Me.q06BC531616Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531616Field = value
        End Set
    End Property

    ''' <summary>
    ''' When this is False, a nonzero Q06BC531616 is silently left out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531616Specified() As Boolean
        Get
            Return Me.q06BC531616FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531616FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5316-17'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5316-17")>
    Public Property Q06BC531617() As Decimal
        Get
            Return Me.q06BC531617Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531617Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531617Specified() As Boolean
        Get
            Return Me.q06BC531617FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531617FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5316-18'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5316-18")>
    Public Property Q06BC531618() As Decimal
        Get
            Return Me.q06BC531618Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531618Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531618Specified() As Boolean
        Get
            Return Me.q06BC531618FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531618FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5316-19'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5316-19")>
    Public Property Q06BC531619() As Decimal
        Get
            Return Me.q06BC531619Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531619Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531619Specified() As Boolean
        Get
            Return Me.q06BC531619FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531619FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5316-20'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5316-20")>
    Public Property Q06BC531620() As Decimal
        Get
            Return Me.q06BC531620Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531620Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531620Specified() As Boolean
        Get
            Return Me.q06BC531620FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531620FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5316-21'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5316-21")>
    Public Property Q06BC531621() As Decimal
        Get
            Return Me.q06BC531621Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531621Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531621Specified() As Boolean
        Get
            Return Me.q06BC531621FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531621FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5316-22', the last entry of the 'Q06B-C5316' run in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5316-22")>
    Public Property Q06BC531622() As Decimal
        Get
            Return Me.q06BC531622Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531622Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the last 'Q06B-C5316' element; the 'Q06B-C5317' block begins right after it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531622Specified() As Boolean
        Get
            Return Me.q06BC531622FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531622FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5317-1-1', the first of a trio typed Short rather than Decimal. Input outside
    ''' -32768 to 32767, or text with a fractional part such as '1.5', cannot be parsed into it and
    ''' makes deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5317-1-1")>
    Public Property Q06BC531711() As Short
        Get
            ' Returns 0 when the element was absent, the same as a real 0; Q06BC531711Specified
            ' separates the two cases.
            Return Me.q06BC531711Field
        End Get
        Set(ByVal value As Short)
            ' The setter takes a Short, so callers holding an Integer must narrow it first, and
            ' CShort(40000) throws OverflowException before this setter runs.
            Me.q06BC531711Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for 'Q06B-C5317-1-1', following the same name-plus-'Specified' pairing as the Decimal
    ''' entries.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531711Specified() As Boolean
        Get
            Return Me.q06BC531711FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531711FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5317-1-2' maps to Q06BC531712. Do not confuse it with Q06BC5317121 further
    ''' down, which maps 'Q06B-C5317-12'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5317-1-2")>
    Public Property Q06BC531712() As Short
        Get
            Return Me.q06BC531712Field
        End Get
        Set(ByVal value As Short)
            ' Whole-number constants in range, such as 3, convert to Short implicitly; expressions
            ' of wider type do not under Option Strict On.
            Me.q06BC531712Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531712Specified() As Boolean
        Get
            Return Me.q06BC531712FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531712FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5317-1-3', the last Short of this trio.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5317-1-3")>
    Public Property Q06BC531713() As Short
        Get
            Return Me.q06BC531713Field
        End Get
        Set(ByVal value As Short)
            Me.q06BC531713Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for 'Q06B-C5317-1-3'.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531713Specified() As Boolean
        Get
            Return Me.q06BC531713FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531713FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5317-2' starts the Decimal run of this block, which continues through -22.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5317-2")>
    Public Property Q06BC53172() As Decimal
        Get
            Return Me.q06BC53172Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53172Field = value
        End Set
    End Property

    ''' <summary>
    ''' Set this True together with Q06BC53172, or the value is dropped when the object is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53172Specified() As Boolean
        Get
            Return Me.q06BC53172FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53172FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5317-3'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5317-3")>
    Public Property Q06BC53173() As Decimal
        Get
            Return Me.q06BC53173Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53173Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53173Specified() As Boolean
        Get
            Return Me.q06BC53173FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53173FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5317-4'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5317-4")>
    Public Property Q06BC53174() As Decimal
        Get
            Return Me.q06BC53174Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53174Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53174Specified() As Boolean
        Get
            Return Me.q06BC53174FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53174FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5317-5'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5317-5")>
    Public Property Q06BC53175() As Decimal
        Get
            Return Me.q06BC53175Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53175Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53175Specified() As Boolean
        Get
            Return Me.q06BC53175FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53175FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5317-6'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5317-6")>
    Public Property Q06BC53176() As Decimal
        Get
            Return Me.q06BC53176Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53176Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53176Specified() As Boolean
        Get
            Return Me.q06BC53176FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53176FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5317-7'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5317-7")>
    Public Property Q06BC53177() As Decimal
        Get
            Return Me.q06BC53177Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53177Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53177Specified() As Boolean
        Get
            Return Me.q06BC53177FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53177FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5317-8'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5317-8")>
    Public Property Q06BC53178() As Decimal
        Get
            Return Me.q06BC53178Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53178Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53178Specified() As Boolean
        Get
            Return Me.q06BC53178FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53178FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5317-9'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5317-9")>
    Public Property Q06BC53179() As Decimal
        Get
            Return Me.q06BC53179Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53179Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53179Specified() As Boolean
        Get
            Return Me.q06BC53179FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53179FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5317-10', named Q06BC531710; no member of the Short trio ends in 10, so the
    ''' plain name is free.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5317-10")>
    Public Property Q06BC531710() As Decimal
        Get
            Return Me.q06BC531710Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531710Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531710Specified() As Boolean
        Get
            Return Me.q06BC531710FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531710FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5317-11' is held in Q06BC5317111. Without the extra 1, the name would be
    ''' Q06BC531711, which is already taken by the property for 'Q06B-C5317-1-1' above, so the two
    ''' members could not coexist.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5317-11")>
    Public Property Q06BC5317111() As Decimal
        Get
            Return Me.q06BC5317111Field
        End Get
        Set(ByVal value As Decimal)
            ' Writes only the Decimal backing field; the Short field behind Q06BC531711 is a
            ' separate field and is unaffected.
            Me.q06BC5317111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC5317111Specified() As Boolean
        Get
            Return Me.q06BC5317111FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5317111FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5317-12' is held in Q06BC5317121, because Q06BC531712 already maps
    ''' 'Q06B-C5317-1-2'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5317-12")>
    Public Property Q06BC5317121() As Decimal
        Get
            Return Me.q06BC5317121Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5317121Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC5317121Specified() As Boolean
        Get
            Return Me.q06BC5317121FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5317121FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5317-13' is held in Q06BC5317131, because Q06BC531713 already maps
    ''' 'Q06B-C5317-1-3'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5317-13")>
    Public Property Q06BC5317131() As Decimal
        Get
            Return Me.q06BC5317131Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5317131Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC5317131Specified() As Boolean
        Get
            Return Me.q06BC5317131FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5317131FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5317-14' uses the plain name Q06BC531714. The trio only covers -1-1 to -1-3,
    ''' so no name clash arises from -14 on.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5317-14")>
    Public Property Q06BC531714() As Decimal
        Get
            Return Me.q06BC531714Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531714Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531714Specified() As Boolean
        Get
            Return Me.q06BC531714FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531714FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5317-15'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5317-15")>
    Public Property Q06BC531715() As Decimal
        Get
            Return Me.q06BC531715Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531715Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531715Specified() As Boolean
        Get
            Return Me.q06BC531715FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531715FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5317-16'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5317-16")>
    Public Property Q06BC531716() As Decimal
        Get
            Return Me.q06BC531716Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531716Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531716Specified() As Boolean
        Get
            Return Me.q06BC531716FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531716FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5317-17'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5317-17")>
    Public Property Q06BC531717() As Decimal
        Get
            Return Me.q06BC531717Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531717Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531717Specified() As Boolean
        Get
            Return Me.q06BC531717FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531717FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5317-18'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5317-18")>
    Public Property Q06BC531718() As Decimal
        Get
            Return Me.q06BC531718Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531718Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531718Specified() As Boolean
        Get
            Return Me.q06BC531718FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531718FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5317-19'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5317-19")>
    Public Property Q06BC531719() As Decimal
        Get
            Return Me.q06BC531719Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531719Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531719Specified() As Boolean
        Get
            Return Me.q06BC531719FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531719FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5317-20'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5317-20")>
    Public Property Q06BC531720() As Decimal
        Get
            Return Me.q06BC531720Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531720Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531720Specified() As Boolean
        Get
            Return Me.q06BC531720FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531720FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5317-21'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5317-21")>
    Public Property Q06BC531721() As Decimal
        Get
            Return Me.q06BC531721Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531721Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531721Specified() As Boolean
        Get
            Return Me.q06BC531721FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531721FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5317-22', the last entry of the 'Q06B-C5317' block.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5317-22")>
    Public Property Q06BC531722() As Decimal
        Get
            Return Me.q06BC531722Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531722Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531722Specified() As Boolean
        Get
            Return Me.q06BC531722FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531722FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5318-1-1' opens the 'Q06B-C5318' block with the same Short trio as the block
    ''' before it, so the same 16-bit range limit applies when reading input.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5318-1-1")>
    Public Property Q06BC531811() As Short
        Get
            Return Me.q06BC531811Field
        End Get
        Set(ByVal value As Short)
            Me.q06BC531811Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for 'Q06B-C5318-1-1'; it defaults to False and is set True by the deserializer when the
    ''' element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531811Specified() As Boolean
        Get
            Return Me.q06BC531811FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531811FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5318-1-2'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5318-1-2")>
    Public Property Q06BC531812() As Short
        Get
            Return Me.q06BC531812Field
        End Get
        Set(ByVal value As Short)
            Me.q06BC531812Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531812Specified() As Boolean
        Get
            Return Me.q06BC531812FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531812FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5318-1-3'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5318-1-3")>
    Public Property Q06BC531813() As Short
        Get
            Return Me.q06BC531813Field
        End Get
        Set(ByVal value As Short)
            Me.q06BC531813Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531813Specified() As Boolean
        Get
            Return Me.q06BC531813FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531813FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5318-2', the first Decimal entry of this block.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5318-2")>
    Public Property Q06BC53182() As Decimal
        Get
            Return Me.q06BC53182Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53182Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53182Specified() As Boolean
        Get
            Return Me.q06BC53182FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53182FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5318-3'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5318-3")>
    Public Property Q06BC53183() As Decimal
        Get
            Return Me.q06BC53183Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53183Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53183Specified() As Boolean
        Get
            Return Me.q06BC53183FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53183FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5318-4'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5318-4")>
    Public Property Q06BC53184() As Decimal
        Get
            Return Me.q06BC53184Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53184Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53184Specified() As Boolean
        Get
            Return Me.q06BC53184FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53184FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5318-5'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5318-5")>
    Public Property Q06BC53185() As Decimal
        Get
            Return Me.q06BC53185Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53185Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53185Specified() As Boolean
        Get
            Return Me.q06BC53185FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53185FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5318-6'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5318-6")>
    Public Property Q06BC53186() As Decimal
        Get
            Return Me.q06BC53186Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53186Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53186Specified() As Boolean
        Get
            Return Me.q06BC53186FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53186FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5318-7'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5318-7")>
    Public Property Q06BC53187() As Decimal
        Get
            Return Me.q06BC53187Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53187Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53187Specified() As Boolean
        Get
            Return Me.q06BC53187FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53187FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5318-8'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5318-8")>
    Public Property Q06BC53188() As Decimal
        Get
            Return Me.q06BC53188Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53188Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53188Specified() As Boolean
        Get
            Return Me.q06BC53188FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53188FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5318-9'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5318-9")>
    Public Property Q06BC53189() As Decimal
        Get
            Return Me.q06BC53189Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53189Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53189Specified() As Boolean
        Get
            Return Me.q06BC53189FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53189FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5318-10'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5318-10")>
    Public Property Q06BC531810() As Decimal
        Get
            Return Me.q06BC531810Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531810Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531810Specified() As Boolean
        Get
            Return Me.q06BC531810FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531810FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5318-11' is held in Q06BC5318111, since Q06BC531811 already maps
    ''' 'Q06B-C5318-1-1'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5318-11")>
    Public Property Q06BC5318111() As Decimal
        Get
            Return Me.q06BC5318111Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5318111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC5318111Specified() As Boolean
        Get
            Return Me.q06BC5318111FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5318111FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5318-12' is held in Q06BC5318121, since Q06BC531812 already maps
    ''' 'Q06B-C5318-1-2'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5318-12")>
    Public Property Q06BC5318121() As Decimal
        Get
            Return Me.q06BC5318121Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5318121Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC5318121Specified() As Boolean
        Get
            Return Me.q06BC5318121FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5318121FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5318-13' is held in Q06BC5318131, since Q06BC531813 already maps
    ''' 'Q06B-C5318-1-3'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5318-13")>
    Public Property Q06BC5318131() As Decimal
        Get
            Return Me.q06BC5318131Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5318131Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC5318131Specified() As Boolean
        Get
            Return Me.q06BC5318131FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5318131FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5318-14', plain name again from here on.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5318-14")>
    Public Property Q06BC531814() As Decimal
        Get
            Return Me.q06BC531814Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531814Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531814Specified() As Boolean
        Get
            Return Me.q06BC531814FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531814FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5318-15'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5318-15")>
    Public Property Q06BC531815() As Decimal
        Get
            Return Me.q06BC531815Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531815Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531815Specified() As Boolean
        Get
            Return Me.q06BC531815FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531815FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5318-16'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5318-16")>
    Public Property Q06BC531816() As Decimal
        Get
            Return Me.q06BC531816Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531816Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531816Specified() As Boolean
        Get
            Return Me.q06BC531816FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531816FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5318-17'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5318-17")>
    Public Property Q06BC531817() As Decimal
        Get
            Return Me.q06BC531817Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531817Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531817Specified() As Boolean
        Get
            Return Me.q06BC531817FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531817FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5318-18'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5318-18")>
    Public Property Q06BC531818() As Decimal
        Get
            Return Me.q06BC531818Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531818Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531818Specified() As Boolean
        Get
            Return Me.q06BC531818FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531818FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5318-19'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5318-19")>
    Public Property Q06BC531819() As Decimal
        Get
            Return Me.q06BC531819Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531819Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531819Specified() As Boolean
        Get
            Return Me.q06BC531819FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531819FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5318-20'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5318-20")>
    Public Property Q06BC531820() As Decimal
        Get
            Return Me.q06BC531820Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531820Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531820Specified() As Boolean
        Get
            Return Me.q06BC531820FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531820FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5318-21'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5318-21")>
    Public Property Q06BC531821() As Decimal
        Get
            Return Me.q06BC531821Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531821Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531821Specified() As Boolean
        Get
            Return Me.q06BC531821FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531821FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5318-22', the last entry of the 'Q06B-C5318' block.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5318-22")>
    Public Property Q06BC531822() As Decimal
        Get
            Return Me.q06BC531822Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC531822Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531822Specified() As Boolean
        Get
            Return Me.q06BC531822FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531822FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5319-1-1' opens the 'Q06B-C5319' block with another Short trio.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5319-1-1")>
    Public Property Q06BC531911() As Short
        Get
            Return Me.q06BC531911Field
        End Get
        Set(ByVal value As Short)
            ' As with the other Short entries, a value that fits in a Short is stored as given and
            ' no further range check is applied.
            Me.q06BC531911Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531911Specified() As Boolean
        Get
            Return Me.q06BC531911FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531911FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5319-1-2'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5319-1-2")>
    Public Property Q06BC531912() As Short
        Get
            Return Me.q06BC531912Field
        End Get
        Set(ByVal value As Short)
            Me.q06BC531912Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531912Specified() As Boolean
        Get
            Return Me.q06BC531912FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531912FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5319-1-3'.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5319-1-3")>
    Public Property Q06BC531913() As Short
        Get
            Return Me.q06BC531913Field
        End Get
        Set(ByVal value As Short)
            Me.q06BC531913Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC531913Specified() As Boolean
        Get
            Return Me.q06BC531913FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC531913FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5319-2', a Decimal entry.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5319-2")>
    Public Property Q06BC53192() As Decimal
        Get
            Return Me.q06BC53192Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53192Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for 'Q06B-C5319-2'.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53192Specified() As Boolean
        Get
            Return Me.q06BC53192FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53192FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element 'Q06B-C5319-3', the last value property in this part of the class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5319-3")>
    Public Property Q06BC53193() As Decimal
        Get
            ' Returns 0 when 'Q06B-C5319-3' was missing from the input; Q06BC53193Specified is
            ' False in that case.
            Return Me.q06BC53193Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53193Field = value
        End Set
    End Property

    ''' <summary>
    ''' Last presence flag here. Like the others, it is excluded from the XML by XmlIgnore and read
    ''' by the serializer only to decide whether 'Q06B-C5319-3' is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53193Specified() As Boolean
        Get
            ' False unless set by a caller or by reading input that contains 'Q06B-C5319-3'.
            Return Me.q06BC53193FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Clearing this before serializing omits 'Q06B-C5319-3' while keeping Q06BC53193 in
            ' memory.
            Me.q06BC53193FieldSpecified = value
        End Set
    End Property

End Class
