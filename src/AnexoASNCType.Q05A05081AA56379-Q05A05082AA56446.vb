' Holds a run of Decimal values on AnexoASNCType and maps each one to a hyphenated XML element for
' System.Xml.Serialization.XmlSerializer. Each value property reads and writes its own backing
' field. Most values sit next to a Boolean property named after them plus Specified, which the
' serializer uses: the element is written only when that flag is True, and the serializer sets the
' flag to True when it reads the element. The value setter and the flag setter are independent, so
' code that fills the object must set both. Option Strict On means a Double or Single needs an
' explicit conversion such as CDec before it can be assigned to these properties.
Option Strict On
Option Explicit On


Partial Public Class AnexoASNCType

    ''' <summary>
    ''' The attribute string fixes the element name, not the property name. The property name is
    ''' that string with the hyphens removed, so Q05A-05081A-A5637-9 becomes Q05A05081AA56379.
    ''' Renaming the property leaves the XML unchanged. Editing the string stops documents that use
    ''' the old name from filling this value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5637-9")>
    Public Property Q05A05081AA56379() As Decimal
        Get
            ' Returns the stored number whatever the Specified flag says. A document without this
            ' element still leaves the getter returning the field's content. Callers that must
            ' tell a missing element from a real zero check Q05A05081AA56379Specified as well.
            Return Me.q05A05081AA56379Field
        End Get
        Set
            ' Stores only the number and leaves Q05A05081AA56379Specified as it was. Assigning 250
            ' while the flag is False still keeps the element out of the serialized output.
            Me.q05A05081AA56379Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore stops this public Boolean from being written as an element of its own. Without it,
    ''' the serializer would emit a Q05A05081AA56379Specified element beside the data and would also
    ''' accept one on input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56379Specified() As Boolean
        Get
            Return Me.q05A05081AA56379FieldSpecified
        End Get
        Set
            ' Setting False suppresses the element on the next serialization but does not clear
            ' the stored number. Switching the flag back to True writes the old value again.
            Me.q05A05081AA56379FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The trailing -10-soma segment survives as the suffix soma, so Q05A-05081A-A5637-10-soma maps
    ''' to Q05A05081AA563710soma. Its flag follows the pattern of the value name plus Specified,
    ''' which is how XmlSerializer pairs them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5637-10-soma")>
    Public Property Q05A05081AA563710soma() As Decimal
        Get
            Return Me.q05A05081AA563710somaField
        End Get
        Set
            Me.q05A05081AA563710somaField = value
        End Set
    End Property

    ''' <summary>
    ''' This flag is tied to Q05A05081AA563710soma only by its name. XmlSerializer looks for a
    ''' Boolean member whose name is the value property's name plus Specified. If either property is
    ''' renamed on its own, the value element is always written and this flag is ignored.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA563710somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA563710somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA563710somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the A5638 group. Items 1 to 9 are plain values and item 10 carries the -soma suffix,
    ''' the same shape as the A5637 entries above. Nothing in these accessors relates item 10 to
    ''' items 1 to 9. It holds whatever the caller stored or the document contained.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5638-1")>
    Public Property Q05A05081AA56381() As Decimal
        Get
            ' No conversion or rounding happens on the way out. A value read from text such as
            ' 1.50 keeps its scale, so ToString gives 1.50 rather than 1.5, and serializing writes
            ' 1.50 back.
            Return Me.q05A05081AA56381Field
        End Get
        Set
            Me.q05A05081AA56381Field = value
        End Set
    End Property

    ''' <summary>
    ''' During deserialization the serializer sets this to True when Q05A-05081A-A5638-1 appears in
    ''' the input. If the element is absent, the flag keeps whatever it held before reading.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56381Specified() As Boolean
        Get
            Return Me.q05A05081AA56381FieldSpecified
        End Get
        Set
            Me.q05A05081AA56381FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element text must be an invariant-culture number with a point as decimal separator. Text of
    ''' 3.75 reads as 3.75 whatever the machine's regional settings are. Text of 3,75 fails to parse
    ''' and makes Deserialize throw.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5638-2")>
    Public Property Q05A05081AA56382() As Decimal
        Get
            Return Me.q05A05081AA56382Field
        End Get
        Set
            ' Accepts zero and negative numbers as given. No range or sign check happens here, so
            ' any limits on these figures must be enforced by the caller.
            Me.q05A05081AA56382Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56382Specified() As Boolean
        Get
            ' Returns only what was last stored in the flag. This getter never looks at
            ' Q05A05081AA56382, so storing a nonzero value does not turn the flag on.
            Return Me.q05A05081AA56382FieldSpecified
        End Get
        Set
            Me.q05A05081AA56382FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Output uses the same invariant form as input. A value of 1234.5 is written as 1234.5, with
    ''' no thousands separator and no culture-specific decimal mark.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5638-3")>
    Public Property Q05A05081AA56383() As Decimal
        Get
            Return Me.q05A05081AA56383Field
        End Get
        Set
            Me.q05A05081AA56383Field = value
        End Set
    End Property

    ''' <summary>
    ''' Serializing with this flag True writes an element holding whatever Q05A05081AA56383
    ''' currently has, even if the caller never assigned it, rather than omitting the element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56383Specified() As Boolean
        Get
            Return Me.q05A05081AA56383FieldSpecified
        End Get
        Set
            Me.q05A05081AA56383FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Values beyond Decimal's range of about plus or minus 7.9 times ten to the 28th cannot be
    ''' held. Element text that large makes Deserialize fail rather than being clipped to the limit.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5638-4")>
    Public Property Q05A05081AA56384() As Decimal
        Get
            Return Me.q05A05081AA56384Field
        End Get
        Set
            ' Replaces the previous number outright and raises no event or notification. Other
            ' objects holding a copy of the old value are not told that it changed.
            Me.q05A05081AA56384Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56384Specified() As Boolean
        Get
            Return Me.q05A05081AA56384FieldSpecified
        End Get
        Set
            Me.q05A05081AA56384FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Has the same pair shape as its neighbours: a Decimal marked XmlElement and a Boolean marked
    ''' XmlIgnore, named after it plus Specified. Adding a new item on this pattern means changing
    ''' the attribute string, both property names and both backing field names together.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5638-5")>
    Public Property Q05A05081AA56385() As Decimal
        Get
            Return Me.q05A05081AA56385Field
        End Get
        Set
            ' The backing field name differs from the property name by more than its lowercase
            ' first letter. VB identifiers are case-insensitive, so the Field suffix is what keeps
            ' the two names apart.
            Me.q05A05081AA56385Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56385Specified() As Boolean
        Get
            ' Consumers tell an element that was present with value 0 from one that was absent
            ' only through this flag. Both cases give 0 from Q05A05081AA56385 if the field started
            ' at zero.
            Return Me.q05A05081AA56385FieldSpecified
        End Get
        Set
            Me.q05A05081AA56385FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlElement without a Namespace argument reads and writes this element under the namespace
    ''' that applies to the enclosing type. An input element spelled differently is treated as
    ''' unknown and skipped, so this value and its flag stay unset.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5638-6")>
    Public Property Q05A05081AA56386() As Decimal
        Get
            Return Me.q05A05081AA56386Field
        End Get
        Set
            ' value is the implicit parameter of a Set block declared without a parameter list,
            ' and here it is a Decimal. Callers holding a String must parse it themselves, for
            ' example with Decimal.Parse and an explicit culture.
            Me.q05A05081AA56386Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore hides this flag from XML only. It stays an ordinary public property, so data
    ''' binding and other reflection-based code that lists public members still see it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56386Specified() As Boolean
        Get
            Return Me.q05A05081AA56386FieldSpecified
        End Get
        Set
            Me.q05A05081AA56386FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Item 7 of A5638. The digits after the last hyphen become the final characters of the
    ''' property name, so item 7 ends in 7 while item 10 ends in 10soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5638-7")>
    Public Property Q05A05081AA56387() As Decimal
        Get
            Return Me.q05A05081AA56387Field
        End Get
        Set
            Me.q05A05081AA56387Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56387Specified() As Boolean
        Get
            Return Me.q05A05081AA56387FieldSpecified
        End Get
        Set
            ' Setting True is enough to make the element appear even when the value is 0. With
            ' value 0 and flag True the output contains a Q05A-05081A-A5638-7 element with text 0,
            ' so a deliberate zero is written rather than omitted.
            Me.q05A05081AA56387FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Item 8 of A5638. Its attribute string Q05A-05081A-A5638-8 maps to Q05A05081AA56388 by the
    ''' hyphen-removal rule.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5638-8")>
    Public Property Q05A05081AA56388() As Decimal
        Get
            Return Me.q05A05081AA56388Field
        End Get
        Set
            Me.q05A05081AA56388Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56388Specified() As Boolean
        Get
            Return Me.q05A05081AA56388FieldSpecified
        End Get
        Set
            Me.q05A05081AA56388FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last plain item of A5638, just before the -10-soma entry that closes the group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5638-9")>
    Public Property Q05A05081AA56389() As Decimal
        Get
            Return Me.q05A05081AA56389Field
        End Get
        Set
            Me.q05A05081AA56389Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56389Specified() As Boolean
        Get
            Return Me.q05A05081AA56389FieldSpecified
        End Get
        Set
            Me.q05A05081AA56389FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05A-05081A-A5638-10-soma maps to Q05A05081AA563810soma. The accessors store what they are
    ''' given and do not compute this value from items 1 to 9.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5638-10-soma")>
    Public Property Q05A05081AA563810soma() As Decimal
        Get
            Return Me.q05A05081AA563810somaField
        End Get
        Set
            Me.q05A05081AA563810somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Paired with Q05A05081AA563810soma by name. Like every flag here, it is stored separately
    ''' from the number and has no effect on it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA563810somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA563810somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA563810somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the A5639 group with the same layout as A5638: nine plain values followed by a
    ''' -10-soma entry. Q05A-05081A-A5639-1 maps to Q05A05081AA56391.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5639-1")>
    Public Property Q05A05081AA56391() As Decimal
        Get
            Return Me.q05A05081AA56391Field
        End Get
        Set
            Me.q05A05081AA56391Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56391Specified() As Boolean
        Get
            Return Me.q05A05081AA56391FieldSpecified
        End Get
        Set
            Me.q05A05081AA56391FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5639-2")>
    Public Property Q05A05081AA56392() As Decimal
        Get
            ' Reads the field directly. Repeated reads return the same number until a setter or
            ' deserialization writes a new one.
            Return Me.q05A05081AA56392Field
        End Get
        Set
            Me.q05A05081AA56392Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56392Specified() As Boolean
        Get
            Return Me.q05A05081AA56392FieldSpecified
        End Get
        Set
            Me.q05A05081AA56392FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5639-3")>
    Public Property Q05A05081AA56393() As Decimal
        Get
            Return Me.q05A05081AA56393Field
        End Get
        Set
            ' Takes the Decimal unchanged, including its scale: assigning 2.500D and then
            ' serializing writes 2.500, not 2.5.
            Me.q05A05081AA56393Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56393Specified() As Boolean
        Get
            Return Me.q05A05081AA56393FieldSpecified
        End Get
        Set
            Me.q05A05081AA56393FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5639-4")>
    Public Property Q05A05081AA56394() As Decimal
        Get
            Return Me.q05A05081AA56394Field
        End Get
        Set
            Me.q05A05081AA56394Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56394Specified() As Boolean
        Get
            Return Me.q05A05081AA56394FieldSpecified
        End Get
        Set
            Me.q05A05081AA56394FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Item 5 of A5639. Deserializing a document with this element sets both the value and
    ''' Q05A05081AA56395Specified in one pass.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5639-5")>
    Public Property Q05A05081AA56395() As Decimal
        Get
            Return Me.q05A05081AA56395Field
        End Get
        Set
            Me.q05A05081AA56395Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56395Specified() As Boolean
        Get
            Return Me.q05A05081AA56395FieldSpecified
        End Get
        Set
            Me.q05A05081AA56395FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5639-6")>
    Public Property Q05A05081AA56396() As Decimal
        Get
            Return Me.q05A05081AA56396Field
        End Get
        Set
            Me.q05A05081AA56396Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56396Specified() As Boolean
        Get
            Return Me.q05A05081AA56396FieldSpecified
        End Get
        Set
            ' Clearing this flag before serializing is how a single value is dropped from the
            ' output without losing it in memory.
            Me.q05A05081AA56396FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5639-7")>
    Public Property Q05A05081AA56397() As Decimal
        Get
            Return Me.q05A05081AA56397Field
        End Get
        Set
            Me.q05A05081AA56397Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56397Specified() As Boolean
        Get
            Return Me.q05A05081AA56397FieldSpecified
        End Get
        Set
            Me.q05A05081AA56397FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5639-8")>
    Public Property Q05A05081AA56398() As Decimal
        Get
            Return Me.q05A05081AA56398Field
        End Get
        Set
            Me.q05A05081AA56398Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56398Specified() As Boolean
        Get
            Return Me.q05A05081AA56398FieldSpecified
        End Get
        Set
            Me.q05A05081AA56398FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last plain item of A5639. Q05A-05081A-A5639-9 maps to Q05A05081AA56399.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5639-9")>
    Public Property Q05A05081AA56399() As Decimal
        Get
            Return Me.q05A05081AA56399Field
        End Get
        Set
            Me.q05A05081AA56399Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56399Specified() As Boolean
        Get
            Return Me.q05A05081AA56399FieldSpecified
        End Get
        Set
            Me.q05A05081AA56399FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes A5639 with its -10-soma entry, mapped to Q05A05081AA563910soma. Its value is
    ''' independent of the nine items above.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5639-10-soma")>
    Public Property Q05A05081AA563910soma() As Decimal
        Get
            Return Me.q05A05081AA563910somaField
        End Get
        Set
            Me.q05A05081AA563910somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA563910somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA563910somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA563910somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' From A5640-1 to A5640-10 every entry ends in -soma, so this group holds ten soma values and
    ''' no plain ones. Q05A-05081A-A5640-1-soma maps to Q05A05081AA56401soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5640-1-soma")>
    Public Property Q05A05081AA56401soma() As Decimal
        Get
            Return Me.q05A05081AA56401somaField
        End Get
        Set
            Me.q05A05081AA56401somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56401somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56401somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56401somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05A-05081A-A5640-2-soma maps to Q05A05081AA56402soma. The digit before soma is the item
    ''' number, not part of the group number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5640-2-soma")>
    Public Property Q05A05081AA56402soma() As Decimal
        Get
            Return Me.q05A05081AA56402somaField
        End Get
        Set
            Me.q05A05081AA56402somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56402somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56402somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56402somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5640-3-soma")>
    Public Property Q05A05081AA56403soma() As Decimal
        Get
            Return Me.q05A05081AA56403somaField
        End Get
        Set
            Me.q05A05081AA56403somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56403somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56403somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56403somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5640-4-soma")>
    Public Property Q05A05081AA56404soma() As Decimal
        Get
            Return Me.q05A05081AA56404somaField
        End Get
        Set
            Me.q05A05081AA56404somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56404somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56404somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56404somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Item 5 of the A5640 soma run. Like the others, it is written only when
    ''' Q05A05081AA56405somaSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5640-5-soma")>
    Public Property Q05A05081AA56405soma() As Decimal
        Get
            Return Me.q05A05081AA56405somaField
        End Get
        Set
            Me.q05A05081AA56405somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56405somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56405somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56405somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5640-6-soma")>
    Public Property Q05A05081AA56406soma() As Decimal
        Get
            Return Me.q05A05081AA56406somaField
        End Get
        Set
            Me.q05A05081AA56406somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56406somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56406somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56406somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5640-7-soma")>
    Public Property Q05A05081AA56407soma() As Decimal
        Get
            Return Me.q05A05081AA56407somaField
        End Get
        Set
            Me.q05A05081AA56407somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56407somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56407somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56407somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5640-8-soma")>
    Public Property Q05A05081AA56408soma() As Decimal
        Get
            Return Me.q05A05081AA56408somaField
        End Get
        Set
            Me.q05A05081AA56408somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56408somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56408somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56408somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5640-9-soma")>
    Public Property Q05A05081AA56409soma() As Decimal
        Get
            Return Me.q05A05081AA56409somaField
        End Get
        Set
            Me.q05A05081AA56409somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56409somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56409somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56409somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Item 10 of the A5640 soma run. Q05A-05081A-A5640-10-soma maps to Q05A05081AA564010soma,
    ''' which stays distinct from Q05A05081AA56401soma because of the extra 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5640-10-soma")>
    Public Property Q05A05081AA564010soma() As Decimal
        Get
            Return Me.q05A05081AA564010somaField
        End Get
        Set
            Me.q05A05081AA564010somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA564010somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA564010somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA564010somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the A5641 group, back to nine plain values plus a -10-soma entry. Q05A-05081A-A5641-1
    ''' maps to Q05A05081AA56411.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5641-1")>
    Public Property Q05A05081AA56411() As Decimal
        Get
            Return Me.q05A05081AA56411Field
        End Get
        Set
            Me.q05A05081AA56411Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56411Specified() As Boolean
        Get
            Return Me.q05A05081AA56411FieldSpecified
        End Get
        Set
            Me.q05A05081AA56411FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5641-2")>
    Public Property Q05A05081AA56412() As Decimal
        Get
            Return Me.q05A05081AA56412Field
        End Get
        Set
            Me.q05A05081AA56412Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56412Specified() As Boolean
        Get
            Return Me.q05A05081AA56412FieldSpecified
        End Get
        Set
            Me.q05A05081AA56412FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5641-3")>
    Public Property Q05A05081AA56413() As Decimal
        Get
            Return Me.q05A05081AA56413Field
        End Get
        Set
            Me.q05A05081AA56413Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56413Specified() As Boolean
        Get
            Return Me.q05A05081AA56413FieldSpecified
        End Get
        Set
            Me.q05A05081AA56413FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5641-4")>
    Public Property Q05A05081AA56414() As Decimal
        Get
            Return Me.q05A05081AA56414Field
        End Get
        Set
            Me.q05A05081AA56414Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56414Specified() As Boolean
        Get
            Return Me.q05A05081AA56414FieldSpecified
        End Get
        Set
            Me.q05A05081AA56414FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Item 5 of A5641. Input text for it follows the same invariant-culture rules as every Decimal
    ''' element here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5641-5")>
    Public Property Q05A05081AA56415() As Decimal
        Get
            Return Me.q05A05081AA56415Field
        End Get
        Set
            Me.q05A05081AA56415Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56415Specified() As Boolean
        Get
            Return Me.q05A05081AA56415FieldSpecified
        End Get
        Set
            Me.q05A05081AA56415FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5641-6")>
    Public Property Q05A05081AA56416() As Decimal
        Get
            Return Me.q05A05081AA56416Field
        End Get
        Set
            Me.q05A05081AA56416Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56416Specified() As Boolean
        Get
            Return Me.q05A05081AA56416FieldSpecified
        End Get
        Set
            Me.q05A05081AA56416FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5641-7")>
    Public Property Q05A05081AA56417() As Decimal
        Get
            Return Me.q05A05081AA56417Field
        End Get
        Set
            Me.q05A05081AA56417Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56417Specified() As Boolean
        Get
            Return Me.q05A05081AA56417FieldSpecified
        End Get
        Set
            Me.q05A05081AA56417FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5641-8")>
    Public Property Q05A05081AA56418() As Decimal
        Get
            Return Me.q05A05081AA56418Field
        End Get
        Set
            Me.q05A05081AA56418Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56418Specified() As Boolean
        Get
            Return Me.q05A05081AA56418FieldSpecified
        End Get
        Set
            Me.q05A05081AA56418FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5641-9")>
    Public Property Q05A05081AA56419() As Decimal
        Get
            Return Me.q05A05081AA56419Field
        End Get
        Set
            Me.q05A05081AA56419Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56419Specified() As Boolean
        Get
            Return Me.q05A05081AA56419FieldSpecified
        End Get
        Set
            Me.q05A05081AA56419FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes A5641 with Q05A-05081A-A5641-10-soma, mapped to Q05A05081AA564110soma. This is the
    ''' last element whose name carries the 05081A segment.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5641-10-soma")>
    Public Property Q05A05081AA564110soma() As Decimal
        Get
            Return Me.q05A05081AA564110somaField
        End Get
        Set
            Me.q05A05081AA564110somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA564110somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA564110somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA564110somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element names switch from the 05081A segment to 05082A here. A5642 has items 1 to 7 as plain
    ''' values and item 8 as -soma. Q05A-05082A-A5642-1 maps to Q05A05082AA56421.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5642-1")>
    Public Property Q05A05082AA56421() As Decimal
        Get
            Return Me.q05A05082AA56421Field
        End Get
        Set
            Me.q05A05082AA56421Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56421Specified() As Boolean
        Get
            Return Me.q05A05082AA56421FieldSpecified
        End Get
        Set
            Me.q05A05082AA56421FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5642-2")>
    Public Property Q05A05082AA56422() As Decimal
        Get
            Return Me.q05A05082AA56422Field
        End Get
        Set
            Me.q05A05082AA56422Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56422Specified() As Boolean
        Get
            Return Me.q05A05082AA56422FieldSpecified
        End Get
        Set
            Me.q05A05082AA56422FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5642-3")>
    Public Property Q05A05082AA56423() As Decimal
        Get
            Return Me.q05A05082AA56423Field
        End Get
        Set
            Me.q05A05082AA56423Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56423Specified() As Boolean
        Get
            Return Me.q05A05082AA56423FieldSpecified
        End Get
        Set
            Me.q05A05082AA56423FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5642-4")>
    Public Property Q05A05082AA56424() As Decimal
        Get
            Return Me.q05A05082AA56424Field
        End Get
        Set
            Me.q05A05082AA56424Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56424Specified() As Boolean
        Get
            Return Me.q05A05082AA56424FieldSpecified
        End Get
        Set
            Me.q05A05082AA56424FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5642-5")>
    Public Property Q05A05082AA56425() As Decimal
        Get
            Return Me.q05A05082AA56425Field
        End Get
        Set
            Me.q05A05082AA56425Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56425Specified() As Boolean
        Get
            Return Me.q05A05082AA56425FieldSpecified
        End Get
        Set
            Me.q05A05082AA56425FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5642-6")>
    Public Property Q05A05082AA56426() As Decimal
        Get
            Return Me.q05A05082AA56426Field
        End Get
        Set
            Me.q05A05082AA56426Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56426Specified() As Boolean
        Get
            Return Me.q05A05082AA56426FieldSpecified
        End Get
        Set
            Me.q05A05082AA56426FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5642-7")>
    Public Property Q05A05082AA56427() As Decimal
        Get
            Return Me.q05A05082AA56427Field
        End Get
        Set
            Me.q05A05082AA56427Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56427Specified() As Boolean
        Get
            Return Me.q05A05082AA56427FieldSpecified
        End Get
        Set
            Me.q05A05082AA56427FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' In this group the soma entry is item 8, not item 10 as in the 05081A groups. Where the
    ''' suffix falls varies between groups and has to be read from each attribute string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5642-8-soma")>
    Public Property Q05A05082AA56428soma() As Decimal
        Get
            Return Me.q05A05082AA56428somaField
        End Get
        Set
            Me.q05A05082AA56428somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56428somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56428somaFieldSpecified
        End Get
        Set
            Me.q05A05082AA56428somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5643 items 1 to 8 all end in -soma, like the A5640 run but two items shorter.
    ''' Q05A-05082A-A5643-1-soma maps to Q05A05082AA56431soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5643-1-soma")>
    Public Property Q05A05082AA56431soma() As Decimal
        Get
            Return Me.q05A05082AA56431somaField
        End Get
        Set
            Me.q05A05082AA56431somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56431somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56431somaFieldSpecified
        End Get
        Set
            Me.q05A05082AA56431somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5643-2-soma")>
    Public Property Q05A05082AA56432soma() As Decimal
        Get
            Return Me.q05A05082AA56432somaField
        End Get
        Set
            Me.q05A05082AA56432somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56432somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56432somaFieldSpecified
        End Get
        Set
            Me.q05A05082AA56432somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5643-3-soma")>
    Public Property Q05A05082AA56433soma() As Decimal
        Get
            Return Me.q05A05082AA56433somaField
        End Get
        Set
            Me.q05A05082AA56433somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56433somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56433somaFieldSpecified
        End Get
        Set
            Me.q05A05082AA56433somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5643-4-soma")>
    Public Property Q05A05082AA56434soma() As Decimal
        Get
            Return Me.q05A05082AA56434somaField
        End Get
        Set
            Me.q05A05082AA56434somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56434somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56434somaFieldSpecified
        End Get
        Set
            Me.q05A05082AA56434somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5643-5-soma")>
    Public Property Q05A05082AA56435soma() As Decimal
        Get
            Return Me.q05A05082AA56435somaField
        End Get
        Set
            Me.q05A05082AA56435somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56435somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56435somaFieldSpecified
        End Get
        Set
            Me.q05A05082AA56435somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5643-6-soma")>
    Public Property Q05A05082AA56436soma() As Decimal
        Get
            Return Me.q05A05082AA56436somaField
        End Get
        Set
            Me.q05A05082AA56436somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56436somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56436somaFieldSpecified
        End Get
        Set
            Me.q05A05082AA56436somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5643-7-soma")>
    Public Property Q05A05082AA56437soma() As Decimal
        Get
            Return Me.q05A05082AA56437somaField
        End Get
        Set
            Me.q05A05082AA56437somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56437somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56437somaFieldSpecified
        End Get
        Set
            Me.q05A05082AA56437somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Item 8 and last of the A5643 soma run. It maps to Q05A05082AA56438soma, with its flag paired
    ''' by the usual Specified name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5643-8-soma")>
    Public Property Q05A05082AA56438soma() As Decimal
        Get
            Return Me.q05A05082AA56438somaField
        End Get
        Set
            Me.q05A05082AA56438somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56438somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56438somaFieldSpecified
        End Get
        Set
            Me.q05A05082AA56438somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens A5644, whose entries are plain values without the soma suffix. Q05A-05082A-A5644-1
    ''' maps to Q05A05082AA56441.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5644-1")>
    Public Property Q05A05082AA56441() As Decimal
        Get
            Return Me.q05A05082AA56441Field
        End Get
        Set
            Me.q05A05082AA56441Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56441Specified() As Boolean
        Get
            Return Me.q05A05082AA56441FieldSpecified
        End Get
        Set
            Me.q05A05082AA56441FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5644-2")>
    Public Property Q05A05082AA56442() As Decimal
        Get
            Return Me.q05A05082AA56442Field
        End Get
        Set
            Me.q05A05082AA56442Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56442Specified() As Boolean
        Get
            Return Me.q05A05082AA56442FieldSpecified
        End Get
        Set
            Me.q05A05082AA56442FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5644-3")>
    Public Property Q05A05082AA56443() As Decimal
        Get
            Return Me.q05A05082AA56443Field
        End Get
        Set
            Me.q05A05082AA56443Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56443Specified() As Boolean
        Get
            Return Me.q05A05082AA56443FieldSpecified
        End Get
        Set
            Me.q05A05082AA56443FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5644-4")>
    Public Property Q05A05082AA56444() As Decimal
        Get
            Return Me.q05A05082AA56444Field
        End Get
        Set
            Me.q05A05082AA56444Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56444Specified() As Boolean
        Get
            Return Me.q05A05082AA56444FieldSpecified
        End Get
        Set
            Me.q05A05082AA56444FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5644-5")>
    Public Property Q05A05082AA56445() As Decimal
        Get
            Return Me.q05A05082AA56445Field
        End Get
        Set
            Me.q05A05082AA56445Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56445Specified() As Boolean
        Get
            Return Me.q05A05082AA56445FieldSpecified
        End Get
        Set
            Me.q05A05082AA56445FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Item 6 of A5644. The attribute string Q05A-05082A-A5644-6 maps to Q05A05082AA56446 by the
    ''' same hyphen-removal rule.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5644-6")>
    Public Property Q05A05082AA56446() As Decimal
        Get
            ' Returns the stored number directly, with no conversion or default substitution.
            Return Me.q05A05082AA56446Field
        End Get
        Set
            ' Stores the given Decimal unchanged, like the other setters in this class. No range,
            ' sign or scale check is applied.
            Me.q05A05082AA56446Field = value
        End Set
    End Property

End Class
