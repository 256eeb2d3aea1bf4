' Exposes part of AnexoBType to XmlSerializer as pairs of properties: each value property maps to
' an element whose name is the property name with its hyphens restored (Q062AB36431 maps to
' Q062A-B3643-1), and each Boolean Specified property controls whether that element is written at
' all. The elements are keyed by a middle number from 3642 to 3656. In each group from 3643
' onward, position 1 is a Long and positions 2 to 5 are Decimal, while group 3642 contributes only
' positions 3 to 5 here. Every getter and setter only reads or writes its backing field, so no
' value is checked, rounded or derived. Code that fills the object must set both the value and its
' flag, because assigning a value never sets the flag, and a flag left False drops the element
' from the output.
Partial Public Class AnexoBType

    ''' <summary>
    ''' The element name and the property name differ only by hyphens, which XML names allow but
    ''' Visual Basic identifiers do not. Renaming the property does not change the XML. Changing
    ''' this string does change which element is written and which one is accepted on read, and two
    ''' members given the same element name make XmlSerializer refuse to build a serializer for the
    ''' type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3642-3")> _
    Public Property Q062AB36423() As Decimal
        Get
            ' Returns the stored Decimal unchanged. When the element was absent on read, this is
            ' the field's default of 0, so a 0 here means nothing on its own without
            ' Q062AB36423Specified.
            Return Me.q062AB36423Field
        End Get
        Set
            ' Stores the value without touching q062AB36423FieldSpecified. A caller who sets only
            ' this property still produces XML with no Q062A-B3642-3 element.
            Me.q062AB36423Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps this flag from becoming an element of its own. XmlSerializer instead pairs
    ''' it by name with Q062AB36423: it skips that element on write when the flag is False, and sets
    ''' the flag to True on read when the element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36423Specified() As Boolean
        Get
            Return Me.q062AB36423FieldSpecified
        End Get
        Set
            ' Example: after Q062AB36423 = 0D with this flag set to True, the output holds the
            ' element with text 0. With the flag False, the same 0 is omitted. This is how an
            ' explicit zero is told apart from no entry at all.
            Me.q062AB36423FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal values are written through XmlConvert in the invariant culture, so 1234.5 is written
    ''' with a dot whatever the thread culture. The scale is kept, so 10.50D is written as 10.50
    ''' rather than 10.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3642-4")> _
    Public Property Q062AB36424() As Decimal
        Get
            Return Me.q062AB36424Field
        End Get
        Set
            Me.q062AB36424Field = value
        End Set
    End Property

    ''' <summary>
    ''' Reading a document in which Q062A-B3642-4 appears sets this flag to True even when the
    ''' element's text is 0. The flag therefore records presence, not a non-zero amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36424Specified() As Boolean
        Get
            Return Me.q062AB36424FieldSpecified
        End Get
        Set
            Me.q062AB36424FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal stores base-ten digits, so amounts are not rounded the way a Double would round
    ''' them. Text that is not a number, or a magnitude beyond Decimal's range, makes XmlSerializer
    ''' throw an InvalidOperationException for the whole document rather than skip this entry.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3642-5")> _
    Public Property Q062AB36425() As Decimal
        Get
            Return Me.q062AB36425Field
        End Get
        Set
            Me.q062AB36425Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36425Specified() As Boolean
        Get
            ' This flag is what tells a consumer whether Q062AB36425 carries data. Testing the
            ' value for zero instead would treat an explicitly written 0 as missing.
            Return Me.q062AB36425FieldSpecified
        End Get
        Set
            Me.q062AB36425FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Position 1 of each group is typed Long rather than Decimal, so its XML text must be an
    ''' integer. For example, 12 is read, while 12.0 makes XmlSerializer throw an
    ''' InvalidOperationException for the whole document.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3643-1")> _
    Public Property Q062AB36431() As Long
        Get
            ' Long covers -9223372036854775808 to 9223372036854775807. An element value outside
            ' that range fails on read rather than being clipped to the nearest bound.
            Return Me.q062AB36431Field
        End Get
        Set
            Me.q062AB36431Field = value
        End Set
    End Property

    ''' <summary>
    ''' As with the Decimal entries, a Long left at 0 is written only when this flag is True. A
    ''' value type cannot be Nothing, so this flag is the only place the object records that
    ''' Q062A-B3643-1 was missing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36431Specified() As Boolean
        Get
            Return Me.q062AB36431FieldSpecified
        End Get
        Set
            Me.q062AB36431FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' From group 3643 onward, each group repeats one shape: a Long at position 1 followed by four
    ''' Decimal positions, each with its own flag. A position added without a matching Specified
    ''' property would be written on every serialization, zero or not.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3643-2")> _
    Public Property Q062AB36432() As Decimal
        Get
            Return Me.q062AB36432Field
        End Get
        Set
            Me.q062AB36432Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag's name must be exactly the value property's name followed by Specified, because
    ''' XmlSerializer matches the two by name. If either is renamed without the other, the pairing
    ''' is lost and Q062A-B3643-2 is then always written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36432Specified() As Boolean
        Get
            Return Me.q062AB36432FieldSpecified
        End Get
        Set
            Me.q062AB36432FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No sign or range check is made, so a negative Decimal such as -250.75 is stored and written
    ''' unchanged. Any bound on these amounts has to be applied by the code that fills or reads this
    ''' object.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3643-3")> _
    Public Property Q062AB36433() As Decimal
        Get
            Return Me.q062AB36433Field
        End Get
        Set
            Me.q062AB36433Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36433Specified() As Boolean
        Get
            Return Me.q062AB36433FieldSpecified
        End Get
        Set
            Me.q062AB36433FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Parsing accepts a leading sign, a decimal point and surrounding white space, but not
    ''' exponent notation or group separators. For example, 1E3 or 1,000.00 in Q062A-B3643-4 makes
    ''' the read fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3643-4")> _
    Public Property Q062AB36434() As Decimal
        Get
            Return Me.q062AB36434Field
        End Get
        Set
            Me.q062AB36434Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36434Specified() As Boolean
        Get
            Return Me.q062AB36434FieldSpecified
        End Get
        Set
            Me.q062AB36434FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An empty element such as &lt;Q062A-B3643-5/&gt; is not read as 0: empty text cannot be
    ''' parsed as a Decimal, so the document fails to load. Leaving the element out is how an absent
    ''' entry is expressed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3643-5")> _
    Public Property Q062AB36435() As Decimal
        Get
            Return Me.q062AB36435Field
        End Get
        Set
            Me.q062AB36435Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36435Specified() As Boolean
        Get
            Return Me.q062AB36435FieldSpecified
        End Get
        Set
            Me.q062AB36435FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 3644 starts again with a Long position. Nothing in this type links it to group 3643,
    ''' so each group's entries are set, flagged and read independently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3644-1")> _
    Public Property Q062AB36441() As Long
        Get
            Return Me.q062AB36441Field
        End Get
        Set
            Me.q062AB36441Field = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this flag to False is enough to remove Q062A-B3644-1 from the next serialization.
    ''' The stored Long can stay as it is, and it is written again if the flag is later set back to
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36441Specified() As Boolean
        Get
            Return Me.q062AB36441FieldSpecified
        End Get
        Set
            Me.q062AB36441FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No namespace is given in the attribute, so the element takes the namespace XmlSerializer
    ''' uses for the enclosing AnexoBType element. Adding a namespace here would make elements in
    ''' existing documents no longer match this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3644-2")> _
    Public Property Q062AB36442() As Decimal
        Get
            Return Me.q062AB36442Field
        End Get
        Set
            Me.q062AB36442Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36442Specified() As Boolean
        Get
            Return Me.q062AB36442FieldSpecified
        End Get
        Set
            Me.q062AB36442FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Both accessors must stay public. XmlSerializer maps only properties it can both read and
    ''' write, so a non-public setter would make it skip Q062A-B3644-3 on read and on write.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3644-3")> _
    Public Property Q062AB36443() As Decimal
        Get
            Return Me.q062AB36443Field
        End Get
        Set
            Me.q062AB36443Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36443Specified() As Boolean
        Get
            Return Me.q062AB36443FieldSpecified
        End Get
        Set
            Me.q062AB36443FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3644-4")> _
    Public Property Q062AB36444() As Decimal
        Get
            Return Me.q062AB36444Field
        End Get
        Set
            Me.q062AB36444Field = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this flag to True without ever assigning Q062AB36444 writes the element with the
    ''' default 0. The flag should therefore not be raised before the amount is known.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36444Specified() As Boolean
        Get
            Return Me.q062AB36444FieldSpecified
        End Get
        Set
            Me.q062AB36444FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The value and its flag can be set in either order. Only their state at the moment of
    ''' serialization decides whether Q062A-B3644-5 is written and with what text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3644-5")> _
    Public Property Q062AB36445() As Decimal
        Get
            Return Me.q062AB36445Field
        End Get
        Set
            Me.q062AB36445Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36445Specified() As Boolean
        Get
            Return Me.q062AB36445FieldSpecified
        End Get
        Set
            Me.q062AB36445FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 3645 follows the same pattern as the groups before it: one Long at position 1 and four
    ''' flagged Decimal positions. Zero and absent are kept apart here too, only through the flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3645-1")> _
    Public Property Q062AB36451() As Long
        Get
            Return Me.q062AB36451Field
        End Get
        Set
            ' Any Long is accepted, including negatives and Long.MaxValue. No conversion from
            ' Decimal happens here, so code copying a Decimal into this property must convert it
            ' itself; note that CLng(2.5D) gives 2, because CLng rounds halves to the even number.
            Me.q062AB36451Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36451Specified() As Boolean
        Get
            Return Me.q062AB36451FieldSpecified
        End Get
        Set
            Me.q062AB36451FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Integer text is also valid Decimal text, so Q062A-B3645-2 accepts both 7 and 7.00. The value
    ''' keeps the scale it was read with, so reading 7.00 and writing it back gives 7.00 again.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3645-2")> _
    Public Property Q062AB36452() As Decimal
        Get
            Return Me.q062AB36452Field
        End Get
        Set
            Me.q062AB36452Field = value
        End Set
    End Property

    ''' <summary>
    ''' On deserialization this flag is set only for elements actually present. A reused instance
    ''' keeps flags from earlier assignments, so filling one object twice can leave stale True flags
    ''' unless they are cleared first.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36452Specified() As Boolean
        Get
            Return Me.q062AB36452FieldSpecified
        End Get
        Set
            Me.q062AB36452FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3645-3")> _
    Public Property Q062AB36453() As Decimal
        Get
            Return Me.q062AB36453Field
        End Get
        Set
            Me.q062AB36453Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36453Specified() As Boolean
        Get
            Return Me.q062AB36453FieldSpecified
        End Get
        Set
            Me.q062AB36453FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3645-4")> _
    Public Property Q062AB36454() As Decimal
        Get
            Return Me.q062AB36454Field
        End Get
        Set
            Me.q062AB36454Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36454Specified() As Boolean
        Get
            Return Me.q062AB36454FieldSpecified
        End Get
        Set
            Me.q062AB36454FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Round-tripping keeps the Decimal exact: reading 0.1 and writing it back yields 0.1, with
    ''' none of the binary fraction error a floating-point type would add.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3645-5")> _
    Public Property Q062AB36455() As Decimal
        Get
            Return Me.q062AB36455Field
        End Get
        Set
            Me.q062AB36455Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36455Specified() As Boolean
        Get
            Return Me.q062AB36455FieldSpecified
        End Get
        Set
            Me.q062AB36455FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 3646 opens with its Long entry. Integer parsing allows a leading sign and surrounding
    ''' white space, so +15 is read as 15, while a fractional value such as 3.5 is rejected rather
    ''' than truncated to 3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3646-1")> _
    Public Property Q062AB36461() As Long
        Get
            Return Me.q062AB36461Field
        End Get
        Set
            Me.q062AB36461Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag and Q062AB36461 are separate fields with no shared lock. Code that sets them from
    ''' different threads can serialize the flag in one state and the value in another.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36461Specified() As Boolean
        Get
            Return Me.q062AB36461FieldSpecified
        End Get
        Set
            Me.q062AB36461FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3646-2")> _
    Public Property Q062AB36462() As Decimal
        Get
            Return Me.q062AB36462Field
        End Get
        Set
            Me.q062AB36462Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36462Specified() As Boolean
        Get
            Return Me.q062AB36462FieldSpecified
        End Get
        Set
            Me.q062AB36462FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Position 3 of group 3646 behaves like every other Decimal position here. The getter returns
    ''' whatever was last stored, and no property in this type sums or compares the positions of a
    ''' group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3646-3")> _
    Public Property Q062AB36463() As Decimal
        Get
            Return Me.q062AB36463Field
        End Get
        Set
            Me.q062AB36463Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36463Specified() As Boolean
        Get
            Return Me.q062AB36463FieldSpecified
        End Get
        Set
            Me.q062AB36463FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3646-4")> _
    Public Property Q062AB36464() As Decimal
        Get
            Return Me.q062AB36464Field
        End Get
        Set
            Me.q062AB36464Field = value
        End Set
    End Property

    ''' <summary>
    ''' Testing this flag is the way to tell whether Q062A-B3646-4 was supplied. Code that compares
    ''' Q062AB36464 with 0 would count a supplied 0 as missing and would not notice a value set
    ''' while this flag is False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36464Specified() As Boolean
        Get
            Return Me.q062AB36464FieldSpecified
        End Get
        Set
            Me.q062AB36464FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3646-5")> _
    Public Property Q062AB36465() As Decimal
        Get
            Return Me.q062AB36465Field
        End Get
        Set
            Me.q062AB36465Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36465Specified() As Boolean
        Get
            Return Me.q062AB36465FieldSpecified
        End Get
        Set
            Me.q062AB36465FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 3647's Long position maps to Q062A-B3647-1. Changing its type to Decimal would make
    ''' the serializer accept fractional text that is rejected now, which changes what documents
    ''' load.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3647-1")> _
    Public Property Q062AB36471() As Long
        Get
            Return Me.q062AB36471Field
        End Get
        Set
            Me.q062AB36471Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36471Specified() As Boolean
        Get
            Return Me.q062AB36471FieldSpecified
        End Get
        Set
            Me.q062AB36471FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A Decimal written here with many fractional digits, such as 1.123456789, is written back
    ''' with all of them, since nothing in the setter or the serializer rounds to a fixed number of
    ''' places.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3647-2")> _
    Public Property Q062AB36472() As Decimal
        Get
            Return Me.q062AB36472Field
        End Get
        Set
            Me.q062AB36472Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36472Specified() As Boolean
        Get
            Return Me.q062AB36472FieldSpecified
        End Get
        Set
            Me.q062AB36472FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3647-3")> _
    Public Property Q062AB36473() As Decimal
        Get
            Return Me.q062AB36473Field
        End Get
        Set
            Me.q062AB36473Field = value
        End Set
    End Property

    ''' <summary>
    ''' A flag set to True on a property whose value was never assigned reports the entry as present
    ''' with the value 0. Readers of the object should trust the flag rather than infer presence
    ''' from the value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36473Specified() As Boolean
        Get
            Return Me.q062AB36473FieldSpecified
        End Get
        Set
            Me.q062AB36473FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3647-4")> _
    Public Property Q062AB36474() As Decimal
        Get
            Return Me.q062AB36474Field
        End Get
        Set
            Me.q062AB36474Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36474Specified() As Boolean
        Get
            Return Me.q062AB36474FieldSpecified
        End Get
        Set
            Me.q062AB36474FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3647-5")> _
    Public Property Q062AB36475() As Decimal
        Get
            Return Me.q062AB36475Field
        End Get
        Set
            Me.q062AB36475Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36475Specified() As Boolean
        Get
            Return Me.q062AB36475FieldSpecified
        End Get
        Set
            Me.q062AB36475FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 3648 repeats the shape once more. Its element names follow the pattern Q062A-B3648-n,
    ''' with n running from 1 to 5 over positions 1 to 5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3648-1")> _
    Public Property Q062AB36481() As Long
        Get
            Return Me.q062AB36481Field
        End Get
        Set
            Me.q062AB36481Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36481Specified() As Boolean
        Get
            ' Returns the flag as last set, either by a caller or by XmlSerializer when it read
            ' Q062A-B3648-1. Nothing resets it, so an object that is deserialized and then edited
            ' keeps the flags from the read.
            Return Me.q062AB36481FieldSpecified
        End Get
        Set
            Me.q062AB36481FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3648-2")> _
    Public Property Q062AB36482() As Decimal
        Get
            Return Me.q062AB36482Field
        End Get
        Set
            Me.q062AB36482Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36482Specified() As Boolean
        Get
            Return Me.q062AB36482FieldSpecified
        End Get
        Set
            Me.q062AB36482FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Zero with a scale is kept as written, so 0.00 is read and written back as 0.00, while 0
    ''' stays 0. Both count as present when the flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3648-3")> _
    Public Property Q062AB36483() As Decimal
        Get
            Return Me.q062AB36483Field
        End Get
        Set
            Me.q062AB36483Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36483Specified() As Boolean
        Get
            Return Me.q062AB36483FieldSpecified
        End Get
        Set
            Me.q062AB36483FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3648-4")> _
    Public Property Q062AB36484() As Decimal
        Get
            Return Me.q062AB36484Field
        End Get
        Set
            Me.q062AB36484Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36484Specified() As Boolean
        Get
            Return Me.q062AB36484FieldSpecified
        End Get
        Set
            Me.q062AB36484FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3648-5")> _
    Public Property Q062AB36485() As Decimal
        Get
            Return Me.q062AB36485Field
        End Get
        Set
            Me.q062AB36485Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36485Specified() As Boolean
        Get
            Return Me.q062AB36485FieldSpecified
        End Get
        Set
            Me.q062AB36485FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 3649's position 1 is again a Long. A document giving it a value such as
    ''' 9999999999999999999, one past the Long range, fails to load.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3649-1")> _
    Public Property Q062AB36491() As Long
        Get
            Return Me.q062AB36491Field
        End Get
        Set
            Me.q062AB36491Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36491Specified() As Boolean
        Get
            Return Me.q062AB36491FieldSpecified
        End Get
        Set
            Me.q062AB36491FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3649-2")> _
    Public Property Q062AB36492() As Decimal
        Get
            Return Me.q062AB36492Field
        End Get
        Set
            Me.q062AB36492Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36492Specified() As Boolean
        Get
            Return Me.q062AB36492FieldSpecified
        End Get
        Set
            Me.q062AB36492FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer calls this getter only while writing and this setter only while reading
    ''' Q062A-B3649-3. Since neither does more than move the field, both paths see the same stored
    ''' value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3649-3")> _
    Public Property Q062AB36493() As Decimal
        Get
            Return Me.q062AB36493Field
        End Get
        Set
            Me.q062AB36493Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36493Specified() As Boolean
        Get
            Return Me.q062AB36493FieldSpecified
        End Get
        Set
            Me.q062AB36493FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3649-4")> _
    Public Property Q062AB36494() As Decimal
        Get
            Return Me.q062AB36494Field
        End Get
        Set
            Me.q062AB36494Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36494Specified() As Boolean
        Get
            Return Me.q062AB36494FieldSpecified
        End Get
        Set
            Me.q062AB36494FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3649-5")> _
    Public Property Q062AB36495() As Decimal
        Get
            Return Me.q062AB36495Field
        End Get
        Set
            Me.q062AB36495Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36495Specified() As Boolean
        Get
            Return Me.q062AB36495FieldSpecified
        End Get
        Set
            Me.q062AB36495FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Groups continue with 3650. The element-name pattern is the only link between a group number
    ''' and its properties, so adding a group means adding all ten properties with matching names.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3650-1")> _
    Public Property Q062AB36501() As Long
        Get
            Return Me.q062AB36501Field
        End Get
        Set
            Me.q062AB36501Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36501Specified() As Boolean
        Get
            Return Me.q062AB36501FieldSpecified
        End Get
        Set
            Me.q062AB36501FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3650-2")> _
    Public Property Q062AB36502() As Decimal
        Get
            Return Me.q062AB36502Field
        End Get
        Set
            Me.q062AB36502Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36502Specified() As Boolean
        Get
            ' Like every flag in this part of the class, this is a plain field read. Q062AB36502
            ' is written only if this returns True when the serializer reaches it.
            Return Me.q062AB36502FieldSpecified
        End Get
        Set
            Me.q062AB36502FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3650-3")> _
    Public Property Q062AB36503() As Decimal
        Get
            Return Me.q062AB36503Field
        End Get
        Set
            Me.q062AB36503Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36503Specified() As Boolean
        Get
            Return Me.q062AB36503FieldSpecified
        End Get
        Set
            Me.q062AB36503FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3650-4")> _
    Public Property Q062AB36504() As Decimal
        Get
            Return Me.q062AB36504Field
        End Get
        Set
            Me.q062AB36504Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36504Specified() As Boolean
        Get
            Return Me.q062AB36504FieldSpecified
        End Get
        Set
            Me.q062AB36504FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3650-5")> _
    Public Property Q062AB36505() As Decimal
        Get
            Return Me.q062AB36505Field
        End Get
        Set
            Me.q062AB36505Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36505Specified() As Boolean
        Get
            Return Me.q062AB36505FieldSpecified
        End Get
        Set
            Me.q062AB36505FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 3651 opens with a Long. As with the other groups, a missing element leaves both the
    ''' field and its flag at their defaults of 0 and False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3651-1")> _
    Public Property Q062AB36511() As Long
        Get
            Return Me.q062AB36511Field
        End Get
        Set
            Me.q062AB36511Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36511Specified() As Boolean
        Get
            Return Me.q062AB36511FieldSpecified
        End Get
        Set
            Me.q062AB36511FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3651-2")> _
    Public Property Q062AB36512() As Decimal
        Get
            Return Me.q062AB36512Field
        End Get
        Set
            Me.q062AB36512Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36512Specified() As Boolean
        Get
            Return Me.q062AB36512FieldSpecified
        End Get
        Set
            Me.q062AB36512FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3651-3")> _
    Public Property Q062AB36513() As Decimal
        Get
            Return Me.q062AB36513Field
        End Get
        Set
            Me.q062AB36513Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36513Specified() As Boolean
        Get
            Return Me.q062AB36513FieldSpecified
        End Get
        Set
            Me.q062AB36513FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3651-4")> _
    Public Property Q062AB36514() As Decimal
        Get
            Return Me.q062AB36514Field
        End Get
        Set
            Me.q062AB36514Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36514Specified() As Boolean
        Get
            Return Me.q062AB36514FieldSpecified
        End Get
        Set
            Me.q062AB36514FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The last Decimal of group 3651. Values stored here are written exactly as held, so a caller
    ''' wanting two decimal places must round before assigning, for example with Math.Round(x, 2),
    ''' which rounds 2.345 to 2.34 because halves go to the even digit.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3651-5")> _
    Public Property Q062AB36515() As Decimal
        Get
            Return Me.q062AB36515Field
        End Get
        Set
            Me.q062AB36515Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36515Specified() As Boolean
        Get
            Return Me.q062AB36515FieldSpecified
        End Get
        Set
            Me.q062AB36515FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 3652's Long entry maps to Q062A-B3652-1. Reading whitespace-padded text such as " 42 "
    ''' yields 42, because the surrounding spaces are allowed by the integer parse.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3652-1")> _
    Public Property Q062AB36521() As Long
        Get
            Return Me.q062AB36521Field
        End Get
        Set
            Me.q062AB36521Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36521Specified() As Boolean
        Get
            Return Me.q062AB36521FieldSpecified
        End Get
        Set
            Me.q062AB36521FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3652-2")> _
    Public Property Q062AB36522() As Decimal
        Get
            Return Me.q062AB36522Field
        End Get
        Set
            Me.q062AB36522Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36522Specified() As Boolean
        Get
            Return Me.q062AB36522FieldSpecified
        End Get
        Set
            Me.q062AB36522FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3652-3")> _
    Public Property Q062AB36523() As Decimal
        Get
            Return Me.q062AB36523Field
        End Get
        Set
            Me.q062AB36523Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36523Specified() As Boolean
        Get
            Return Me.q062AB36523FieldSpecified
        End Get
        Set
            Me.q062AB36523FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3652-4")> _
    Public Property Q062AB36524() As Decimal
        Get
            Return Me.q062AB36524Field
        End Get
        Set
            Me.q062AB36524Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36524Specified() As Boolean
        Get
            Return Me.q062AB36524FieldSpecified
        End Get
        Set
            Me.q062AB36524FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3652-5")> _
    Public Property Q062AB36525() As Decimal
        Get
            Return Me.q062AB36525Field
        End Get
        Set
            Me.q062AB36525Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36525Specified() As Boolean
        Get
            Return Me.q062AB36525FieldSpecified
        End Get
        Set
            Me.q062AB36525FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 3653 keeps the pattern of one Long followed by four Decimal positions. Code that
    ''' iterates these groups must special-case position 1, because its type differs from the rest.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3653-1")> _
    Public Property Q062AB36531() As Long
        Get
            Return Me.q062AB36531Field
        End Get
        Set
            Me.q062AB36531Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36531Specified() As Boolean
        Get
            Return Me.q062AB36531FieldSpecified
        End Get
        Set
            Me.q062AB36531FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3653-2")> _
    Public Property Q062AB36532() As Decimal
        Get
            Return Me.q062AB36532Field
        End Get
        Set
            Me.q062AB36532Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36532Specified() As Boolean
        Get
            Return Me.q062AB36532FieldSpecified
        End Get
        Set
            Me.q062AB36532FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3653-3")> _
    Public Property Q062AB36533() As Decimal
        Get
            Return Me.q062AB36533Field
        End Get
        Set
            Me.q062AB36533Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36533Specified() As Boolean
        Get
            Return Me.q062AB36533FieldSpecified
        End Get
        Set
            Me.q062AB36533FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3653-4")> _
    Public Property Q062AB36534() As Decimal
        Get
            Return Me.q062AB36534Field
        End Get
        Set
            Me.q062AB36534Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36534Specified() As Boolean
        Get
            Return Me.q062AB36534FieldSpecified
        End Get
        Set
            Me.q062AB36534FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3653-5")> _
    Public Property Q062AB36535() As Decimal
        Get
            Return Me.q062AB36535Field
        End Get
        Set
            Me.q062AB36535Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36535Specified() As Boolean
        Get
            Return Me.q062AB36535FieldSpecified
        End Get
        Set
            Me.q062AB36535FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 3654's Long position. Assigning a value here does not set Q062AB36541Specified, so an
    ''' entry copied from another object needs its flag copied as well.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3654-1")> _
    Public Property Q062AB36541() As Long
        Get
            Return Me.q062AB36541Field
        End Get
        Set
            Me.q062AB36541Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36541Specified() As Boolean
        Get
            Return Me.q062AB36541FieldSpecified
        End Get
        Set
            Me.q062AB36541FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3654-2")> _
    Public Property Q062AB36542() As Decimal
        Get
            Return Me.q062AB36542Field
        End Get
        Set
            Me.q062AB36542Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36542Specified() As Boolean
        Get
            Return Me.q062AB36542FieldSpecified
        End Get
        Set
            Me.q062AB36542FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3654-3")> _
    Public Property Q062AB36543() As Decimal
        Get
            Return Me.q062AB36543Field
        End Get
        Set
            Me.q062AB36543Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36543Specified() As Boolean
        Get
            Return Me.q062AB36543FieldSpecified
        End Get
        Set
            Me.q062AB36543FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3654-4")> _
    Public Property Q062AB36544() As Decimal
        Get
            Return Me.q062AB36544Field
        End Get
        Set
            Me.q062AB36544Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36544Specified() As Boolean
        Get
            Return Me.q062AB36544FieldSpecified
        End Get
        Set
            Me.q062AB36544FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3654-5")> _
    Public Property Q062AB36545() As Decimal
        Get
            Return Me.q062AB36545Field
        End Get
        Set
            Me.q062AB36545Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36545Specified() As Boolean
        Get
            Return Me.q062AB36545FieldSpecified
        End Get
        Set
            Me.q062AB36545FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 3655 opens with its Long entry, using the same name pattern as the earlier groups: the
    ''' hyphens in Q062A-B3655-1 are dropped to form the property name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3655-1")> _
    Public Property Q062AB36551() As Long
        Get
            Return Me.q062AB36551Field
        End Get
        Set
            Me.q062AB36551Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36551Specified() As Boolean
        Get
            Return Me.q062AB36551FieldSpecified
        End Get
        Set
            Me.q062AB36551FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3655-2")> _
    Public Property Q062AB36552() As Decimal
        Get
            Return Me.q062AB36552Field
        End Get
        Set
            Me.q062AB36552Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36552Specified() As Boolean
        Get
            Return Me.q062AB36552FieldSpecified
        End Get
        Set
            Me.q062AB36552FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3655-3")> _
    Public Property Q062AB36553() As Decimal
        Get
            Return Me.q062AB36553Field
        End Get
        Set
            Me.q062AB36553Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36553Specified() As Boolean
        Get
            Return Me.q062AB36553FieldSpecified
        End Get
        Set
            Me.q062AB36553FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3655-4")> _
    Public Property Q062AB36554() As Decimal
        Get
            Return Me.q062AB36554Field
        End Get
        Set
            Me.q062AB36554Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36554Specified() As Boolean
        Get
            Return Me.q062AB36554FieldSpecified
        End Get
        Set
            Me.q062AB36554FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3655-5")> _
    Public Property Q062AB36555() As Decimal
        Get
            Return Me.q062AB36555Field
        End Get
        Set
            Me.q062AB36555Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36555Specified() As Boolean
        Get
            Return Me.q062AB36555FieldSpecified
        End Get
        Set
            Me.q062AB36555FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 3656 is the last group mapped in this part of the class. Its Long at position 1
    ''' follows the same read and write rules as every other Long position.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3656-1")> _
    Public Property Q062AB36561() As Long
        Get
            Return Me.q062AB36561Field
        End Get
        Set
            Me.q062AB36561Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36561Specified() As Boolean
        Get
            Return Me.q062AB36561FieldSpecified
        End Get
        Set
            Me.q062AB36561FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3656-2")> _
    Public Property Q062AB36562() As Decimal
        Get
            Return Me.q062AB36562Field
        End Get
        Set
            Me.q062AB36562Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36562Specified() As Boolean
        Get
            Return Me.q062AB36562FieldSpecified
        End Get
        Set
            Me.q062AB36562FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3656-3")> _
    Public Property Q062AB36563() As Decimal
        Get
            Return Me.q062AB36563Field
        End Get
        Set
            Me.q062AB36563Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36563Specified() As Boolean
        Get
            Return Me.q062AB36563FieldSpecified
        End Get
        Set
            Me.q062AB36563FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3656-4")> _
    Public Property Q062AB36564() As Decimal
        Get
            Return Me.q062AB36564Field
        End Get
        Set
            Me.q062AB36564Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36564Specified() As Boolean
        Get
            Return Me.q062AB36564FieldSpecified
        End Get
        Set
            Me.q062AB36564FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The final Decimal position, Q062A-B3656-5, has no behavior of its own. It is stored, written
    ''' and read exactly like the other Decimal positions.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3656-5")> _
    Public Property Q062AB36565() As Decimal
        Get
            Return Me.q062AB36565Field
        End Get
        Set
            Me.q062AB36565Field = value
        End Set
    End Property

    ''' <summary>
    ''' The final flag pairs with Q062AB36565. Leaving it False, its default, keeps Q062A-B3656-5
    ''' out of the XML whatever value the property holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062AB36565Specified() As Boolean
        Get
            Return Me.q062AB36565FieldSpecified
        End Get
        Set
            Me.q062AB36565FieldSpecified = value
        End Set
    End Property

End Class
