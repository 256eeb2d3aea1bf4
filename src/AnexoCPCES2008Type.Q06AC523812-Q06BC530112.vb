' Maps a run of XML elements of the AnexoCPCES2008Type document onto typed properties, so that
' XmlSerializer can read and write them. The attribute on each property carries the exact element
' name, hyphens included. The property name is the same text with the hyphens removed. Each value
' property, Short or Decimal, is paired with a Boolean property of the same name plus Specified,
' marked XmlIgnore. XmlSerializer writes an element only when its flag is True, and sets the flag
' to True when it reads the element. Callers must set both the value and its flag, because the
' setters only store into backing fields and do no checking, conversion or range logic.
Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type

    ''' <summary>
    ''' The XML name comes from the attribute string, not from the property name. It must match the
    ''' incoming document exactly, case and hyphens included. For example,
    ''' &lt;Q06A-C5238-1-2&gt;7&lt;/Q06A-C5238-1-2&gt; is read into this property as 7. Renaming the
    ''' property alone leaves the XML unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5238-1-2")> _
    Public Property Q06AC523812() As Short
        Get
            ' Returns the stored Short as is. After construction, or after reading a document that
            ' lacks this element, the value is 0. Callers must check Q06AC523812Specified to tell
            ' an absent value from an explicit zero.
            Return Me.q06AC523812Field
        End Get
        Set(ByVal value As Short)
            ' Storing the value does not raise the paired flag. If 7 is assigned while
            ' Q06AC523812Specified stays False, the serializer omits the element and the 7 never
            ' reaches the XML.
            Me.q06AC523812Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore stops the flag from being written as an element of its own. The serializer still
    ''' finds it through the name pattern, the value property's name plus Specified, and uses it to
    ''' decide whether Q06AC523812 is emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC523812Specified() As Boolean
        Get
            ' After deserialization this is True whenever the element appeared in the input, even
            ' if its content was 0. It stays False when the element was absent.
            Return Me.q06AC523812FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting False drops the element from output but keeps the stored number. Setting
            ' True again later brings the old value back into the XML.
            Me.q06AC523812FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element text must parse as an integer from -32768 to 32767. Anything else makes
    ''' XmlSerializer throw for the whole Deserialize call rather than skip this element. For
    ''' example, 40000 fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5238-1-3")> _
    Public Property Q06AC523813() As Short
        Get
            ' The getter has no side effects, so the serializer and callers can read it any number
            ' of times and get the same value.
            Return Me.q06AC523813Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC523813Field = value
        End Set
    End Property

    ''' <summary>
    ''' Setting the value and setting the flag are independent. Neither setter reads the other, so
    ''' they can be set in either order before serializing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC523813Specified() As Boolean
        Get
            Return Me.q06AC523813FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' A fresh object leaves every flag in this file False. Serializing it without touching
            ' the flags therefore produces none of these elements.
            Me.q06AC523813FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each element ending in -2 in this file is a Decimal rather than a Short, so it can hold
    ''' fractional amounts. XmlSerializer converts it through XmlConvert with invariant culture. For
    ''' example, 1234.5 is written as 1234.5 whatever the thread culture, and input text 1234,5
    ''' fails to parse.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5238-2")> _
    Public Property Q06AC52382() As Decimal
        Get
            ' Returns 0 when the element was absent or never set. Q06AC52382Specified is the only
            ' way to tell that case from a real zero amount.
            Return Me.q06AC52382Field
        End Get
        Set(ByVal value As Decimal)
            ' The Decimal is stored exactly as given, with no rounding or scaling. Any limit on
            ' digits or range is left to the caller.
            Me.q06AC52382Field = value
        End Set
    End Property

    ''' <summary>
    ''' Controls output of the Decimal element the same way the Short flags do. For example, a
    ''' stored 250.75 with the flag False produces no element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC52382Specified() As Boolean
        Get
            Return Me.q06AC52382FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' To copy an amount from one object to another, copy this flag as well. Copying only
            ' the value leaves the element out of the target's XML.
            Me.q06AC52382FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' From C5239 through C5255 each group follows the same layout. Three Short elements end in
    ''' -1-1, -1-2 and -1-3, and one Decimal element ends in -2. Each has its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5239-1-1")> _
    Public Property Q06AC523911() As Short
        Get
            Return Me.q06AC523911Field
        End Get
        Set(ByVal value As Short)
            ' Negative numbers pass straight through. For example, -3 read from
            ' <Q06A-C5239-1-1>-3</Q06A-C5239-1-1> is stored and written back unchanged, because
            ' nothing here limits the sign.
            Me.q06AC523911Field = value
        End Set
    End Property

    ''' <summary>
    ''' A round trip keeps presence as it was. An element that was read comes back with the flag
    ''' True and is written out again. An element that was absent keeps its flag False and stays
    ''' absent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC523911Specified() As Boolean
        Get
            Return Me.q06AC523911FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC523911FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Because the property name is the element name without hyphens, a new element must not strip
    ''' to the same name as an existing one. For example, C5239-1-2 and a hypothetical C5239-12
    ''' would both become Q06AC523912 and would need different property names.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5239-1-2")> _
    Public Property Q06AC523912() As Short
        Get
            Return Me.q06AC523912Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC523912Field = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer sets this flag while reading the sibling element. Setting it by hand before a
    ''' Deserialize call has no lasting effect if that call reads the element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC523912Specified() As Boolean
        Get
            Return Me.q06AC523912FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC523912FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlConvert trims leading and trailing whitespace from Short text. For example, an element
    ''' holding " 12 " reads as 12.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5239-1-3")> _
    Public Property Q06AC523913() As Short
        Get
            Return Me.q06AC523913Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC523913Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC523913Specified() As Boolean
        Get
            Return Me.q06AC523913FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC523913FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal text may carry a sign and a decimal point but no exponent or digit grouping. For
    ''' example, 1000.5 parses, while 1E3 and 1,000.5 fail the deserialization.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5239-2")> _
    Public Property Q06AC52392() As Decimal
        Get
            Return Me.q06AC52392Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC52392Field = value
        End Set
    End Property

    ''' <summary>
    ''' An element holding 0.00 reads as 0 with this flag True. When written back, the element
    ''' reappears, so an explicit zero amount is kept.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC52392Specified() As Boolean
        Get
            Return Me.q06AC52392FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC52392FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An empty element such as &lt;Q06A-C5240-1-1/&gt; gives text that cannot parse as a Short, so
    ''' deserialization throws instead of storing 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5240-1-1")> _
    Public Property Q06AC524011() As Short
        Get
            Return Me.q06AC524011Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524011Field = value
        End Set
    End Property

    ''' <summary>
    ''' Clearing this flag is the way to remove the element from output. Assigning 0 to the value
    ''' leaves the element in place with content 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524011Specified() As Boolean
        Get
            Return Me.q06AC524011FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524011FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Short text with a decimal point is rejected even when the fraction is zero. For example, 5.0
    ''' fails, while 5 is accepted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5240-1-2")> _
    Public Property Q06AC524012() As Short
        Get
            Return Me.q06AC524012Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524012Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524012Specified() As Boolean
        Get
            Return Me.q06AC524012FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524012FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A leading plus sign is accepted for Short elements. For example, +8 reads as 8 and is
    ''' written back without the sign.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5240-1-3")> _
    Public Property Q06AC524013() As Short
        Get
            Return Me.q06AC524013Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524013Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524013Specified() As Boolean
        Get
            Return Me.q06AC524013FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524013FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The Short and Decimal pairs in a group do not refer to each other. Nothing here enforces a
    ''' sum, a ratio or any relation between the -1 elements and the -2 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5240-2")> _
    Public Property Q06AC52402() As Decimal
        Get
            Return Me.q06AC52402Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC52402Field = value
        End Set
    End Property

    ''' <summary>
    ''' When the element is absent, Q06AC52402 keeps whatever value it held before Deserialize ran.
    ''' On a freshly created object that value is 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC52402Specified() As Boolean
        Get
            Return Me.q06AC52402FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC52402FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Changing the attribute string breaks compatibility with documents that use the old name.
    ''' XmlSerializer skips unknown elements by default, so those values would be silently lost on
    ''' read rather than raising an error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5241-1-1")> _
    Public Property Q06AC524111() As Short
        Get
            Return Me.q06AC524111Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524111Specified() As Boolean
        Get
            Return Me.q06AC524111FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524111FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Changing the property type from Short to a wider integer would widen the accepted range
    ''' without changing the XML name. Existing documents would still read, but values above 32767
    ''' would then be accepted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5241-1-2")> _
    Public Property Q06AC524112() As Short
        Get
            Return Me.q06AC524112Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524112Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524112Specified() As Boolean
        Get
            Return Me.q06AC524112FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524112FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal-looking text in this Short element, such as 2.5, makes the whole read fail. The
    ''' attribute fixes the element name, and the Short type fixes what the element may contain.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5241-1-3")> _
    Public Property Q06AC524113() As Short
        Get
            Return Me.q06AC524113Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524113Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524113Specified() As Boolean
        Get
            Return Me.q06AC524113FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524113FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Amounts read here keep full Decimal precision. For example, 0.1 plus 0.2 computed from two
    ''' of these properties gives exactly 0.3, with no binary floating-point error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5241-2")> _
    Public Property Q06AC52412() As Decimal
        Get
            Return Me.q06AC52412Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC52412Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC52412Specified() As Boolean
        Get
            Return Me.q06AC52412FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC52412FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Partial lets the type's members be spread across several declarations. The serializer still
    ''' sees one type and maps all of its annotated properties together.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5242-1-1")> _
    Public Property Q06AC524211() As Short
        Get
            Return Me.q06AC524211Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524211Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524211Specified() As Boolean
        Get
            Return Me.q06AC524211FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524211FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5242-1-2")> _
    Public Property Q06AC524212() As Short
        Get
            Return Me.q06AC524212Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524212Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524212Specified() As Boolean
        Get
            Return Me.q06AC524212FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524212FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No Order is given in these attributes. Reordering member declarations across the partial
    ''' type can therefore change the sequence in which the serializer writes elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5242-1-3")> _
    Public Property Q06AC524213() As Short
        Get
            Return Me.q06AC524213Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524213Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524213Specified() As Boolean
        Get
            Return Me.q06AC524213FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524213FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An amount above zero with the flag False and an amount of zero with the flag True serialize
    ''' differently. The first produces no element, and the second writes 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5242-2")> _
    Public Property Q06AC52422() As Decimal
        Get
            Return Me.q06AC52422Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC52422Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC52422Specified() As Boolean
        Get
            Return Me.q06AC52422FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC52422FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The same pairing rule applies here as in the earlier groups. Assigning the Short while the
    ''' flag stays False leaves the element out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5243-1-1")> _
    Public Property Q06AC524311() As Short
        Get
            Return Me.q06AC524311Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524311Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524311Specified() As Boolean
        Get
            Return Me.q06AC524311FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524311FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5243-1-2")> _
    Public Property Q06AC524312() As Short
        Get
            Return Me.q06AC524312Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524312Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524312Specified() As Boolean
        Get
            Return Me.q06AC524312FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524312FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5243-1-3")> _
    Public Property Q06AC524313() As Short
        Get
            Return Me.q06AC524313Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524313Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524313Specified() As Boolean
        Get
            Return Me.q06AC524313FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524313FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A negative Decimal such as -12.75 parses and is stored as given. Any sign rule for amounts
    ''' would have to live outside these accessors.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5243-2")> _
    Public Property Q06AC52432() As Decimal
        Get
            Return Me.q06AC52432Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC52432Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC52432Specified() As Boolean
        Get
            Return Me.q06AC52432FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC52432FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading sets this value and its flag together. Code that inspects the object afterwards
    ''' should test the flag first and only then trust the number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5244-1-1")> _
    Public Property Q06AC524411() As Short
        Get
            Return Me.q06AC524411Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524411Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524411Specified() As Boolean
        Get
            Return Me.q06AC524411FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524411FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5244-1-2")> _
    Public Property Q06AC524412() As Short
        Get
            Return Me.q06AC524412Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524412Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524412Specified() As Boolean
        Get
            Return Me.q06AC524412FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524412FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5244-1-3")> _
    Public Property Q06AC524413() As Short
        Get
            Return Me.q06AC524413Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524413Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524413Specified() As Boolean
        Get
            Return Me.q06AC524413FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524413FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Invariant culture applies in both directions. A value set as 3.25 under a comma-decimal
    ''' thread culture is still written with a point, as 3.25.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5244-2")> _
    Public Property Q06AC52442() As Decimal
        Get
            Return Me.q06AC52442Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC52442Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC52442Specified() As Boolean
        Get
            Return Me.q06AC52442FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC52442FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An out-of-range number in this element, such as -40000, fails Deserialize for the whole
    ''' document. No earlier or later element of the same object is kept from that call.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5245-1-1")> _
    Public Property Q06AC524511() As Short
        Get
            Return Me.q06AC524511Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524511Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524511Specified() As Boolean
        Get
            Return Me.q06AC524511FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524511FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5245-1-2")> _
    Public Property Q06AC524512() As Short
        Get
            Return Me.q06AC524512Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524512Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524512Specified() As Boolean
        Get
            Return Me.q06AC524512FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524512FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5245-1-3")> _
    Public Property Q06AC524513() As Short
        Get
            Return Me.q06AC524513Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524513Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524513Specified() As Boolean
        Get
            Return Me.q06AC524513FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524513FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This flag defaults to False independently of the value. Setting Q06AC52452 to 99.9 alone
    ''' writes nothing for this element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5245-2")> _
    Public Property Q06AC52452() As Decimal
        Get
            Return Me.q06AC52452Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC52452Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC52452Specified() As Boolean
        Get
            Return Me.q06AC52452FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC52452FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Two objects can hold the same number here yet serialize differently if their flags differ.
    ''' Equality checks that matter for output must compare the flags too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5246-1-1")> _
    Public Property Q06AC524611() As Short
        Get
            Return Me.q06AC524611Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524611Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524611Specified() As Boolean
        Get
            Return Me.q06AC524611FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524611FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5246-1-2")> _
    Public Property Q06AC524612() As Short
        Get
            Return Me.q06AC524612Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524612Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524612Specified() As Boolean
        Get
            Return Me.q06AC524612FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524612FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5246-1-3")> _
    Public Property Q06AC524613() As Short
        Get
            Return Me.q06AC524613Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524613Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524613Specified() As Boolean
        Get
            Return Me.q06AC524613FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524613FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The setter performs no conversion. Assigning an Integer literal such as 5 relies on VB
    ''' widening it to Decimal before the call.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5246-2")> _
    Public Property Q06AC52462() As Decimal
        Get
            Return Me.q06AC52462Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC52462Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC52462Specified() As Boolean
        Get
            Return Me.q06AC52462FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC52462FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element names with hyphens cannot be VB identifiers, which is why this attribute carries the
    ''' real name while the property drops the hyphens.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5247-1-1")> _
    Public Property Q06AC524711() As Short
        Get
            Return Me.q06AC524711Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524711Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524711Specified() As Boolean
        Get
            Return Me.q06AC524711FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524711FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5247-1-2")> _
    Public Property Q06AC524712() As Short
        Get
            Return Me.q06AC524712Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524712Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524712Specified() As Boolean
        Get
            Return Me.q06AC524712FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524712FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5247-1-3")> _
    Public Property Q06AC524713() As Short
        Get
            Return Me.q06AC524713Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524713Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524713Specified() As Boolean
        Get
            Return Me.q06AC524713FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524713FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this flag to True with the value never assigned writes
    ''' &lt;Q06A-C5247-2&gt;0&lt;/Q06A-C5247-2&gt;. Turning the flag on alone is enough to emit a
    ''' zero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5247-2")> _
    Public Property Q06AC52472() As Decimal
        Get
            Return Me.q06AC52472Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC52472Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC52472Specified() As Boolean
        Get
            Return Me.q06AC52472FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC52472FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Short values survive a round trip exactly. For example, 1500 read in is written back as
    ''' 1500, because no scaling or formatting applies.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5248-1-1")> _
    Public Property Q06AC524811() As Short
        Get
            Return Me.q06AC524811Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524811Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524811Specified() As Boolean
        Get
            Return Me.q06AC524811FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524811FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5248-1-2")> _
    Public Property Q06AC524812() As Short
        Get
            Return Me.q06AC524812Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524812Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524812Specified() As Boolean
        Get
            Return Me.q06AC524812FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524812FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5248-1-3")> _
    Public Property Q06AC524813() As Short
        Get
            Return Me.q06AC524813Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524813Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524813Specified() As Boolean
        Get
            Return Me.q06AC524813FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524813FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A reset to "no amount" requires clearing this flag. Leaving it True after setting the value
    ''' to 0 keeps a zero element in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5248-2")> _
    Public Property Q06AC52482() As Decimal
        Get
            Return Me.q06AC52482Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC52482Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC52482Specified() As Boolean
        Get
            Return Me.q06AC52482FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC52482FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A document that repeats this element feeds the same property more than once. The value
    ''' stored last is the one kept.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5249-1-1")> _
    Public Property Q06AC524911() As Short
        Get
            Return Me.q06AC524911Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524911Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524911Specified() As Boolean
        Get
            Return Me.q06AC524911FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524911FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5249-1-2")> _
    Public Property Q06AC524912() As Short
        Get
            Return Me.q06AC524912Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524912Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524912Specified() As Boolean
        Get
            Return Me.q06AC524912FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524912FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5249-1-3")> _
    Public Property Q06AC524913() As Short
        Get
            Return Me.q06AC524913Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC524913Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC524913Specified() As Boolean
        Get
            Return Me.q06AC524913FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC524913FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Leading and trailing whitespace is trimmed for Decimal text as well. For example, " 7.5 "
    ''' reads as 7.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5249-2")> _
    Public Property Q06AC52492() As Decimal
        Get
            Return Me.q06AC52492Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC52492Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC52492Specified() As Boolean
        Get
            Return Me.q06AC52492FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC52492FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The layout continues unchanged. The Short value is paired with a flag, and the element name
    ''' matches the property name with its hyphens restored.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5250-1-1")> _
    Public Property Q06AC525011() As Short
        Get
            Return Me.q06AC525011Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC525011Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC525011Specified() As Boolean
        Get
            Return Me.q06AC525011FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC525011FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5250-1-2")> _
    Public Property Q06AC525012() As Short
        Get
            Return Me.q06AC525012Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC525012Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC525012Specified() As Boolean
        Get
            Return Me.q06AC525012FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC525012FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5250-1-3")> _
    Public Property Q06AC525013() As Short
        Get
            Return Me.q06AC525013Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC525013Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC525013Specified() As Boolean
        Get
            Return Me.q06AC525013FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC525013FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Trailing text such as a currency sign in the element, for example 10.00 EUR, fails to parse
    ''' and aborts deserialization.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5250-2")> _
    Public Property Q06AC52502() As Decimal
        Get
            Return Me.q06AC52502Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC52502Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC52502Specified() As Boolean
        Get
            Return Me.q06AC52502FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC52502FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Before storing numbers from user input, validate them against the Short range outside this
    ''' class. Once stored, only XmlSerializer's own parsing stands between bad XML text and this
    ''' property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5251-1-1")> _
    Public Property Q06AC525111() As Short
        Get
            Return Me.q06AC525111Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC525111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC525111Specified() As Boolean
        Get
            Return Me.q06AC525111FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC525111FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5251-1-2")> _
    Public Property Q06AC525112() As Short
        Get
            Return Me.q06AC525112Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC525112Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC525112Specified() As Boolean
        Get
            Return Me.q06AC525112FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC525112FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5251-1-3")> _
    Public Property Q06AC525113() As Short
        Get
            Return Me.q06AC525113Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC525113Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC525113Specified() As Boolean
        Get
            Return Me.q06AC525113FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC525113FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The value and its flag are read and written separately. Under concurrent use, another thread
    ''' could see a new amount with an old flag, because nothing here locks.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5251-2")> _
    Public Property Q06AC52512() As Decimal
        Get
            Return Me.q06AC52512Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC52512Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC52512Specified() As Boolean
        Get
            Return Me.q06AC52512FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC52512FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this flag without a value writes a zero element. Setting the value without the flag
    ''' writes nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5252-1-1")> _
    Public Property Q06AC525211() As Short
        Get
            Return Me.q06AC525211Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC525211Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC525211Specified() As Boolean
        Get
            Return Me.q06AC525211FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC525211FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5252-1-2")> _
    Public Property Q06AC525212() As Short
        Get
            Return Me.q06AC525212Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC525212Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC525212Specified() As Boolean
        Get
            Return Me.q06AC525212FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC525212FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5252-1-3")> _
    Public Property Q06AC525213() As Short
        Get
            Return Me.q06AC525213Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC525213Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC525213Specified() As Boolean
        Get
            Return Me.q06AC525213FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC525213FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Comparing this Decimal with a Short from the same group needs an explicit widening. VB
    ''' widens Short to Decimal implicitly, so 3 compared with 3.0 is equal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5252-2")> _
    Public Property Q06AC52522() As Decimal
        Get
            Return Me.q06AC52522Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC52522Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC52522Specified() As Boolean
        Get
            Return Me.q06AC52522FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC52522FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer treats this pair like every other Short pair in the file. No special case for
    ''' these elements exists here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5253-1-1")> _
    Public Property Q06AC525311() As Short
        Get
            Return Me.q06AC525311Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC525311Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC525311Specified() As Boolean
        Get
            Return Me.q06AC525311FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC525311FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5253-1-2")> _
    Public Property Q06AC525312() As Short
        Get
            Return Me.q06AC525312Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC525312Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC525312Specified() As Boolean
        Get
            Return Me.q06AC525312FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC525312FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5253-1-3")> _
    Public Property Q06AC525313() As Short
        Get
            Return Me.q06AC525313Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC525313Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC525313Specified() As Boolean
        Get
            Return Me.q06AC525313FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC525313FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Removing this property, or its flag, changes what documents read and write. Old XML carrying
    ''' this element would then be skipped on read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5253-2")> _
    Public Property Q06AC52532() As Decimal
        Get
            Return Me.q06AC52532Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC52532Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC52532Specified() As Boolean
        Get
            Return Me.q06AC52532FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC52532FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A document may contain this element with content 0. The flag tells that apart from a
    ''' document where the element is missing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5254-1-1")> _
    Public Property Q06AC525411() As Short
        Get
            Return Me.q06AC525411Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC525411Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC525411Specified() As Boolean
        Get
            Return Me.q06AC525411FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC525411FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5254-1-2")> _
    Public Property Q06AC525412() As Short
        Get
            Return Me.q06AC525412Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC525412Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC525412Specified() As Boolean
        Get
            Return Me.q06AC525412FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC525412FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5254-1-3")> _
    Public Property Q06AC525413() As Short
        Get
            Return Me.q06AC525413Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC525413Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC525413Specified() As Boolean
        Get
            Return Me.q06AC525413FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC525413FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Amount text with many fractional digits, such as 1.123456789, is kept to Decimal precision
    ''' and written back with the same digits.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5254-2")> _
    Public Property Q06AC52542() As Decimal
        Get
            Return Me.q06AC52542Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC52542Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC52542Specified() As Boolean
        Get
            Return Me.q06AC52542FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC52542FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last C52 group in the file. Its three Short pairs and one Decimal pair follow
    ''' the same read and write rules as the groups before it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5255-1-1")> _
    Public Property Q06AC525511() As Short
        Get
            Return Me.q06AC525511Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC525511Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC525511Specified() As Boolean
        Get
            Return Me.q06AC525511FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC525511FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5255-1-2")> _
    Public Property Q06AC525512() As Short
        Get
            Return Me.q06AC525512Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC525512Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC525512Specified() As Boolean
        Get
            Return Me.q06AC525512FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC525512FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5255-1-3")> _
    Public Property Q06AC525513() As Short
        Get
            Return Me.q06AC525513Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC525513Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC525513Specified() As Boolean
        Get
            Return Me.q06AC525513FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC525513FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Presence and value are independent here as well. Setting only Q06AC52552 leaves
    ''' Q06AC52552Specified False and the element unwritten.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5255-2")> _
    Public Property Q06AC52552() As Decimal
        Get
            Return Me.q06AC52552Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC52552Field = value
        End Set
    End Property

    ''' <summary>
    ''' After a read that found the element, this flag is True. Clearing it before serializing drops
    ''' the amount from the new document.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06AC52552Specified() As Boolean
        Get
            Return Me.q06AC52552FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC52552FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element prefix switches from Q06A to Q06B, but the mapping does not change. The hyphens
    ''' are stripped for the property name and kept in the attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5301-1-1")> _
    Public Property Q06BC530111() As Short
        Get
            Return Me.q06BC530111Field
        End Get
        Set(ByVal value As Short)
            Me.q06BC530111Field = value
        End Set
    End Property

    ''' <summary>
    ''' The Q06B flag works like the earlier ones. It is hidden from the XML by XmlIgnore and
    ''' decides whether Q06BC530111 is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530111Specified() As Boolean
        Get
            Return Me.q06BC530111FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530111FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other Short elements, this one rejects fractions, empty content and values outside
    ''' -32768 to 32767 at deserialization time.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5301-1-2")> _
    Public Property Q06BC530112() As Short
        Get
            Return Me.q06BC530112Field
        End Get
        Set(ByVal value As Short)
            Me.q06BC530112Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530112Specified() As Boolean
        Get
            ' Reads False until the serializer finds <Q06B-C5301-1-2> in the input or a caller
            ' sets it.
            Return Me.q06BC530112FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set this to True after assigning Q06BC530112 when the element should appear in the
            ' output. Assigning the value alone keeps it out of the XML.
            Me.q06BC530112FieldSpecified = value
        End Set
    End Property


End Class
