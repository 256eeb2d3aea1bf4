' Exposes a run of AnexoAType's Q06 and Q07 answer values to XmlSerializer, each property naming
' the XML element it becomes. Most scalar values come as a pair: a Decimal, Boolean or Date
' property carrying the element name, and an XmlIgnore'd Boolean whose name adds "Specified". The
' serializer checks that flag before writing the element and sets it to True when it reads one.
' Two array properties map the Q06-A0674 and Q06-A0679 rows onto a wrapper element holding one
' child per row. Accessors only read or write backing fields, so callers must set a value and its
' flag together.
Imports System.Xml.Serialization

Partial Public Class AnexoAType

    ''' <summary>
    ''' XmlIgnore keeps this flag from becoming an element of its own. XmlSerializer instead matches
    ''' the name Q06A0608 plus "Specified" to the Q06A0608 property and writes the Q06-A0608 element
    ''' only while this returns True. A new instance starts with False, the Boolean default, so the
    ''' element stays out until something sets the flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0608Specified() As Boolean
        Get
            Return Me.q06A0608FieldSpecified
        End Get
        Set
            ' When Deserialize finds the Q06-A0608 element, the serializer calls this setter with
            ' True. When the element is absent the setter is not called, and the flag keeps its
            ' prior value, which is False on an object the serializer creates itself.
            Me.q06A0608FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The attribute string, not the property name, is the element name, since a VB identifier
    ''' cannot hold a hyphen. Matching is case-sensitive: an incoming element spelled q06-a0609
    ''' counts as unknown and is skipped, raising the serializer's UnknownElement event, and this
    ''' property stays at 0 with its flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0609")> _
    Public Property Q06A0609() As Decimal
        Get
            ' Decimal is a value type, so an unset field reads as 0 rather than Nothing. The
            ' caller gets a copy, so changing the returned number does not change this object.
            Return Me.q06A0609Field
        End Get
        Set
            ' Storing a value here leaves Q06A0609Specified untouched. For example, Q06A0609 =
            ' 150.25 on its own adds nothing for this field to the output. Only after
            ' Q06A0609Specified = True does a Q06-A0609 element containing 150.25 get written.
            Me.q06A0609Field = Value
        End Set
    End Property

    ''' <summary>
    ''' The pairing depends on the exact names. If either Q06A0609 or this flag is renamed without
    ''' the other, the serializer no longer links them. Because a Decimal always has a value, the
    ''' Q06-A0609 element would then be written on every Serialize, 0 included.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0609Specified() As Boolean
        Get
            Return Me.q06A0609FieldSpecified
        End Get
        Set
            Me.q06A0609FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Decimals are written with XmlConvert's invariant format, so the separator is a point
    ''' whatever the thread culture. The Decimal's scale is kept: 10.50D is written as 10.50 while
    ''' 10.5D is written as 10.5, even though the two compare equal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0610")> _
    Public Property Q06A0610() As Decimal
        Get
            Return Me.q06A0610Field
        End Get
        Set
            ' The setter puts no limit on sign or precision. Q06A0610 = -3.125 is stored and
            ' written unchanged as -3.125.
            Me.q06A0610Field = Value
        End Set
    End Property

    ''' <summary>
    ''' On reading, an absent Q06-A0610 element leaves the value 0 and the flag False. An element
    ''' holding 0 gives the value 0 with the flag True. The flag is therefore the only way to tell
    ''' an omitted entry from an explicit zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0610Specified() As Boolean
        Get
            Return Me.q06A0610FieldSpecified
        End Get
        Set
            Me.q06A0610FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Reading uses the same invariant rules. A point separator, an optional leading sign and
    ''' surrounding whitespace are accepted. A comma decimal separator such as 12,5, a thousands
    ''' separator such as 1,000.00, or exponent notation such as 1E3 fails to parse, and Deserialize
    ''' throws.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0611")> _
    Public Property Q06A0611() As Decimal
        Get
            Return Me.q06A0611Field
        End Get
        Set
            ' Assigning 0 does not clear the element. With Q06A0611Specified True, Q06A0611 = 0
            ' still produces a Q06-A0611 element containing 0.
            Me.q06A0611Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0611Specified() As Boolean
        Get
            Return Me.q06A0611FieldSpecified
        End Get
        Set
            Me.q06A0611FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' An element that is present but empty has no digits to parse as a Decimal. Deserialize then
    ''' throws instead of leaving Q06A0612 at 0, and the same holds for each Decimal element in this
    ''' run.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0612")> _
    Public Property Q06A0612() As Decimal
        Get
            Return Me.q06A0612Field
        End Get
        Set
            Me.q06A0612Field = Value
        End Set
    End Property

    ''' <summary>
    ''' To drop Q06-A0612 from the output, set this flag False. The stored amount is kept, so
    ''' setting the flag True again later writes the old amount back, not 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0612Specified() As Boolean
        Get
            Return Me.q06A0612FieldSpecified
        End Get
        Set
            Me.q06A0612FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' An input number outside Decimal's range, about plus or minus 7.9E28, overflows during
    ''' parsing. Deserialize then throws for the whole document, not only for this field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0613")> _
    Public Property Q06A0613() As Decimal
        Get
            Return Me.q06A0613Field
        End Get
        Set
            Me.q06A0613Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0613Specified() As Boolean
        Get
            Return Me.q06A0613FieldSpecified
        End Get
        Set
            Me.q06A0613FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' During Serialize the serializer tests Q06A0614Specified first and reads Q06A0614 only when
    ''' the flag is True. The value of an omitted element is therefore never consulted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0614")> _
    Public Property Q06A0614() As Decimal
        Get
            Return Me.q06A0614Field
        End Get
        Set
            Me.q06A0614Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0614Specified() As Boolean
        Get
            Return Me.q06A0614FieldSpecified
        End Get
        Set
            Me.q06A0614FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The amounts Q06-A0608 to Q06-A0673 all follow one pattern: a Decimal property carrying the
    ''' element name, plus a public Boolean flag whose name is that property's name with "Specified"
    ''' added. A new amount in this run needs both properties with matching names, or it will not
    ''' get the omit-when-unset behaviour.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0615")> _
    Public Property Q06A0615() As Decimal
        Get
            Return Me.q06A0615Field
        End Get
        Set
            Me.q06A0615Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0615Specified() As Boolean
        Get
            Return Me.q06A0615FieldSpecified
        End Get
        Set
            Me.q06A0615FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' In a round trip, Q06A0616 = 2500 with its flag True is written as 2500. Reading that
    ''' document back gives Q06A0616 = 2500 and Q06A0616Specified = True. Any element whose flag was
    ''' False comes back as 0 with its flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0616")> _
    Public Property Q06A0616() As Decimal
        Get
            Return Me.q06A0616Field
        End Get
        Set
            Me.q06A0616Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0616Specified() As Boolean
        Get
            Return Me.q06A0616FieldSpecified
        End Get
        Set
            Me.q06A0616FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The class is Partial, so these properties and the fields they read compile into one
    ''' AnexoAType. The properties add no checks, conversion or change notification on top of the
    ''' fields.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0617")> _
    Public Property Q06A0617() As Decimal
        Get
            Return Me.q06A0617Field
        End Get
        Set
            Me.q06A0617Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0617Specified() As Boolean
        Get
            Return Me.q06A0617FieldSpecified
        End Get
        Set
            Me.q06A0617FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Value and flag are separate fields, so copying only Q06A0618 from one AnexoAType to another
    ''' does not carry over whether it is written. Code that moves values between instances must
    ''' copy Q06A0618Specified as well.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0618")> _
    Public Property Q06A0618() As Decimal
        Get
            Return Me.q06A0618Field
        End Get
        Set
            Me.q06A0618Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0618Specified() As Boolean
        Get
            Return Me.q06A0618FieldSpecified
        End Get
        Set
            Me.q06A0618FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' A Decimal keeps the scale that arithmetic gives it, and that scale is what gets written. For
    ''' example, 0.1D + 0.20D yields 0.30, which appears with two decimal places if assigned here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0619")> _
    Public Property Q06A0619() As Decimal
        Get
            Return Me.q06A0619Field
        End Get
        Set
            Me.q06A0619Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0619Specified() As Boolean
        Get
            Return Me.q06A0619FieldSpecified
        End Get
        Set
            Me.q06A0619FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The accessors never round. Q06A0620 = 1D / 3D stores 0.3333333333333333333333333333, and
    ''' that full digit string is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0620")> _
    Public Property Q06A0620() As Decimal
        Get
            Return Me.q06A0620Field
        End Get
        Set
            Me.q06A0620Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0620Specified() As Boolean
        Get
            Return Me.q06A0620FieldSpecified
        End Get
        Set
            Me.q06A0620FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting Q06A0621Specified = True without ever assigning Q06A0621 writes the default 0 for
    ''' Q06-A0621.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0621")> _
    Public Property Q06A0621() As Decimal
        Get
            Return Me.q06A0621Field
        End Get
        Set
            Me.q06A0621Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0621Specified() As Boolean
        Get
            Return Me.q06A0621FieldSpecified
        End Get
        Set
            Me.q06A0621FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0622")> _
    Public Property Q06A0622() As Decimal
        Get
            Return Me.q06A0622Field
        End Get
        Set
            Me.q06A0622Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0622Specified() As Boolean
        Get
            Return Me.q06A0622FieldSpecified
        End Get
        Set
            Me.q06A0622FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0623")> _
    Public Property Q06A0623() As Decimal
        Get
            Return Me.q06A0623Field
        End Get
        Set
            Me.q06A0623Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0623Specified() As Boolean
        Get
            Return Me.q06A0623FieldSpecified
        End Get
        Set
            Me.q06A0623FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0624")> _
    Public Property Q06A0624() As Decimal
        Get
            Return Me.q06A0624Field
        End Get
        Set
            Me.q06A0624Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0624Specified() As Boolean
        Get
            Return Me.q06A0624FieldSpecified
        End Get
        Set
            Me.q06A0624FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Decimal output is always plain notation, never exponent form, so 0.0000001D is written as
    ''' 0.0000001.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0625")> _
    Public Property Q06A0625() As Decimal
        Get
            Return Me.q06A0625Field
        End Get
        Set
            Me.q06A0625Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0625Specified() As Boolean
        Get
            Return Me.q06A0625FieldSpecified
        End Get
        Set
            Me.q06A0625FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0626")> _
    Public Property Q06A0626() As Decimal
        Get
            Return Me.q06A0626Field
        End Get
        Set
            Me.q06A0626Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0626Specified() As Boolean
        Get
            Return Me.q06A0626FieldSpecified
        End Get
        Set
            Me.q06A0626FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0627")> _
    Public Property Q06A0627() As Decimal
        Get
            Return Me.q06A0627Field
        End Get
        Set
            Me.q06A0627Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0627Specified() As Boolean
        Get
            Return Me.q06A0627FieldSpecified
        End Get
        Set
            Me.q06A0627FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0628")> _
    Public Property Q06A0628() As Decimal
        Get
            Return Me.q06A0628Field
        End Get
        Set
            Me.q06A0628Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0628Specified() As Boolean
        Get
            Return Me.q06A0628FieldSpecified
        End Get
        Set
            Me.q06A0628FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0629")> _
    Public Property Q06A0629() As Decimal
        Get
            Return Me.q06A0629Field
        End Get
        Set
            Me.q06A0629Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0629Specified() As Boolean
        Get
            Return Me.q06A0629FieldSpecified
        End Get
        Set
            Me.q06A0629FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0630")> _
    Public Property Q06A0630() As Decimal
        Get
            Return Me.q06A0630Field
        End Get
        Set
            Me.q06A0630Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0630Specified() As Boolean
        Get
            Return Me.q06A0630FieldSpecified
        End Get
        Set
            Me.q06A0630FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Each element's presence is decided by its own flag alone. Setting Q06A0631Specified has no
    ''' effect on Q06-A0630 or Q06-A0632.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0631")> _
    Public Property Q06A0631() As Decimal
        Get
            Return Me.q06A0631Field
        End Get
        Set
            Me.q06A0631Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0631Specified() As Boolean
        Get
            Return Me.q06A0631FieldSpecified
        End Get
        Set
            Me.q06A0631FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0632")> _
    Public Property Q06A0632() As Decimal
        Get
            Return Me.q06A0632Field
        End Get
        Set
            Me.q06A0632Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0632Specified() As Boolean
        Get
            Return Me.q06A0632FieldSpecified
        End Get
        Set
            Me.q06A0632FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0633")> _
    Public Property Q06A0633() As Decimal
        Get
            Return Me.q06A0633Field
        End Get
        Set
            Me.q06A0633Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0633Specified() As Boolean
        Get
            Return Me.q06A0633FieldSpecified
        End Get
        Set
            Me.q06A0633FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0634")> _
    Public Property Q06A0634() As Decimal
        Get
            Return Me.q06A0634Field
        End Get
        Set
            Me.q06A0634Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0634Specified() As Boolean
        Get
            Return Me.q06A0634FieldSpecified
        End Get
        Set
            Me.q06A0634FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0635")> _
    Public Property Q06A0635() As Decimal
        Get
            Return Me.q06A0635Field
        End Get
        Set
            Me.q06A0635Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0635Specified() As Boolean
        Get
            Return Me.q06A0635FieldSpecified
        End Get
        Set
            Me.q06A0635FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0636")> _
    Public Property Q06A0636() As Decimal
        Get
            Return Me.q06A0636Field
        End Get
        Set
            Me.q06A0636Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0636Specified() As Boolean
        Get
            Return Me.q06A0636FieldSpecified
        End Get
        Set
            Me.q06A0636FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0637")> _
    Public Property Q06A0637() As Decimal
        Get
            Return Me.q06A0637Field
        End Get
        Set
            Me.q06A0637Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0637Specified() As Boolean
        Get
            Return Me.q06A0637FieldSpecified
        End Get
        Set
            Me.q06A0637FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0638")> _
    Public Property Q06A0638() As Decimal
        Get
            Return Me.q06A0638Field
        End Get
        Set
            Me.q06A0638Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0638Specified() As Boolean
        Get
            Return Me.q06A0638FieldSpecified
        End Get
        Set
            Me.q06A0638FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Each flag is read only by the serializer's name pairing, and setting it has no other side
    ''' effect. Toggling Q06A0639Specified changes nothing but whether Q06-A0639 appears in the next
    ''' Serialize.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0639")> _
    Public Property Q06A0639() As Decimal
        Get
            Return Me.q06A0639Field
        End Get
        Set
            Me.q06A0639Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0639Specified() As Boolean
        Get
            Return Me.q06A0639FieldSpecified
        End Get
        Set
            Me.q06A0639FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0640")> _
    Public Property Q06A0640() As Decimal
        Get
            Return Me.q06A0640Field
        End Get
        Set
            Me.q06A0640Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0640Specified() As Boolean
        Get
            Return Me.q06A0640FieldSpecified
        End Get
        Set
            Me.q06A0640FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0641")> _
    Public Property Q06A0641() As Decimal
        Get
            Return Me.q06A0641Field
        End Get
        Set
            Me.q06A0641Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0641Specified() As Boolean
        Get
            Return Me.q06A0641FieldSpecified
        End Get
        Set
            Me.q06A0641FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0642")> _
    Public Property Q06A0642() As Decimal
        Get
            Return Me.q06A0642Field
        End Get
        Set
            Me.q06A0642Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0642Specified() As Boolean
        Get
            Return Me.q06A0642FieldSpecified
        End Get
        Set
            Me.q06A0642FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0643")> _
    Public Property Q06A0643() As Decimal
        Get
            Return Me.q06A0643Field
        End Get
        Set
            Me.q06A0643Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0643Specified() As Boolean
        Get
            Return Me.q06A0643FieldSpecified
        End Get
        Set
            Me.q06A0643FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0644")> _
    Public Property Q06A0644() As Decimal
        Get
            Return Me.q06A0644Field
        End Get
        Set
            Me.q06A0644Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0644Specified() As Boolean
        Get
            Return Me.q06A0644FieldSpecified
        End Get
        Set
            Me.q06A0644FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0645")> _
    Public Property Q06A0645() As Decimal
        Get
            Return Me.q06A0645Field
        End Get
        Set
            Me.q06A0645Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0645Specified() As Boolean
        Get
            Return Me.q06A0645FieldSpecified
        End Get
        Set
            Me.q06A0645FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0646")> _
    Public Property Q06A0646() As Decimal
        Get
            Return Me.q06A0646Field
        End Get
        Set
            Me.q06A0646Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0646Specified() As Boolean
        Get
            Return Me.q06A0646FieldSpecified
        End Get
        Set
            Me.q06A0646FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0647")> _
    Public Property Q06A0647() As Decimal
        Get
            Return Me.q06A0647Field
        End Get
        Set
            Me.q06A0647Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0647Specified() As Boolean
        Get
            Return Me.q06A0647FieldSpecified
        End Get
        Set
            Me.q06A0647FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0648")> _
    Public Property Q06A0648() As Decimal
        Get
            Return Me.q06A0648Field
        End Get
        Set
            Me.q06A0648Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0648Specified() As Boolean
        Get
            Return Me.q06A0648FieldSpecified
        End Get
        Set
            Me.q06A0648FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0649")> _
    Public Property Q06A0649() As Decimal
        Get
            Return Me.q06A0649Field
        End Get
        Set
            Me.q06A0649Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0649Specified() As Boolean
        Get
            Return Me.q06A0649FieldSpecified
        End Get
        Set
            Me.q06A0649FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0650")> _
    Public Property Q06A0650() As Decimal
        Get
            Return Me.q06A0650Field
        End Get
        Set
            Me.q06A0650Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0650Specified() As Boolean
        Get
            Return Me.q06A0650FieldSpecified
        End Get
        Set
            Me.q06A0650FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0651")> _
    Public Property Q06A0651() As Decimal
        Get
            Return Me.q06A0651Field
        End Get
        Set
            Me.q06A0651Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0651Specified() As Boolean
        Get
            Return Me.q06A0651FieldSpecified
        End Get
        Set
            Me.q06A0651FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0652")> _
    Public Property Q06A0652() As Decimal
        Get
            Return Me.q06A0652Field
        End Get
        Set
            Me.q06A0652Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0652Specified() As Boolean
        Get
            Return Me.q06A0652FieldSpecified
        End Get
        Set
            Me.q06A0652FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0653")> _
    Public Property Q06A0653() As Decimal
        Get
            Return Me.q06A0653Field
        End Get
        Set
            Me.q06A0653Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0653Specified() As Boolean
        Get
            Return Me.q06A0653FieldSpecified
        End Get
        Set
            Me.q06A0653FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0654")> _
    Public Property Q06A0654() As Decimal
        Get
            Return Me.q06A0654Field
        End Get
        Set
            Me.q06A0654Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0654Specified() As Boolean
        Get
            Return Me.q06A0654FieldSpecified
        End Get
        Set
            Me.q06A0654FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0655")> _
    Public Property Q06A0655() As Decimal
        Get
            Return Me.q06A0655Field
        End Get
        Set
            Me.q06A0655Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0655Specified() As Boolean
        Get
            Return Me.q06A0655FieldSpecified
        End Get
        Set
            Me.q06A0655FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0656")> _
    Public Property Q06A0656() As Decimal
        Get
            Return Me.q06A0656Field
        End Get
        Set
            Me.q06A0656Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0656Specified() As Boolean
        Get
            Return Me.q06A0656FieldSpecified
        End Get
        Set
            Me.q06A0656FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0657")> _
    Public Property Q06A0657() As Decimal
        Get
            Return Me.q06A0657Field
        End Get
        Set
            Me.q06A0657Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0657Specified() As Boolean
        Get
            Return Me.q06A0657FieldSpecified
        End Get
        Set
            Me.q06A0657FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0658")> _
    Public Property Q06A0658() As Decimal
        Get
            Return Me.q06A0658Field
        End Get
        Set
            Me.q06A0658Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0658Specified() As Boolean
        Get
            Return Me.q06A0658FieldSpecified
        End Get
        Set
            Me.q06A0658FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0659")> _
    Public Property Q06A0659() As Decimal
        Get
            Return Me.q06A0659Field
        End Get
        Set
            Me.q06A0659Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0659Specified() As Boolean
        Get
            Return Me.q06A0659FieldSpecified
        End Get
        Set
            Me.q06A0659FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0660")> _
    Public Property Q06A0660() As Decimal
        Get
            Return Me.q06A0660Field
        End Get
        Set
            Me.q06A0660Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0660Specified() As Boolean
        Get
            Return Me.q06A0660FieldSpecified
        End Get
        Set
            Me.q06A0660FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0661")> _
    Public Property Q06A0661() As Decimal
        Get
            Return Me.q06A0661Field
        End Get
        Set
            Me.q06A0661Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0661Specified() As Boolean
        Get
            Return Me.q06A0661FieldSpecified
        End Get
        Set
            Me.q06A0661FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0662")> _
    Public Property Q06A0662() As Decimal
        Get
            Return Me.q06A0662Field
        End Get
        Set
            Me.q06A0662Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0662Specified() As Boolean
        Get
            Return Me.q06A0662FieldSpecified
        End Get
        Set
            Me.q06A0662FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0663")> _
    Public Property Q06A0663() As Decimal
        Get
            Return Me.q06A0663Field
        End Get
        Set
            Me.q06A0663Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0663Specified() As Boolean
        Get
            Return Me.q06A0663FieldSpecified
        End Get
        Set
            Me.q06A0663FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0664")> _
    Public Property Q06A0664() As Decimal
        Get
            Return Me.q06A0664Field
        End Get
        Set
            Me.q06A0664Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0664Specified() As Boolean
        Get
            Return Me.q06A0664FieldSpecified
        End Get
        Set
            Me.q06A0664FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0665")> _
    Public Property Q06A0665() As Decimal
        Get
            Return Me.q06A0665Field
        End Get
        Set
            Me.q06A0665Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0665Specified() As Boolean
        Get
            Return Me.q06A0665FieldSpecified
        End Get
        Set
            Me.q06A0665FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0666")> _
    Public Property Q06A0666() As Decimal
        Get
            Return Me.q06A0666Field
        End Get
        Set
            Me.q06A0666Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0666Specified() As Boolean
        Get
            Return Me.q06A0666FieldSpecified
        End Get
        Set
            Me.q06A0666FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0667")> _
    Public Property Q06A0667() As Decimal
        Get
            Return Me.q06A0667Field
        End Get
        Set
            Me.q06A0667Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0667Specified() As Boolean
        Get
            Return Me.q06A0667FieldSpecified
        End Get
        Set
            Me.q06A0667FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0668")> _
    Public Property Q06A0668() As Decimal
        Get
            Return Me.q06A0668Field
        End Get
        Set
            Me.q06A0668Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0668Specified() As Boolean
        Get
            Return Me.q06A0668FieldSpecified
        End Get
        Set
            Me.q06A0668FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0669")> _
    Public Property Q06A0669() As Decimal
        Get
            Return Me.q06A0669Field
        End Get
        Set
            Me.q06A0669Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0669Specified() As Boolean
        Get
            Return Me.q06A0669FieldSpecified
        End Get
        Set
            Me.q06A0669FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0670")> _
    Public Property Q06A0670() As Decimal
        Get
            Return Me.q06A0670Field
        End Get
        Set
            Me.q06A0670Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0670Specified() As Boolean
        Get
            Return Me.q06A0670FieldSpecified
        End Get
        Set
            Me.q06A0670FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0671")> _
    Public Property Q06A0671() As Decimal
        Get
            Return Me.q06A0671Field
        End Get
        Set
            Me.q06A0671Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0671Specified() As Boolean
        Get
            Return Me.q06A0671FieldSpecified
        End Get
        Set
            Me.q06A0671FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0672")> _
    Public Property Q06A0672() As Decimal
        Get
            Return Me.q06A0672Field
        End Get
        Set
            Me.q06A0672Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0672Specified() As Boolean
        Get
            Return Me.q06A0672FieldSpecified
        End Get
        Set
            Me.q06A0672FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-A0673")> _
    Public Property Q06A0673() As Decimal
        Get
            Return Me.q06A0673Field
        End Get
        Set
            Me.q06A0673Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Q06A0673Specified is the last flag of the continuous Q06-A0608 to Q06-A0673 run. The members
    ''' after it switch to a row list and then to amounts in descending order.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0673Specified() As Boolean
        Get
            Return Me.q06A0673FieldSpecified
        End Get
        Set
            Me.q06A0673FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The wrapper element is Q06-A0674-lista, with one Q06-A0674-linha child per item, each
    ''' serialized from AnexoATypeQ06A0674linha. No Specified flag applies: an array left as Nothing
    ''' writes no wrapper, while an empty array writes an empty wrapper. With IsNullable False,
    ''' Nothing entries in the array are skipped rather than written as nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Q06-A0674-linha", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("Q06-A0674-lista")> _
    Public Property Q06A0674lista() As AnexoATypeQ06A0674linha()
        Get
            ' The getter returns the stored array itself, so a caller that changes an item or
            ' replaces a slot changes this object's list directly.
            Return Me.q06A0674listaField
        End Get
        Set
            ' The array is stored by reference, not copied, so later edits to the caller's array
            ' show up here. Arrays have a fixed length: adding a row means building a longer
            ' array, for example with ReDim Preserve on a local variable, and assigning it back.
            Me.q06A0674listaField = Value
        End Set
    End Property

    ''' <summary>
    ''' Q06-A0678, Q06-A0677 and Q06-A0676 are declared in descending number after the Q06-A0674
    ''' list. No Order argument is given, so the output sequence follows the member order the
    ''' serializer reflects, which normally follows declaration order. Moving these blocks can
    ''' therefore change where the elements appear in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0678")> _
    Public Property Q06A0678() As Decimal
        Get
            Return Me.q06A0678Field
        End Get
        Set
            Me.q06A0678Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Q06A0678 and this flag follow the same amount rules as the Q06-A0608 run: the element is
    ''' written only while the flag is True, and it is read back with the flag set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0678Specified() As Boolean
        Get
            Return Me.q06A0678FieldSpecified
        End Get
        Set
            Me.q06A0678FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Q06A0677 is the middle of the descending trio. Its flag is independent of Q06A0678Specified
    ''' and Q06A0676Specified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0677")> _
    Public Property Q06A0677() As Decimal
        Get
            Return Me.q06A0677Field
        End Get
        Set
            Me.q06A0677Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0677Specified() As Boolean
        Get
            Return Me.q06A0677FieldSpecified
        End Get
        Set
            Me.q06A0677FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Q06A0676 closes the descending trio just before the Q06-A0679 list.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0676")> _
    Public Property Q06A0676() As Decimal
        Get
            Return Me.q06A0676Field
        End Get
        Set
            Me.q06A0676Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06A0676Specified() As Boolean
        Get
            Return Me.q06A0676FieldSpecified
        End Get
        Set
            Me.q06A0676FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' This maps the same way as the Q06-A0674 list, with Q06-A0679-lista as wrapper and
    ''' Q06-A0679-linha items of AnexoATypeQ06A0679linha. The attributes are listed in the opposite
    ''' order to Q06A0674lista, which has no effect.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q06-A0679-lista"), _
     System.Xml.Serialization.XmlArrayItemAttribute("Q06-A0679-linha", IsNullable:=False)> _
    Public Property Q06A0679lista() As AnexoATypeQ06A0679linha()
        Get
            ' On Deserialize, a wrapper with three Q06-A0679-linha children leads to a new
            ' three-element array being assigned through the setter. An empty wrapper gives a
            ' zero-length array. An absent wrapper leaves the property as it was, which is Nothing
            ' on a freshly created object.
            Return Me.q06A0679listaField
        End Get
        Set
            Me.q06A0679listaField = Value
        End Set
    End Property

    ''' <summary>
    ''' The Q07-1-2 element is a single element that the property name writes without hyphens.
    ''' Booleans are written as lowercase true or false. On reading, only true, false, 1 and 0 are
    ''' accepted, so text such as a capitalised True makes Deserialize throw.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-1-2")> _
    Public Property Q0712() As Boolean
        Get
            Return Me.q0712Field
        End Get
        Set
            Me.q0712Field = Value
        End Set
    End Property

    ''' <summary>
    ''' With a Boolean element the flag gives three states: omitted when the flag is False, and
    ''' written as true or false when it is True. Leaving Q0712 False with the flag True writes
    ''' false, which differs from leaving the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0712Specified() As Boolean
        Get
            Return Me.q0712FieldSpecified
        End Get
        Set
            Me.q0712FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' DataType "date" makes the serializer write only the calendar part, as year-month-day. Any
    ''' time of day in the value is dropped on write, and the value read back has midnight as its
    ''' time. A round-tripped value therefore compares unequal to an original that carried a time.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-3", DataType:="date")> _
    Public Property Q073() As Date
        Get
            Return Me.q073Field
        End Get
        Set
            ' The setter stores the Date exactly as given, time included. Only the serialization
            ' drops the time part.
            Me.q073Field = Value
        End Set
    End Property

    ''' <summary>
    ''' If Q073Specified is set True without assigning Q073, the element is still written, holding
    ''' Date.MinValue, the Date default.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q073Specified() As Boolean
        Get
            Return Me.q073FieldSpecified
        End Get
        Set
            Me.q073FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Q0745 maps to the single element Q07-4-5 and follows the Boolean rules given for Q0712,
    ''' including the three states its flag allows.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-4-5")> _
    Public Property Q0745() As Boolean
        Get
            Return Me.q0745Field
        End Get
        Set
            Me.q0745Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0745Specified() As Boolean
        Get
            Return Me.q0745FieldSpecified
        End Get
        Set
            Me.q0745FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Q076 is the one Decimal among these Q07 elements. It follows the amount rules of the Q06
    ''' run: invariant point separator, scale kept, and a zero written whenever its flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-6")> _
    Public Property Q076() As Decimal
        Get
            Return Me.q076Field
        End Get
        Set
            Me.q076Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q076Specified() As Boolean
        Get
            Return Me.q076FieldSpecified
        End Get
        Set
            Me.q076FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Q0778 maps to Q07-7-8. Setting Q0778 = True does not by itself write anything;
    ''' Q0778Specified must also be True before true appears in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-7-8")> _
    Public Property Q0778() As Boolean
        Get
            Return Me.q0778Field
        End Get
        Set
            Me.q0778Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0778Specified() As Boolean
        Get
            Return Me.q0778FieldSpecified
        End Get
        Set
            Me.q0778FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Q079 maps to Q07-9 and is read back from any of true, false, 1 or 0, with its flag set to
    ''' True whenever the element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-9")> _
    Public Property Q079() As Boolean
        Get
            Return Me.q079Field
        End Get
        Set
            Me.q079Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q079Specified() As Boolean
        Get
            Return Me.q079FieldSpecified
        End Get
        Set
            Me.q079FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Q0710 maps to Q07-10. Clearing Q0710Specified omits the element but keeps the stored Boolean
    ''' for any later write.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-10")> _
    Public Property Q0710() As Boolean
        Get
            Return Me.q0710Field
        End Get
        Set
            Me.q0710Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0710Specified() As Boolean
        Get
            Return Me.q0710FieldSpecified
        End Get
        Set
            Me.q0710FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Q0711 maps to Q07-11 and is written as lowercase true or false. A Boolean never holds
    ''' Nothing, so an unassigned value reads as False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-11")> _
    Public Property Q0711() As Boolean
        Get
            Return Me.q0711Field
        End Get
        Set
            Me.q0711Field = Value
        End Set
    End Property
End Class
