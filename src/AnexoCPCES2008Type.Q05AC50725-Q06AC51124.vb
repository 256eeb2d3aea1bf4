' Maps a run of numeric XML elements onto properties of AnexoCPCES2008Type so that XmlSerializer
' can read and write them. VB identifiers cannot hold hyphens, so each value property is bound to
' its element through XmlElement, and its name is that element name with the hyphens dropped. Each
' Decimal or Short value has a companion Boolean ending in Specified, marked XmlIgnore, which
' XmlSerializer pairs with it by name: when the flag is False the element is left out on write,
' and on read it turns True only if the element was present. Neither setter touches the other, so
' callers set both.
Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type

    ''' <summary>
    ''' The only element here outside the Q06A blocks, held as a Decimal; reading a document with
    ''' 1500.75 in this element stores 1500.75 and sets Q05AC50725Specified to True, while a
    ''' document without it leaves 0 and False.
    ''' </summary>
    <XmlElement("Q05A-C5072-5")> _
    Public Property Q05AC50725() As Decimal
        Get
            ' Returns the stored value whether or not the flag is set, so a 0 that came from an
            ' absent element looks the same as an explicit 0 until Q05AC50725Specified is checked.
            Return Me.q05AC50725Field
        End Get
        Set(ByVal value As Decimal)
            ' Only stores the value; assigning 1500.75 here without also setting
            ' Q05AC50725Specified to True produces no element when the object is serialized.
            Me.q05AC50725Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore stops the flag from being written as an element of its own, while XmlSerializer
    ''' still links it to Q05AC50725 through the shared name plus the Specified suffix, so renaming
    ''' either property alone breaks that link.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q05AC50725Specified() As Boolean
        Get
            Return Me.q05AC50725FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting True when no value was ever assigned makes the serializer write the default,
            ' so the element appears with 0 rather than being omitted.
            Me.q05AC50725FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the first of twelve blocks, C5101 through C5112, each with three Short items ending in
    ''' 1-1, 1-2 and 1-3 followed by three Decimal items ending in 2, 3 and 4; a Short holds only
    ''' -32768 to 32767, so element text such as 40000 makes the whole deserialization fail.
    ''' </summary>
    <XmlElement("Q06A-C5101-1-1")> _
    Public Property Q06AC510111() As Short
        Get
            ' A missing element leaves this at 0, the default for Short, with the matching flag
            ' still False.
            Return Me.q06AC510111Field
        End Get
        Set(ByVal value As Short)
            ' Narrowing an Integer such as 40000 to Short before it reaches this setter, for
            ' example with CShort, raises an OverflowException, so out-of-range input fails before
            ' any value is stored.
            Me.q06AC510111Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flags are independent: with Q06AC510111Specified True and Q06AC510112Specified False, only
    ''' the 1-1 element of block C5101 is written even though both values may be set.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q06AC510111Specified() As Boolean
        Get
            Return Me.q06AC510111FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510111FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Property name and element name differ only by the hyphens: Q06A-C5101-1-2 becomes
    ''' Q06AC510112, and the string in the attribute, not the property name, is what must match the
    ''' document exactly, including case.
    ''' </summary>
    <XmlElement("Q06A-C5101-1-2")> _
    Public Property Q06AC510112() As Short
        Get
            Return Me.q06AC510112Field
        End Get
        Set(ByVal value As Short)
            ' No range or sign check is made, so a value such as -3 is stored and written
            ' unchanged.
            Me.q06AC510112Field = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this to False is the way to drop the element from output; the stored Short stays in
    ''' place and is written again if the flag is later set back to True.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q06AC510112Specified() As Boolean
        Get
            Return Me.q06AC510112FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510112FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Short item of block C5101; text with a fraction, such as 2.5, does not parse as Short
    ''' and stops the read.
    ''' </summary>
    <XmlElement("Q06A-C5101-1-3")> _
    Public Property Q06AC510113() As Short
        Get
            Return Me.q06AC510113Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC510113Field = value
        End Set
    End Property

    ''' <summary>
    ''' Filled by the serializer only when the 1-3 element of block C5101 is read, so after reading
    ''' a document that lacks it the flag is False and Q06AC510113 is 0.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q06AC510113Specified() As Boolean
        Get
            Return Me.q06AC510113FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510113FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First Decimal item of block C5101; XmlSerializer writes and parses Decimal text in invariant
    ''' form, so 1234.5 appears as 1234.5 with a point whatever the machine's culture.
    ''' </summary>
    <XmlElement("Q06A-C5101-2")> _
    Public Property Q06AC51012() As Decimal
        Get
            ' Returns the stored Decimal without rounding; a value read as 10.25 comes back as
            ' 10.25.
            Return Me.q06AC51012Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51012Field = value
        End Set
    End Property

    ''' <summary>
    ''' Must be True for Q06AC51012 to be emitted; a freshly created object has it False, so an
    ''' object built only through the value setters serializes none of these elements.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q06AC51012Specified() As Boolean
        Get
            Return Me.q06AC51012FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51012FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal can hold amounts with a fractional part, unlike the three Short items before it in
    ''' the same block, so a value like 75.40 belongs here and not in a 1-x item.
    ''' </summary>
    <XmlElement("Q06A-C5101-3")> _
    Public Property Q06AC51013() As Decimal
        Get
            Return Me.q06AC51013Field
        End Get
        Set(ByVal value As Decimal)
            ' Assignment replaces the previous value outright; nothing here accumulates or totals
            ' across items.
            Me.q06AC51013Field = value
        End Set
    End Property

    ''' <summary>
    ''' Read back after deserialization to tell whether Q06AC51013 came from the document or is just
    ''' the default 0.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q06AC51013Specified() As Boolean
        Get
            Return Me.q06AC51013FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51013FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes block C5101; element text that is not a number, or is empty, does not parse as
    ''' Decimal and makes the read fail.
    ''' </summary>
    <XmlElement("Q06A-C5101-4")> _
    Public Property Q06AC51014() As Decimal
        Get
            Return Me.q06AC51014Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51014Field = value
        End Set
    End Property

    ''' <summary>
    ''' Copying Q06AC51014 into another object without also copying this flag loses the element on
    ''' the next write.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q06AC51014Specified() As Boolean
        Get
            Return Me.q06AC51014FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51014FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Block C5102 repeats the C5101 layout one for one; Q06A-C5102-1-1 maps to Q06AC510211, so the
    ''' fourth and fifth digits after C5 in a property name give the block and the rest gives the
    ''' item.
    ''' </summary>
    <XmlElement("Q06A-C5102-1-1")> _
    Public Property Q06AC510211() As Short
        Get
            Return Me.q06AC510211Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC510211Field = value
        End Set
    End Property

    ''' <summary>
    ''' Same pairing rule as every other flag: True means write Q06AC510211, False means skip it
    ''' regardless of its stored value.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q06AC510211Specified() As Boolean
        Get
            Return Me.q06AC510211FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510211FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading the document again into the same instance overwrites this only if the element is
    ''' present; an absent element leaves whatever the instance already held, so reuse an instance
    ''' only after resetting it.
    ''' </summary>
    <XmlElement("Q06A-C5102-1-2")> _
    Public Property Q06AC510212() As Short
        Get
            Return Me.q06AC510212Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC510212Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC510212Specified() As Boolean
        Get
            Return Me.q06AC510212FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510212FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third Short of block C5102; writing any Short produces plain integer text such as 12 or -7,
    ''' never a decimal point.
    ''' </summary>
    <XmlElement("Q06A-C5102-1-3")> _
    Public Property Q06AC510213() As Short
        Get
            Return Me.q06AC510213Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC510213Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC510213Specified() As Boolean
        Get
            Return Me.q06AC510213FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510213FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First Decimal of block C5102; a value of 0.5 written with its flag True produces the text
    ''' 0.5, and with its flag False produces nothing.
    ''' </summary>
    <XmlElement("Q06A-C5102-2")> _
    Public Property Q06AC51022() As Decimal
        Get
            Return Me.q06AC51022Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51022Field = value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to False, so the element is absent from output until a caller or a successful read
    ''' sets it.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q06AC51022Specified() As Boolean
        Get
            Return Me.q06AC51022FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51022FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Middle Decimal of block C5102; Decimal keeps up to 28 or 29 significant digits, so very long
    ''' fractional text is rounded by the parser rather than kept digit for digit.
    ''' </summary>
    <XmlElement("Q06A-C5102-3")> _
    Public Property Q06AC51023() As Decimal
        Get
            Return Me.q06AC51023Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51023Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51023Specified() As Boolean
        Get
            Return Me.q06AC51023FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51023FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last item of block C5102; renaming the element string in the attribute would leave existing
    ''' documents' elements unmatched, and XmlSerializer by default skips unknown elements, so the
    ''' value would silently stay 0.
    ''' </summary>
    <XmlElement("Q06A-C5102-4")> _
    Public Property Q06AC51024() As Decimal
        Get
            Return Me.q06AC51024Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51024Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51024Specified() As Boolean
        Get
            Return Me.q06AC51024FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51024FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Block C5103 begins; its first Short maps from Q06A-C5103-1-1 to Q06AC510311.
    ''' </summary>
    <XmlElement("Q06A-C5103-1-1")> _
    Public Property Q06AC510311() As Short
        Get
            Return Me.q06AC510311Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC510311Field = value
        End Set
    End Property

    ''' <summary>
    ''' Only the serializer and callers change this; the value setter above it never does.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q06AC510311Specified() As Boolean
        Get
            Return Me.q06AC510311FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510311FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the 1-2 Short of block C5103; 32767 is the largest value it can carry, and 32768 in
    ''' the document makes deserialization fail.
    ''' </summary>
    <XmlElement("Q06A-C5103-1-2")> _
    Public Property Q06AC510312() As Short
        Get
            Return Me.q06AC510312Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC510312Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC510312Specified() As Boolean
        Get
            Return Me.q06AC510312FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510312FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Short of block C5103; the default 0 is written if the flag is set without a value.
    ''' </summary>
    <XmlElement("Q06A-C5103-1-3")> _
    Public Property Q06AC510313() As Short
        Get
            Return Me.q06AC510313Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC510313Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC510313Specified() As Boolean
        Get
            Return Me.q06AC510313FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510313FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First Decimal of block C5103; assigning 100 and setting Q06AC51032Specified to True yields
    ''' the element text 100.
    ''' </summary>
    <XmlElement("Q06A-C5103-2")> _
    Public Property Q06AC51032() As Decimal
        Get
            Return Me.q06AC51032Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51032Field = value
        End Set
    End Property

    ''' <summary>
    ''' Checking this flag, not the value, is the reliable way to know whether Q06A-C5103-2 was
    ''' present, since 0 is a legal amount too.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q06AC51032Specified() As Boolean
        Get
            Return Me.q06AC51032FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51032FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Middle Decimal of block C5103, paired with Q06AC51033Specified below in the same way as
    ''' every other item.
    ''' </summary>
    <XmlElement("Q06A-C5103-3")> _
    Public Property Q06AC51033() As Decimal
        Get
            Return Me.q06AC51033Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51033Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51033Specified() As Boolean
        Get
            Return Me.q06AC51033FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51033FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes block C5103; the stored Decimal is returned exactly as set, with no scaling or
    ''' conversion.
    ''' </summary>
    <XmlElement("Q06A-C5103-4")> _
    Public Property Q06AC51034() As Decimal
        Get
            Return Me.q06AC51034Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51034Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51034Specified() As Boolean
        Get
            Return Me.q06AC51034FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51034FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Block C5104 opens with the same three Shorts; Q06A-C5104-1-1 maps to Q06AC510411.
    ''' </summary>
    <XmlElement("Q06A-C5104-1-1")> _
    Public Property Q06AC510411() As Short
        Get
            Return Me.q06AC510411Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC510411Field = value
        End Set
    End Property

    ''' <summary>
    ''' True only when Q06A-C5104-1-1 was read or a caller set it; the two flags of neighboring
    ''' items never influence each other.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q06AC510411Specified() As Boolean
        Get
            Return Me.q06AC510411FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510411FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q06A-C5104-1-2")> _
    Public Property Q06AC510412() As Short
        Get
            Return Me.q06AC510412Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC510412Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC510412Specified() As Boolean
        Get
            Return Me.q06AC510412FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510412FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Short of block C5104; negative text such as -12 parses and is stored as -12.
    ''' </summary>
    <XmlElement("Q06A-C5104-1-3")> _
    Public Property Q06AC510413() As Short
        Get
            Return Me.q06AC510413Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC510413Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC510413Specified() As Boolean
        Get
            Return Me.q06AC510413FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510413FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First Decimal of block C5104; absent in the input means 0 here and False in
    ''' Q06AC51042Specified.
    ''' </summary>
    <XmlElement("Q06A-C5104-2")> _
    Public Property Q06AC51042() As Decimal
        Get
            Return Me.q06AC51042Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51042Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51042Specified() As Boolean
        Get
            Return Me.q06AC51042FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51042FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Middle Decimal of block C5104; the setter takes any Decimal, including negative amounts.
    ''' </summary>
    <XmlElement("Q06A-C5104-3")> _
    Public Property Q06AC51043() As Decimal
        Get
            Return Me.q06AC51043Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51043Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51043Specified() As Boolean
        Get
            Return Me.q06AC51043FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51043FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes block C5104; text with a comma as decimal separator, such as 12,5, is not valid
    ''' invariant Decimal text and stops the read.
    ''' </summary>
    <XmlElement("Q06A-C5104-4")> _
    Public Property Q06AC51044() As Decimal
        Get
            Return Me.q06AC51044Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51044Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51044Specified() As Boolean
        Get
            Return Me.q06AC51044FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51044FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Block C5105; its first Short maps from Q06A-C5105-1-1 to Q06AC510511.
    ''' </summary>
    <XmlElement("Q06A-C5105-1-1")> _
    Public Property Q06AC510511() As Short
        Get
            Return Me.q06AC510511Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC510511Field = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this True after a read that did not include the element causes the next write to add
    ''' it with value 0.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q06AC510511Specified() As Boolean
        Get
            Return Me.q06AC510511FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510511FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q06A-C5105-1-2")> _
    Public Property Q06AC510512() As Short
        Get
            Return Me.q06AC510512Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC510512Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC510512Specified() As Boolean
        Get
            Return Me.q06AC510512FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510512FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third Short of block C5105; values here are whole numbers only, so any fraction must be
    ''' resolved before assignment.
    ''' </summary>
    <XmlElement("Q06A-C5105-1-3")> _
    Public Property Q06AC510513() As Short
        Get
            Return Me.q06AC510513Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC510513Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC510513Specified() As Boolean
        Get
            Return Me.q06AC510513FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510513FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First Decimal of block C5105, paired with the flag just below it.
    ''' </summary>
    <XmlElement("Q06A-C5105-2")> _
    Public Property Q06AC51052() As Decimal
        Get
            Return Me.q06AC51052Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51052Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51052Specified() As Boolean
        Get
            Return Me.q06AC51052FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51052FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Middle Decimal of block C5105; 3.10 and 3.1 compare equal as Decimal values, so comparisons
    ''' here ignore trailing zeros.
    ''' </summary>
    <XmlElement("Q06A-C5105-3")> _
    Public Property Q06AC51053() As Decimal
        Get
            Return Me.q06AC51053Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51053Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51053Specified() As Boolean
        Get
            Return Me.q06AC51053FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51053FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes block C5105; to remove the element from output, clear Q06AC51054Specified rather than
    ''' setting this to 0, since 0 with the flag True is still written.
    ''' </summary>
    <XmlElement("Q06A-C5105-4")> _
    Public Property Q06AC51054() As Decimal
        Get
            Return Me.q06AC51054Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51054Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51054Specified() As Boolean
        Get
            Return Me.q06AC51054FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51054FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Block C5106 begins; Q06A-C5106-1-1 maps to Q06AC510611.
    ''' </summary>
    <XmlElement("Q06A-C5106-1-1")> _
    Public Property Q06AC510611() As Short
        Get
            Return Me.q06AC510611Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC510611Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC510611Specified() As Boolean
        Get
            Return Me.q06AC510611FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510611FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second Short of block C5106; its element is written only while Q06AC510612Specified is True.
    ''' </summary>
    <XmlElement("Q06A-C5106-1-2")> _
    Public Property Q06AC510612() As Short
        Get
            Return Me.q06AC510612Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC510612Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC510612Specified() As Boolean
        Get
            Return Me.q06AC510612FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510612FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third Short of block C5106; like every Short item, it cannot hold values above 32767.
    ''' </summary>
    <XmlElement("Q06A-C5106-1-3")> _
    Public Property Q06AC510613() As Short
        Get
            Return Me.q06AC510613Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC510613Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC510613Specified() As Boolean
        Get
            Return Me.q06AC510613FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510613FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First Decimal of block C5106; invariant formatting means a value of 2500.75 is written as
    ''' 2500.75 on every machine.
    ''' </summary>
    <XmlElement("Q06A-C5106-2")> _
    Public Property Q06AC51062() As Decimal
        Get
            Return Me.q06AC51062Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51062Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51062Specified() As Boolean
        Get
            Return Me.q06AC51062FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51062FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Middle Decimal of block C5106; the getter returns 0 until a value is assigned or read.
    ''' </summary>
    <XmlElement("Q06A-C5106-3")> _
    Public Property Q06AC51063() As Decimal
        Get
            Return Me.q06AC51063Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51063Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51063Specified() As Boolean
        Get
            Return Me.q06AC51063FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51063FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes block C5106; the element name in the attribute must stay exactly Q06A-C5106-4 for
    ''' existing documents to keep mapping here.
    ''' </summary>
    <XmlElement("Q06A-C5106-4")> _
    Public Property Q06AC51064() As Decimal
        Get
            Return Me.q06AC51064Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51064Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51064Specified() As Boolean
        Get
            Return Me.q06AC51064FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51064FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Block C5107 starts; note that Q06A-C5107-1-1 maps to Q06AC510711, and the digits of block
    ''' C5110 later give similar-looking names, so check the attribute when matching an element to
    ''' its property.
    ''' </summary>
    <XmlElement("Q06A-C5107-1-1")> _
    Public Property Q06AC510711() As Short
        Get
            Return Me.q06AC510711Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC510711Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC510711Specified() As Boolean
        Get
            Return Me.q06AC510711FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510711FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second Short of block C5107, written only when its flag is True.
    ''' </summary>
    <XmlElement("Q06A-C5107-1-2")> _
    Public Property Q06AC510712() As Short
        Get
            Return Me.q06AC510712Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC510712Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC510712Specified() As Boolean
        Get
            Return Me.q06AC510712FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510712FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third Short of block C5107; reading 0 from the document sets the flag True, unlike an absent
    ''' element, which leaves it False.
    ''' </summary>
    <XmlElement("Q06A-C5107-1-3")> _
    Public Property Q06AC510713() As Short
        Get
            Return Me.q06AC510713Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC510713Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC510713Specified() As Boolean
        Get
            Return Me.q06AC510713FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510713FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First Decimal of block C5107, stored and returned without change.
    ''' </summary>
    <XmlElement("Q06A-C5107-2")> _
    Public Property Q06AC51072() As Decimal
        Get
            Return Me.q06AC51072Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51072Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51072Specified() As Boolean
        Get
            Return Me.q06AC51072FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51072FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Middle Decimal of block C5107; with the flag False its value is kept but not serialized.
    ''' </summary>
    <XmlElement("Q06A-C5107-3")> _
    Public Property Q06AC51073() As Decimal
        Get
            Return Me.q06AC51073Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51073Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51073Specified() As Boolean
        Get
            Return Me.q06AC51073FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51073FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes block C5107; its flag follows directly below.
    ''' </summary>
    <XmlElement("Q06A-C5107-4")> _
    Public Property Q06AC51074() As Decimal
        Get
            Return Me.q06AC51074Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51074Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51074Specified() As Boolean
        Get
            Return Me.q06AC51074FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51074FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Block C5108 opens; Q06A-C5108-1-1 maps to Q06AC510811.
    ''' </summary>
    <XmlElement("Q06A-C5108-1-1")> _
    Public Property Q06AC510811() As Short
        Get
            Return Me.q06AC510811Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC510811Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC510811Specified() As Boolean
        Get
            Return Me.q06AC510811FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510811FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q06A-C5108-1-2")> _
    Public Property Q06AC510812() As Short
        Get
            Return Me.q06AC510812Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC510812Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC510812Specified() As Boolean
        Get
            Return Me.q06AC510812FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510812FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third Short of block C5108; assigning CShort(40000) to it fails with OverflowException
    ''' before the setter runs.
    ''' </summary>
    <XmlElement("Q06A-C5108-1-3")> _
    Public Property Q06AC510813() As Short
        Get
            Return Me.q06AC510813Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC510813Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC510813Specified() As Boolean
        Get
            Return Me.q06AC510813FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510813FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First Decimal of block C5108; an element holding 0.00 reads as a zero value with its flag
    ''' True.
    ''' </summary>
    <XmlElement("Q06A-C5108-2")> _
    Public Property Q06AC51082() As Decimal
        Get
            Return Me.q06AC51082Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51082Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51082Specified() As Boolean
        Get
            Return Me.q06AC51082FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51082FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q06A-C5108-3")> _
    Public Property Q06AC51083() As Decimal
        Get
            Return Me.q06AC51083Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51083Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51083Specified() As Boolean
        Get
            Return Me.q06AC51083FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51083FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes block C5108; as in the other blocks, it is the fourth item and the third Decimal.
    ''' </summary>
    <XmlElement("Q06A-C5108-4")> _
    Public Property Q06AC51084() As Decimal
        Get
            Return Me.q06AC51084Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51084Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51084Specified() As Boolean
        Get
            Return Me.q06AC51084FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51084FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Block C5109 opens; Q06A-C5109-1-1 maps to Q06AC510911.
    ''' </summary>
    <XmlElement("Q06A-C5109-1-1")> _
    Public Property Q06AC510911() As Short
        Get
            Return Me.q06AC510911Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC510911Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC510911Specified() As Boolean
        Get
            Return Me.q06AC510911FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510911FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q06A-C5109-1-2")> _
    Public Property Q06AC510912() As Short
        Get
            Return Me.q06AC510912Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC510912Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC510912Specified() As Boolean
        Get
            Return Me.q06AC510912FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510912FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q06A-C5109-1-3")> _
    Public Property Q06AC510913() As Short
        Get
            Return Me.q06AC510913Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC510913Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC510913Specified() As Boolean
        Get
            Return Me.q06AC510913FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC510913FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First Decimal of block C5109; a value set here stays out of the output until
    ''' Q06AC51092Specified is True.
    ''' </summary>
    <XmlElement("Q06A-C5109-2")> _
    Public Property Q06AC51092() As Decimal
        Get
            Return Me.q06AC51092Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51092Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51092Specified() As Boolean
        Get
            Return Me.q06AC51092FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51092FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q06A-C5109-3")> _
    Public Property Q06AC51093() As Decimal
        Get
            Return Me.q06AC51093Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51093Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51093Specified() As Boolean
        Get
            Return Me.q06AC51093FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51093FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes block C5109; the next block's names start with Q06AC5110 and Q06AC5111, which differ
    ''' from C5101 and C5111 only in digit order, so match items by attribute text.
    ''' </summary>
    <XmlElement("Q06A-C5109-4")> _
    Public Property Q06AC51094() As Decimal
        Get
            Return Me.q06AC51094Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51094Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51094Specified() As Boolean
        Get
            Return Me.q06AC51094FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51094FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Block C5110 starts; Q06A-C5110-1-1 maps to Q06AC511011, which is distinct from Q06AC510111
    ''' for Q06A-C5101-1-1 even though the same digits appear.
    ''' </summary>
    <XmlElement("Q06A-C5110-1-1")> _
    Public Property Q06AC511011() As Short
        Get
            Return Me.q06AC511011Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC511011Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC511011Specified() As Boolean
        Get
            Return Me.q06AC511011FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC511011FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q06A-C5110-1-2")> _
    Public Property Q06AC511012() As Short
        Get
            Return Me.q06AC511012Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC511012Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC511012Specified() As Boolean
        Get
            Return Me.q06AC511012FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC511012FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q06A-C5110-1-3")> _
    Public Property Q06AC511013() As Short
        Get
            Return Me.q06AC511013Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC511013Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC511013Specified() As Boolean
        Get
            Return Me.q06AC511013FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC511013FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First Decimal of block C5110; reading it sets both this value and Q06AC51102Specified in one
    ''' pass.
    ''' </summary>
    <XmlElement("Q06A-C5110-2")> _
    Public Property Q06AC51102() As Decimal
        Get
            Return Me.q06AC51102Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51102Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51102Specified() As Boolean
        Get
            Return Me.q06AC51102FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51102FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q06A-C5110-3")> _
    Public Property Q06AC51103() As Decimal
        Get
            Return Me.q06AC51103Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51103Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51103Specified() As Boolean
        Get
            Return Me.q06AC51103FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51103FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes block C5110; the Decimal here is stored without rounding.
    ''' </summary>
    <XmlElement("Q06A-C5110-4")> _
    Public Property Q06AC51104() As Decimal
        Get
            Return Me.q06AC51104Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51104Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51104Specified() As Boolean
        Get
            Return Me.q06AC51104FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51104FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Block C5111 begins; Q06A-C5111-1-1 maps to Q06AC511111.
    ''' </summary>
    <XmlElement("Q06A-C5111-1-1")> _
    Public Property Q06AC511111() As Short
        Get
            Return Me.q06AC511111Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC511111Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC511111Specified() As Boolean
        Get
            Return Me.q06AC511111FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC511111FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q06A-C5111-1-2")> _
    Public Property Q06AC511112() As Short
        Get
            Return Me.q06AC511112Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC511112Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC511112Specified() As Boolean
        Get
            Return Me.q06AC511112FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC511112FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q06A-C5111-1-3")> _
    Public Property Q06AC511113() As Short
        Get
            Return Me.q06AC511113Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC511113Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC511113Specified() As Boolean
        Get
            Return Me.q06AC511113FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC511113FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First Decimal of block C5111, paired with its flag as in every other block.
    ''' </summary>
    <XmlElement("Q06A-C5111-2")> _
    Public Property Q06AC51112() As Decimal
        Get
            Return Me.q06AC51112Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51112Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51112Specified() As Boolean
        Get
            Return Me.q06AC51112FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51112FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q06A-C5111-3")> _
    Public Property Q06AC51113() As Decimal
        Get
            Return Me.q06AC51113Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51113Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51113Specified() As Boolean
        Get
            Return Me.q06AC51113FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51113FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes block C5111; clearing its flag drops the element even when a nonzero amount is
    ''' stored.
    ''' </summary>
    <XmlElement("Q06A-C5111-4")> _
    Public Property Q06AC51114() As Decimal
        Get
            Return Me.q06AC51114Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51114Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51114Specified() As Boolean
        Get
            Return Me.q06AC51114FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51114FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Block C5112, the last one, starts; Q06A-C5112-1-1 maps to Q06AC511211.
    ''' </summary>
    <XmlElement("Q06A-C5112-1-1")> _
    Public Property Q06AC511211() As Short
        Get
            Return Me.q06AC511211Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC511211Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC511211Specified() As Boolean
        Get
            Return Me.q06AC511211FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC511211FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q06A-C5112-1-2")> _
    Public Property Q06AC511212() As Short
        Get
            Return Me.q06AC511212Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC511212Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC511212Specified() As Boolean
        Get
            Return Me.q06AC511212FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC511212FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q06A-C5112-1-3")> _
    Public Property Q06AC511213() As Short
        Get
            Return Me.q06AC511213Field
        End Get
        Set(ByVal value As Short)
            Me.q06AC511213Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC511213Specified() As Boolean
        Get
            Return Me.q06AC511213FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC511213FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First Decimal of block C5112; an absent element leaves 0 here and False in its flag.
    ''' </summary>
    <XmlElement("Q06A-C5112-2")> _
    Public Property Q06AC51122() As Decimal
        Get
            Return Me.q06AC51122Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51122Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51122Specified() As Boolean
        Get
            Return Me.q06AC51122FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51122FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q06A-C5112-3")> _
    Public Property Q06AC51123() As Decimal
        Get
            Return Me.q06AC51123Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51123Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
    Public Property Q06AC51123Specified() As Boolean
        Get
            Return Me.q06AC51123FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51123FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Final item, the fourth of block C5112; like every other value property it is written only
    ''' when its Specified flag, just below, is True.
    ''' </summary>
    <XmlElement("Q06A-C5112-4")> _
    Public Property Q06AC51124() As Decimal
        Get
            Return Me.q06AC51124Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06AC51124Field = value
        End Set
    End Property

    ''' <summary>
    ''' Last of the Specified flags; after a read, True means Q06A-C5112-4 appeared in the document,
    ''' and False means Q06AC51124 holds only its default or a value set by a caller.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property Q06AC51124Specified() As Boolean
        Get
            Return Me.q06AC51124FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06AC51124FieldSpecified = value
        End Set
    End Property

End Class
