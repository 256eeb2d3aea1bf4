' Maps a run of numbered XML elements, from Q05A-C5049-5 through Q05A-C5060-1-2, onto properties
' of AnexoCPCES2008Type so XmlSerializer can read and write them. Each value property carries its
' exact hyphenated element name. Each one is paired with a Boolean ...Specified property that
' XmlSerializer checks before writing and sets after reading, so a value is emitted only when its
' flag is True. Elements ending in -1-1, -1-2 or -1-3 hold Short values and the rest hold Decimal
' values. Every accessor just stores or returns its own field, with no validation and no link
' between pairs, so callers must keep each value and its flag in step themselves.
Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type

    ''' <summary>
    ''' Hyphens are not legal in a Visual Basic identifier, so the attribute carries the real
    ''' element name and the property name is that name with the hyphens dropped: Q05A-C5049-5
    ''' becomes Q05AC50495. Renaming the property leaves the XML unchanged, but editing this string
    ''' changes what is read and written. Name matching is case-sensitive, so an incoming
    ''' q05a-c5049-5 would not bind here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5049-5")>
    Public Property Q05AC50495() As Decimal
        Get
            ' Returns 0 both when the element was absent from the input and when it was present
            ' with the text 0. A reader that must tell those two cases apart has to check
            ' Q05AC50495Specified as well.
            Return Me.q05AC50495Field
        End Get
        Set
            ' Stores the value only and leaves the matching Specified flag unchanged. Assigning
            ' 12.5 here and serializing without also setting Q05AC50495Specified to True writes no
            ' Q05A-C5049-5 element at all.
            Me.q05AC50495Field = Value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer treats a public Boolean named after a member plus Specified as that member's
    ''' presence switch. XmlIgnore stops the flag from being written as an element of its own, while
    ''' the serializer still reads it to decide whether Q05A-C5049-5 is emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50495Specified() As Boolean
        Get
            ' After Deserialize this is True exactly when a Q05A-C5049-5 element was read into
            ' this object. On an object built with New it starts False, the Boolean default.
            Return Me.q05AC50495FieldSpecified
        End Get
        Set
            ' Clearing the flag after a value was assigned drops the element from output but keeps
            ' the value in memory. Turning the flag back on later writes the old number again
            ' rather than 0.
            Me.q05AC50495FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' First of the three Short slots in the C5050 group, so it is limited to -32768 through 32767.
    ''' On read the text goes through XmlConvert, so an element holding 40000 is not clamped.
    ''' Instead, Deserialize fails with an InvalidOperationException whose inner exception is an
    ''' OverflowException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5050-1-1")>
    Public Property Q05AC505011() As Short
        Get
            ' Short element text may carry surrounding whitespace and a leading sign, so +7 and "
            ' 7 " both read as 7. A fraction such as 7.0 or a grouped figure such as 1,000 fails
            ' to parse.
            Return Me.q05AC505011Field
        End Get
        Set
            ' Any Short is accepted, negatives included; nothing ties this value to its siblings
            ' Q05AC505012 and Q05AC505013.
            Me.q05AC505011Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Flags within a group are independent. With the -1-1 and -1-3 flags set and the -1-2 flag
    ''' clear, serialization writes two of the three Short elements.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505011Specified() As Boolean
        Get
            Return Me.q05AC505011FieldSpecified
        End Get
        Set
            Me.q05AC505011FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Second Short slot of C5050; Q05A-C5050-1-2 becomes Q05AC505012 by the same hyphen-dropping
    ''' rule.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5050-1-2")>
    Public Property Q05AC505012() As Short
        Get
            Return Me.q05AC505012Field
        End Get
        Set
            Me.q05AC505012Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505012Specified() As Boolean
        Get
            ' Setting this True without ever assigning Q05AC505012 is allowed and writes the
            ' element with the text 0.
            Return Me.q05AC505012FieldSpecified
        End Get
        Set
            Me.q05AC505012FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' An empty element such as &lt;Q05A-C5050-1-3/&gt; does not leave 0 behind. The empty text
    ''' fails Short parsing and Deserialize throws.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5050-1-3")>
    Public Property Q05AC505013() As Short
        Get
            Return Me.q05AC505013Field
        End Get
        Set
            Me.q05AC505013Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505013Specified() As Boolean
        Get
            Return Me.q05AC505013FieldSpecified
        End Get
        Set
            Me.q05AC505013FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Decimal slots start at suffix -2 in each group. XmlConvert writes with the invariant
    ''' culture, so 1234.5 appears with a period separator whatever the thread culture. The scale
    ''' kept by Decimal survives, so 1234.50D is written as 1234.50.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5050-2")>
    Public Property Q05AC50502() As Decimal
        Get
            ' Reading accepts a leading sign and surrounding whitespace, so " -3.25 " parses to
            ' -3.25. Thousands separators such as 1,234.5 and exponents such as 1e3 are rejected
            ' and make Deserialize throw.
            Return Me.q05AC50502Field
        End Get
        Set
            Me.q05AC50502Field = Value
        End Set
    End Property

    ''' <summary>
    ''' This flag governs only Q05A-C5050-2; flagging a group's Short slots does not cause its
    ''' Decimal slots to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50502Specified() As Boolean
        Get
            Return Me.q05AC50502FieldSpecified
        End Get
        Set
            Me.q05AC50502FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' A zero carrying scale, such as 0.00D, is written as 0.00 rather than 0, because Decimal
    ''' keeps its scale through XmlConvert.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5050-3")>
    Public Property Q05AC50503() As Decimal
        Get
            Return Me.q05AC50503Field
        End Get
        Set
            Me.q05AC50503Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50503Specified() As Boolean
        Get
            Return Me.q05AC50503FieldSpecified
        End Get
        Set
            Me.q05AC50503FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The accessors touch just one field each, so copying a whole group between two objects means
    ''' copying each value and each flag separately. Copying the values alone leaves the target's
    ''' flags False, and nothing from the group is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5050-4")>
    Public Property Q05AC50504() As Decimal
        Get
            Return Me.q05AC50504Field
        End Get
        Set
            Me.q05AC50504Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50504Specified() As Boolean
        Get
            Return Me.q05AC50504FieldSpecified
        End Get
        Set
            Me.q05AC50504FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Closes the C5050 group. C5049 appears here only through its -5 slot, while C5050 through
    ''' C5059 each have seven slots: three Short followed by four Decimal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5050-5")>
    Public Property Q05AC50505() As Decimal
        Get
            Return Me.q05AC50505Field
        End Get
        Set
            Me.q05AC50505Field = Value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer sets this True only when it assigns the value. An element with the right name
    ''' but in an unexpected namespace counts as unknown, leaving both value and flag at their
    ''' defaults.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50505Specified() As Boolean
        Get
            Return Me.q05AC50505FieldSpecified
        End Get
        Set
            Me.q05AC50505FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Opens C5051 with the same seven-slot layout as C5050. In Visual Basic a sum of two Short
    ''' values stays Short and overflow is checked. Adding 30000 and 5000 before assigning here
    ''' therefore throws OverflowException rather than wrapping.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5051-1-1")>
    Public Property Q05AC505111() As Short
        Get
            Return Me.q05AC505111Field
        End Get
        Set
            Me.q05AC505111Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Deserialize builds a new object each time, so flags from an earlier read never carry into a
    ''' later one. An object built in code and reused keeps whatever flags were last set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505111Specified() As Boolean
        Get
            Return Me.q05AC505111FieldSpecified
        End Get
        Set
            Me.q05AC505111FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5051-1-2")>
    Public Property Q05AC505112() As Short
        Get
            Return Me.q05AC505112Field
        End Get
        Set
            Me.q05AC505112Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505112Specified() As Boolean
        Get
            Return Me.q05AC505112FieldSpecified
        End Get
        Set
            Me.q05AC505112FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5051-1-3")>
    Public Property Q05AC505113() As Short
        Get
            Return Me.q05AC505113Field
        End Get
        Set
            Me.q05AC505113Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505113Specified() As Boolean
        Get
            Return Me.q05AC505113FieldSpecified
        End Get
        Set
            Me.q05AC505113FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Decimal names in a group are one digit shorter than the Short names, because the -1-n suffix
    ''' adds two digits. Q05A-C5051-2 becomes Q05AC50512, whereas Q05A-C5051-1-2 becomes
    ''' Q05AC505112.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5051-2")>
    Public Property Q05AC50512() As Decimal
        Get
            Return Me.q05AC50512Field
        End Get
        Set
            Me.q05AC50512Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Order of assignment does not matter. XmlSerializer reads both Q05AC50512 and this flag only
    ''' at write time, so setting the flag before or after the value gives the same output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50512Specified() As Boolean
        Get
            Return Me.q05AC50512FieldSpecified
        End Get
        Set
            Me.q05AC50512FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Decimal division keeps up to 28 decimal places, so storing 1D / 3D here writes
    ''' 0.3333333333333333333333333333. Any rounding has to happen before assignment; for example,
    ''' Math.Round(1D / 3D, 2) stores 0.33.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5051-3")>
    Public Property Q05AC50513() As Decimal
        Get
            Return Me.q05AC50513Field
        End Get
        Set
            Me.q05AC50513Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50513Specified() As Boolean
        Get
            Return Me.q05AC50513FieldSpecified
        End Get
        Set
            Me.q05AC50513FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5051-4")>
    Public Property Q05AC50514() As Decimal
        Get
            Return Me.q05AC50514Field
        End Get
        Set
            Me.q05AC50514Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50514Specified() As Boolean
        Get
            Return Me.q05AC50514FieldSpecified
        End Get
        Set
            Me.q05AC50514FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5051-5")>
    Public Property Q05AC50515() As Decimal
        Get
            Return Me.q05AC50515Field
        End Get
        Set
            Me.q05AC50515Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50515Specified() As Boolean
        Get
            Return Me.q05AC50515FieldSpecified
        End Get
        Set
            Me.q05AC50515FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Opens C5052. Q05AC505211 is the Short for Q05A-C5052-1-1. No property Q05AC50521 exists,
    ''' because the Decimal slots begin at -2, so searching by the full property name avoids picking
    ''' the wrong slot.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5052-1-1")>
    Public Property Q05AC505211() As Short
        Get
            Return Me.q05AC505211Field
        End Get
        Set
            Me.q05AC505211Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Zeroing the value is not the same as removing it. Q05AC505211 = 0 with this flag still True
    ''' writes an element containing 0; only setting the flag False omits the element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505211Specified() As Boolean
        Get
            Return Me.q05AC505211FieldSpecified
        End Get
        Set
            Me.q05AC505211FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5052-1-2")>
    Public Property Q05AC505212() As Short
        Get
            Return Me.q05AC505212Field
        End Get
        Set
            Me.q05AC505212Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505212Specified() As Boolean
        Get
            Return Me.q05AC505212FieldSpecified
        End Get
        Set
            Me.q05AC505212FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5052-1-3")>
    Public Property Q05AC505213() As Short
        Get
            Return Me.q05AC505213Field
        End Get
        Set
            Me.q05AC505213Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505213Specified() As Boolean
        Get
            Return Me.q05AC505213FieldSpecified
        End Get
        Set
            Me.q05AC505213FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer fills each simple member at most once per parent element. If the input repeats
    ''' Q05A-C5052-2, the first occurrence is stored here and the repeat is handled as an unknown
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5052-2")>
    Public Property Q05AC50522() As Decimal
        Get
            Return Me.q05AC50522Field
        End Get
        Set
            Me.q05AC50522Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50522Specified() As Boolean
        Get
            Return Me.q05AC50522FieldSpecified
        End Get
        Set
            Me.q05AC50522FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Math.Round on Decimal rounds halves to even by default, so Math.Round(2.345D, 2) stores 2.34
    ''' and Math.Round(2.355D, 2) stores 2.36. Pass MidpointRounding.AwayFromZero when 2.345 is
    ''' meant to become 2.35.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5052-3")>
    Public Property Q05AC50523() As Decimal
        Get
            Return Me.q05AC50523Field
        End Get
        Set
            Me.q05AC50523Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50523Specified() As Boolean
        Get
            Return Me.q05AC50523FieldSpecified
        End Get
        Set
            Me.q05AC50523FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5052-4")>
    Public Property Q05AC50524() As Decimal
        Get
            Return Me.q05AC50524Field
        End Get
        Set
            Me.q05AC50524Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50524Specified() As Boolean
        Get
            Return Me.q05AC50524FieldSpecified
        End Get
        Set
            Me.q05AC50524FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5052-5")>
    Public Property Q05AC50525() As Decimal
        Get
            Return Me.q05AC50525Field
        End Get
        Set
            Me.q05AC50525Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50525Specified() As Boolean
        Get
            Return Me.q05AC50525FieldSpecified
        End Get
        Set
            Me.q05AC50525FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Opens C5053. CShort on an out-of-range number such as 40000 throws OverflowException before
    ''' this setter runs. A fractional input is rounded to even first, so CShort(2.5) stores 2 and
    ''' CShort(3.5) stores 4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5053-1-1")>
    Public Property Q05AC505311() As Short
        Get
            Return Me.q05AC505311Field
        End Get
        Set
            ' No check runs here; whatever Short reaches the setter is what gets written,
            ' including negatives such as -1.
            Me.q05AC505311Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505311Specified() As Boolean
        Get
            Return Me.q05AC505311FieldSpecified
        End Get
        Set
            Me.q05AC505311FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5053-1-2")>
    Public Property Q05AC505312() As Short
        Get
            Return Me.q05AC505312Field
        End Get
        Set
            Me.q05AC505312Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505312Specified() As Boolean
        Get
            Return Me.q05AC505312FieldSpecified
        End Get
        Set
            Me.q05AC505312FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5053-1-3")>
    Public Property Q05AC505313() As Short
        Get
            Return Me.q05AC505313Field
        End Get
        Set
            Me.q05AC505313Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505313Specified() As Boolean
        Get
            Return Me.q05AC505313FieldSpecified
        End Get
        Set
            Me.q05AC505313FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Q05A-C5053-2 becomes Q05AC50532. A value read from text like 10.500 keeps its three decimal
    ''' places, so writing it back produces 10.500 again, not 10.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5053-2")>
    Public Property Q05AC50532() As Decimal
        Get
            Return Me.q05AC50532Field
        End Get
        Set
            Me.q05AC50532Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50532Specified() As Boolean
        Get
            Return Me.q05AC50532FieldSpecified
        End Get
        Set
            Me.q05AC50532FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5053-3")>
    Public Property Q05AC50533() As Decimal
        Get
            Return Me.q05AC50533Field
        End Get
        Set
            Me.q05AC50533Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50533Specified() As Boolean
        Get
            Return Me.q05AC50533FieldSpecified
        End Get
        Set
            Me.q05AC50533FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5053-4")>
    Public Property Q05AC50534() As Decimal
        Get
            Return Me.q05AC50534Field
        End Get
        Set
            Me.q05AC50534Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50534Specified() As Boolean
        Get
            Return Me.q05AC50534FieldSpecified
        End Get
        Set
            Me.q05AC50534FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5053-5")>
    Public Property Q05AC50535() As Decimal
        Get
            Return Me.q05AC50535Field
        End Get
        Set
            Me.q05AC50535Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50535Specified() As Boolean
        Get
            Return Me.q05AC50535FieldSpecified
        End Get
        Set
            Me.q05AC50535FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Opens C5054. An element that matches no property, for example a misspelled Q05A-C5054-1-01,
    ''' raises XmlSerializer's UnknownElement event and is otherwise skipped. This property then
    ''' stays at 0 with its flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5054-1-1")>
    Public Property Q05AC505411() As Short
        Get
            Return Me.q05AC505411Field
        End Get
        Set
            Me.q05AC505411Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505411Specified() As Boolean
        Get
            Return Me.q05AC505411FieldSpecified
        End Get
        Set
            Me.q05AC505411FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5054-1-2")>
    Public Property Q05AC505412() As Short
        Get
            Return Me.q05AC505412Field
        End Get
        Set
            Me.q05AC505412Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505412Specified() As Boolean
        Get
            Return Me.q05AC505412FieldSpecified
        End Get
        Set
            Me.q05AC505412FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5054-1-3")>
    Public Property Q05AC505413() As Short
        Get
            Return Me.q05AC505413Field
        End Get
        Set
            Me.q05AC505413Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505413Specified() As Boolean
        Get
            Return Me.q05AC505413FieldSpecified
        End Get
        Set
            Me.q05AC505413FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The largest value a Decimal slot can hold is Decimal.MaxValue,
    ''' 79228162514264337593543950335. Text beyond it fails on read with an OverflowException inside
    ''' the InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5054-2")>
    Public Property Q05AC50542() As Decimal
        Get
            Return Me.q05AC50542Field
        End Get
        Set
            Me.q05AC50542Field = Value
        End Set
    End Property

    ''' <summary>
    ''' A serialize-then-deserialize round trip sets a flag True on the copy only for elements that
    ''' were written. The presence pattern of the original flags is therefore reproduced exactly.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50542Specified() As Boolean
        Get
            Return Me.q05AC50542FieldSpecified
        End Get
        Set
            Me.q05AC50542FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5054-3")>
    Public Property Q05AC50543() As Decimal
        Get
            Return Me.q05AC50543Field
        End Get
        Set
            Me.q05AC50543Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50543Specified() As Boolean
        Get
            Return Me.q05AC50543FieldSpecified
        End Get
        Set
            Me.q05AC50543FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5054-4")>
    Public Property Q05AC50544() As Decimal
        Get
            Return Me.q05AC50544Field
        End Get
        Set
            Me.q05AC50544Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50544Specified() As Boolean
        Get
            Return Me.q05AC50544FieldSpecified
        End Get
        Set
            Me.q05AC50544FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5054-5")>
    Public Property Q05AC50545() As Decimal
        Get
            Return Me.q05AC50545Field
        End Get
        Set
            Me.q05AC50545Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50545Specified() As Boolean
        Get
            Return Me.q05AC50545FieldSpecified
        End Get
        Set
            Me.q05AC50545FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Opens C5055. Short values are written as plain integers with no decimals or grouping, for
    ''' example -120. XmlConvert always uses the ordinary minus sign, whatever the culture.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5055-1-1")>
    Public Property Q05AC505511() As Short
        Get
            Return Me.q05AC505511Field
        End Get
        Set
            Me.q05AC505511Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505511Specified() As Boolean
        Get
            Return Me.q05AC505511FieldSpecified
        End Get
        Set
            Me.q05AC505511FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5055-1-2")>
    Public Property Q05AC505512() As Short
        Get
            Return Me.q05AC505512Field
        End Get
        Set
            Me.q05AC505512Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505512Specified() As Boolean
        Get
            Return Me.q05AC505512FieldSpecified
        End Get
        Set
            Me.q05AC505512FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5055-1-3")>
    Public Property Q05AC505513() As Short
        Get
            Return Me.q05AC505513Field
        End Get
        Set
            Me.q05AC505513Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505513Specified() As Boolean
        Get
            Return Me.q05AC505513FieldSpecified
        End Get
        Set
            Me.q05AC505513FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Decimal stores 0.1D exactly, without the binary approximation a Double carries. Converting
    ''' from a Double with CDec(0.1) also gives 0.1, because that conversion rounds to about 15
    ''' significant digits.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5055-2")>
    Public Property Q05AC50552() As Decimal
        Get
            Return Me.q05AC50552Field
        End Get
        Set
            Me.q05AC50552Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50552Specified() As Boolean
        Get
            Return Me.q05AC50552FieldSpecified
        End Get
        Set
            Me.q05AC50552FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5055-3")>
    Public Property Q05AC50553() As Decimal
        Get
            Return Me.q05AC50553Field
        End Get
        Set
            Me.q05AC50553Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50553Specified() As Boolean
        Get
            Return Me.q05AC50553FieldSpecified
        End Get
        Set
            Me.q05AC50553FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5055-4")>
    Public Property Q05AC50554() As Decimal
        Get
            Return Me.q05AC50554Field
        End Get
        Set
            Me.q05AC50554Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50554Specified() As Boolean
        Get
            Return Me.q05AC50554FieldSpecified
        End Get
        Set
            Me.q05AC50554FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5055-5")>
    Public Property Q05AC50555() As Decimal
        Get
            Return Me.q05AC50555Field
        End Get
        Set
            Me.q05AC50555Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50555Specified() As Boolean
        Get
            Return Me.q05AC50555FieldSpecified
        End Get
        Set
            Me.q05AC50555FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Opens C5056. Its three Short slots map Q05A-C5056-1-1, -1-2 and -1-3 to Q05AC505611,
    ''' Q05AC505612 and Q05AC505613, following the same rule as the earlier groups.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5056-1-1")>
    Public Property Q05AC505611() As Short
        Get
            Return Me.q05AC505611Field
        End Get
        Set
            Me.q05AC505611Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505611Specified() As Boolean
        Get
            Return Me.q05AC505611FieldSpecified
        End Get
        Set
            Me.q05AC505611FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5056-1-2")>
    Public Property Q05AC505612() As Short
        Get
            Return Me.q05AC505612Field
        End Get
        Set
            Me.q05AC505612Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505612Specified() As Boolean
        Get
            Return Me.q05AC505612FieldSpecified
        End Get
        Set
            Me.q05AC505612FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5056-1-3")>
    Public Property Q05AC505613() As Short
        Get
            Return Me.q05AC505613Field
        End Get
        Set
            Me.q05AC505613Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505613Specified() As Boolean
        Get
            Return Me.q05AC505613FieldSpecified
        End Get
        Set
            Me.q05AC505613FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The getter reads only its own field, so nothing recomputes this value from the sibling slots
    ''' of C5056. Any total or derived figure must be assigned explicitly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5056-2")>
    Public Property Q05AC50562() As Decimal
        Get
            Return Me.q05AC50562Field
        End Get
        Set
            Me.q05AC50562Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50562Specified() As Boolean
        Get
            Return Me.q05AC50562FieldSpecified
        End Get
        Set
            Me.q05AC50562FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5056-3")>
    Public Property Q05AC50563() As Decimal
        Get
            Return Me.q05AC50563Field
        End Get
        Set
            Me.q05AC50563Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50563Specified() As Boolean
        Get
            Return Me.q05AC50563FieldSpecified
        End Get
        Set
            Me.q05AC50563FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5056-4")>
    Public Property Q05AC50564() As Decimal
        Get
            Return Me.q05AC50564Field
        End Get
        Set
            Me.q05AC50564Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50564Specified() As Boolean
        Get
            Return Me.q05AC50564FieldSpecified
        End Get
        Set
            Me.q05AC50564FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5056-5")>
    Public Property Q05AC50565() As Decimal
        Get
            Return Me.q05AC50565Field
        End Get
        Set
            ' An assignment takes effect in the next serialization only; nothing is written when
            ' the value is set.
            Me.q05AC50565Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50565Specified() As Boolean
        Get
            Return Me.q05AC50565FieldSpecified
        End Get
        Set
            Me.q05AC50565FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Opens C5057. XmlSerializer creates the object with a public parameterless constructor and
    ''' then calls these setters. On read, each setter runs once for each element found and never
    ''' for an absent one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5057-1-1")>
    Public Property Q05AC505711() As Short
        Get
            Return Me.q05AC505711Field
        End Get
        Set
            Me.q05AC505711Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505711Specified() As Boolean
        Get
            Return Me.q05AC505711FieldSpecified
        End Get
        Set
            Me.q05AC505711FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5057-1-2")>
    Public Property Q05AC505712() As Short
        Get
            Return Me.q05AC505712Field
        End Get
        Set
            Me.q05AC505712Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505712Specified() As Boolean
        Get
            Return Me.q05AC505712FieldSpecified
        End Get
        Set
            Me.q05AC505712FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5057-1-3")>
    Public Property Q05AC505713() As Short
        Get
            Return Me.q05AC505713Field
        End Get
        Set
            Me.q05AC505713Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505713Specified() As Boolean
        Get
            Return Me.q05AC505713FieldSpecified
        End Get
        Set
            Me.q05AC505713FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Two instances holding the same value, say 5, still serialize differently if this slot's flag
    ''' is True in one and False in the other. Comparing objects by values alone misses that
    ''' difference.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5057-2")>
    Public Property Q05AC50572() As Decimal
        Get
            Return Me.q05AC50572Field
        End Get
        Set
            Me.q05AC50572Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50572Specified() As Boolean
        Get
            Return Me.q05AC50572FieldSpecified
        End Get
        Set
            Me.q05AC50572FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5057-3")>
    Public Property Q05AC50573() As Decimal
        Get
            Return Me.q05AC50573Field
        End Get
        Set
            Me.q05AC50573Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50573Specified() As Boolean
        Get
            Return Me.q05AC50573FieldSpecified
        End Get
        Set
            Me.q05AC50573FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5057-4")>
    Public Property Q05AC50574() As Decimal
        Get
            Return Me.q05AC50574Field
        End Get
        Set
            Me.q05AC50574Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50574Specified() As Boolean
        Get
            Return Me.q05AC50574FieldSpecified
        End Get
        Set
            Me.q05AC50574FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5057-5")>
    Public Property Q05AC50575() As Decimal
        Get
            Return Me.q05AC50575Field
        End Get
        Set
            Me.q05AC50575Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50575Specified() As Boolean
        Get
            Return Me.q05AC50575FieldSpecified
        End Get
        Set
            Me.q05AC50575FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Opens C5058; Q05A-C5058-1-1 becomes Q05AC505811. The property type fixes the accepted text
    ''' on read. Widening Short to Integer here would admit larger numbers without any change to the
    ''' element name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5058-1-1")>
    Public Property Q05AC505811() As Short
        Get
            Return Me.q05AC505811Field
        End Get
        Set
            Me.q05AC505811Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505811Specified() As Boolean
        Get
            Return Me.q05AC505811FieldSpecified
        End Get
        Set
            Me.q05AC505811FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5058-1-2")>
    Public Property Q05AC505812() As Short
        Get
            Return Me.q05AC505812Field
        End Get
        Set
            Me.q05AC505812Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505812Specified() As Boolean
        Get
            Return Me.q05AC505812FieldSpecified
        End Get
        Set
            Me.q05AC505812FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5058-1-3")>
    Public Property Q05AC505813() As Short
        Get
            Return Me.q05AC505813Field
        End Get
        Set
            Me.q05AC505813Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505813Specified() As Boolean
        Get
            Return Me.q05AC505813FieldSpecified
        End Get
        Set
            Me.q05AC505813FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Decimal is a value type, so a caller that changes the number returned by this getter changes
    ''' only its own copy. The stored value changes only through the setter.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5058-2")>
    Public Property Q05AC50582() As Decimal
        Get
            Return Me.q05AC50582Field
        End Get
        Set
            Me.q05AC50582Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50582Specified() As Boolean
        Get
            Return Me.q05AC50582FieldSpecified
        End Get
        Set
            Me.q05AC50582FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5058-3")>
    Public Property Q05AC50583() As Decimal
        Get
            Return Me.q05AC50583Field
        End Get
        Set
            Me.q05AC50583Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50583Specified() As Boolean
        Get
            Return Me.q05AC50583FieldSpecified
        End Get
        Set
            Me.q05AC50583FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5058-4")>
    Public Property Q05AC50584() As Decimal
        Get
            Return Me.q05AC50584Field
        End Get
        Set
            Me.q05AC50584Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50584Specified() As Boolean
        Get
            Return Me.q05AC50584FieldSpecified
        End Get
        Set
            Me.q05AC50584FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5058-5")>
    Public Property Q05AC50585() As Decimal
        Get
            Return Me.q05AC50585Field
        End Get
        Set
            Me.q05AC50585Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50585Specified() As Boolean
        Get
            Return Me.q05AC50585FieldSpecified
        End Get
        Set
            Me.q05AC50585FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Opens C5059, the last group here with all seven slots; Q05A-C5059-1-1 becomes Q05AC505911.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5059-1-1")>
    Public Property Q05AC505911() As Short
        Get
            Return Me.q05AC505911Field
        End Get
        Set
            Me.q05AC505911Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505911Specified() As Boolean
        Get
            Return Me.q05AC505911FieldSpecified
        End Get
        Set
            Me.q05AC505911FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5059-1-2")>
    Public Property Q05AC505912() As Short
        Get
            Return Me.q05AC505912Field
        End Get
        Set
            Me.q05AC505912Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505912Specified() As Boolean
        Get
            Return Me.q05AC505912FieldSpecified
        End Get
        Set
            Me.q05AC505912FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5059-1-3")>
    Public Property Q05AC505913() As Short
        Get
            Return Me.q05AC505913Field
        End Get
        Set
            Me.q05AC505913Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC505913Specified() As Boolean
        Get
            Return Me.q05AC505913FieldSpecified
        End Get
        Set
            Me.q05AC505913FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Text like 007.50 is accepted on read and becomes 7.50. Leading zeros from the input are
    ''' therefore not reproduced when the value is written back.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5059-2")>
    Public Property Q05AC50592() As Decimal
        Get
            Return Me.q05AC50592Field
        End Get
        Set
            Me.q05AC50592Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50592Specified() As Boolean
        Get
            Return Me.q05AC50592FieldSpecified
        End Get
        Set
            Me.q05AC50592FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' After New, every value here is 0 and every flag is False. Serializing an untouched object
    ''' therefore writes none of these elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5059-3")>
    Public Property Q05AC50593() As Decimal
        Get
            Return Me.q05AC50593Field
        End Get
        Set
            Me.q05AC50593Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50593Specified() As Boolean
        Get
            Return Me.q05AC50593FieldSpecified
        End Get
        Set
            Me.q05AC50593FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5059-4")>
    Public Property Q05AC50594() As Decimal
        Get
            Return Me.q05AC50594Field
        End Get
        Set
            Me.q05AC50594Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50594Specified() As Boolean
        Get
            Return Me.q05AC50594FieldSpecified
        End Get
        Set
            Me.q05AC50594FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Last Decimal slot of C5059; the two properties that follow are both Short.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5059-5")>
    Public Property Q05AC50595() As Decimal
        Get
            Return Me.q05AC50595Field
        End Get
        Set
            Me.q05AC50595Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC50595Specified() As Boolean
        Get
            Return Me.q05AC50595FieldSpecified
        End Get
        Set
            Me.q05AC50595FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' C5060 has only its -1-1 and -1-2 Short slots here; Q05A-C5060-1-1 becomes Q05AC506011.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5060-1-1")>
    Public Property Q05AC506011() As Short
        Get
            Return Me.q05AC506011Field
        End Get
        Set
            Me.q05AC506011Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC506011Specified() As Boolean
        Get
            Return Me.q05AC506011FieldSpecified
        End Get
        Set
            Me.q05AC506011FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Q05A-C5060-1-2 becomes Q05AC506012. Its Short range and parsing rules match the other Short
    ''' slots.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5060-1-2")>
    Public Property Q05AC506012() As Short
        Get
            Return Me.q05AC506012Field
        End Get
        Set
            Me.q05AC506012Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05AC506012Specified() As Boolean
        Get
            Return Me.q05AC506012FieldSpecified
        End Get
        Set
            ' With this flag True and Q05AC506012 never assigned, the output contains
            ' <Q05A-C5060-1-2>0</Q05A-C5060-1-2>.
            Me.q05AC506012FieldSpecified = Value
        End Set
    End Property

End Class
