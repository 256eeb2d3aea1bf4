' Holds a block of optional numeric XML elements for AnexoBType as read/write properties that
' XmlSerializer maps to hyphenated element names, covering groups B0627 through B0645. Every group
' puts a Long in its -1 and -3 slots and a Decimal in its -2 and -4 slots, and each value is
' paired with a Boolean Specified property over its own field. The serializer writes a value's
' element only while that flag is True, and sets the flag to True when it reads the element back
' in. XmlIgnore keeps every flag out of the XML itself. A writer must set both members of a pair,
' and a reader must test the flag before trusting a zero, since an absent element leaves a new
' object's value at 0 just as an explicit 0 would.
Option Strict Off
Option Explicit On

Partial Public Class AnexoBType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06264Specified() As Boolean
        Get
            ' XmlSerializer finds this Boolean by its Specified suffix and reads it before writing
            ' the element it pairs with; a False here means that element is left out. XmlIgnore
            ' keeps the flag itself from being written.
            Return Me.q062B06264FieldSpecified
        End Get
        Set
            ' Setting True forces the paired element out even if its value is still the default;
            ' setting False hides it without clearing anything.
            Me.q062B06264FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0627-1")>  _
    Public Property Q062B06271() As Long
        Get
            ' The hyphenated XML name cannot be a VB identifier, so the attribute carries it and
            ' the property drops the hyphens: Q062-B0627-1 becomes Q062B06271, with the last digit
            ' naming the slot.
            Return Me.q062B06271Field
        End Get
        Set
            ' Storing a number leaves q062B06271FieldSpecified alone, so after Q062B06271 = 42 the
            ' serializer still omits Q062-B0627-1 until Q062B06271Specified is also set to True.
            Me.q062B06271Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06271Specified() As Boolean
        Get
            ' On an object produced by deserialization this is True when Q062-B0627-1 was present
            ' in the input, which is the only way to tell a written 0 from a missing element.
            Return Me.q062B06271FieldSpecified
        End Get
        Set
            ' Clearing the flag keeps q062B06271Field as it was; setting it True again brings back
            ' the old number, not 0.
            Me.q062B06271FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0627-2")>  _
    Public Property Q062B06272() As Decimal
        Get
            ' A Decimal is written in invariant format with a period separator and keeps its
            ' stored scale, so 12.50D is written as 12.50 while 12.5D is written as 12.5.
            Return Me.q062B06272Field
        End Get
        Set
            ' No rounding or range check happens on the way in; the Decimal is stored exactly as
            ' given.
            Me.q062B06272Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06272Specified() As Boolean
        Get
            Return Me.q062B06272FieldSpecified
        End Get
        Set
            Me.q062B06272FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0627-3")>  _
    Public Property Q062B06273() As Long
        Get
            ' A Long spans -9223372036854775808 to 9223372036854775807; text in Q062-B0627-3
            ' beyond that range, or with a fraction such as 3.0, makes deserialization throw
            ' before this field is reached.
            Return Me.q062B06273Field
        End Get
        Set
            Me.q062B06273Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06273Specified() As Boolean
        Get
            Return Me.q062B06273FieldSpecified
        End Get
        Set
            ' True with q062B06273Field still at 0 writes the element with the text 0, which a
            ' reader cannot tell apart from a real zero.
            Me.q062B06273FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0627-4")>  _
    Public Property Q062B06274() As Decimal
        Get
            Return Me.q062B06274Field
        End Get
        Set
            ' Negative amounts pass through unchanged; -0.75D is written as -0.75.
            Me.q062B06274Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06274Specified() As Boolean
        Get
            Return Me.q062B06274FieldSpecified
        End Get
        Set
            ' The flag and its value are separate fields, so anything that copies this object
            ' member by member must copy the flag too, or the copy serializes differently.
            Me.q062B06274FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0628-1")>  _
    Public Property Q062B06281() As Long
        Get
            ' Slot -1 of each group, like Q062-B0628-1 here, carries a whole number as Long; an
            ' element holding 1,000 fails to parse because group separators are not accepted.
            Return Me.q062B06281Field
        End Get
        Set
            ' Assigning 0 here is indistinguishable in memory from never assigning; only
            ' q062B06281FieldSpecified records whether the element should appear.
            Me.q062B06281Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06281Specified() As Boolean
        Get
            Return Me.q062B06281FieldSpecified
        End Get
        Set
            ' Set this True after filling Q062B06281 when building output; the order of the two
            ' assignments does not matter since neither reads the other.
            Me.q062B06281FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0628-2")>  _
    Public Property Q062B06282() As Decimal
        Get
            Return Me.q062B06282Field
        End Get
        Set
            ' The Decimal parser used on reading accepts a leading sign and a period but not an
            ' exponent, so 1E3 in Q062-B0628-2 fails while 1000 succeeds.
            Me.q062B06282Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06282Specified() As Boolean
        Get
            ' Reading Q062B06282 without first checking this flag returns 0D on a fresh object
            ' whether or not the element existed.
            Return Me.q062B06282FieldSpecified
        End Get
        Set
            Me.q062B06282FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0628-3")>  _
    Public Property Q062B06283() As Long
        Get
            Return Me.q062B06283Field
        End Get
        Set
            ' Surrounding whitespace in the element text is tolerated when reading, so a value
            ' written as 7 with spaces on either side still lands here as 7.
            Me.q062B06283Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06283Specified() As Boolean
        Get
            Return Me.q062B06283FieldSpecified
        End Get
        Set
            ' A False flag makes the serializer skip Q062-B0628-3 entirely; no empty element is
            ' written in its place.
            Me.q062B06283FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0628-4")>  _
    Public Property Q062B06284() As Decimal
        Get
            Return Me.q062B06284Field
        End Get
        Set
            ' Slot -4, like slot -2, keeps decimal fractions; 0.10D and 0.1D compare equal yet are
            ' written with different digit counts.
            Me.q062B06284Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06284Specified() As Boolean
        Get
            Return Me.q062B06284FieldSpecified
        End Get
        Set
            ' Because XmlIgnore hides this property, an element named Q062B06284Specified in the
            ' input is not bound to it.
            Me.q062B06284FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0629-1")>  _
    Public Property Q062B06291() As Long
        Get
            ' Maps Q062-B0629-1: group 0629, slot 1, read as Long.
            Return Me.q062B06291Field
        End Get
        Set
            ' The setter only copies the number; nothing ties it to q062B06291FieldSpecified,
            ' which callers set on their own.
            Me.q062B06291Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06291Specified() As Boolean
        Get
            Return Me.q062B06291FieldSpecified
        End Get
        Set
            ' When deserializing, the serializer assigns True here as part of reading
            ' Q062-B0629-1, so a caller never needs to set it on input.
            Me.q062B06291FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0629-2")>  _
    Public Property Q062B06292() As Decimal
        Get
            ' Decimal covers about 28 to 29 significant digits, enough to carry amounts such as
            ' 123456789.12 without the binary rounding a Double would add.
            Return Me.q062B06292Field
        End Get
        Set
            Me.q062B06292Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06292Specified() As Boolean
        Get
            Return Me.q062B06292FieldSpecified
        End Get
        Set
            ' Forgetting this after setting Q062B06292 is the usual reason a filled value never
            ' shows up in the XML.
            Me.q062B06292FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0629-3")>  _
    Public Property Q062B06293() As Long
        Get
            ' An empty element such as an opening tag directly followed by its closing tag fails
            ' to parse as a Long and aborts deserialization instead of leaving 0 here.
            Return Me.q062B06293Field
        End Get
        Set
            Me.q062B06293Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06293Specified() As Boolean
        Get
            Return Me.q062B06293FieldSpecified
        End Get
        Set
            ' The flag alone decides output for Q062-B0629-3; the serializer does not compare the
            ' value with any default.
            Me.q062B06293FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0629-4")>  _
    Public Property Q062B06294() As Decimal
        Get
            Return Me.q062B06294Field
        End Get
        Set
            ' The getter and setter are plain field copies, so reading back always yields the last
            ' stored Decimal, scale included.
            Me.q062B06294Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06294Specified() As Boolean
        Get
            Return Me.q062B06294FieldSpecified
        End Get
        Set
            ' Leaving this False is how a caller drops Q062-B0629-4 from a document that was read
            ' in with it.
            Me.q062B06294FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0630-1")>  _
    Public Property Q062B06301() As Long
        Get
            ' Q062-B0630-1 splits the same way as every group here: 0630 is the group, 1 the slot,
            ' joined as Q062B06301.
            Return Me.q062B06301Field
        End Get
        Set
            ' A Long can hold any whole count in its range without loss, but assigning one does
            ' not make Q062-B0630-1 appear by itself.
            Me.q062B06301Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06301Specified() As Boolean
        Get
            Return Me.q062B06301FieldSpecified
        End Get
        Set
            ' Assign True to publish the value; assign False to suppress it while keeping
            ' q062B06301Field for later.
            Me.q062B06301FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0630-2")>  _
    Public Property Q062B06302() As Decimal
        Get
            ' Worked case: Q062B06302 = 3.5D with Q062B06302Specified = True writes Q062-B0630-2
            ' with the text 3.5.
            Return Me.q062B06302Field
        End Get
        Set
            Me.q062B06302Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06302Specified() As Boolean
        Get
            Return Me.q062B06302FieldSpecified
        End Get
        Set
            ' A new object starts with this flag False, so none of its elements are written until
            ' each flag is set.
            Me.q062B06302FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0630-3")>  _
    Public Property Q062B06303() As Long
        Get
            ' A leading plus sign is accepted on reading, so +15 in Q062-B0630-3 stores 15.
            Return Me.q062B06303Field
        End Get
        Set
            Me.q062B06303Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06303Specified() As Boolean
        Get
            Return Me.q062B06303FieldSpecified
        End Get
        Set
            ' Slot -3 follows the same pattern as slot -1: Long value, separate Boolean flag, no
            ' link between them in code.
            Me.q062B06303FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0630-4")>  _
    Public Property Q062B06304() As Decimal
        Get
            Return Me.q062B06304Field
        End Get
        Set
            ' Values like 1000000.00D keep their two trailing zeros when written, since Decimal
            ' keeps scale.
            Me.q062B06304Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06304Specified() As Boolean
        Get
            Return Me.q062B06304FieldSpecified
        End Get
        Set
            ' Reading this does not look at q062B06304Field; a True flag paired with a 0 value is
            ' a legal, written state.
            Me.q062B06304FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0631-1")>  _
    Public Property Q062B06311() As Long
        Get
            ' Group 0631 begins here with Q062-B0631-1 as a Long.
            Return Me.q062B06311Field
        End Get
        Set
            ' Overwriting the value of a pair whose flag is already True changes what is written
            ' without any further call.
            Me.q062B06311Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06311Specified() As Boolean
        Get
            Return Me.q062B06311FieldSpecified
        End Get
        Set
            ' If the same object is deserialized into repeatedly by hand, a flag set True earlier
            ' stays True unless cleared here.
            Me.q062B06311FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0631-2")>  _
    Public Property Q062B06312() As Decimal
        Get
            ' A thousands separator in Q062-B0631-2 makes reading fail; 1,234.5 is rejected and
            ' 1234.5 accepted.
            Return Me.q062B06312Field
        End Get
        Set
            Me.q062B06312Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06312Specified() As Boolean
        Get
            Return Me.q062B06312FieldSpecified
        End Get
        Set
            ' Pair Q062B06312 with this flag; the two are independent storage locations.
            Me.q062B06312FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0631-3")>  _
    Public Property Q062B06313() As Long
        Get
            ' Out-of-range text such as 9223372036854775808 in Q062-B0631-3 overflows a Long and
            ' deserialization throws rather than storing a truncated number.
            Return Me.q062B06313Field
        End Get
        Set
            Me.q062B06313Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06313Specified() As Boolean
        Get
            Return Me.q062B06313FieldSpecified
        End Get
        Set
            ' Setting True here without giving Q062B06313 a value writes Q062-B0631-3 as 0.
            Me.q062B06313FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0631-4")>  _
    Public Property Q062B06314() As Decimal
        Get
            Return Me.q062B06314Field
        End Get
        Set
            ' The Decimal is held as given; two objects holding 5D and 5.000D write different text
            ' for equal numbers.
            Me.q062B06314Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06314Specified() As Boolean
        Get
            Return Me.q062B06314FieldSpecified
        End Get
        Set
            ' Clear to omit Q062-B0631-4; the serializer writes no placeholder when the flag is
            ' False.
            Me.q062B06314FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0632-1")>  _
    Public Property Q062B06321() As Long
        Get
            ' Q062-B0632-1: slot 1 of group 0632, whole number.
            Return Me.q062B06321Field
        End Get
        Set
            ' Storing a value leaves q062B06321FieldSpecified untouched; both must be set for the
            ' element to appear.
            Me.q062B06321Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06321Specified() As Boolean
        Get
            Return Me.q062B06321FieldSpecified
        End Get
        Set
            ' On input, a present Q062-B0632-1 sets this True; an absent one leaves it at False on
            ' a fresh object.
            Me.q062B06321FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0632-2")>  _
    Public Property Q062B06322() As Decimal
        Get
            ' Slot -2 of group 0632 holds a Decimal, written with a period regardless of the
            ' machine's regional settings.
            Return Me.q062B06322Field
        End Get
        Set
            Me.q062B06322Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06322Specified() As Boolean
        Get
            Return Me.q062B06322FieldSpecified
        End Get
        Set
            ' Callers reading the document should branch on this flag rather than on Q062B06322
            ' being nonzero, since 0 is a valid written amount.
            Me.q062B06322FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0632-3")>  _
    Public Property Q062B06323() As Long
        Get
            ' A fractional number like 2.5 in Q062-B0632-3 does not parse as a Long, so input for
            ' this slot must be whole.
            Return Me.q062B06323Field
        End Get
        Set
            Me.q062B06323Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06323Specified() As Boolean
        Get
            Return Me.q062B06323FieldSpecified
        End Get
        Set
            ' Hidden from XML by XmlIgnore; the value travels only through the Q062-B0632-3
            ' element.
            Me.q062B06323FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0632-4")>  _
    Public Property Q062B06324() As Decimal
        Get
            Return Me.q062B06324Field
        End Get
        Set
            ' Store any Decimal here; nothing limits precision beyond the type's own range.
            Me.q062B06324Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06324Specified() As Boolean
        Get
            Return Me.q062B06324FieldSpecified
        End Get
        Set
            ' False keeps Q062-B0632-4 out of the output even after Q062B06324 was assigned.
            Me.q062B06324FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0633-1")>  _
    Public Property Q062B06331() As Long
        Get
            ' Group 0633 maps Q062-B0633-1 to this Long.
            Return Me.q062B06331Field
        End Get
        Set
            ' Assign together with Q062B06331Specified = True to emit the element.
            Me.q062B06331Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06331Specified() As Boolean
        Get
            Return Me.q062B06331FieldSpecified
        End Get
        Set
            ' Toggling this leaves the stored Long intact, so a value can be hidden and shown
            ' again without re-entering it.
            Me.q062B06331FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0633-2")>  _
    Public Property Q062B06332() As Decimal
        Get
            ' Example: 0.005D is written as 0.005; a Decimal with no fraction, such as 40D, is
            ' written as 40.
            Return Me.q062B06332Field
        End Get
        Set
            Me.q062B06332Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06332Specified() As Boolean
        Get
            Return Me.q062B06332FieldSpecified
        End Get
        Set
            ' When True, the serializer writes whatever q062B06332Field holds, including 0D.
            Me.q062B06332FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0633-3")>  _
    Public Property Q062B06333() As Long
        Get
            ' Negative whole numbers are accepted on reading; -12 stores -12 here.
            Return Me.q062B06333Field
        End Get
        Set
            Me.q062B06333Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06333Specified() As Boolean
        Get
            Return Me.q062B06333FieldSpecified
        End Get
        Set
            ' A new instance reports False here until a caller or the deserializer sets it.
            Me.q062B06333FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0633-4")>  _
    Public Property Q062B06334() As Decimal
        Get
            Return Me.q062B06334Field
        End Get
        Set
            ' Decimal stores slot -4 values without binary rounding, so 0.1D plus 0.2D equals 0.3D
            ' exactly.
            Me.q062B06334Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06334Specified() As Boolean
        Get
            Return Me.q062B06334FieldSpecified
        End Get
        Set
            ' The serializer checks this before writing Q062-B0633-4; setting it after
            ' serialization has no effect on XML already produced.
            Me.q062B06334FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0634-1")>  _
    Public Property Q062B06341() As Long
        Get
            ' Group 0634 begins with Q062-B0634-1 as a Long.
            Return Me.q062B06341Field
        End Get
        Set
            ' Nothing here validates the number; any Long, including 0 and negatives, is stored.
            Me.q062B06341Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06341Specified() As Boolean
        Get
            Return Me.q062B06341FieldSpecified
        End Get
        Set
            ' True after reading means Q062-B0634-1 appeared in the input, even if its text was 0.
            Me.q062B06341FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0634-2")>  _
    Public Property Q062B06342() As Decimal
        Get
            ' Slot -2 in group 0634 carries a Decimal amount.
            Return Me.q062B06342Field
        End Get
        Set
            Me.q062B06342Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06342Specified() As Boolean
        Get
            Return Me.q062B06342FieldSpecified
        End Get
        Set
            ' Keep this in step with Q062B06342 whenever the value is meant to be written.
            Me.q062B06342FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0634-3")>  _
    Public Property Q062B06343() As Long
        Get
            ' Text like 1E2 fails here because exponents are not accepted for a Long.
            Return Me.q062B06343Field
        End Get
        Set
            Me.q062B06343Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06343Specified() As Boolean
        Get
            Return Me.q062B06343FieldSpecified
        End Get
        Set
            ' The setter stores whatever Boolean it receives; it does not check whether
            ' q062B06343Field was ever assigned.
            Me.q062B06343FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0634-4")>  _
    Public Property Q062B06344() As Decimal
        Get
            ' Both Decimal slots in this group read and write through plain field copies.
            Return Me.q062B06344Field
        End Get
        Set
            Me.q062B06344Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06344Specified() As Boolean
        Get
            Return Me.q062B06344FieldSpecified
        End Get
        Set
            ' A False flag leaves Q062-B0634-4 out; any value in q062B06344Field is kept.
            Me.q062B06344FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0635-1")>  _
    Public Property Q062B06351() As Long
        Get
            ' Group 0635 maps Q062-B0635-1 to this Long.
            Return Me.q062B06351Field
        End Get
        Set
            ' Assigning here does not publish the value; Q062B06351Specified must also be True.
            Me.q062B06351Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06351Specified() As Boolean
        Get
            Return Me.q062B06351FieldSpecified
        End Get
        Set
            ' Set by the deserializer when Q062-B0635-1 is read, cleared only by explicit
            ' assignment.
            Me.q062B06351FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0635-2")>  _
    Public Property Q062B06352() As Decimal
        Get
            ' Decimal slot -2 of group 0635; text with a comma decimal separator such as 4,5 is
            ' rejected on reading.
            Return Me.q062B06352Field
        End Get
        Set
            Me.q062B06352Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06352Specified() As Boolean
        Get
            Return Me.q062B06352FieldSpecified
        End Get
        Set
            ' Emitting Q062-B0635-2 depends only on this flag, not on the value.
            Me.q062B06352FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0635-3")>  _
    Public Property Q062B06353() As Long
        Get
            ' Whitespace around the digits is tolerated when reading this Long slot.
            Return Me.q062B06353Field
        End Get
        Set
            Me.q062B06353Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06353Specified() As Boolean
        Get
            Return Me.q062B06353FieldSpecified
        End Get
        Set
            ' Clearing this after reading a document drops Q062-B0635-3 from the next write.
            Me.q062B06353FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0635-4")>  _
    Public Property Q062B06354() As Decimal
        Get
            Return Me.q062B06354Field
        End Get
        Set
            ' Scale is preserved end to end: 8.000D written and read back stays 8.000D.
            Me.q062B06354Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06354Specified() As Boolean
        Get
            Return Me.q062B06354FieldSpecified
        End Get
        Set
            ' The same flag rule applies here as for the rest of the block: False means no
            ' element.
            Me.q062B06354FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0636-1")>  _
    Public Property Q062B06361() As Long
        Get
            ' Group 0636 starts here with Q062-B0636-1.
            Return Me.q062B06361Field
        End Get
        Set
            ' The value is stored alone; q062B06361FieldSpecified decides whether it is written.
            Me.q062B06361Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06361Specified() As Boolean
        Get
            Return Me.q062B06361FieldSpecified
        End Get
        Set
            ' A fresh object leaves this False, so Q062-B0636-1 is skipped unless set.
            Me.q062B06361FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0636-2")>  _
    Public Property Q062B06362() As Decimal
        Get
            ' Slot -2 of group 0636 uses Decimal, written with a period separator.
            Return Me.q062B06362Field
        End Get
        Set
            Me.q062B06362Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06362Specified() As Boolean
        Get
            Return Me.q062B06362FieldSpecified
        End Get
        Set
            ' Test this before relying on Q062B06362; 0D comes back for both an omitted element
            ' and a written zero.
            Me.q062B06362FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0636-3")>  _
    Public Property Q062B06363() As Long
        Get
            ' Whole numbers only; 10.0 in Q062-B0636-3 fails to parse.
            Return Me.q062B06363Field
        End Get
        Set
            Me.q062B06363Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06363Specified() As Boolean
        Get
            Return Me.q062B06363FieldSpecified
        End Get
        Set
            ' True with a stored 0 writes the element holding 0.
            Me.q062B06363FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0636-4")>  _
    Public Property Q062B06364() As Decimal
        Get
            Return Me.q062B06364Field
        End Get
        Set
            ' Any Decimal passes through; there is no rounding to a fixed number of places.
            Me.q062B06364Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06364Specified() As Boolean
        Get
            Return Me.q062B06364FieldSpecified
        End Get
        Set
            ' Hiding Q062-B0636-4 with False keeps the value for later output.
            Me.q062B06364FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0637-1")>  _
    Public Property Q062B06371() As Long
        Get
            ' Group 0637 maps Q062-B0637-1 to this Long.
            Return Me.q062B06371Field
        End Get
        Set
            ' Set Q062B06371Specified too, or this value stays out of the XML.
            Me.q062B06371Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06371Specified() As Boolean
        Get
            Return Me.q062B06371FieldSpecified
        End Get
        Set
            ' Set True by the deserializer when Q062-B0637-1 is present in the input.
            Me.q062B06371FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0637-2")>  _
    Public Property Q062B06372() As Decimal
        Get
            ' Decimal slot -2 of group 0637.
            Return Me.q062B06372Field
        End Get
        Set
            Me.q062B06372Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06372Specified() As Boolean
        Get
            Return Me.q062B06372FieldSpecified
        End Get
        Set
            ' The flag is independent storage; assigning Q062B06372 never changes it.
            Me.q062B06372FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0637-3")>  _
    Public Property Q062B06373() As Long
        Get
            ' A value past the Long range in Q062-B0637-3 stops deserialization with an exception.
            Return Me.q062B06373Field
        End Get
        Set
            Me.q062B06373Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06373Specified() As Boolean
        Get
            Return Me.q062B06373FieldSpecified
        End Get
        Set
            ' XmlIgnore keeps this out of the output; only its effect on Q062-B0637-3 is visible.
            Me.q062B06373FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0637-4")>  _
    Public Property Q062B06374() As Decimal
        Get
            Return Me.q062B06374Field
        End Get
        Set
            ' Trailing zeros entered here appear in the written text, as with every Decimal slot.
            Me.q062B06374Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06374Specified() As Boolean
        Get
            Return Me.q062B06374FieldSpecified
        End Get
        Set
            ' Leave False to omit Q062-B0637-4.
            Me.q062B06374FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0638-1")>  _
    Public Property Q062B06381() As Long
        Get
            ' Group 0638 begins with Q062-B0638-1 as a Long.
            Return Me.q062B06381Field
        End Get
        Set
            ' Store the number, then set Q062B06381Specified = True for it to be written.
            Me.q062B06381Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06381Specified() As Boolean
        Get
            Return Me.q062B06381FieldSpecified
        End Get
        Set
            ' Clearing this suppresses Q062-B0638-1 without resetting q062B06381Field.
            Me.q062B06381FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0638-2")>  _
    Public Property Q062B06382() As Decimal
        Get
            ' Decimal slot -2 of group 0638; 1E3 is rejected on reading.
            Return Me.q062B06382Field
        End Get
        Set
            Me.q062B06382Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06382Specified() As Boolean
        Get
            Return Me.q062B06382FieldSpecified
        End Get
        Set
            ' Flag for Q062-B0638-2; True means the element is written with the current value.
            Me.q062B06382FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0638-3")>  _
    Public Property Q062B06383() As Long
        Get
            ' Slot -3 of group 0638 takes whole numbers only.
            Return Me.q062B06383Field
        End Get
        Set
            Me.q062B06383Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06383Specified() As Boolean
        Get
            Return Me.q062B06383FieldSpecified
        End Get
        Set
            ' After deserializing, False here means Q062-B0638-3 was absent.
            Me.q062B06383FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0638-4")>  _
    Public Property Q062B06384() As Decimal
        Get
            Return Me.q062B06384Field
        End Get
        Set
            ' Decimal slot -4, stored without any range check.
            Me.q062B06384Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06384Specified() As Boolean
        Get
            Return Me.q062B06384FieldSpecified
        End Get
        Set
            ' False omits Q062-B0638-4; the value stays stored.
            Me.q062B06384FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0639-1")>  _
    Public Property Q062B06391() As Long
        Get
            ' Group 0639 maps Q062-B0639-1 to this Long.
            Return Me.q062B06391Field
        End Get
        Set
            ' Setting the Long does not mark it for output.
            Me.q062B06391Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06391Specified() As Boolean
        Get
            Return Me.q062B06391FieldSpecified
        End Get
        Set
            ' Set True to write Q062-B0639-1, even when the value is 0.
            Me.q062B06391FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0639-2")>  _
    Public Property Q062B06392() As Decimal
        Get
            ' Decimal slot -2 of group 0639, written in invariant format.
            Return Me.q062B06392Field
        End Get
        Set
            Me.q062B06392Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06392Specified() As Boolean
        Get
            Return Me.q062B06392FieldSpecified
        End Get
        Set
            ' Check this before using Q062B06392 to tell a missing element from zero.
            Me.q062B06392FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0639-3")>  _
    Public Property Q062B06393() As Long
        Get
            ' An empty Q062-B0639-3 fails to parse rather than becoming 0.
            Return Me.q062B06393Field
        End Get
        Set
            Me.q062B06393Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06393Specified() As Boolean
        Get
            Return Me.q062B06393FieldSpecified
        End Get
        Set
            ' Flag for slot -3; no element is written while it is False.
            Me.q062B06393FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0639-4")>  _
    Public Property Q062B06394() As Decimal
        Get
            Return Me.q062B06394Field
        End Get
        Set
            ' Decimal slot -4 keeps the scale given, so 2.50D is written as 2.50.
            Me.q062B06394Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06394Specified() As Boolean
        Get
            Return Me.q062B06394FieldSpecified
        End Get
        Set
            ' Toggling this does not change q062B06394Field.
            Me.q062B06394FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0640-1")>  _
    Public Property Q062B06401() As Long
        Get
            ' Group 0640 starts with Q062-B0640-1.
            Return Me.q062B06401Field
        End Get
        Set
            ' The setter copies the Long only; the paired flag is set separately.
            Me.q062B06401Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06401Specified() As Boolean
        Get
            Return Me.q062B06401FieldSpecified
        End Get
        Set
            ' The deserializer sets this True when Q062-B0640-1 appears.
            Me.q062B06401FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0640-2")>  _
    Public Property Q062B06402() As Decimal
        Get
            ' Decimal slot -2 of group 0640; comma separators are not accepted on reading.
            Return Me.q062B06402Field
        End Get
        Set
            Me.q062B06402Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06402Specified() As Boolean
        Get
            Return Me.q062B06402FieldSpecified
        End Get
        Set
            ' False keeps Q062-B0640-2 out of the XML regardless of the value.
            Me.q062B06402FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0640-3")>  _
    Public Property Q062B06403() As Long
        Get
            ' Whole number slot -3; a leading minus sign is accepted.
            Return Me.q062B06403Field
        End Get
        Set
            Me.q062B06403Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06403Specified() As Boolean
        Get
            Return Me.q062B06403FieldSpecified
        End Get
        Set
            ' True writes Q062-B0640-3 with whatever the field holds, 0 included.
            Me.q062B06403FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0640-4")>  _
    Public Property Q062B06404() As Decimal
        Get
            Return Me.q062B06404Field
        End Get
        Set
            ' Decimal slot -4, no rounding applied.
            Me.q062B06404Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06404Specified() As Boolean
        Get
            Return Me.q062B06404FieldSpecified
        End Get
        Set
            ' Clearing this omits Q062-B0640-4 but keeps the value.
            Me.q062B06404FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0641-1")>  _
    Public Property Q062B06411() As Long
        Get
            ' Group 0641 maps Q062-B0641-1 to this Long.
            Return Me.q062B06411Field
        End Get
        Set
            ' Pair with Q062B06411Specified = True to write the element.
            Me.q062B06411Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06411Specified() As Boolean
        Get
            Return Me.q062B06411FieldSpecified
        End Get
        Set
            ' A fresh object holds False here until set.
            Me.q062B06411FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0641-2")>  _
    Public Property Q062B06412() As Decimal
        Get
            ' Decimal slot -2 of group 0641.
            Return Me.q062B06412Field
        End Get
        Set
            Me.q062B06412Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06412Specified() As Boolean
        Get
            Return Me.q062B06412FieldSpecified
        End Get
        Set
            ' Only this flag decides whether Q062-B0641-2 is written.
            Me.q062B06412FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0641-3")>  _
    Public Property Q062B06413() As Long
        Get
            ' Fractional text such as 1.5 fails to parse into this Long slot.
            Return Me.q062B06413Field
        End Get
        Set
            Me.q062B06413Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06413Specified() As Boolean
        Get
            Return Me.q062B06413FieldSpecified
        End Get
        Set
            ' Hidden from XML; controls Q062-B0641-3 output.
            Me.q062B06413FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0641-4")>  _
    Public Property Q062B06414() As Decimal
        Get
            Return Me.q062B06414Field
        End Get
        Set
            ' Decimal slot -4, stored exactly as given.
            Me.q062B06414Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06414Specified() As Boolean
        Get
            Return Me.q062B06414FieldSpecified
        End Get
        Set
            ' False omits Q062-B0641-4.
            Me.q062B06414FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0642-1")>  _
    Public Property Q062B06421() As Long
        Get
            ' Group 0642 begins with Q062-B0642-1.
            Return Me.q062B06421Field
        End Get
        Set
            ' Assigning here leaves q062B06421FieldSpecified unchanged.
            Me.q062B06421Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06421Specified() As Boolean
        Get
            Return Me.q062B06421FieldSpecified
        End Get
        Set
            ' True after reading means Q062-B0642-1 was present, even with text 0.
            Me.q062B06421FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0642-2")>  _
    Public Property Q062B06422() As Decimal
        Get
            ' Decimal slot -2 of group 0642, period separator on output.
            Return Me.q062B06422Field
        End Get
        Set
            Me.q062B06422Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06422Specified() As Boolean
        Get
            Return Me.q062B06422FieldSpecified
        End Get
        Set
            ' Check this before trusting a zero in Q062B06422.
            Me.q062B06422FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0642-3")>  _
    Public Property Q062B06423() As Long
        Get
            ' Whole number slot -3; values past the Long range make reading throw.
            Return Me.q062B06423Field
        End Get
        Set
            Me.q062B06423Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06423Specified() As Boolean
        Get
            Return Me.q062B06423FieldSpecified
        End Get
        Set
            ' Set True to write Q062-B0642-3.
            Me.q062B06423FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0642-4")>  _
    Public Property Q062B06424() As Decimal
        Get
            Return Me.q062B06424Field
        End Get
        Set
            ' Decimal slot -4 preserves trailing zeros.
            Me.q062B06424Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06424Specified() As Boolean
        Get
            Return Me.q062B06424FieldSpecified
        End Get
        Set
            ' False leaves Q062-B0642-4 out without clearing it.
            Me.q062B06424FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0643-1")>  _
    Public Property Q062B06431() As Long
        Get
            ' Group 0643 maps Q062-B0643-1 to this Long.
            Return Me.q062B06431Field
        End Get
        Set
            ' Storing a value does not publish it; the paired flag must be True.
            Me.q062B06431Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06431Specified() As Boolean
        Get
            Return Me.q062B06431FieldSpecified
        End Get
        Set
            ' Clear this to drop Q062-B0643-1 from output.
            Me.q062B06431FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0643-2")>  _
    Public Property Q062B06432() As Decimal
        Get
            ' Decimal slot -2 of group 0643; exponents are rejected on reading.
            Return Me.q062B06432Field
        End Get
        Set
            Me.q062B06432Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06432Specified() As Boolean
        Get
            Return Me.q062B06432FieldSpecified
        End Get
        Set
            ' Flag for Q062-B0643-2, set True by the deserializer when it is read.
            Me.q062B06432FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0643-3")>  _
    Public Property Q062B06433() As Long
        Get
            ' Whole numbers only in slot -3.
            Return Me.q062B06433Field
        End Get
        Set
            Me.q062B06433Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06433Specified() As Boolean
        Get
            Return Me.q062B06433FieldSpecified
        End Get
        Set
            ' True with value 0 writes the element with 0.
            Me.q062B06433FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0643-4")>  _
    Public Property Q062B06434() As Decimal
        Get
            Return Me.q062B06434Field
        End Get
        Set
            ' Decimal slot -4, no range check here.
            Me.q062B06434Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06434Specified() As Boolean
        Get
            Return Me.q062B06434FieldSpecified
        End Get
        Set
            ' False omits Q062-B0643-4.
            Me.q062B06434FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0644-1")>  _
    Public Property Q062B06441() As Long
        Get
            ' Group 0644 starts with Q062-B0644-1.
            Return Me.q062B06441Field
        End Get
        Set
            ' The Long is stored alone; the flag is separate.
            Me.q062B06441Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06441Specified() As Boolean
        Get
            Return Me.q062B06441FieldSpecified
        End Get
        Set
            ' A new object reports False here until set.
            Me.q062B06441FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0644-2")>  _
    Public Property Q062B06442() As Decimal
        Get
            ' Decimal slot -2 of group 0644.
            Return Me.q062B06442Field
        End Get
        Set
            Me.q062B06442Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06442Specified() As Boolean
        Get
            Return Me.q062B06442FieldSpecified
        End Get
        Set
            ' Only this flag governs whether Q062-B0644-2 is written.
            Me.q062B06442FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0644-3")>  _
    Public Property Q062B06443() As Long
        Get
            ' Slot -3 takes whole numbers; 3.0 fails to parse.
            Return Me.q062B06443Field
        End Get
        Set
            Me.q062B06443Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06443Specified() As Boolean
        Get
            Return Me.q062B06443FieldSpecified
        End Get
        Set
            ' Hidden by XmlIgnore; controls Q062-B0644-3.
            Me.q062B06443FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0644-4")>  _
    Public Property Q062B06444() As Decimal
        Get
            Return Me.q062B06444Field
        End Get
        Set
            ' Decimal slot -4 keeps the given scale.
            Me.q062B06444Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06444Specified() As Boolean
        Get
            Return Me.q062B06444FieldSpecified
        End Get
        Set
            ' False omits Q062-B0644-4 and keeps the value.
            Me.q062B06444FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0645-1")>  _
    Public Property Q062B06451() As Long
        Get
            ' Group 0645 maps Q062-B0645-1 to this Long, the last group in this block.
            Return Me.q062B06451Field
        End Get
        Set
            ' Set Q062B06451Specified = True as well to write it.
            Me.q062B06451Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06451Specified() As Boolean
        Get
            Return Me.q062B06451FieldSpecified
        End Get
        Set
            ' Set True by the deserializer when Q062-B0645-1 is read.
            Me.q062B06451FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0645-2")>  _
    Public Property Q062B06452() As Decimal
        Get
            ' Decimal slot -2 of group 0645.
            Return Me.q062B06452Field
        End Get
        Set
            Me.q062B06452Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06452Specified() As Boolean
        Get
            Return Me.q062B06452FieldSpecified
        End Get
        Set
            ' Check this before treating Q062B06452 as read from input.
            Me.q062B06452FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0645-3")>  _
    Public Property Q062B06453() As Long
        Get
            ' Whole number slot -3; empty text fails to parse.
            Return Me.q062B06453Field
        End Get
        Set
            Me.q062B06453Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06453Specified() As Boolean
        Get
            Return Me.q062B06453FieldSpecified
        End Get
        Set
            ' True writes Q062-B0645-3 even at 0.
            Me.q062B06453FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0645-4")>  _
    Public Property Q062B06454() As Decimal
        Get
            Return Me.q062B06454Field
        End Get
        Set
            ' Decimal slot -4, stored without rounding.
            Me.q062B06454Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06454Specified() As Boolean
        Get
            Return Me.q062B06454FieldSpecified
        End Get
        Set
            ' False omits Q062-B0645-4, the final element of this block, while keeping its value.
            Me.q062B06454FieldSpecified = value
        End Set
    End Property
    
End Class
