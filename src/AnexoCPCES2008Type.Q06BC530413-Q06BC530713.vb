' Maps one block of cells in the AnexoCPCES2008Type table to XML elements for XmlSerializer. Each
' cell is a public value property, Short for the "-1-n" cells and Decimal for the rest, and an
' XmlElementAttribute binds it to a hyphenated element name. Each value property shown here has a
' public Boolean partner ending in Specified and marked XmlIgnore. That partner decides whether
' the element is written and records whether it was read. On save, calling code sets a value and
' its flag and the serializer reads both; on load, the serializer fills the value and raises the
' flag, and no member here checks or changes another.
Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type

    ''' <summary>
    ''' Each table cell in this class is a value property paired with a Boolean flag, and
    ''' XmlSerializer links the two only by name: a public Boolean called
    ''' &lt;member&gt;Specified decides whether &lt;member&gt; is written. This flag belongs to
    ''' Q06BC530413. XmlIgnore keeps the flag itself out of the XML. If either name changes and
    ''' the pairing is lost, the value is written whether or not it was filled in, because a
    ''' value type has no other way to be absent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530413Specified() As Boolean
        Get
            ' XmlSerializer calls this getter when writing. If it returns False, the element for
            ' Q06BC530413 is skipped entirely, whatever number is stored for that cell.
            Return Me.q06BC530413FieldSpecified
        End Get
        Set
            ' When reading, the serializer sets this flag to True if the element is present.
            ' If the element is absent, the flag stays False. So False after loading means the
            ' cell was missing from the file, not that it held zero.
            Me.q06BC530413FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The XML element name comes from this attribute string, not from the property name. The
    ''' string must match the schema's element name exactly, hyphens included. Decimal cannot be
    ''' Nothing, so a missing cell and a zero cell both read as 0 here. Only Q06BC53042Specified
    ''' tells them apart.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5304-2")> _
    Public Property Q06BC53042() As Decimal
        Get
            ' XmlSerializer also calls this getter while writing, so the number stored at that
            ' moment goes out in invariant form. For example, 1234.50 is written as "1234.50",
            ' with a dot as separator whatever the thread's culture.
            Return Me.q06BC53042Field
        End Get
        Set
            ' This setter never touches Q06BC53042Specified. Assigning a value without also
            ' setting that flag to True leaves the element out of the written XML, and the
            ' number is silently dropped.
            Me.q06BC53042Field = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this to False drops the element on write but keeps the stored number. If the
    ''' flag is later set back to True, that old value is written again.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53042Specified() As Boolean
        Get
            ' When writing, the serializer reads this flag first and calls the Q06BC53042 getter
            ' only if the flag returns True.
            Return Me.q06BC53042FieldSpecified
        End Get
        Set
            ' On load the serializer calls this setter with True when it finds the element, so
            ' each parsed cell arrives with its flag already raised.
            Me.q06BC53042FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The property name is the element name with its hyphens removed, so "Q06B-C5304-3" becomes
    ''' Q06BC53043. A hyphen cannot appear in a VB identifier, so this attribute is the only place
    ''' the real element name is kept.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5304-3")> _
    Public Property Q06BC53043() As Decimal
        Get
            ' Nothing is rounded on the way out: a stored 0.005 is written as "0.005". Rounding to
            ' cents has to happen before the value is assigned.
            Return Me.q06BC53043Field
        End Get
        Set
            ' Any Decimal is stored as given, including negatives such as -250.75. No range or
            ' sign rule is checked here, so such a value reaches the XML unchanged once its flag
            ' is True.
            Me.q06BC53043Field = value
        End Set
    End Property

    ''' <summary>
    ''' Without XmlIgnore, the serializer would also treat this Boolean as an ordinary public member
    ''' and write it as an element of its own, holding true or false.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53043Specified() As Boolean
        Get
            ' Code that copies cells between objects must copy this flag along with Q06BC53043. If
            ' only the number is copied, the target's flag keeps its old state, so the cell may
            ' vanish from or reappear in the next write.
            Return Me.q06BC53043FieldSpecified
        End Get
        Set
            ' Setting True without assigning Q06BC53043 makes the serializer write whatever number
            ' that cell last held.
            Me.q06BC53043FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element names are matched case-sensitively on load. A tag spelled "q06b-c5304-4" does not
    ''' bind here, so the serializer treats it as unknown and never sets Q06BC53044Specified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5304-4")> _
    Public Property Q06BC53044() As Decimal
        Get
            ' Totals built from these getters should leave out cells whose Specified flag is
            ' False, because such a cell may still hold a number assigned before it was switched
            ' off.
            Return Me.q06BC53044Field
        End Get
        Set
            ' Value and flag may be assigned in either order. The XML depends only on the state of
            ' both at the moment of serialization.
            Me.q06BC53044Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53044Specified() As Boolean
        Get
            ' XmlSerializer finds this flag by reflection, so it must stay a public property with
            ' both Get and Set. The setter is needed on load, when the serializer marks the cell
            ' present.
            Return Me.q06BC53044FieldSpecified
        End Get
        Set
            Me.q06BC53044FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' On load this cell accepts plain decimal text only. "1500.25" and "-3" parse, but "1,500.25"
    ''' or "1.5E3" make deserialization throw, because thousands separators and exponents are not
    ''' accepted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5304-5")> _
    Public Property Q06BC53045() As Decimal
        Get
            Return Me.q06BC53045Field
        End Get
        Set
            ' A zero is not treated as empty on write. With the flag True, a stored 0 is written
            ' as "0", since nothing here tells the serializer to omit default values.
            Me.q06BC53045Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53045Specified() As Boolean
        Get
            ' Right after a load, this flag tells whether the file contained the "Q06B-C5304-5"
            ' tag at all, even when that tag held "0".
            Return Me.q06BC53045FieldSpecified
        End Get
        Set
            Me.q06BC53045FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A present but empty element such as &lt;Q06B-C5304-6/&gt; is not the same as an absent one.
    ''' Empty text cannot be parsed as a Decimal, so the whole load fails instead of leaving the
    ''' flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5304-6")> _
    Public Property Q06BC53046() As Decimal
        Get
            Return Me.q06BC53046Field
        End Get
        Set
            ' Trailing zeros survive a round trip. "80.10" in a file loads with two decimal places
            ' and is written back as "80.10", not "80.1".
            Me.q06BC53046Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53046Specified() As Boolean
        Get
            Return Me.q06BC53046FieldSpecified
        End Get
        Set
            ' To drop this cell from output, only this flag needs to be set to False. The stored
            ' number does not have to be reset to 0 for the element to disappear.
            Me.q06BC53046FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Whitespace around the number inside the tag, as in " 42.5 ", is trimmed when parsing, so
    ''' such a file still loads as 42.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5304-7")> _
    Public Property Q06BC53047() As Decimal
        Get
            Return Me.q06BC53047Field
        End Get
        Set
            ' Decimal holds 28 or 29 significant digits. An amount like 12345678901234567890.12,
            ' which has 22 digits, is stored and written back exactly.
            Me.q06BC53047Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53047Specified() As Boolean
        Get
            ' This flag is public and unguarded, so any caller can set it. The serializer never
            ' checks it against the stored value.
            Return Me.q06BC53047FieldSpecified
        End Get
        Set
            Me.q06BC53047FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Only this attribute ties the property to its place in the table. Swapping two attribute
    ''' strings would quietly move numbers between cells in the file, with no compile or load error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5304-8")> _
    Public Property Q06BC53048() As Decimal
        Get
            Return Me.q06BC53048Field
        End Get
        Set
            ' Decimal keeps the scale it is given. Assigning 5 and assigning 5.00 compare as
            ' equal, but they are written as "5" and "5.00".
            Me.q06BC53048Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53048Specified() As Boolean
        Get
            Return Me.q06BC53048FieldSpecified
        End Get
        Set
            ' Comparing two instances by values alone treats a missing cell and a zero cell as
            ' equal, so this flag has to be compared as well.
            Me.q06BC53048FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Elements are written in the order the serializer discovers these members, which normally
    ''' follows their declaration order. Moving a property pair can therefore move its tag within
    ''' the written block.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5304-9")> _
    Public Property Q06BC53049() As Decimal
        Get
            Return Me.q06BC53049Field
        End Get
        Set
            ' Decimal is a value type, so the setter stores a copy. Changing the caller's variable
            ' afterwards leaves this cell as it was.
            Me.q06BC53049Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53049Specified() As Boolean
        Get
            Return Me.q06BC53049FieldSpecified
        End Get
        Set
            Me.q06BC53049FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Dropping the hyphens of "Q06B-C5304-10" gives Q06BC530410. When looking up a cell from its
    ''' element name, this rule holds for all cells here except "-11", "-12" and "-13" of each
    ''' group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5304-10")> _
    Public Property Q06BC530410() As Decimal
        Get
            Return Me.q06BC530410Field
        End Get
        Set
            ' Deserialization assigns through this setter, so a breakpoint or log line placed here
            ' fires each time a "Q06B-C5304-10" tag is parsed.
            Me.q06BC530410Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530410Specified() As Boolean
        Get
            Return Me.q06BC530410FieldSpecified
        End Get
        Set
            Me.q06BC530410FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The property name ends in an extra 1 that the element "Q06B-C5304-11" does not have.
    ''' Code uses Q06BC5304111, while files carry Q06B-C5304-11. The same applies to the -12 and
    ''' -13 cells here and in the C5305 and C5306 groups.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5304-11")> _
    Public Property Q06BC5304111() As Decimal
        Get
            Return Me.q06BC5304111Field
        End Get
        Set
            Me.q06BC5304111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5304111Specified() As Boolean
        Get
            Return Me.q06BC5304111FieldSpecified
        End Get
        Set
            Me.q06BC5304111FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer creates the object through a public parameterless constructor before filling
    ''' any of these properties. Without one, no cell here can be loaded.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5304-12")> _
    Public Property Q06BC5304121() As Decimal
        Get
            Return Me.q06BC5304121Field
        End Get
        Set
            ' Decimal sums stay exact. Adding 0.1 to this cell ten times gives exactly 1.0,
            ' whereas Double arithmetic gives 0.9999999999999999.
            Me.q06BC5304121Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5304121Specified() As Boolean
        Get
            Return Me.q06BC5304121FieldSpecified
        End Get
        Set
            Me.q06BC5304121FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element name is the only key in the file, so no two attributes in the class may carry
    ''' the same string. The serializer refuses to build a mapping for a type in which two members
    ''' map to the same element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5304-13")> _
    Public Property Q06BC5304131() As Decimal
        Get
            Return Me.q06BC5304131Field
        End Get
        Set
            Me.q06BC5304131Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5304131Specified() As Boolean
        Get
            Return Me.q06BC5304131FieldSpecified
        End Get
        Set
            Me.q06BC5304131FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Negative amounts are written with a leading minus and no digit grouping, so -1234567.89
    ''' appears as "-1234567.89".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5304-14")> _
    Public Property Q06BC530414() As Decimal
        Get
            Return Me.q06BC530414Field
        End Get
        Set
            Me.q06BC530414Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530414Specified() As Boolean
        Get
            Return Me.q06BC530414FieldSpecified
        End Get
        Set
            Me.q06BC530414FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5304-15")> _
    Public Property Q06BC530415() As Decimal
        Get
            Return Me.q06BC530415Field
        End Get
        Set
            Me.q06BC530415Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530415Specified() As Boolean
        Get
            ' A tag misspelled in an incoming file, for example "Q06B-C5304-15 " with a trailing
            ' space in the name, leaves this flag unset. The serializer's UnknownElement event is
            ' where such tags become visible instead of being dropped silently.
            Return Me.q06BC530415FieldSpecified
        End Get
        Set
            Me.q06BC530415FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5304-16")> _
    Public Property Q06BC530416() As Decimal
        Get
            Return Me.q06BC530416Field
        End Get
        Set
            Me.q06BC530416Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530416Specified() As Boolean
        Get
            Return Me.q06BC530416FieldSpecified
        End Get
        Set
            Me.q06BC530416FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5304-17")> _
    Public Property Q06BC530417() As Decimal
        Get
            ' Each getter here is a plain field read with no computation, so calling it repeatedly
            ' during a report costs nothing and always returns the same number until a setter
            ' runs.
            Return Me.q06BC530417Field
        End Get
        Set
            Me.q06BC530417Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530417Specified() As Boolean
        Get
            Return Me.q06BC530417FieldSpecified
        End Get
        Set
            Me.q06BC530417FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5304-18")> _
    Public Property Q06BC530418() As Decimal
        Get
            Return Me.q06BC530418Field
        End Get
        Set
            Me.q06BC530418Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530418Specified() As Boolean
        Get
            Return Me.q06BC530418FieldSpecified
        End Get
        Set
            ' Storing the table somewhere other than XML, such as a database, needs both this flag
            ' and the number. Keeping only the number turns an absent cell into a written "0" the
            ' next time the XML is produced.
            Me.q06BC530418FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5304-19")> _
    Public Property Q06BC530419() As Decimal
        Get
            Return Me.q06BC530419Field
        End Get
        Set
            Me.q06BC530419Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530419Specified() As Boolean
        Get
            Return Me.q06BC530419FieldSpecified
        End Get
        Set
            Me.q06BC530419FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5304-20")> _
    Public Property Q06BC530420() As Decimal
        Get
            Return Me.q06BC530420Field
        End Get
        Set
            Me.q06BC530420Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530420Specified() As Boolean
        Get
            Return Me.q06BC530420FieldSpecified
        End Get
        Set
            Me.q06BC530420FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Cells "-2" to "-22" all share the same pattern, so a new cell in this range needs an
    ''' attribute with its exact hyphenated name, a Decimal property and a matching XmlIgnore
    ''' Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5304-21")> _
    Public Property Q06BC530421() As Decimal
        Get
            Return Me.q06BC530421Field
        End Get
        Set
            Me.q06BC530421Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530421Specified() As Boolean
        Get
            Return Me.q06BC530421FieldSpecified
        End Get
        Set
            Me.q06BC530421FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5304-22")> _
    Public Property Q06BC530422() As Decimal
        Get
            Return Me.q06BC530422Field
        End Get
        Set
            Me.q06BC530422Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530422Specified() As Boolean
        Get
            ' On a serializer load, this flag moves from False to True only; the serializer never
            ' sets it back to False when a later tag is missing.
            Return Me.q06BC530422FieldSpecified
        End Get
        Set
            Me.q06BC530422FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The "-1-1" to "-1-3" cells of each group are Short, so they hold only -32768 to 32767.
    ''' An incoming file with a number outside that range makes deserialization fail rather than
    ''' clip the value. The same is true for a number with a fractional part.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5305-1-1")> _
    Public Property Q06BC530511() As Short
        Get
            ' Arithmetic on two Short cells stays in Short. With VB's default overflow checking,
            ' 30000 + 5000 exceeds 32767 and throws OverflowException, so widen to Integer before
            ' adding.
            Return Me.q06BC530511Field
        End Get
        Set
            ' A wider value needs a conversion at the call site. CShort(40000) throws before this
            ' setter runs, so the stored number is always within the Short range.
            Me.q06BC530511Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530511Specified() As Boolean
        Get
            ' A stored 0 in this Short cell is written as "0" only while this flag is True,
            ' exactly as with the Decimal cells.
            Return Me.q06BC530511FieldSpecified
        End Get
        Set
            Me.q06BC530511FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A plus sign and leading zeros in the file are accepted, so "+007" loads as 7. They are lost
    ''' on write, where the value comes out as "7".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5305-1-2")> _
    Public Property Q06BC530512() As Short
        Get
            Return Me.q06BC530512Field
        End Get
        Set
            ' CShort rounds halves to the nearest even number before storing, so CShort(2.5) puts
            ' 2 here and CShort(3.5) puts 4.
            Me.q06BC530512Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530512Specified() As Boolean
        Get
            Return Me.q06BC530512FieldSpecified
        End Get
        Set
            Me.q06BC530512FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Dropping the hyphens of "Q06B-C5305-1-3" gives Q06BC530513, which is why the "-13" Decimal
    ''' cell of this group is Q06BC5305131, with a trailing 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5305-1-3")> _
    Public Property Q06BC530513() As Short
        Get
            Return Me.q06BC530513Field
        End Get
        Set
            ' A failed load caused by an out-of-range Short surfaces from Deserialize as an
            ' InvalidOperationException. The overflow or format error is its inner exception, and
            ' no partly filled object is returned.
            Me.q06BC530513Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530513Specified() As Boolean
        Get
            Return Me.q06BC530513FieldSpecified
        End Get
        Set
            Me.q06BC530513FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' From "-2" to "-22", the cells of each group are Decimal. They keep amounts with cents
    ''' exactly, for example 1234.56, with no binary rounding, and they accept far larger values
    ''' than the Short cells.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5305-2")> _
    Public Property Q06BC53052() As Decimal
        Get
            ' Mixing a Short cell into a Decimal sum widens without loss. Q06BC530511 = 1200 plus
            ' Q06BC53052 = 0.50 gives 1200.50.
            Return Me.q06BC53052Field
        End Get
        Set
            Me.q06BC53052Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53052Specified() As Boolean
        Get
            Return Me.q06BC53052FieldSpecified
        End Get
        Set
            Me.q06BC53052FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Groups reuse the same suffixes, so "Q06B-C5305-3" and "Q06B-C5304-3" differ only in the
    ''' group part. Copying a pair between groups means changing the attribute string, the property
    ''' name and the flag name together.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5305-3")> _
    Public Property Q06BC53053() As Decimal
        Get
            Return Me.q06BC53053Field
        End Get
        Set
            ' Text typed with a comma decimal separator must be parsed with the user's culture
            ' before it is assigned here. The serializer itself writes and reads only the dot
            ' form.
            Me.q06BC53053Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53053Specified() As Boolean
        Get
            Return Me.q06BC53053FieldSpecified
        End Get
        Set
            Me.q06BC53053FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5305-4")> _
    Public Property Q06BC53054() As Decimal
        Get
            Return Me.q06BC53054Field
        End Get
        Set
            Me.q06BC53054Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53054Specified() As Boolean
        Get
            ' As with every flag here, this getter only reports a stored Boolean. It does not look
            ' at Q06BC53054, so a value of 0 and a value of 999 are treated alike.
            Return Me.q06BC53054FieldSpecified
        End Get
        Set
            Me.q06BC53054FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5305-5")> _
    Public Property Q06BC53055() As Decimal
        Get
            Return Me.q06BC53055Field
        End Get
        Set
            ' Any number of decimal places is accepted, up to what Decimal can hold. A value like
            ' 10.123456 is stored and written as given, not cut to two places.
            Me.q06BC53055Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53055Specified() As Boolean
        Get
            Return Me.q06BC53055FieldSpecified
        End Get
        Set
            Me.q06BC53055FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5305-6")> _
    Public Property Q06BC53056() As Decimal
        Get
            Return Me.q06BC53056Field
        End Get
        Set
            Me.q06BC53056Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53056Specified() As Boolean
        Get
            Return Me.q06BC53056FieldSpecified
        End Get
        Set
            Me.q06BC53056FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading and writing go through the same attribute string, so a file written by this class
    ''' loads back into the same cells as long as the string is not edited in between.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5305-7")> _
    Public Property Q06BC53057() As Decimal
        Get
            Return Me.q06BC53057Field
        End Get
        Set
            Me.q06BC53057Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53057Specified() As Boolean
        Get
            Return Me.q06BC53057FieldSpecified
        End Get
        Set
            Me.q06BC53057FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5305-8")> _
    Public Property Q06BC53058() As Decimal
        Get
            Return Me.q06BC53058Field
        End Get
        Set
            Me.q06BC53058Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53058Specified() As Boolean
        Get
            ' When building a fresh table in code, each cell that should appear in the output
            ' needs this flag set to True explicitly. Assigning the number alone is not enough.
            Return Me.q06BC53058FieldSpecified
        End Get
        Set
            Me.q06BC53058FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5305-9")> _
    Public Property Q06BC53059() As Decimal
        Get
            Return Me.q06BC53059Field
        End Get
        Set
            Me.q06BC53059Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53059Specified() As Boolean
        Get
            Return Me.q06BC53059FieldSpecified
        End Get
        Set
            Me.q06BC53059FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' "Q06B-C5305-10" becomes Q06BC530510 by the hyphen rule. This name differs from the Short
    ''' Q06BC530511 only in its last digit, so it is easy to mistype when filling the table.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5305-10")> _
    Public Property Q06BC530510() As Decimal
        Get
            Return Me.q06BC530510Field
        End Get
        Set
            Me.q06BC530510Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530510Specified() As Boolean
        Get
            Return Me.q06BC530510FieldSpecified
        End Get
        Set
            Me.q06BC530510FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Renaming this property to drop the extra 1 would make it collide with Q06BC530511, the
    ''' Short cell for "Q06B-C5305-1-1". The two properties differ only by that trailing digit.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5305-11")> _
    Public Property Q06BC5305111() As Decimal
        Get
            ' Q06BC5305111 returns the "-11" Decimal cell, while Q06BC530511 returns the "-1-1"
            ' Short cell. Code that takes the wrong one still compiles, because a Short widens
            ' silently to Decimal.
            Return Me.q06BC5305111Field
        End Get
        Set
            Me.q06BC5305111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5305111Specified() As Boolean
        Get
            Return Me.q06BC5305111FieldSpecified
        End Get
        Set
            Me.q06BC5305111FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5305-12")> _
    Public Property Q06BC5305121() As Decimal
        Get
            Return Me.q06BC5305121Field
        End Get
        Set
            ' The setter accepts the value at once with no check against other cells. Relations
            ' between cells of the group, such as sums, are not enforced here.
            Me.q06BC5305121Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5305121Specified() As Boolean
        Get
            Return Me.q06BC5305121FieldSpecified
        End Get
        Set
            Me.q06BC5305121FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' For "-13", the extra trailing 1 also separates this Decimal cell from Q06BC530513, the Short
    ''' "-1-3" cell, whose name is the same apart from that digit.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5305-13")> _
    Public Property Q06BC5305131() As Decimal
        Get
            Return Me.q06BC5305131Field
        End Get
        Set
            Me.q06BC5305131Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5305131Specified() As Boolean
        Get
            Return Me.q06BC5305131FieldSpecified
        End Get
        Set
            Me.q06BC5305131FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5305-14")> _
    Public Property Q06BC530514() As Decimal
        Get
            Return Me.q06BC530514Field
        End Get
        Set
            Me.q06BC530514Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530514Specified() As Boolean
        Get
            Return Me.q06BC530514FieldSpecified
        End Get
        Set
            Me.q06BC530514FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' On write, only this attribute string and the stored number reach the XML. The property name
    ''' Q06BC530515 never appears in the file.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5305-15")> _
    Public Property Q06BC530515() As Decimal
        Get
            Return Me.q06BC530515Field
        End Get
        Set
            Me.q06BC530515Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530515Specified() As Boolean
        Get
            Return Me.q06BC530515FieldSpecified
        End Get
        Set
            Me.q06BC530515FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5305-16")> _
    Public Property Q06BC530516() As Decimal
        Get
            Return Me.q06BC530516Field
        End Get
        Set
            Me.q06BC530516Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530516Specified() As Boolean
        Get
            ' Clearing a whole group for output means setting every Specified flag of that group
            ' to False. The numbers can stay, and they reappear when the flags are raised again.
            Return Me.q06BC530516FieldSpecified
        End Get
        Set
            Me.q06BC530516FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5305-17")> _
    Public Property Q06BC530517() As Decimal
        Get
            Return Me.q06BC530517Field
        End Get
        Set
            Me.q06BC530517Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530517Specified() As Boolean
        Get
            Return Me.q06BC530517FieldSpecified
        End Get
        Set
            Me.q06BC530517FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5305-18")> _
    Public Property Q06BC530518() As Decimal
        Get
            Return Me.q06BC530518Field
        End Get
        Set
            Me.q06BC530518Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530518Specified() As Boolean
        Get
            Return Me.q06BC530518FieldSpecified
        End Get
        Set
            Me.q06BC530518FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' If a file lists a cell twice, the class keeps a single number per cell, so at most one of
    ''' the two values can survive a load.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5305-19")> _
    Public Property Q06BC530519() As Decimal
        Get
            Return Me.q06BC530519Field
        End Get
        Set
            Me.q06BC530519Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530519Specified() As Boolean
        Get
            Return Me.q06BC530519FieldSpecified
        End Get
        Set
            Me.q06BC530519FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5305-20")> _
    Public Property Q06BC530520() As Decimal
        Get
            Return Me.q06BC530520Field
        End Get
        Set
            Me.q06BC530520Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530520Specified() As Boolean
        Get
            Return Me.q06BC530520FieldSpecified
        End Get
        Set
            Me.q06BC530520FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5305-21")> _
    Public Property Q06BC530521() As Decimal
        Get
            Return Me.q06BC530521Field
        End Get
        Set
            Me.q06BC530521Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530521Specified() As Boolean
        Get
            Return Me.q06BC530521FieldSpecified
        End Get
        Set
            Me.q06BC530521FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5305-22")> _
    Public Property Q06BC530522() As Decimal
        Get
            ' The last Decimal cell of the C5305 group follows the same hyphen rule as "-14" to
            ' "-21": "Q06B-C5305-22" becomes Q06BC530522.
            Return Me.q06BC530522Field
        End Get
        Set
            Me.q06BC530522Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530522Specified() As Boolean
        Get
            Return Me.q06BC530522FieldSpecified
        End Get
        Set
            Me.q06BC530522FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The C5306 group repeats the C5305 layout. Three Short cells, "-1-1" to "-1-3", are
    ''' followed by Decimal cells "-2" to "-22", and each cell has its own Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5306-1-1")> _
    Public Property Q06BC530611() As Short
        Get
            ' Q06BC530611 is the Short "-1-1" cell of C5306. Code that totals this group across
            ' Short and Decimal cells should widen it first, as in the C5305 group.
            Return Me.q06BC530611Field
        End Get
        Set
            Me.q06BC530611Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530611Specified() As Boolean
        Get
            Return Me.q06BC530611FieldSpecified
        End Get
        Set
            Me.q06BC530611FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5306-1-2")> _
    Public Property Q06BC530612() As Short
        Get
            ' Q06BC530612 holds the Short "-1-2" cell, not "-12". The Decimal "-12" cell of this
            ' group is Q06BC5306121.
            Return Me.q06BC530612Field
        End Get
        Set
            Me.q06BC530612Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530612Specified() As Boolean
        Get
            Return Me.q06BC530612FieldSpecified
        End Get
        Set
            Me.q06BC530612FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5306-1-3")> _
    Public Property Q06BC530613() As Short
        Get
            Return Me.q06BC530613Field
        End Get
        Set
            ' The same range holds as in the C5305 Short cells. A stored value such as -15 is
            ' written as "-15", and the sign is kept on reload.
            Me.q06BC530613Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530613Specified() As Boolean
        Get
            Return Me.q06BC530613FieldSpecified
        End Get
        Set
            Me.q06BC530613FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' "Q06B-C5306-2" opens the Decimal cells of C5306. Its name, like "-3" to "-10" and "-14" to
    ''' "-22", follows the hyphen rule without an extra digit.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5306-2")> _
    Public Property Q06BC53062() As Decimal
        Get
            Return Me.q06BC53062Field
        End Get
        Set
            Me.q06BC53062Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53062Specified() As Boolean
        Get
            Return Me.q06BC53062FieldSpecified
        End Get
        Set
            Me.q06BC53062FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5306-3")> _
    Public Property Q06BC53063() As Decimal
        Get
            Return Me.q06BC53063Field
        End Get
        Set
            Me.q06BC53063Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53063Specified() As Boolean
        Get
            ' A cell present in a loaded file keeps this flag True through later edits. A caller
            ' that wants to drop it from the next write must set the flag to False itself.
            Return Me.q06BC53063FieldSpecified
        End Get
        Set
            Me.q06BC53063FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5306-4")> _
    Public Property Q06BC53064() As Decimal
        Get
            Return Me.q06BC53064Field
        End Get
        Set
            Me.q06BC53064Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53064Specified() As Boolean
        Get
            Return Me.q06BC53064FieldSpecified
        End Get
        Set
            Me.q06BC53064FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5306-5")> _
    Public Property Q06BC53065() As Decimal
        Get
            Return Me.q06BC53065Field
        End Get
        Set
            ' Because the value and flag are separate properties, data-binding code that edits
            ' only the value leaves the flag as it was. The edit is then lost on write unless the
            ' flag is also set.
            Me.q06BC53065Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53065Specified() As Boolean
        Get
            Return Me.q06BC53065FieldSpecified
        End Get
        Set
            Me.q06BC53065FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5306-6")> _
    Public Property Q06BC53066() As Decimal
        Get
            Return Me.q06BC53066Field
        End Get
        Set
            Me.q06BC53066Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53066Specified() As Boolean
        Get
            Return Me.q06BC53066FieldSpecified
        End Get
        Set
            Me.q06BC53066FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' "Q06B-C5306-7" in a file binds only here. The same suffix in C5304 or C5305 goes to
    ''' Q06BC53047 or Q06BC53057, because the group part of the name is matched as well.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5306-7")> _
    Public Property Q06BC53067() As Decimal
        Get
            Return Me.q06BC53067Field
        End Get
        Set
            Me.q06BC53067Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53067Specified() As Boolean
        Get
            Return Me.q06BC53067FieldSpecified
        End Get
        Set
            Me.q06BC53067FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5306-8")> _
    Public Property Q06BC53068() As Decimal
        Get
            Return Me.q06BC53068Field
        End Get
        Set
            Me.q06BC53068Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53068Specified() As Boolean
        Get
            Return Me.q06BC53068FieldSpecified
        End Get
        Set
            Me.q06BC53068FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5306-9")> _
    Public Property Q06BC53069() As Decimal
        Get
            ' The getter reads the stored number alone. For a cell loaded from a file without this
            ' tag, it returns 0 while Q06BC53069Specified stays False.
            Return Me.q06BC53069Field
        End Get
        Set
            Me.q06BC53069Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53069Specified() As Boolean
        Get
            Return Me.q06BC53069FieldSpecified
        End Get
        Set
            Me.q06BC53069FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5306-10")> _
    Public Property Q06BC530610() As Decimal
        Get
            ' Scale is kept per cell, so 1000 assigned here and 1000.00 assigned to a neighbouring
            ' cell are written as "1000" and "1000.00".
            Return Me.q06BC530610Field
        End Get
        Set
            Me.q06BC530610Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530610Specified() As Boolean
        Get
            Return Me.q06BC530610FieldSpecified
        End Get
        Set
            Me.q06BC530610FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like Q06BC5305111, this name differs from Q06BC530611, the Short cell for
    ''' "Q06B-C5306-1-1", only by the trailing 1. The two must not be confused when filling the
    ''' table.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5306-11")> _
    Public Property Q06BC5306111() As Decimal
        Get
            Return Me.q06BC5306111Field
        End Get
        Set
            ' On load, "Q06B-C5306-11" lands here through the attribute. The tag never reaches
            ' Q06BC530611, even though that name is closer to the element's own spelling.
            Me.q06BC5306111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5306111Specified() As Boolean
        Get
            Return Me.q06BC5306111FieldSpecified
        End Get
        Set
            Me.q06BC5306111FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5306-12")> _
    Public Property Q06BC5306121() As Decimal
        Get
            Return Me.q06BC5306121Field
        End Get
        Set
            Me.q06BC5306121Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5306121Specified() As Boolean
        Get
            Return Me.q06BC5306121FieldSpecified
        End Get
        Set
            Me.q06BC5306121FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5306-13")> _
    Public Property Q06BC5306131() As Decimal
        Get
            ' "Q06B-C5306-13" maps to Q06BC5306131, keeping the extra trailing 1 used for "-11"
            ' and "-12" of every group.
            Return Me.q06BC5306131Field
        End Get
        Set
            Me.q06BC5306131Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5306131Specified() As Boolean
        Get
            Return Me.q06BC5306131FieldSpecified
        End Get
        Set
            Me.q06BC5306131FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5306-14")> _
    Public Property Q06BC530614() As Decimal
        Get
            Return Me.q06BC530614Field
        End Get
        Set
            Me.q06BC530614Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530614Specified() As Boolean
        Get
            Return Me.q06BC530614FieldSpecified
        End Get
        Set
            Me.q06BC530614FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5306-15")> _
    Public Property Q06BC530615() As Decimal
        Get
            ' Amounts with more than two decimal places pass through unchanged. If the receiving
            ' side expects cents, the caller has to round with Math.Round before assigning.
            Return Me.q06BC530615Field
        End Get
        Set
            Me.q06BC530615Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530615Specified() As Boolean
        Get
            Return Me.q06BC530615FieldSpecified
        End Get
        Set
            Me.q06BC530615FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5306-16")> _
    Public Property Q06BC530616() As Decimal
        Get
            Return Me.q06BC530616Field
        End Get
        Set
            Me.q06BC530616Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530616Specified() As Boolean
        Get
            Return Me.q06BC530616FieldSpecified
        End Get
        Set
            Me.q06BC530616FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5306-17")> _
    Public Property Q06BC530617() As Decimal
        Get
            Return Me.q06BC530617Field
        End Get
        Set
            Me.q06BC530617Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530617Specified() As Boolean
        Get
            ' This flag is independent of its neighbours. Raising it for "-17" does not raise any
            ' other flag in the group, so each cell has to be switched on one by one.
            Return Me.q06BC530617FieldSpecified
        End Get
        Set
            Me.q06BC530617FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5306-18")> _
    Public Property Q06BC530618() As Decimal
        Get
            Return Me.q06BC530618Field
        End Get
        Set
            Me.q06BC530618Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530618Specified() As Boolean
        Get
            Return Me.q06BC530618FieldSpecified
        End Get
        Set
            Me.q06BC530618FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5306-19")> _
    Public Property Q06BC530619() As Decimal
        Get
            Return Me.q06BC530619Field
        End Get
        Set
            Me.q06BC530619Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530619Specified() As Boolean
        Get
            Return Me.q06BC530619FieldSpecified
        End Get
        Set
            Me.q06BC530619FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5306-20")> _
    Public Property Q06BC530620() As Decimal
        Get
            ' A value assigned here is written only if Q06BC530620Specified is True at
            ' serialization time. The stored number is kept in memory either way.
            Return Me.q06BC530620Field
        End Get
        Set
            Me.q06BC530620Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530620Specified() As Boolean
        Get
            Return Me.q06BC530620FieldSpecified
        End Get
        Set
            Me.q06BC530620FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5306-21")> _
    Public Property Q06BC530621() As Decimal
        Get
            Return Me.q06BC530621Field
        End Get
        Set
            Me.q06BC530621Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530621Specified() As Boolean
        Get
            Return Me.q06BC530621FieldSpecified
        End Get
        Set
            Me.q06BC530621FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5306-22")> _
    Public Property Q06BC530622() As Decimal
        Get
            ' "Q06B-C5306-22" is the last Decimal cell of C5306, and its name follows the plain
            ' hyphen rule: Q06BC530622.
            Return Me.q06BC530622Field
        End Get
        Set
            Me.q06BC530622Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530622Specified() As Boolean
        Get
            Return Me.q06BC530622FieldSpecified
        End Get
        Set
            Me.q06BC530622FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The C5307 group starts with the same three Short cells, each with its own Specified
    ''' flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5307-1-1")> _
    Public Property Q06BC530711() As Short
        Get
            ' Q06BC530711 holds the Short "-1-1" cell of C5307, under the same Short range and
            ' parsing rules as the C5305 and C5306 Short cells.
            Return Me.q06BC530711Field
        End Get
        Set
            ' Converting an Integer such as 32767 to Short for this cell succeeds, but 32768
            ' throws during the conversion, before this setter is reached.
            Me.q06BC530711Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530711Specified() As Boolean
        Get
            Return Me.q06BC530711FieldSpecified
        End Get
        Set
            Me.q06BC530711FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This cell and its flag follow the same rule as the other cells. The value is written
    ''' only while Q06BC530712Specified is True, and it reads 0 when the element was absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5307-1-2")> _
    Public Property Q06BC530712() As Short
        Get
            Return Me.q06BC530712Field
        End Get
        Set
            Me.q06BC530712Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530712Specified() As Boolean
        Get
            Return Me.q06BC530712FieldSpecified
        End Get
        Set
            Me.q06BC530712FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' "Q06B-C5307-1-3" becomes Q06BC530713 by dropping its hyphens, the same pattern as the "-1-3"
    ''' cells of C5305 and C5306.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5307-1-3")> _
    Public Property Q06BC530713() As Short
        Get
            Return Me.q06BC530713Field
        End Get
        Set
            ' Leading zeros from a file are not kept: "0012" loads as 12 and is written back as
            ' "12".
            Me.q06BC530713Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530713Specified() As Boolean
        Get
            ' After a load, this flag is the only way to tell whether "Q06B-C5307-1-3" was in the
            ' file, because Q06BC530713 reads 0 both when the tag held 0 and when it was absent.
            Return Me.q06BC530713FieldSpecified
        End Get
        Set
            Me.q06BC530713FieldSpecified = value
        End Set
    End Property

End Class
