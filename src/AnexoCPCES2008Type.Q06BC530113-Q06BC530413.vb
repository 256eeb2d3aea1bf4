' Holds four rows of numeric cells, C5301 to C5304, as properties that XmlSerializer maps to
' hyphenated XML elements. In each row, column 1 is split into three Short sub-values and the
' other columns are Decimal amounts. Value properties are paired by name with a Boolean Specified
' flag. The serializer writes an element only while its flag is True, and it raises the flag when
' it reads that element. A value and its flag are stored separately. Callers therefore set both
' when building output, and check the flag before trusting a value after reading. Element names
' come only from the attributes.
Partial Public Class AnexoCPCES2008Type

    ''' <summary>
    ''' Hyphenated names such as "Q06B-C5301-1-3" cannot be Visual Basic identifiers, so this
    ''' attribute maps the property to its element. Writing and reading both go through this string.
    ''' If it changes, elements under the old name are treated as unknown and skipped on reading.
    ''' The property then silently stays 0 with its flag False instead of raising an error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5301-1-3")> _
    Public Property Q06BC530113() As Short
        Get
            ' There is no range or sign check here. Negative counts are stored and written exactly
            ' as given.
            Return Me.q06BC530113Field
        End Get
        Set(ByVal value As Short)
            ' Assigning a value does not set Q06BC530113Specified. Callers must set both;
            ' otherwise the value is held in memory but never reaches the XML.
            Me.q06BC530113Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer pairs this flag with Q06BC530113 by name alone. Any Boolean property named as
    ''' the member plus "Specified" decides whether that element is written. False leaves the
    ''' element out completely, so a blank cell and a cell holding 0 stay distinct in the output.
    ''' XmlIgnore keeps the flag itself out of the XML; without it the flag would be emitted as an
    ''' element of its own.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530113Specified() As Boolean
        Get
            ' On reading, the serializer sets this flag to True only when the element is present.
            ' When the element is absent the flag keeps its initial False and the value keeps the
            ' Short default of 0. Check the flag before treating a 0 as entered data.
            Return Me.q06BC530113FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Lowering the flag does not reset the stored number. If the flag is raised again
            ' later without a new assignment, the old value reappears in the output.
            Me.q06BC530113FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal values are formatted culture-independently. For example, 1234.5 is written as
    ''' "1234.5", with a period and no digit grouping, whatever the current Windows culture. The
    ''' scale is preserved: 12.50D is written as "12.50", and reading "12.50" gives back a value
    ''' with two decimal places. Compare amounts numerically rather than as text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5301-2")> _
    Public Property Q06BC53012() As Decimal
        Get
            ' The getter returns the stored Decimal with no rounding. For example, 10.005 stays
            ' 10.005 and is written with all three decimal places, so any rounding to a fixed
            ' number of decimals has to happen before assignment.
            Return Me.q06BC53012Field
        End Get
        Set(ByVal value As Decimal)
            ' Decimal arithmetic works in base ten, so sums of amounts stay exact. For example,
            ' 0.1D + 0.2D assigned here is stored and written as 0.3, with none of the binary
            ' drift a Double would carry.
            Me.q06BC53012Field = value
        End Set
    End Property

    ''' <summary>
    ''' To clear a previously written amount from the output, set this flag to False. Setting the
    ''' value to 0 while the flag stays True still writes a "0" element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53012Specified() As Boolean
        Get
            ' An element that is present but empty cannot be parsed as a Decimal, so reading it
            ' fails instead of producing a blank cell. The only way to express "no value" is to
            ' leave the element out, which is what a False flag does.
            Return Me.q06BC53012FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The value setter never touches this flag. Copying a cell from another instance
            ' therefore means copying both the amount and this flag; if only the amount is copied,
            ' the element stays absent from the output.
            Me.q06BC53012FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' None of the element attributes gives an Order, so the sequence of elements in the written
    ''' XML follows the order in which the serializer enumerates these members. Moving this property
    ''' relative to its neighbours can change that sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5301-3")> _
    Public Property Q06BC53013() As Decimal
        Get
            ' On reading, a leading minus sign and surrounding whitespace are accepted, so "
            ' -15.25 " comes back as -15.25. Group separators and comma decimals are rejected in
            ' every culture, so "1,234.50" or "12,5" makes deserialization fail.
            Return Me.q06BC53013Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53013Field = value
        End Set
    End Property

    ''' <summary>
    ''' The XmlIgnore attribute means an incoming element that happens to carry this flag's name is
    ''' treated as unknown. It cannot set the flag directly; only the presence of Q06B-C5301-3 does.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53013Specified() As Boolean
        Get
            Return Me.q06BC53013FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53013FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal elements do not accept exponent notation. "1E3" fails on reading even though it
    ''' denotes 1000, while "1000" and "1000.00" both parse, giving scales 0 and 2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5301-4")> _
    Public Property Q06BC53014() As Decimal
        Get
            Return Me.q06BC53014Field
        End Get
        Set(ByVal value As Decimal)
            ' Decimal covers about ±7.9 × 10^28 with 28 to 29 significant digits, so amounts fit
            ' without loss. Overflow can only come from arithmetic done before assignment;
            ' Decimal.MaxValue + 1 throws OverflowException instead of wrapping.
            Me.q06BC53014Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53014Specified() As Boolean
        Get
            ' A True flag says only that the element is written, or was found on reading. It says
            ' nothing about the number. True with 0 is an entered zero, and False with 0 is an
            ' empty cell.
            Return Me.q06BC53014FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53014FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element holds only the number as text, for example 250.75 between the Q06B-C5301-5 start
    ''' and end tags, with no child elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5301-5")> _
    Public Property Q06BC53015() As Decimal
        Get
            Return Me.q06BC53015Field
        End Get
        Set(ByVal value As Decimal)
            ' Nothing here recomputes or checks one column against another. Each amount is only
            ' what was last assigned or read, so any totals across this row must be kept
            ' consistent by calling code.
            Me.q06BC53015Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53015Specified() As Boolean
        Get
            ' A new instance starts with every amount at 0 and every flag False. Serializing it
            ' untouched therefore produces none of these cell elements at all, not a row of zeros.
            Return Me.q06BC53015FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53015FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' In a round trip only flagged cells survive. If column 6 holds 5.00 with its flag True, the
    ''' reloaded object has 5.00 and True. If it holds 5.00 with its flag False, the reloaded object
    ''' has 0 and False, because the serializer builds a fresh instance and never saw the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5301-6")> _
    Public Property Q06BC53016() As Decimal
        Get
            Return Me.q06BC53016Field
        End Get
        Set(ByVal value As Decimal)
            ' The getter and setter only read and write an instance field. There is no locking, so
            ' concurrent writers to one instance need synchronization from outside.
            Me.q06BC53016Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53016Specified() As Boolean
        Get
            ' Reading only ever sets flags to True, never back to False. This is still consistent
            ' because deserialization fills a newly constructed object whose flags all start
            ' False.
            Return Me.q06BC53016FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53016FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Here the property name follows the element numbering directly: the digits after Q06BC5301
    ''' are the column, so Q06BC53017 maps to Q06B-C5301-7. Columns 2 to 10 read this way.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5301-7")> _
    Public Property Q06BC53017() As Decimal
        Get
            Return Me.q06BC53017Field
        End Get
        Set(ByVal value As Decimal)
            ' Assignment raises no event and marks nothing as changed. Code that must react to a
            ' new amount, such as refreshing a total, has to do so where it assigns.
            Me.q06BC53017Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53017Specified() As Boolean
        Get
            Return Me.q06BC53017FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53017FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XML names are case-sensitive and must match this string exactly. An incoming element spelled
    ''' "q06b-c5301-8" is not bound here and leaves the property at 0 with its flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5301-8")> _
    Public Property Q06BC53018() As Decimal
        Get
            Return Me.q06BC53018Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53018Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53018Specified() As Boolean
        Get
            ' A True flag writes whatever the field holds at serialization time, not at the moment
            ' the flag was raised. Assigning a later amount before saving changes the output.
            Return Me.q06BC53018FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53018FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5301-9")> _
    Public Property Q06BC53019() As Decimal
        Get
            ' The scale of the output depends on how the value was computed. For example, 2.50D +
            ' 0.50D gives 3.00 and is written "3.00", while 6D / 2D gives 3 and is written "3".
            Return Me.q06BC53019Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53019Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53019Specified() As Boolean
        Get
            Return Me.q06BC53019FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53019FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Column 10 still follows the numbering: no sub-value of column 1 is numbered 1-0, so the name
    ''' Q06BC530110 does not clash with anything.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5301-10")> _
    Public Property Q06BC530110() As Decimal
        Get
            Return Me.q06BC530110Field
        End Get
        Set(ByVal value As Decimal)
            ' To limit amounts to cents, round before assigning. Math.Round defaults to banker's
            ' rounding, so Math.Round(2.345D, 2) gives 2.34 and Math.Round(2.355D, 2) gives 2.36.
            Me.q06BC530110Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530110Specified() As Boolean
        Get
            Return Me.q06BC530110FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530110FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element name comes from the attribute, so this property name does not need to follow the
    ''' element's numbering. The Specified pairing, however, is made by property name. Renaming
    ''' Q06BC5301111 without also renaming Q06BC5301111Specified leaves the value unpaired. The
    ''' serializer then writes it every time, even when it is 0 and was never entered.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5301-11")> _
    Public Property Q06BC5301111() As Decimal
        Get
            ' Negative amounts round-trip unchanged: -0.50 is written "-0.50" and read back as
            ' -0.50 with the same scale, because this property does no sign handling.
            Return Me.q06BC5301111Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5301111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5301111Specified() As Boolean
        Get
            ' The getter returns only the stored flag. It is not derived from the value, so it
            ' cannot detect that a nonzero amount was assigned without raising the flag.
            Return Me.q06BC5301111FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5301111FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same name-based pairing rule as Q06BC5301111: this property and Q06BC5301121Specified must
    ''' be renamed together.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5301-12")> _
    Public Property Q06BC5301121() As Decimal
        Get
            ' A leading decimal point is accepted on reading. ".5" becomes 0.5 and is later
            ' written back as "0.5", so the text in the output may differ from the text read, even
            ' though the value is the same.
            Return Me.q06BC5301121Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5301121Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5301121Specified() As Boolean
        Get
            Return Me.q06BC5301121FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5301121FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same name-based pairing rule: this property and Q06BC5301131Specified must be renamed
    ''' together.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5301-13")> _
    Public Property Q06BC5301131() As Decimal
        Get
            ' The name Q06BC530113 is already used by the Short for Q06B-C5301-1-3 at the top of
            ' this block. Column 13 therefore cannot take that name; doing so would declare a
            ' duplicate property and fail to compile.
            Return Me.q06BC5301131Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5301131Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5301131Specified() As Boolean
        Get
            ' Like every flag here, this one is an ordinary property with no link to its value's
            ' setter. Resetting a cell takes two steps: set the value to 0 and set this flag to
            ' False.
            Return Me.q06BC5301131FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5301131FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5301-14")> _
    Public Property Q06BC530114() As Decimal
        Get
            ' From column 14 on, names follow the element numbering again. Column 1 has no
            ' sub-value 1-4, so Q06BC530114 collides with nothing.
            Return Me.q06BC530114Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530114Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530114Specified() As Boolean
        Get
            Return Me.q06BC530114FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530114FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5301-15")> _
    Public Property Q06BC530115() As Decimal
        Get
            ' Leading zeros are accepted on reading, so "0012.30" becomes 12.30 with scale 2 and
            ' is written back as "12.30".
            Return Me.q06BC530115Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530115Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530115Specified() As Boolean
        Get
            Return Me.q06BC530115FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530115FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5301-16")> _
    Public Property Q06BC530116() As Decimal
        Get
            ' Decimal equality ignores scale. In Visual Basic, 12.5D = 12.50D is True even though
            ' the two values produce different element text.
            Return Me.q06BC530116Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530116Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530116Specified() As Boolean
        Get
            Return Me.q06BC530116FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530116FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5301-17")> _
    Public Property Q06BC530117() As Decimal
        Get
            ' Literal values such as "NaN" or "INF" are valid only for floating-point types. For
            ' these Decimal elements they make reading fail.
            Return Me.q06BC530117Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530117Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530117Specified() As Boolean
        Get
            Return Me.q06BC530117FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530117FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5301-18")> _
    Public Property Q06BC530118() As Decimal
        Get
            ' Assigning from a Double goes through a conversion to Decimal. Using Decimal literals
            ' with the D suffix, such as 18.75D, avoids any binary-to-decimal step.
            Return Me.q06BC530118Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530118Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530118Specified() As Boolean
        Get
            Return Me.q06BC530118FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530118FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5301-19")> _
    Public Property Q06BC530119() As Decimal
        Get
            ' The getter has no side effects, so reading an amount repeatedly, for example while
            ' totalling a row, never changes it or its flag.
            Return Me.q06BC530119Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530119Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530119Specified() As Boolean
        Get
            Return Me.q06BC530119FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530119FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5301-20")> _
    Public Property Q06BC530120() As Decimal
        Get
            ' Two instances never share these values: each accessor reads and writes a member of
            ' Me. Filling one object does not affect another.
            Return Me.q06BC530120Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530120Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530120Specified() As Boolean
        Get
            Return Me.q06BC530120FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530120FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5301-21")> _
    Public Property Q06BC530121() As Decimal
        Get
            ' An amount can be stored here long before it is flagged. Only the state at the moment
            ' of serialization decides what is written.
            Return Me.q06BC530121Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530121Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530121Specified() As Boolean
        Get
            Return Me.q06BC530121FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530121FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5301-22")> _
    Public Property Q06BC530122() As Decimal
        Get
            ' Column 22 is the last Decimal of row C5301. The elements that follow belong to row
            ' C5302 and reuse the same column numbers under a different row prefix.
            Return Me.q06BC530122Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530122Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530122Specified() As Boolean
        Get
            Return Me.q06BC530122FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530122FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row C5302 repeats the layout of row C5301. Column 1 is split into three Short elements (-1-1
    ''' to -1-3), and columns 2 to 22 are Decimal amounts, each with its own Specified flag. For
    ''' example, if only Q06BC53022 = 100.00 is flagged True in this row, the row produces a single
    ''' Q06B-C5302-2 element holding 100.00.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5302-1-1")> _
    Public Property Q06BC530211() As Short
        Get
            ' The last digit of this name is the sub-value index: Q06BC530211 maps to
            ' Q06B-C5302-1-1, just as Q06BC530212 maps to -1-2 and Q06BC530213 to -1-3.
            Return Me.q06BC530211Field
        End Get
        Set(ByVal value As Short)
            Me.q06BC530211Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530211Specified() As Boolean
        Get
            ' On reading, the flag for a Short sub-value is raised exactly as for the amounts:
            ' only when Q06B-C5302-1-1 is present and parses as a Short.
            Return Me.q06BC530211FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530211FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5302-1-2")> _
    Public Property Q06BC530212() As Short
        Get
            ' Reading accepts a leading plus sign and surrounding whitespace for Short elements,
            ' so "+7" and " 7 " both give 7. The value is later written back as "7".
            Return Me.q06BC530212Field
        End Get
        Set(ByVal value As Short)
            Me.q06BC530212Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530212Specified() As Boolean
        Get
            Return Me.q06BC530212FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530212FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5302-1-3")> _
    Public Property Q06BC530213() As Short
        Get
            ' Leading zeros disappear on a round trip. "007" reads as 7 and is written as "7", so
            ' any fixed-width padding of this number is not kept.
            Return Me.q06BC530213Field
        End Get
        Set(ByVal value As Short)
            Me.q06BC530213Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530213Specified() As Boolean
        Get
            Return Me.q06BC530213FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530213FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5302-2")> _
    Public Property Q06BC53022() As Decimal
        Get
            Return Me.q06BC53022Field
        End Get
        Set(ByVal value As Decimal)
            ' Row C5302 amounts are stored independently of row C5301. Assigning Q06BC53022 leaves
            ' Q06BC53012 and its flag unchanged.
            Me.q06BC53022Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53022Specified() As Boolean
        Get
            Return Me.q06BC53022FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53022FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5302-3")> _
    Public Property Q06BC53023() As Decimal
        Get
            Return Me.q06BC53023Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53023Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53023Specified() As Boolean
        Get
            Return Me.q06BC53023FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53023FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5302-4")> _
    Public Property Q06BC53024() As Decimal
        Get
            ' As in row C5301, a thousands separator or a comma decimal in the text of
            ' Q06B-C5302-4 makes the whole read fail, not just this cell.
            Return Me.q06BC53024Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53024Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53024Specified() As Boolean
        Get
            Return Me.q06BC53024FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53024FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5302-5")> _
    Public Property Q06BC53025() As Decimal
        Get
            Return Me.q06BC53025Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53025Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53025Specified() As Boolean
        Get
            Return Me.q06BC53025FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53025FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5302-6")> _
    Public Property Q06BC53026() As Decimal
        Get
            ' Multiplying keeps the combined scale. For example, 1.10D * 2D gives 2.20 and is
            ' written "2.20", while 1.5D * 1.5D gives 2.25.
            Return Me.q06BC53026Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53026Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53026Specified() As Boolean
        Get
            Return Me.q06BC53026FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53026FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5302-7")> _
    Public Property Q06BC53027() As Decimal
        Get
            Return Me.q06BC53027Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53027Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53027Specified() As Boolean
        Get
            Return Me.q06BC53027FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53027FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5302-8")> _
    Public Property Q06BC53028() As Decimal
        Get
            ' A present-but-empty Q06B-C5302-8 element fails to parse, just as in row C5301.
            ' Leaving it out is what keeps this cell blank.
            Return Me.q06BC53028Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53028Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53028Specified() As Boolean
        Get
            Return Me.q06BC53028FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53028FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5302-9")> _
    Public Property Q06BC53029() As Decimal
        Get
            Return Me.q06BC53029Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53029Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53029Specified() As Boolean
        Get
            Return Me.q06BC53029FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53029FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5302-10")> _
    Public Property Q06BC530210() As Decimal
        Get
            ' Column 10 of row C5302 keeps the plain naming, because no column-1 sub-value is
            ' numbered 1-0.
            Return Me.q06BC530210Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530210Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530210Specified() As Boolean
        Get
            Return Me.q06BC530210FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530210FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' As with Q06BC5301111, this name does not mirror the element's numbering. Keep it and
    ''' Q06BC5302111Specified renamed together, or the element is written unconditionally.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5302-11")> _
    Public Property Q06BC5302111() As Decimal
        Get
            ' A name that followed the numbering, Q06BC530211, is already used by sub-value
            ' Q06B-C5302-1-1. Naming this property that way would duplicate a member and fail to
            ' compile.
            Return Me.q06BC5302111Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5302111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5302111Specified() As Boolean
        Get
            Return Me.q06BC5302111FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5302111FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element "Q06B-C5302-12" is bound through the attribute. This property and
    ''' Q06BC5302121Specified must keep matching names for the flag to take effect.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5302-12")> _
    Public Property Q06BC5302121() As Decimal
        Get
            ' In the same way, Q06BC530212 already belongs to Q06B-C5302-1-2, so column 12 needs a
            ' different name.
            Return Me.q06BC5302121Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5302121Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5302121Specified() As Boolean
        Get
            Return Me.q06BC5302121FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5302121FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element "Q06B-C5302-13" is bound through the attribute. This property and
    ''' Q06BC5302131Specified must keep matching names for the flag to take effect.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5302-13")> _
    Public Property Q06BC5302131() As Decimal
        Get
            ' Q06BC530213 already maps to Q06B-C5302-1-3, which is why column 13 carries the extra
            ' digit.
            Return Me.q06BC5302131Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5302131Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5302131Specified() As Boolean
        Get
            Return Me.q06BC5302131FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5302131FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5302-14")> _
    Public Property Q06BC530214() As Decimal
        Get
            ' With no clash against column 1, column 14 goes back to names that follow the
            ' numbering, as in row C5301.
            Return Me.q06BC530214Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530214Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530214Specified() As Boolean
        Get
            Return Me.q06BC530214FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530214FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5302-15")> _
    Public Property Q06BC530215() As Decimal
        Get
            Return Me.q06BC530215Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530215Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530215Specified() As Boolean
        Get
            Return Me.q06BC530215FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530215FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5302-16")> _
    Public Property Q06BC530216() As Decimal
        Get
            ' Arithmetic done before assigning throws rather than wraps. If a computed sum exceeds
            ' the Decimal range, the exception occurs at the addition and this setter never runs.
            Return Me.q06BC530216Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530216Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530216Specified() As Boolean
        Get
            Return Me.q06BC530216FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530216FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5302-17")> _
    Public Property Q06BC530217() As Decimal
        Get
            Return Me.q06BC530217Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530217Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530217Specified() As Boolean
        Get
            Return Me.q06BC530217FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530217FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5302-18")> _
    Public Property Q06BC530218() As Decimal
        Get
            ' Setting this flag True while the value is still the default 0 emits a "0" element
            ' for Q06B-C5302-18. That is indistinguishable on reading from a genuinely entered
            ' zero.
            Return Me.q06BC530218Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530218Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530218Specified() As Boolean
        Get
            Return Me.q06BC530218FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530218FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5302-19")> _
    Public Property Q06BC530219() As Decimal
        Get
            Return Me.q06BC530219Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530219Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530219Specified() As Boolean
        Get
            Return Me.q06BC530219FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530219FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5302-20")> _
    Public Property Q06BC530220() As Decimal
        Get
            ' Deserialization replaces nothing in an existing object. It builds a new one, so to
            ' merge read values into a live instance, calling code has to copy each value together
            ' with its flag.
            Return Me.q06BC530220Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530220Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530220Specified() As Boolean
        Get
            Return Me.q06BC530220FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530220FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5302-21")> _
    Public Property Q06BC530221() As Decimal
        Get
            Return Me.q06BC530221Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530221Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530221Specified() As Boolean
        Get
            Return Me.q06BC530221FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530221FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5302-22")> _
    Public Property Q06BC530222() As Decimal
        Get
            ' Column 22 closes row C5302. After a round trip, its flag tells whether Q06B-C5302-22
            ' was present, independent of every other cell in the row.
            Return Me.q06BC530222Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530222Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530222Specified() As Boolean
        Get
            Return Me.q06BC530222FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530222FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row C5303 follows the same pattern: three Short elements for column 1, then Decimal columns
    ''' 2 to 22, each written only while its flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5303-1-1")> _
    Public Property Q06BC530311() As Short
        Get
            ' Column 1 of row C5303 has the same three Short sub-values. The last digit of the
            ' property name again gives the sub-value index.
            Return Me.q06BC530311Field
        End Get
        Set(ByVal value As Short)
            Me.q06BC530311Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530311Specified() As Boolean
        Get
            Return Me.q06BC530311FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530311FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5303-1-2")> _
    Public Property Q06BC530312() As Short
        Get
            ' Converting an amount to a Short uses banker's rounding in Visual Basic. For example,
            ' CShort(2.5D) gives 2 and CShort(3.5D) gives 4, so a converted 2.5 is stored and
            ' written as "2".
            Return Me.q06BC530312Field
        End Get
        Set(ByVal value As Short)
            Me.q06BC530312Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530312Specified() As Boolean
        Get
            Return Me.q06BC530312FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530312FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5303-1-3")> _
    Public Property Q06BC530313() As Short
        Get
            Return Me.q06BC530313Field
        End Get
        Set(ByVal value As Short)
            Me.q06BC530313Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530313Specified() As Boolean
        Get
            Return Me.q06BC530313FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530313FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5303-2")> _
    Public Property Q06BC53032() As Decimal
        Get
            ' Row C5303 amounts follow the same Decimal text rules: invariant period, no grouping,
            ' no exponent, and scale kept from the assigned value.
            Return Me.q06BC53032Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53032Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53032Specified() As Boolean
        Get
            Return Me.q06BC53032FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53032FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5303-3")> _
    Public Property Q06BC53033() As Decimal
        Get
            Return Me.q06BC53033Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53033Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53033Specified() As Boolean
        Get
            Return Me.q06BC53033FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53033FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5303-4")> _
    Public Property Q06BC53034() As Decimal
        Get
            Return Me.q06BC53034Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53034Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53034Specified() As Boolean
        Get
            Return Me.q06BC53034FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53034FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5303-5")> _
    Public Property Q06BC53035() As Decimal
        Get
            ' A negative amount needs no special handling. Assigning -1200.00 writes "-1200.00",
            ' and reading that text restores the same value and scale.
            Return Me.q06BC53035Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53035Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53035Specified() As Boolean
        Get
            Return Me.q06BC53035FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53035FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5303-6")> _
    Public Property Q06BC53036() As Decimal
        Get
            Return Me.q06BC53036Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53036Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53036Specified() As Boolean
        Get
            Return Me.q06BC53036FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53036FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5303-7")> _
    Public Property Q06BC53037() As Decimal
        Get
            Return Me.q06BC53037Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53037Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53037Specified() As Boolean
        Get
            Return Me.q06BC53037FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53037FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5303-8")> _
    Public Property Q06BC53038() As Decimal
        Get
            ' Nothing in this row is validated against the other rows. A value in Q06BC53038 is
            ' accepted regardless of what rows C5301 or C5302 contain.
            Return Me.q06BC53038Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53038Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53038Specified() As Boolean
        Get
            Return Me.q06BC53038FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53038FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5303-9")> _
    Public Property Q06BC53039() As Decimal
        Get
            Return Me.q06BC53039Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53039Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53039Specified() As Boolean
        Get
            Return Me.q06BC53039FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53039FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5303-10")> _
    Public Property Q06BC530310() As Decimal
        Get
            ' Column 10 keeps the direct name because there is no 1-0 sub-value to clash with.
            Return Me.q06BC530310Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530310Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530310Specified() As Boolean
        Get
            Return Me.q06BC530310FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530310FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This name also breaks the element's numbering. The name-based pairing with
    ''' Q06BC5303111Specified is the only link between them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5303-11")> _
    Public Property Q06BC5303111() As Decimal
        Get
            ' Q06BC530311 is taken by sub-value Q06B-C5303-1-1, so column 11 carries the extra
            ' digit to stay a distinct member.
            Return Me.q06BC5303111Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5303111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5303111Specified() As Boolean
        Get
            Return Me.q06BC5303111FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5303111FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same name-based pairing rule: this property and Q06BC5303121Specified must be renamed
    ''' together.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5303-12")> _
    Public Property Q06BC5303121() As Decimal
        Get
            ' Q06BC530312 already maps to Q06B-C5303-1-2, so column 12 needs a name that differs
            ' from the numbering.
            Return Me.q06BC5303121Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5303121Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5303121Specified() As Boolean
        Get
            Return Me.q06BC5303121FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5303121FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same name-based pairing rule: this property and Q06BC5303131Specified must be renamed
    ''' together.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5303-13")> _
    Public Property Q06BC5303131() As Decimal
        Get
            ' Q06BC530313 is the Short for Q06B-C5303-1-3, so column 13 cannot share that name.
            Return Me.q06BC5303131Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5303131Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5303131Specified() As Boolean
        Get
            Return Me.q06BC5303131FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5303131FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5303-14")> _
    Public Property Q06BC530314() As Decimal
        Get
            ' Column 14 returns to numbering-based names, as in the earlier rows.
            Return Me.q06BC530314Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530314Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530314Specified() As Boolean
        Get
            Return Me.q06BC530314FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530314FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5303-15")> _
    Public Property Q06BC530315() As Decimal
        Get
            Return Me.q06BC530315Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530315Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530315Specified() As Boolean
        Get
            Return Me.q06BC530315FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530315FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5303-16")> _
    Public Property Q06BC530316() As Decimal
        Get
            Return Me.q06BC530316Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530316Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530316Specified() As Boolean
        Get
            Return Me.q06BC530316FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530316FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5303-17")> _
    Public Property Q06BC530317() As Decimal
        Get
            ' Clearing a cell before reuse means setting the value to 0 and the flag to False.
            ' Lowering the flag alone hides the old amount but leaves it stored.
            Return Me.q06BC530317Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530317Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530317Specified() As Boolean
        Get
            Return Me.q06BC530317FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530317FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5303-18")> _
    Public Property Q06BC530318() As Decimal
        Get
            Return Me.q06BC530318Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530318Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530318Specified() As Boolean
        Get
            Return Me.q06BC530318FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530318FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5303-19")> _
    Public Property Q06BC530319() As Decimal
        Get
            Return Me.q06BC530319Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530319Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530319Specified() As Boolean
        Get
            Return Me.q06BC530319FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530319FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5303-20")> _
    Public Property Q06BC530320() As Decimal
        Get
            ' On reading, a value outside the Decimal range fails the whole deserialization. It is
            ' not clamped to Decimal.MaxValue.
            Return Me.q06BC530320Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530320Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530320Specified() As Boolean
        Get
            Return Me.q06BC530320FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530320FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5303-21")> _
    Public Property Q06BC530321() As Decimal
        Get
            Return Me.q06BC530321Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530321Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530321Specified() As Boolean
        Get
            Return Me.q06BC530321FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530321FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5303-22")> _
    Public Property Q06BC530322() As Decimal
        Get
            ' Column 22 is the last amount of row C5303. Row C5304 begins next with its three
            ' Short sub-values.
            Return Me.q06BC530322Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC530322Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530322Specified() As Boolean
        Get
            Return Me.q06BC530322FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530322FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row C5304 starts with the same three Short sub-values as the earlier rows. A Short holds
    ''' -32768 to 32767; an element such as "40000" makes reading fail with an exception instead of
    ''' being truncated.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5304-1-1")> _
    Public Property Q06BC530411() As Short
        Get
            ' A Short round-trips across its full range. For example, -32768 is written as
            ' "-32768" and read back unchanged, and "-0" reads as 0 and is written as "0".
            Return Me.q06BC530411Field
        End Get
        Set(ByVal value As Short)
            Me.q06BC530411Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530411Specified() As Boolean
        Get
            Return Me.q06BC530411FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The flag for sub-value 1-1 of row C5304 works like the others. It starts False, is
            ' raised only when the element is read, and must be set by callers when writing.
            Me.q06BC530411FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5304-1-2")> _
    Public Property Q06BC530412() As Short
        Get
            Return Me.q06BC530412Field
        End Get
        Set(ByVal value As Short)
            ' Computing this value from wider integers can overflow before it reaches the setter.
            ' With Visual Basic's default overflow checking, CShort(40000) throws
            ' OverflowException instead of storing a wrapped number.
            Me.q06BC530412Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530412Specified() As Boolean
        Get
            ' Returns the stored flag only. A True here with the value 0 means an entered zero for
            ' Q06B-C5304-1-2, not an empty cell.
            Return Me.q06BC530412FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC530412FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Short values here and in the other column-1 elements are written as plain integers, for
    ''' example 3 as "3". Reading accepts only integer text in the Short range; "3.0" or "1E2"
    ''' fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5304-1-3")> _
    Public Property Q06BC530413() As Short
        Get
            Return Me.q06BC530413Field
        End Get
        Set(ByVal value As Short)
            ' The setter accepts any Short, negative values included, with no check. The only
            ' limit is the Short type's own range, which the caller's conversion enforces before
            ' assignment.
            Me.q06BC530413Field = value
        End Set
    End Property

End Class
