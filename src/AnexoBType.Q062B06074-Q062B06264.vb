' Maps a flat run of numbered XML elements, from Q062-B0607-4 through Q062-B0626-4, onto
' properties of AnexoBType so that XmlSerializer can read and write them. In each numbered row,
' the -1 and -3 elements hold Long values and the -2 and -4 elements hold Decimal values. Each
' value sits in a private backing field, and the accessors do no validation or conversion. Beside
' most value properties sits an XmlIgnore Boolean Specified property: XmlSerializer writes an
' element only while its flag is True, and sets the flag to True when it reads the element.
' Callers must therefore set both a value and its flag before serializing. Option Strict Off lets
' callers assign Double, String or Integer values here, with the conversion done at run time.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization
Imports System.Xml.Schema


Partial Public Class AnexoBType
    Inherits Object

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0607-4")> _
    Public Property Q062B06074() As Decimal
        Get
            ' The getter returns the stored value even while Q062B06074Specified is False. After
            ' reading a document without Q062-B0607-4, it therefore yields 0D, the same as an
            ' explicit zero. Only the flag tells the two cases apart.
            Return Me.q062B06074Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value without touching Q062B06074Specified. Setting 250.75D alone leaves
            ' the flag False, so no Q062-B0607-4 element is written. With the flag also True, the
            ' output is <Q062-B0607-4>250.75</Q062-B0607-4>.
            Me.q062B06074Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06074Specified() As Boolean
        Get
            ' XmlSerializer pairs this Boolean with Q062B06074 through the Specified name suffix.
            ' XmlIgnore keeps the flag itself out of the XML, so it never becomes an element of
            ' its own.
            Return Me.q062B06074FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' XmlSerializer sets this to True when Q062-B0607-4 is present on read. Clearing it to
            ' False does not reset the backing value, so turning it back on later writes whatever
            ' decimal was last stored.
            Me.q062B06074FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0608-1")> _
    Public Property Q062B06081() As Long
        Get
            ' Long holds -9223372036854775808 to 9223372036854775807. Element text outside that
            ' range, or with a fraction such as 12.5, makes Deserialize throw
            ' InvalidOperationException instead of truncating the value.
            Return Me.q062B06081Field
        End Get
        Set(ByVal value As Long)
            ' Under Option Strict Off, assigning a Double compiles and is converted at run time
            ' with banker's rounding. For example, 7.5 stores 8 and 6.5 stores 6, while a Decimal
            ' such as 1E20D throws OverflowException here.
            Me.q062B06081Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06081Specified() As Boolean
        Get
            ' Code that reads a parsed document should test this flag before trusting Q062B06081.
            ' A result of 0 with the flag False means the element was absent, not that it held
            ' zero.
            Return Me.q062B06081FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The flag and the value live in separate fields. Code that copies values from one
            ' AnexoBType to another must copy each Specified flag too, or the copy serializes with
            ' those elements dropped.
            Me.q062B06081FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0608-2")> _
    Public Property Q062B06082() As Decimal
        Get
            ' XmlSerializer parses Decimal text with the invariant culture, so "1234.50" reads as
            ' 1234.50D on any locale. Grouped text such as "1,234.50" or exponent text such as
            ' "1.2E3" fails deserialization.
            Return Me.q062B06082Field
        End Get
        Set(ByVal value As Decimal)
            ' Decimal keeps trailing zeros. 10D and 10.00D compare equal, but with
            ' Q062B06082Specified True the first writes <Q062-B0608-2>10</Q062-B0608-2> and the
            ' second writes 10.00.
            Me.q062B06082Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06082Specified() As Boolean
        Get
            ' A document containing <Q062-B0608-2>0</Q062-B0608-2> yields 0D with this flag True.
            ' One without that element yields 0D with the flag False.
            Return Me.q062B06082FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting True while the value is still at its default writes an explicit zero
            ' element. Downstream readers can treat that differently from a missing Q062-B0608-2.
            Me.q062B06082FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0608-3")> _
    Public Property Q062B06083() As Long
        Get
            ' The value is written as plain integer digits with a leading minus sign if negative.
            ' For example, -3500 becomes <Q062-B0608-3>-3500</Q062-B0608-3> when its flag is True.
            Return Me.q062B06083Field
        End Get
        Set(ByVal value As Long)
            ' Option Strict Off also allows a String here. "42" converts to 42 at run time, but
            ' "4x" throws InvalidCastException at this assignment rather than later during
            ' serialization.
            Me.q062B06083Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06083Specified() As Boolean
        Get
            ' XmlSerializer reads this flag during Serialize, not when the value is set. Its state
            ' at the moment of writing decides whether Q062-B0608-3 appears.
            Return Me.q062B06083FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting True while Q062B06083 still holds 0 writes <Q062-B0608-3>0</Q062-B0608-3>,
            ' an explicit zero that differs from leaving the element out.
            Me.q062B06083FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0608-4")> _
    Public Property Q062B06084() As Decimal
        Get
            ' After deserializing, this returns the parsed decimal with the scale it had in the
            ' text. For example, "5.000" gives 5.000D, which then serializes back as 5.000.
            Return Me.q062B06084Field
        End Get
        Set(ByVal value As Decimal)
            ' Negative amounts are stored as given. -0.5D writes <Q062-B0608-4>-0.5</Q062-B0608-4>
            ' once its flag is True, and a leading plus sign in input text such as "+0.5" is
            ' accepted on read.
            Me.q062B06084Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06084Specified() As Boolean
        Get
            ' XmlIgnore is needed on this member. Without it, XmlSerializer would also emit a
            ' Q062B06084Specified element carrying true or false.
            Return Me.q062B06084FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Assigning True or False here has no effect on Q062B06084. Clearing presence and
            ' clearing the stored amount are two separate steps.
            Me.q062B06084FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0609-1")> _
    Public Property Q062B06091() As Long
        Get
            ' Surrounding whitespace is tolerated on read. <Q062-B0609-1> 17 </Q062-B0609-1>
            ' yields 17, but an empty <Q062-B0609-1/> fails deserialization because an empty
            ' string is not a valid Long.
            Return Me.q062B06091Field
        End Get
        Set(ByVal value As Long)
            ' An Integer argument widens to Long without loss. For example, 2147483647 plus 1
            ' computed as Long gives 2147483648, which fits here and writes as those digits.
            Me.q062B06091Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06091Specified() As Boolean
        Get
            ' Element matching on read is case-sensitive. A document with q062-b0609-1 leaves this
            ' flag False and Q062B06091 at 0; XmlSerializer treats that element as unknown and
            ' skips it.
            Return Me.q062B06091FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06091FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0609-2")> _
    Public Property Q062B06092() As Decimal
        Get
            ' Decimal holds about 28 to 29 significant digits, up to
            ' 79228162514264337593543950335. Element text beyond that magnitude fails
            ' deserialization of Q062-B0609-2.
            Return Me.q062B06092Field
        End Get
        Set(ByVal value As Decimal)
            ' Under Option Strict Off, assigning the Double 0.1 converts at run time to 0.1D.
            ' Arithmetic done before assignment in Double can still carry binary rounding error
            ' into the stored decimal.
            Me.q062B06092Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06092Specified() As Boolean
        Get
            ' If this flag is False, a value such as 980.40D stored in Q062B06092 is kept in
            ' memory but silently left out of the XML output.
            Return Me.q062B06092FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06092FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0609-3")> _
    Public Property Q062B06093() As Long
        Get
            ' Like every Long element here, fraction or exponent text such as "3.0" or "3E0" is
            ' rejected on read, even when the number is whole.
            Return Me.q062B06093Field
        End Get
        Set(ByVal value As Long)
            ' Assigning a Decimal such as 12.5D under Option Strict Off rounds at run time to the
            ' nearest even integer and stores 12; 13.5D stores 14.
            Me.q062B06093Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06093Specified() As Boolean
        Get
            ' Reads True only after a successful read of Q062-B0609-3 or an explicit assignment.
            ' The setters of the value never change it.
            Return Me.q062B06093FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06093FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0609-4")> _
    Public Property Q062B06094() As Decimal
        Get
            ' The getter gives no sign of whether Q062-B0609-4 was in the source. Pair it with
            ' Q062B06094Specified when a missing amount must not count as zero.
            Return Me.q062B06094Field
        End Get
        Set(ByVal value As Decimal)
            ' Once the flag is set, 1500D writes <Q062-B0609-4>1500</Q062-B0609-4>, while 1500.0D
            ' writes 1500.0. This matters if the consumer compares text.
            Me.q062B06094Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06094Specified() As Boolean
        Get
            Return Me.q062B06094FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' To stop writing Q062-B0609-4, setting this to False is enough. The stored amount can
            ' stay as it is.
            Me.q062B06094FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0610-1")> _
    Public Property Q062B06101() As Long
        Get
            ' Starts the Q062-B0610 row, whose four elements alternate Long, Decimal, Long and
            ' Decimal like every other full row here.
            Return Me.q062B06101Field
        End Get
        Set(ByVal value As Long)
            ' A value of 0 stored here is written only if Q062B06101Specified is True. Otherwise
            ' the document carries no Q062-B0610-1 at all.
            Me.q062B06101Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06101Specified() As Boolean
        Get
            ' Reading back a document this class wrote keeps presence intact. An element written
            ' with its flag True comes back with the flag True, and an omitted one comes back
            ' False.
            Return Me.q062B06101FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06101FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0610-2")> _
    Public Property Q062B06102() As Decimal
        Get
            ' For example, if the source text is "0012.30", it parses to 12.30D. Leading zeros are
            ' not kept, so writing back gives <Q062-B0610-2>12.30</Q062-B0610-2>.
            Return Me.q062B06102Field
        End Get
        Set(ByVal value As Decimal)
            ' Setting 99.99D without also setting Q062B06102Specified to True is the usual cause
            ' of an element missing from output. The setter does not turn the flag on by itself.
            Me.q062B06102Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06102Specified() As Boolean
        Get
            Return Me.q062B06102FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06102FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0610-3")> _
    Public Property Q062B06103() As Long
        Get
            ' Returns 0 both for a fresh object and for a document without Q062-B0610-3. Those two
            ' states are distinguishable only through Q062B06103Specified.
            Return Me.q062B06103Field
        End Get
        Set(ByVal value As Long)
            ' A Long value of -1 is stored as is. Nothing here restricts the sign, so any range
            ' rule for Q062-B0610-3 has to be enforced by callers.
            Me.q062B06103Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06103Specified() As Boolean
        Get
            Return Me.q062B06103FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06103FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0610-4")> _
    Public Property Q062B06104() As Decimal
        Get
            ' Returns whatever was last assigned or parsed, with no rounding to a fixed number of
            ' decimal places.
            Return Me.q062B06104Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning 3.14159D keeps all five decimal places. The element is written as
            ' <Q062-B0610-4>3.14159</Q062-B0610-4> once the flag is True, without trimming to two
            ' places.
            Me.q062B06104Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06104Specified() As Boolean
        Get
            Return Me.q062B06104FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06104FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0611-1")> _
    Public Property Q062B06111() As Long
        Get
            ' Opens the Q062-B0611 row. Like the other Long members, it rejects text such as
            ' "1,000" on read because group separators are not accepted.
            Return Me.q062B06111Field
        End Get
        Set(ByVal value As Long)
            ' Under Option Strict Off, a Boolean True assigned here converts to -1, following
            ' Visual Basic conversion rules, and would then be written as
            ' <Q062-B0611-1>-1</Q062-B0611-1>.
            Me.q062B06111Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06111Specified() As Boolean
        Get
            Return Me.q062B06111FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06111FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0611-2")> _
    Public Property Q062B06112() As Decimal
        Get
            ' The parsed amount for Q062-B0611-2 keeps the sign from the text. "-0.00" is accepted
            ' and gives a zero decimal.
            Return Me.q062B06112Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the amount as is. Writing it still depends on Q062B06112Specified, which this
            ' setter leaves untouched.
            Me.q062B06112Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06112Specified() As Boolean
        Get
            Return Me.q062B06112FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06112FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0611-3")> _
    Public Property Q062B06113() As Long
        Get
            ' Returns the Long parsed from Q062-B0611-3, or 0 when that element was absent from
            ' the document.
            Return Me.q062B06113Field
        End Get
        Set(ByVal value As Long)
            ' A String "9223372036854775808" assigned here throws OverflowException at run time,
            ' because it is one past the Long maximum.
            Me.q062B06113Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06113Specified() As Boolean
        Get
            Return Me.q062B06113FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06113FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0611-4")> _
    Public Property Q062B06114() As Decimal
        Get
            ' Gives the Q062-B0611-4 amount. Totals computed from several of these getters count
            ' absent elements as 0D unless the Specified flags are checked first.
            Return Me.q062B06114Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06114Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06114Specified() As Boolean
        Get
            Return Me.q062B06114FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06114FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0612-1")> _
    Public Property Q062B06121() As Long
        Get
            ' The Q062-B0612 row follows the same Long, Decimal, Long, Decimal pattern as the rows
            ' before it.
            Return Me.q062B06121Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06121Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06121Specified() As Boolean
        Get
            Return Me.q062B06121FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06121FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0612-2")> _
    Public Property Q062B06122() As Decimal
        Get
            ' For example, a document value of "250" becomes 250D with scale zero, so it writes
            ' back as 250, not 250.00.
            Return Me.q062B06122Field
        End Get
        Set(ByVal value As Decimal)
            ' With Q062B06122Specified True, 0.01D writes <Q062-B0612-2>0.01</Q062-B0612-2>. The
            ' smallest scale in the text is preserved rather than normalized.
            Me.q062B06122Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06122Specified() As Boolean
        Get
            Return Me.q062B06122FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06122FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0612-3")> _
    Public Property Q062B06123() As Long
        Get
            ' A malformed Q062-B0612-3 such as "abc" makes the whole Deserialize call throw, so
            ' none of the other properties of this object are returned to the caller.
            Return Me.q062B06123Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06123Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06123Specified() As Boolean
        Get
            Return Me.q062B06123FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06123FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0612-4")> _
    Public Property Q062B06124() As Decimal
        Get
            ' Yields 0D for an absent Q062-B0612-4. Check Q062B06124Specified before showing the
            ' value, if blank and zero mean different things.
            Return Me.q062B06124Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06124Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06124Specified() As Boolean
        Get
            Return Me.q062B06124FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06124FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0613-1")> _
    Public Property Q062B06131() As Long
        Get
            ' Q062-B0613-1 holds whole numbers only. A fractional amount belongs in a Decimal
            ' member of the row, such as Q062B06132.
            Return Me.q062B06131Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06131Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06131Specified() As Boolean
        Get
            Return Me.q062B06131FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06131FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0613-2")> _
    Public Property Q062B06132() As Decimal
        Get
            ' Returns the Q062-B0613-2 amount. Trailing zeros from the source survive, so 7.50 and
            ' 7.5 read back as equal decimals with different text on output.
            Return Me.q062B06132Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06132Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06132Specified() As Boolean
        Get
            Return Me.q062B06132FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06132FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0613-3")> _
    Public Property Q062B06133() As Long
        Get
            ' A value of 5 here is written as <Q062-B0613-3>5</Q062-B0613-3> only when
            ' Q062B06133Specified is True.
            Return Me.q062B06133Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06133Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06133Specified() As Boolean
        Get
            Return Me.q062B06133FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06133FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0613-4")> _
    Public Property Q062B06134() As Decimal
        Get
            ' The amount for Q062-B0613-4 is kept exactly as a decimal. Unlike Double, 0.1D plus
            ' 0.2D gives 0.3D here.
            Return Me.q062B06134Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06134Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06134Specified() As Boolean
        Get
            Return Me.q062B06134FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06134FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0614-1")> _
    Public Property Q062B06141() As Long
        Get
            ' Q062-B0614-1 opens its row. Setting this value and then resetting its flag to False
            ' leaves the number stored but unwritten.
            Return Me.q062B06141Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06141Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06141Specified() As Boolean
        Get
            Return Me.q062B06141FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06141FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0614-2")> _
    Public Property Q062B06142() As Decimal
        Get
            ' Parsed from invariant-culture text. A comma decimal separator such as "12,5" fails
            ' on read instead of becoming 12.5D.
            Return Me.q062B06142Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06142Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06142Specified() As Boolean
        Get
            Return Me.q062B06142FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06142FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0614-3")> _
    Public Property Q062B06143() As Long
        Get
            ' Returns 0 when Q062-B0614-3 was missing, and also returns 0 when the element held an
            ' explicit zero.
            Return Me.q062B06143Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06143Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06143Specified() As Boolean
        Get
            Return Me.q062B06143FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06143FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0614-4")> _
    Public Property Q062B06144() As Decimal
        Get
            ' With the flag True, -1234.56D writes <Q062-B0614-4>-1234.56</Q062-B0614-4>. No
            ' currency symbol or grouping is ever added.
            Return Me.q062B06144Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06144Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06144Specified() As Boolean
        Get
            Return Me.q062B06144FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06144FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0615-1")> _
    Public Property Q062B06151() As Long
        Get
            ' The Long for Q062-B0615-1 does not pass through any range check. Values such as 0 or
            ' negative numbers are stored and written as they are.
            Return Me.q062B06151Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06151Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06151Specified() As Boolean
        Get
            Return Me.q062B06151FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06151FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0615-2")> _
    Public Property Q062B06152() As Decimal
        Get
            ' Gives the Q062-B0615-2 amount. Use Q062B06152Specified to tell a parsed 0D apart
            ' from an element that was never present.
            Return Me.q062B06152Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06152Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06152Specified() As Boolean
        Get
            Return Me.q062B06152FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06152FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0615-3")> _
    Public Property Q062B06153() As Long
        Get
            ' A surrounding-space text such as " 8 " parses to 8 for Q062-B0615-3. A text of "8
            ' units" fails the whole deserialization.
            Return Me.q062B06153Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06153Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06153Specified() As Boolean
        Get
            Return Me.q062B06153FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06153FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0615-4")> _
    Public Property Q062B06154() As Decimal
        Get
            ' The amount for Q062-B0615-4 keeps its text scale. For example, "100.000" returns
            ' 100.000D and writes back with three decimal places.
            Return Me.q062B06154Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06154Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06154Specified() As Boolean
        Get
            Return Me.q062B06154FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06154FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0616-1")> _
    Public Property Q062B06161() As Long
        Get
            ' Starts the Q062-B0616 row. Presence of each of its four elements is tracked
            ' separately, so any subset may appear in output.
            Return Me.q062B06161Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06161Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06161Specified() As Boolean
        Get
            Return Me.q062B06161FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06161FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0616-2")> _
    Public Property Q062B06162() As Decimal
        Get
            ' Returns 0D for a missing Q062-B0616-2. Code summing a row of these amounts sees no
            ' difference between missing and zero.
            Return Me.q062B06162Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06162Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06162Specified() As Boolean
        Get
            Return Me.q062B06162FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06162FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0616-3")> _
    Public Property Q062B06163() As Long
        Get
            ' For example, a document value of "-42" for Q062-B0616-3 reads as -42 and sets
            ' Q062B06163Specified to True.
            Return Me.q062B06163Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06163Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06163Specified() As Boolean
        Get
            Return Me.q062B06163FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06163FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0616-4")> _
    Public Property Q062B06164() As Decimal
        Get
            ' Storing 0.0D here and setting its flag writes <Q062-B0616-4>0.0</Q062-B0616-4>, not
            ' 0, because the scale of one is kept.
            Return Me.q062B06164Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06164Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06164Specified() As Boolean
        Get
            Return Me.q062B06164FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06164FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0617-1")> _
    Public Property Q062B06171() As Long
        Get
            ' Q062-B0617-1 behaves like the other Long members: whole numbers only, with
            ' invariant-culture digits.
            Return Me.q062B06171Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06171Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06171Specified() As Boolean
        Get
            Return Me.q062B06171FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06171FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0617-2")> _
    Public Property Q062B06172() As Decimal
        Get
            ' The amount from Q062-B0617-2 is returned unchanged. No rounding to cents happens in
            ' this class.
            Return Me.q062B06172Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06172Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06172Specified() As Boolean
        Get
            Return Me.q062B06172FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06172FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0617-3")> _
    Public Property Q062B06173() As Long
        Get
            ' The Long for Q062-B0617-3 is written only while Q062B06173Specified is True,
            ' regardless of whether the value is 0.
            Return Me.q062B06173Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06173Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06173Specified() As Boolean
        Get
            Return Me.q062B06173FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06173FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0617-4")> _
    Public Property Q062B06174() As Decimal
        Get
            ' Returns the Q062-B0617-4 amount. After deserializing, it keeps the number of decimal
            ' places written in the source text.
            Return Me.q062B06174Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06174Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06174Specified() As Boolean
        Get
            Return Me.q062B06174FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06174FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0618-1")> _
    Public Property Q062B06181() As Long
        Get
            ' The Q062-B0618 row begins here. Its flags start False on a new object unless code or
            ' the serializer sets them.
            Return Me.q062B06181Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06181Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06181Specified() As Boolean
        Get
            Return Me.q062B06181FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06181FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0618-2")> _
    Public Property Q062B06182() As Decimal
        Get
            ' A value of "1e2" in Q062-B0618-2 fails on read, because exponent notation is not
            ' accepted for Decimal elements.
            Return Me.q062B06182Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06182Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06182Specified() As Boolean
        Get
            Return Me.q062B06182FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06182FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0618-3")> _
    Public Property Q062B06183() As Long
        Get
            ' For example, if the document holds <Q062-B0618-3>7</Q062-B0618-3>, this returns 7
            ' and Q062B06183Specified reads True.
            Return Me.q062B06183Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06183Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06183Specified() As Boolean
        Get
            Return Me.q062B06183FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06183FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0618-4")> _
    Public Property Q062B06184() As Decimal
        Get
            ' The Q062-B0618-4 amount is written with a dot separator on every machine. Output
            ' does not depend on the current culture.
            Return Me.q062B06184Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06184Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06184Specified() As Boolean
        Get
            Return Me.q062B06184FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06184FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0619-1")> _
    Public Property Q062B06191() As Long
        Get
            ' Q062-B0619-1 starts its row. Assignments to this value alone never cause the element
            ' to appear in output.
            Return Me.q062B06191Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06191Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06191Specified() As Boolean
        Get
            Return Me.q062B06191FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06191FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0619-2")> _
    Public Property Q062B06192() As Decimal
        Get
            ' Returns 0D when Q062-B0619-2 was absent. Keep Q062B06192Specified in step when
            ' editing amounts that must be emitted.
            Return Me.q062B06192Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06192Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06192Specified() As Boolean
        Get
            Return Me.q062B06192FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06192FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0619-3")> _
    Public Property Q062B06193() As Long
        Get
            ' The Long for Q062-B0619-3 overflows on read if the text exceeds 19 digits of
            ' magnitude, failing the whole Deserialize call.
            Return Me.q062B06193Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06193Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06193Specified() As Boolean
        Get
            Return Me.q062B06193FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06193FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0619-4")> _
    Public Property Q062B06194() As Decimal
        Get
            ' For example, 45.5D stored with its flag True writes
            ' <Q062-B0619-4>45.5</Q062-B0619-4>, and that text reads back as 45.5D.
            Return Me.q062B06194Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06194Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06194Specified() As Boolean
        Get
            Return Me.q062B06194FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06194FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0620-1")> _
    Public Property Q062B06201() As Long
        Get
            ' The Q062-B0620 row starts here. Its -1 and -3 members take Long values, and its -2
            ' and -4 members take Decimal values.
            Return Me.q062B06201Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06201Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06201Specified() As Boolean
        Get
            Return Me.q062B06201FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06201FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0620-2")> _
    Public Property Q062B06202() As Decimal
        Get
            ' The Q062-B0620-2 amount is stored as the exact decimal given, so values such as
            ' 0.10D and 0.1D keep their distinct text forms.
            Return Me.q062B06202Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06202Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06202Specified() As Boolean
        Get
            Return Me.q062B06202FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06202FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0620-3")> _
    Public Property Q062B06203() As Long
        Get
            ' Returns 0 for a document that omitted Q062-B0620-3. Q062B06203Specified is the only
            ' record of whether the element existed.
            Return Me.q062B06203Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06203Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06203Specified() As Boolean
        Get
            Return Me.q062B06203FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06203FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0620-4")> _
    Public Property Q062B06204() As Decimal
        Get
            ' Q062-B0620-4 is written with a minus sign for negative amounts. Parentheses or
            ' trailing signs in input text fail on read.
            Return Me.q062B06204Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06204Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06204Specified() As Boolean
        Get
            Return Me.q062B06204FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06204FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0621-1")> _
    Public Property Q062B06211() As Long
        Get
            ' Q062-B0621-1 begins its row. A String assignment such as "15" converts at run time
            ' under Option Strict Off.
            Return Me.q062B06211Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06211Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06211Specified() As Boolean
        Get
            Return Me.q062B06211FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06211FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0621-2")> _
    Public Property Q062B06212() As Decimal
        Get
            ' The parsed Q062-B0621-2 amount keeps the scale of its text. "3.10" returns 3.10D.
            Return Me.q062B06212Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06212Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06212Specified() As Boolean
        Get
            Return Me.q062B06212FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06212FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0621-3")> _
    Public Property Q062B06213() As Long
        Get
            ' Stores and returns the Long for Q062-B0621-3. Nothing here links this value to the
            ' other members of its row.
            Return Me.q062B06213Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06213Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06213Specified() As Boolean
        Get
            Return Me.q062B06213FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06213FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0621-4")> _
    Public Property Q062B06214() As Decimal
        Get
            ' Returns the Q062-B0621-4 amount, or 0D when the element was absent and
            ' Q062B06214Specified is False.
            Return Me.q062B06214Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06214Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06214Specified() As Boolean
        Get
            Return Me.q062B06214FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06214FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0622-1")> _
    Public Property Q062B06221() As Long
        Get
            ' The Q062-B0622 row starts here. Each of its values is written only when its own
            ' Specified flag is True.
            Return Me.q062B06221Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06221Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06221Specified() As Boolean
        Get
            Return Me.q062B06221FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06221FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0622-2")> _
    Public Property Q062B06222() As Decimal
        Get
            ' For example, with its flag True, 600D writes <Q062-B0622-2>600</Q062-B0622-2>.
            Return Me.q062B06222Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06222Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06222Specified() As Boolean
        Get
            Return Me.q062B06222FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06222FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0622-3")> _
    Public Property Q062B06223() As Long
        Get
            ' The Long for Q062-B0622-3 rejects fractional text on read. Whole-number text with
            ' surrounding whitespace is accepted.
            Return Me.q062B06223Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06223Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06223Specified() As Boolean
        Get
            Return Me.q062B06223FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06223FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0622-4")> _
    Public Property Q062B06224() As Decimal
        Get
            ' Returns the Q062-B0622-4 decimal exactly as parsed or assigned, without rounding it
            ' to any fixed scale.
            Return Me.q062B06224Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06224Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06224Specified() As Boolean
        Get
            Return Me.q062B06224FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06224FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0623-1")> _
    Public Property Q062B06231() As Long
        Get
            ' Q062-B0623-1 begins its row. A value left at 0 with its flag False produces no
            ' element in output.
            Return Me.q062B06231Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06231Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06231Specified() As Boolean
        Get
            Return Me.q062B06231FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06231FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0623-2")> _
    Public Property Q062B06232() As Decimal
        Get
            ' Returns 0D when Q062-B0623-2 was absent from the source. A present
            ' <Q062-B0623-2>0</Q062-B0623-2> also returns 0D, but sets the flag.
            Return Me.q062B06232Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06232Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06232Specified() As Boolean
        Get
            Return Me.q062B06232FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06232FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0623-3")> _
    Public Property Q062B06233() As Long
        Get
            ' For example, an assigned value of 12 with Q062B06233Specified True writes
            ' <Q062-B0623-3>12</Q062-B0623-3>.
            Return Me.q062B06233Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06233Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06233Specified() As Boolean
        Get
            Return Me.q062B06233FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06233FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0623-4")> _
    Public Property Q062B06234() As Decimal
        Get
            ' The Q062-B0623-4 amount keeps trailing zeros, so 8.00D stays 8.00 in output once its
            ' flag is True.
            Return Me.q062B06234Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06234Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06234Specified() As Boolean
        Get
            Return Me.q062B06234FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06234FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0624-1")> _
    Public Property Q062B06241() As Long
        Get
            ' The Q062-B0624 row begins here, following the same Long, Decimal, Long, Decimal
            ' layout.
            Return Me.q062B06241Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06241Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06241Specified() As Boolean
        Get
            Return Me.q062B06241FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06241FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0624-2")> _
    Public Property Q062B06242() As Decimal
        Get
            ' Decimal text such as "1 000.5" with an inner space fails on read of Q062-B0624-2.
            ' Only leading and trailing whitespace is allowed.
            Return Me.q062B06242Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06242Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06242Specified() As Boolean
        Get
            Return Me.q062B06242FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06242FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0624-3")> _
    Public Property Q062B06243() As Long
        Get
            ' Returns the Q062-B0624-3 Long, or 0 when absent. Check Q062B06243Specified to tell
            ' the two apart.
            Return Me.q062B06243Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06243Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06243Specified() As Boolean
        Get
            Return Me.q062B06243FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06243FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0624-4")> _
    Public Property Q062B06244() As Decimal
        Get
            ' With its flag True, 0.005D writes <Q062-B0624-4>0.005</Q062-B0624-4>, keeping all
            ' three decimal places.
            Return Me.q062B06244Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06244Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06244Specified() As Boolean
        Get
            Return Me.q062B06244FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06244FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0625-1")> _
    Public Property Q062B06251() As Long
        Get
            ' Q062-B0625-1 starts its row. Assigning a Double such as 2.5 under Option Strict Off
            ' stores 2 because of banker's rounding.
            Return Me.q062B06251Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06251Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06251Specified() As Boolean
        Get
            Return Me.q062B06251FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06251FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0625-2")> _
    Public Property Q062B06252() As Decimal
        Get
            ' Returns the Q062-B0625-2 amount unchanged from the parse or the last assignment.
            Return Me.q062B06252Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06252Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06252Specified() As Boolean
        Get
            Return Me.q062B06252FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06252FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0625-3")> _
    Public Property Q062B06253() As Long
        Get
            ' A text of "-0" for Q062-B0625-3 reads as 0 with Q062B06253Specified True, and it
            ' writes back as 0.
            Return Me.q062B06253Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06253Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06253Specified() As Boolean
        Get
            Return Me.q062B06253FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06253FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0625-4")> _
    Public Property Q062B06254() As Decimal
        Get
            ' Stores the Q062-B0625-4 amount. Writing it still needs Q062B06254Specified to be
            ' True at serialization time.
            Return Me.q062B06254Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06254Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06254Specified() As Boolean
        Get
            Return Me.q062B06254FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06254FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0626-1")> _
    Public Property Q062B06261() As Long
        Get
            ' The Q062-B0626 row begins here. Its Long value for Q062-B0626-1 is written only
            ' while Q062B06261Specified is True.
            Return Me.q062B06261Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06261Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06261Specified() As Boolean
        Get
            Return Me.q062B06261FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06261FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0626-2")> _
    Public Property Q062B06262() As Decimal
        Get
            ' For example, "75.25" for Q062-B0626-2 reads as 75.25D and sets Q062B06262Specified
            ' to True.
            Return Me.q062B06262Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062B06262Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06262Specified() As Boolean
        Get
            Return Me.q062B06262FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06262FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0626-3")> _
    Public Property Q062B06263() As Long
        Get
            ' Returns the Q062-B0626-3 Long, which is 0 both for an explicit zero and for an
            ' absent element.
            Return Me.q062B06263Field
        End Get
        Set(ByVal value As Long)
            Me.q062B06263Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q062B06263Specified() As Boolean
        Get
            Return Me.q062B06263FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062B06263FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0626-4")> _
    Public Property Q062B06264() As Decimal
        Get
            ' Returns the decimal stored for Q062-B0626-4. Unlike the members above it, this
            ' property has no Specified companion declared alongside it.
            Return Me.q062B06264Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value as given, with no rounding. The Decimal is written with invariant
            ' formatting, for example 19.90D as 19.90.
            Me.q062B06264Field = value
        End Set
    End Property
End Class
