' Holds one option code and two grids of paired decimal amounts, Q03A and Q04A, as properties that
' XmlSerializer maps one-to-one onto hyphenated elements. Each amount lives in a backing field.
' Most amounts also have a Boolean Specified property: on writing it decides whether the element
' appears, and on reading the serializer sets it when the element is found. No property computes,
' rounds, validates or cross-checks anything, so the -soma cells hold only what a caller or a file
' put there. A caller fills a value, sets its flag and then serializes, and the output follows
' property declaration order.
Partial Public Class AnexoASNCType

    ''' <summary>
    ''' XmlSerializer needs a public parameterless constructor to build instances when reading.
    ''' Every value starts at zero and every Specified flag starts False, so a new instance writes
    ''' none of the flagged elements until the caller sets them.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' The schema element names contain hyphens, which VB identifiers cannot, so each property
    ''' carries its XML name in the attribute. The property can be renamed without changing the XML,
    ''' but the attribute string must match the schema exactly or the element is neither written nor
    ''' read. No Order is given on any element, so the serializer writes them in member order. Keep
    ''' new or moved properties in the sequence the schema expects.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q02A-opcao")>
    Public Property Q02Aopcao() As SByte
        Get
            ' Hands back the stored code with no range or allowed-value check, so any SByte from
            ' -128 to 127 round-trips through this property unchanged.
            Return Me.q02AopcaoField
        End Get
        Set(value As SByte)
            ' Stores the code only. On reading, text outside -128 to 127, or text that is not an
            ' integer, makes Deserialize throw before any value reaches this setter, because SByte
            ' maps to a signed byte type.
            Me.q02AopcaoField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer pairs a value-type property X with a public Boolean XSpecified. When the flag
    ''' is False the element is left out of the output. XmlIgnore keeps the flag itself from being
    ''' written as an element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q02AopcaoSpecified() As Boolean
        Get
            ' When reading, the serializer sets this flag to True only if the element is present.
            ' An absent element leaves the value at zero and the flag False. That is how "not
            ' filled in" is told apart from an entered zero.
            Return Me.q02AopcaoFieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting the value and setting this flag are independent. Assigning Q02Aopcao alone
            ' does not mark it as present, so the caller must also set this to True or the option
            ' code is dropped from the output.
            Me.q02AopcaoFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Amounts go through XmlConvert, which uses the invariant culture: a dot as decimal separator
    ''' and no grouping. Decimal keeps its scale, so 1234.50D is written as "1234.50", not "1234.5".
    ''' Reading "1234.50" back gives a value with two decimal places.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5001-1")>
    Public Property Q03AA50011() As Decimal
        Get
            ' Returns the amount with the scale it was given or parsed with. A value read as
            ' "1234.50" compares equal to 1234.5D but still prints with two decimals when written
            ' again.
            Return Me.q03AA50011Field
        End Get
        Set(value As Decimal)
            ' Keeps the value exactly, with no rounding or sign check. For example, -0.5D, 0D and
            ' 1234.567D are stored as given and later written as "-0.5", "0" and "1234.567".
            Me.q03AA50011Field = value
        End Set
    End Property

    ''' <summary>
    ''' The setter of Q03AA50011 only stores the amount. For example, assigning 250.75 while this
    ''' flag is still False writes no Q03A-A5001-1 element at all. Set the flag whenever the amount
    ''' should appear, including when it is zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50011Specified() As Boolean
        Get
            ' After reading, True here with a zero amount means the file carried an explicit 0 for
            ' this cell. False means the cell was absent.
            Return Me.q03AA50011FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this to False on a read instance removes the element on the next write, even
            ' though the stored amount is kept.
            Me.q03AA50011FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The -1 and -2 elements of each row form a pair, but each has its own flag. One of them can
    ''' be written without the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5001-2")>
    Public Property Q03AA50012() As Decimal
        Get
            ' Yields 0 both when the second column was absent on reading and when the file held an
            ' explicit zero. Code that adds cells must check Q03AA50012Specified if an absent cell
            ' should not count as zero.
            Return Me.q03AA50012Field
        End Get
        Set(value As Decimal)
            ' Writes only this field. Setting 80D here and 120D on Q03AA50011 produces two
            ' unrelated elements once both flags are True, and neither setter knows about the
            ' other.
            Me.q03AA50012Field = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer finds this flag only by its name, Q03AA50012 followed by Specified. Renaming
    ''' it breaks that link, and the -2 element would then be written on every save, as 0 when
    ''' unset.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50012Specified() As Boolean
        Get
            ' Starts False on a new instance and stays False until a caller or the reader changes
            ' it.
            Return Me.q03AA50012FieldSpecified
        End Get
        Set(value As Boolean)
            ' Copying a cell between two instances needs this flag copied as well. If only the
            ' amount is copied, the element is left out of the target's output.
            Me.q03AA50012FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The literal is compared case-sensitively when reading. An input element named "q03a-a5002-1"
    ''' is skipped as unknown, so this amount stays at 0 and its flag False, and no error is raised.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5002-1")>
    Public Property Q03AA50021() As Decimal
        Get
            ' Decimal equality ignores scale, so a "0.00" read into this cell equals 0D here, yet
            ' writing it back prints "0.00", not "0".
            Return Me.q03AA50021Field
        End Get
        Set(value As Decimal)
            ' A total built by the caller keeps the larger scale of its operands. For example,
            ' 10.10D + 5.5D gives 15.60, which this cell would write as "15.60".
            Me.q03AA50021Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50021Specified() As Boolean
        Get
            ' Reports presence only. It stays True after the amount is edited, so a changed value
            ' is written on the next save without touching the flag again.
            Return Me.q03AA50021FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this True without ever assigning Q03AA50021 writes an explicit "0" element,
            ' since the amount starts at 0D.
            Me.q03AA50021FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5002-2")>
    Public Property Q03AA50022() As Decimal
        Get
            ' A direct field read with no conversion or caching, so consecutive reads agree until
            ' a setter runs.
            Return Me.q03AA50022Field
        End Get
        Set(value As Decimal)
            ' Any Decimal is kept at full precision. For example, 10D / 3D stores
            ' 3.3333333333333333333333333333 and would be written with all 28 decimals.
            Me.q03AA50022Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50022Specified() As Boolean
        Get
            Return Me.q03AA50022FieldSpecified
        End Get
        Set(value As Boolean)
            ' Only the serializer and outside callers change this flag. None of the amount setters
            ' in this class touches it.
            Me.q03AA50022FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5003-1")>
    Public Property Q03AA50031() As Decimal
        Get
            ' A negative amount such as -250.75D is returned unchanged and written as "-250.75";
            ' nothing here restricts the sign.
            Return Me.q03AA50031Field
        End Get
        Set(value As Decimal)
            ' Assigning the field cannot fail. Bad input fails earlier, either in the caller's own
            ' conversion, such as CDec, or in XmlConvert while a file is being read.
            Me.q03AA50031Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50031Specified() As Boolean
        Get
            ' Reads False on a freshly built instance, so the first column of row A5003 is left
            ' out of a new document until a caller sets it.
            Return Me.q03AA50031FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing this flag removes only Q03A-A5003-1 from the output. Its partner
            ' Q03A-A5003-2 keeps its own value and flag.
            Me.q03AA50031FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5003-2")>
    Public Property Q03AA50032() As Decimal
        Get
            Return Me.q03AA50032Field
        End Get
        Set(value As Decimal)
            ' On reading, text such as "1,234.50" or "1234,50" for this element makes Deserialize
            ' throw instead of reaching this setter, because XmlConvert accepts neither a group
            ' separator nor a comma as the decimal mark.
            Me.q03AA50032Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50032Specified() As Boolean
        Get
            Return Me.q03AA50032FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50032FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5004-1")>
    Public Property Q03AA50041() As Decimal
        Get
            ' A plain field read with no locking. If several threads fill one instance, the caller
            ' must synchronize each amount and its flag together.
            Return Me.q03AA50041Field
        End Get
        Set(value As Decimal)
            ' A product keeps the sum of its operands' scales. For example, 2.5D * 2.0D stores
            ' 5.00 and writes "5.00".
            Me.q03AA50041Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50041Specified() As Boolean
        Get
            Return Me.q03AA50041FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50041FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5004-2")>
    Public Property Q03AA50042() As Decimal
        Get
            Return Me.q03AA50042Field
        End Get
        Set(value As Decimal)
            ' An empty Q03A-A5004-2 element is not read as zero. Its empty text fails decimal
            ' parsing, so Deserialize throws and this setter is not called with a value.
            Me.q03AA50042Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50042Specified() As Boolean
        Get
            ' After a round trip, this flag matches whether Q03A-A5004-2 was present in the
            ' source, regardless of the -1 cell of the same row.
            Return Me.q03AA50042FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50042FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5005-1")>
    Public Property Q03AA50051() As Decimal
        Get
            ' Row A5005 has no link to any other row: changing this amount neither resets nor
            ' flags anything else in the class.
            Return Me.q03AA50051Field
        End Get
        Set(value As Decimal)
            Me.q03AA50051Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50051Specified() As Boolean
        Get
            Return Me.q03AA50051FieldSpecified
        End Get
        Set(value As Boolean)
            ' A flag left True from an earlier load keeps writing the old amount. Reusing an
            ' instance for new data means resetting each flag whose cell should be absent.
            Me.q03AA50051FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5005-2")>
    Public Property Q03AA50052() As Decimal
        Get
            Return Me.q03AA50052Field
        End Get
        Set(value As Decimal)
            ' Assigning the same value again has no side effect, and nothing tracks changes, so
            ' this class cannot tell a caller which cells were edited.
            Me.q03AA50052Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50052Specified() As Boolean
        Get
            Return Me.q03AA50052FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50052FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5006-1")>
    Public Property Q03AA50061() As Decimal
        Get
            ' Reading a cell whose flag is False still yields a number: normally 0, but the kept
            ' value if the flag was cleared after an assignment.
            Return Me.q03AA50061Field
        End Get
        Set(value As Decimal)
            Me.q03AA50061Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50061Specified() As Boolean
        Get
            Return Me.q03AA50061FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing and re-setting this flag hides and restores the cell. For example, set it
            ' False, save, then set it True, and the kept amount reappears unchanged in the next
            ' output.
            Me.q03AA50061FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5006-2")>
    Public Property Q03AA50062() As Decimal
        Get
            Return Me.q03AA50062Field
        End Get
        Set(value As Decimal)
            ' The stored value survives a save untouched, because serialization only reads this
            ' property's getter.
            Me.q03AA50062Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50062Specified() As Boolean
        Get
            Return Me.q03AA50062FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50062FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5007-1")>
    Public Property Q03AA50071() As Decimal
        Get
            ' Decimal arithmetic is exact in base ten. For example, 0.1D + 0.2D stored here reads
            ' back as 0.3 and is written as "0.3", with no binary rounding noise.
            Return Me.q03AA50071Field
        End Get
        Set(value As Decimal)
            Me.q03AA50071Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50071Specified() As Boolean
        Get
            Return Me.q03AA50071FieldSpecified
        End Get
        Set(value As Boolean)
            ' This flag and Q03AA50071 may be set in either order before serializing; only their
            ' state when Serialize runs matters.
            Me.q03AA50071FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5007-2")>
    Public Property Q03AA50072() As Decimal
        Get
            Return Me.q03AA50072Field
        End Get
        Set(value As Decimal)
            Me.q03AA50072Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50072Specified() As Boolean
        Get
            Return Me.q03AA50072FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50072FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5008-1")>
    Public Property Q03AA50081() As Decimal
        Get
            Return Me.q03AA50081Field
        End Get
        Set(value As Decimal)
            ' To get two decimals in the output, the stored value itself must carry that scale.
            ' For example, 7.5D is written as "7.5" and 7.50D as "7.50", and this setter keeps
            ' whichever it receives.
            Me.q03AA50081Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50081Specified() As Boolean
        Get
            Return Me.q03AA50081FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50081FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5008-2")>
    Public Property Q03AA50082() As Decimal
        Get
            Return Me.q03AA50082Field
        End Get
        Set(value As Decimal)
            ' Decimal covers roughly plus or minus 7.9E28 with 28 or 29 significant digits. Any
            ' overflow therefore arises in the caller's arithmetic before the assignment, not
            ' here.
            Me.q03AA50082Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50082Specified() As Boolean
        Get
            Return Me.q03AA50082FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50082FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5009-1")>
    Public Property Q03AA50091() As Decimal
        Get
            Return Me.q03AA50091Field
        End Get
        Set(value As Decimal)
            Me.q03AA50091Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50091Specified() As Boolean
        Get
            Return Me.q03AA50091FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50091FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5009-2")>
    Public Property Q03AA50092() As Decimal
        Get
            ' Decimal is a value type, so the caller receives a copy; changing the returned number
            ' does not change the cell.
            Return Me.q03AA50092Field
        End Get
        Set(value As Decimal)
            Me.q03AA50092Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50092Specified() As Boolean
        Get
            Return Me.q03AA50092FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50092FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5010-1")>
    Public Property Q03AA50101() As Decimal
        Get
            Return Me.q03AA50101Field
        End Get
        Set(value As Decimal)
            Me.q03AA50101Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50101Specified() As Boolean
        Get
            Return Me.q03AA50101FieldSpecified
        End Get
        Set(value As Boolean)
            ' True here with Q03AA50101 at 0D marks a deliberate zero, written as "0". That is
            ' different from leaving the cell out.
            Me.q03AA50101FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5010-2")>
    Public Property Q03AA50102() As Decimal
        Get
            Return Me.q03AA50102Field
        End Get
        Set(value As Decimal)
            Me.q03AA50102Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50102Specified() As Boolean
        Get
            Return Me.q03AA50102FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50102FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5011-1")>
    Public Property Q03AA50111() As Decimal
        Get
            ' The cells of one row are separate fields. Writing a whole row in full means
            ' assigning four members: both amounts and both flags.
            Return Me.q03AA50111Field
        End Get
        Set(value As Decimal)
            Me.q03AA50111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50111Specified() As Boolean
        Get
            Return Me.q03AA50111FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50111FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5011-2")>
    Public Property Q03AA50112() As Decimal
        Get
            Return Me.q03AA50112Field
        End Get
        Set(value As Decimal)
            Me.q03AA50112Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50112Specified() As Boolean
        Get
            Return Me.q03AA50112FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50112FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5012-1")>
    Public Property Q03AA50121() As Decimal
        Get
            Return Me.q03AA50121Field
        End Get
        Set(value As Decimal)
            ' Assigning after Serialize has run does not affect output already written; the new
            ' value appears only in a later write.
            Me.q03AA50121Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50121Specified() As Boolean
        Get
            Return Me.q03AA50121FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50121FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5012-2")>
    Public Property Q03AA50122() As Decimal
        Get
            ' The getter cannot tell an unset cell from zero. A consumer that displays this amount
            ' checks Q03AA50122Specified to choose between a blank and 0.
            Return Me.q03AA50122Field
        End Get
        Set(value As Decimal)
            Me.q03AA50122Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50122Specified() As Boolean
        Get
            Return Me.q03AA50122FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50122FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5013-1")>
    Public Property Q03AA50131() As Decimal
        Get
            Return Me.q03AA50131Field
        End Get
        Set(value As Decimal)
            Me.q03AA50131Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50131Specified() As Boolean
        Get
            Return Me.q03AA50131FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50131FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5013-2")>
    Public Property Q03AA50132() As Decimal
        Get
            Return Me.q03AA50132Field
        End Get
        Set(value As Decimal)
            ' Trailing zeros survive assignment. For example, 300.000D stays 300.000 and is
            ' written with three decimals.
            Me.q03AA50132Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50132Specified() As Boolean
        Get
            Return Me.q03AA50132FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50132FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5014-1")>
    Public Property Q03AA50141() As Decimal
        Get
            Return Me.q03AA50141Field
        End Get
        Set(value As Decimal)
            Me.q03AA50141Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50141Specified() As Boolean
        Get
            Return Me.q03AA50141FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50141FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5014-2")>
    Public Property Q03AA50142() As Decimal
        Get
            Return Me.q03AA50142Field
        End Get
        Set(value As Decimal)
            ' Any rounding must happen before assignment. For example, Decimal.Round(12.345D, 2)
            ' gives 12.34 under the default round-half-to-even rule, and that is the text that
            ' gets written.
            Me.q03AA50142Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50142Specified() As Boolean
        Get
            Return Me.q03AA50142FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50142FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5015-1")>
    Public Property Q03AA50151() As Decimal
        Get
            Return Me.q03AA50151Field
        End Get
        Set(value As Decimal)
            ' With MidpointRounding.AwayFromZero, the same 12.345D rounds to 12.35 instead; the
            ' setter stores whichever result it is handed.
            Me.q03AA50151Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50151Specified() As Boolean
        Get
            Return Me.q03AA50151FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50151FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5015-2")>
    Public Property Q03AA50152() As Decimal
        Get
            Return Me.q03AA50152Field
        End Get
        Set(value As Decimal)
            Me.q03AA50152Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50152Specified() As Boolean
        Get
            Return Me.q03AA50152FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50152FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5016-1")>
    Public Property Q03AA50161() As Decimal
        Get
            Return Me.q03AA50161Field
        End Get
        Set(value As Decimal)
            ' The getter and setter never look at the flag, so a caller may assign values in any
            ' order and flag them afterwards.
            Me.q03AA50161Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50161Specified() As Boolean
        Get
            Return Me.q03AA50161FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50161FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5016-2")>
    Public Property Q03AA50162() As Decimal
        Get
            Return Me.q03AA50162Field
        End Get
        Set(value As Decimal)
            ' The last plain row before the first -soma pair. Its value has no effect on
            ' Q03AA50171soma or Q03AA50172soma.
            Me.q03AA50162Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50162Specified() As Boolean
        Get
            Return Me.q03AA50162FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50162FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing in this class computes the -soma amounts from the rows above them. They are stored
    ''' and flagged like any other cell, so the caller must assign both the value and its Specified
    ''' flag. If they are not set, the element is omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5017-1-soma")>
    Public Property Q03AA50171soma() As Decimal
        Get
            ' Suppose a caller's own total of some rows is 150.25 but 150.00 was stored here. Then
            ' 150.00 is what is returned and written, and nothing in this class reconciles the
            ' two.
            Return Me.q03AA50171somaField
        End Get
        Set(value As Decimal)
            ' Adding 100D and 50.25D before assigning stores 150.25, written as "150.25". Adding
            ' 100.00D and 50.25D gives the same text, because the larger scale is two in both
            ' cases.
            Me.q03AA50171somaField = value
        End Set
    End Property

    ''' <summary>
    ''' On reading, this flag reflects only whether the Q03A-A5017-1-soma element was present in the
    ''' file. It says nothing about whether the amount agrees with the other rows.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50171somaSpecified() As Boolean
        Get
            ' Stays False on a new instance even when each row above it is flagged, because no
            ' setter in this class changes a flag as a side effect.
            Return Me.q03AA50171somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this True while the amount is still 0D writes a zero total, whatever the
            ' other cells hold.
            Me.q03AA50171somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same rule as the first column: the -2-soma amount is independent of its -1 partner and of
    ''' the rows it sits below, and it needs its own flag set to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5017-2-soma")>
    Public Property Q03AA50172soma() As Decimal
        Get
            ' Returned as stored, even when the first-column total is flagged and this one is not.
            Return Me.q03AA50172somaField
        End Get
        Set(value As Decimal)
            ' Updating a row after assigning this total leaves the total stale; the caller must
            ' recompute and reassign it.
            Me.q03AA50172somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50172somaSpecified() As Boolean
        Get
            Return Me.q03AA50172somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50172somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Rows after a -soma row follow the plain pattern again: a Decimal amount plus its own
    ''' Specified flag, written in member order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5018-1")>
    Public Property Q03AA50181() As Decimal
        Get
            ' Returns the stored amount for row A5018, independent of the totals just above it.
            Return Me.q03AA50181Field
        End Get
        Set(value As Decimal)
            Me.q03AA50181Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50181Specified() As Boolean
        Get
            Return Me.q03AA50181FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50181FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5018-2")>
    Public Property Q03AA50182() As Decimal
        Get
            Return Me.q03AA50182Field
        End Get
        Set(value As Decimal)
            Me.q03AA50182Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50182Specified() As Boolean
        Get
            Return Me.q03AA50182FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50182FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5019-1")>
    Public Property Q03AA50191() As Decimal
        Get
            Return Me.q03AA50191Field
        End Get
        Set(value As Decimal)
            Me.q03AA50191Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50191Specified() As Boolean
        Get
            Return Me.q03AA50191FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50191FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5019-2")>
    Public Property Q03AA50192() As Decimal
        Get
            Return Me.q03AA50192Field
        End Get
        Set(value As Decimal)
            Me.q03AA50192Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50192Specified() As Boolean
        Get
            Return Me.q03AA50192FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50192FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A second -soma pair in this table. As with Q03A-A5017, the class neither derives nor checks
    ''' it, so a value read from a file is returned exactly as it appeared.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5020-1-soma")>
    Public Property Q03AA50201soma() As Decimal
        Get
            ' A total read from a file that disagrees with its rows is still returned here as it
            ' appeared; any consistency check falls to the caller.
            Return Me.q03AA50201somaField
        End Get
        Set(value As Decimal)
            Me.q03AA50201somaField = value
        End Set
    End Property

    ''' <summary>
    ''' False here leaves Q03A-A5020-1-soma out of the output, whatever amount is stored.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50201somaSpecified() As Boolean
        Get
            Return Me.q03AA50201somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing this flag drops the element but keeps the stored total, which reappears in
            ' the output if the flag is set True again.
            Me.q03AA50201somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5020-2-soma")>
    Public Property Q03AA50202soma() As Decimal
        Get
            Return Me.q03AA50202somaField
        End Get
        Set(value As Decimal)
            ' Negative totals are stored like any other amount. For example, -12.40D would be
            ' written as "-12.40".
            Me.q03AA50202somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50202somaSpecified() As Boolean
        Get
            Return Me.q03AA50202somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50202somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5021-1")>
    Public Property Q03AA50211() As Decimal
        Get
            Return Me.q03AA50211Field
        End Get
        Set(value As Decimal)
            Me.q03AA50211Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50211Specified() As Boolean
        Get
            Return Me.q03AA50211FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50211FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5021-2")>
    Public Property Q03AA50212() As Decimal
        Get
            Return Me.q03AA50212Field
        End Get
        Set(value As Decimal)
            Me.q03AA50212Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50212Specified() As Boolean
        Get
            Return Me.q03AA50212FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50212FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5022-1")>
    Public Property Q03AA50221() As Decimal
        Get
            Return Me.q03AA50221Field
        End Get
        Set(value As Decimal)
            Me.q03AA50221Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50221Specified() As Boolean
        Get
            Return Me.q03AA50221FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50221FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5022-2")>
    Public Property Q03AA50222() As Decimal
        Get
            Return Me.q03AA50222Field
        End Get
        Set(value As Decimal)
            Me.q03AA50222Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50222Specified() As Boolean
        Get
            Return Me.q03AA50222FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50222FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Another -soma pair, handled the same way: set by the caller, written only when flagged,
    ''' never recomputed here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5023-1-soma")>
    Public Property Q03AA50231soma() As Decimal
        Get
            ' The total is returned as is; the getter does no recomputation when it runs.
            Return Me.q03AA50231somaField
        End Get
        Set(value As Decimal)
            Me.q03AA50231somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50231somaSpecified() As Boolean
        Get
            Return Me.q03AA50231somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50231somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5023-2-soma")>
    Public Property Q03AA50232soma() As Decimal
        Get
            Return Me.q03AA50232somaField
        End Get
        Set(value As Decimal)
            ' Assigning 0D here does not remove the element. Only setting Q03AA50232somaSpecified
            ' to False does that.
            Me.q03AA50232somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50232somaSpecified() As Boolean
        Get
            Return Me.q03AA50232somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50232somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5024-1")>
    Public Property Q03AA50241() As Decimal
        Get
            Return Me.q03AA50241Field
        End Get
        Set(value As Decimal)
            Me.q03AA50241Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50241Specified() As Boolean
        Get
            Return Me.q03AA50241FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50241FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5024-2")>
    Public Property Q03AA50242() As Decimal
        Get
            Return Me.q03AA50242Field
        End Get
        Set(value As Decimal)
            Me.q03AA50242Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50242Specified() As Boolean
        Get
            Return Me.q03AA50242FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50242FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The last -soma pair of the Q03A table follows the same rule. Changing any row above it does
    ''' not update this amount.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5025-1-soma")>
    Public Property Q03AA50251soma() As Decimal
        Get
            ' Returned unchanged. For example, a stored 0D with its flag True is written as "0"
            ' even if rows above are flagged with non-zero amounts.
            Return Me.q03AA50251somaField
        End Get
        Set(value As Decimal)
            Me.q03AA50251somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50251somaSpecified() As Boolean
        Get
            Return Me.q03AA50251somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50251somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5025-2-soma")>
    Public Property Q03AA50252soma() As Decimal
        Get
            Return Me.q03AA50252somaField
        End Get
        Set(value As Decimal)
            Me.q03AA50252somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50252somaSpecified() As Boolean
        Get
            Return Me.q03AA50252somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50252somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q03A-A5026 is the last row of the first table. Its elements must be written before the first
    ''' Q04A element to keep the schema sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5026-1")>
    Public Property Q03AA50261() As Decimal
        Get
            ' Returned at whatever scale it was given or read with, like each other Decimal in
            ' this class.
            Return Me.q03AA50261Field
        End Get
        Set(value As Decimal)
            Me.q03AA50261Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50261Specified() As Boolean
        Get
            Return Me.q03AA50261FieldSpecified
        End Get
        Set(value As Boolean)
            ' With this flag and Q03AA50262Specified both False, the first table's output ends at
            ' the last earlier row that is flagged; nothing marks the table as complete.
            Me.q03AA50261FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03A-A5026-2")>
    Public Property Q03AA50262() As Decimal
        Get
            Return Me.q03AA50262Field
        End Get
        Set(value As Decimal)
            Me.q03AA50262Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03AA50262Specified() As Boolean
        Get
            Return Me.q03AA50262FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03AA50262FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The Q04A table starts here. Each cell uses the same pattern as Q03A: a Decimal written with
    ''' invariant formatting, plus a Specified flag that alone decides whether the element is
    ''' emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5101-1")>
    Public Property Q04AA51011() As Decimal
        Get
            ' The first column of row A5101. The getter reads nothing from the Q03A table, so the
            ' two tables share no state.
            Return Me.q04AA51011Field
        End Get
        Set(value As Decimal)
            Me.q04AA51011Field = value
        End Set
    End Property

    ''' <summary>
    ''' As in the first table, the serializer sets this flag to True only when Q04A-A5101-1 is
    ''' present in the input. Callers building a return by hand must set it themselves.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51011Specified() As Boolean
        Get
            Return Me.q04AA51011FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this True before or after assigning Q04AA51011 has the same effect, since
            ' only the state at serialization time is used.
            Me.q04AA51011FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5101-2")>
    Public Property Q04AA51012() As Decimal
        Get
            Return Me.q04AA51012Field
        End Get
        Set(value As Decimal)
            Me.q04AA51012Field = value
        End Set
    End Property

    ''' <summary>
    ''' Each column of a Q04A row is flagged separately, so one side of the pair can be present
    ''' while the other is absent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51012Specified() As Boolean
        Get
            Return Me.q04AA51012FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04AA51012FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5102-1")>
    Public Property Q04AA51021() As Decimal
        Get
            ' Returned from its field alone. When both cells are flagged, the Q04A-A5102-1 element
            ' is written right after Q04A-A5101-2.
            Return Me.q04AA51021Field
        End Get
        Set(value As Decimal)
            Me.q04AA51021Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51021Specified() As Boolean
        Get
            Return Me.q04AA51021FieldSpecified
        End Get
        Set(value As Boolean)
            ' A False flag leaves this cell out of the file, while the in-memory amount stays
            ' available to code that reads the property.
            Me.q04AA51021FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5102-2")>
    Public Property Q04AA51022() As Decimal
        Get
            Return Me.q04AA51022Field
        End Get
        Set(value As Decimal)
            ' Fractions of a cent are kept. For example, 0.005D is stored and written as "0.005",
            ' so any rounding to whole cents must happen before this call.
            Me.q04AA51022Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51022Specified() As Boolean
        Get
            Return Me.q04AA51022FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04AA51022FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5103-1")>
    Public Property Q04AA51031() As Decimal
        Get
            Return Me.q04AA51031Field
        End Get
        Set(value As Decimal)
            ' No leading zeros are written: 5.25D prints as "5.25". On reading, "005.25" parses to
            ' the same 5.25.
            Me.q04AA51031Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51031Specified() As Boolean
        Get
            Return Me.q04AA51031FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04AA51031FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5103-2")>
    Public Property Q04AA51032() As Decimal
        Get
            Return Me.q04AA51032Field
        End Get
        Set(value As Decimal)
            ' Writing and then reading back gives an equal amount with the same scale, because the
            ' decimal text keeps every stored digit.
            Me.q04AA51032Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51032Specified() As Boolean
        Get
            Return Me.q04AA51032FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04AA51032FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5104-1")>
    Public Property Q04AA51041() As Decimal
        Get
            Return Me.q04AA51041Field
        End Get
        Set(value As Decimal)
            ' On reading, a leading plus sign, as in "+42.10", is accepted, and the value is
            ' stored as 42.10.
            Me.q04AA51041Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51041Specified() As Boolean
        Get
            Return Me.q04AA51041FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04AA51041FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5104-2")>
    Public Property Q04AA51042() As Decimal
        Get
            Return Me.q04AA51042Field
        End Get
        Set(value As Decimal)
            Me.q04AA51042Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51042Specified() As Boolean
        Get
            Return Me.q04AA51042FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04AA51042FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5105-1")>
    Public Property Q04AA51051() As Decimal
        Get
            Return Me.q04AA51051Field
        End Get
        Set(value As Decimal)
            Me.q04AA51051Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51051Specified() As Boolean
        Get
            Return Me.q04AA51051FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04AA51051FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5105-2")>
    Public Property Q04AA51052() As Decimal
        Get
            Return Me.q04AA51052Field
        End Get
        Set(value As Decimal)
            Me.q04AA51052Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51052Specified() As Boolean
        Get
            Return Me.q04AA51052FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04AA51052FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5106-1")>
    Public Property Q04AA51061() As Decimal
        Get
            Return Me.q04AA51061Field
        End Get
        Set(value As Decimal)
            Me.q04AA51061Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51061Specified() As Boolean
        Get
            Return Me.q04AA51061FieldSpecified
        End Get
        Set(value As Boolean)
            ' A new instance is the simplest way to start with each flag False. Reusing an
            ' instance means clearing this and the other flags one by one.
            Me.q04AA51061FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5106-2")>
    Public Property Q04AA51062() As Decimal
        Get
            Return Me.q04AA51062Field
        End Get
        Set(value As Decimal)
            Me.q04AA51062Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51062Specified() As Boolean
        Get
            Return Me.q04AA51062FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04AA51062FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5107-1")>
    Public Property Q04AA51071() As Decimal
        Get
            Return Me.q04AA51071Field
        End Get
        Set(value As Decimal)
            Me.q04AA51071Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51071Specified() As Boolean
        Get
            Return Me.q04AA51071FieldSpecified
        End Get
        Set(value As Boolean)
            ' Like the other flags, this one is consulted only when Serialize runs, so toggling it
            ' costs nothing until output is produced.
            Me.q04AA51071FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5107-2")>
    Public Property Q04AA51072() As Decimal
        Get
            Return Me.q04AA51072Field
        End Get
        Set(value As Decimal)
            Me.q04AA51072Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51072Specified() As Boolean
        Get
            Return Me.q04AA51072FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04AA51072FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5108-1")>
    Public Property Q04AA51081() As Decimal
        Get
            Return Me.q04AA51081Field
        End Get
        Set(value As Decimal)
            Me.q04AA51081Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51081Specified() As Boolean
        Get
            Return Me.q04AA51081FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04AA51081FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5108-2")>
    Public Property Q04AA51082() As Decimal
        Get
            Return Me.q04AA51082Field
        End Get
        Set(value As Decimal)
            ' Holding the flag at True across several saves repeats the element each time with the
            ' current amount.
            Me.q04AA51082Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51082Specified() As Boolean
        Get
            Return Me.q04AA51082FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04AA51082FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5109-1")>
    Public Property Q04AA51091() As Decimal
        Get
            Return Me.q04AA51091Field
        End Get
        Set(value As Decimal)
            Me.q04AA51091Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51091Specified() As Boolean
        Get
            Return Me.q04AA51091FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04AA51091FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5109-2")>
    Public Property Q04AA51092() As Decimal
        Get
            Return Me.q04AA51092Field
        End Get
        Set(value As Decimal)
            ' The second column of row A5109 can be emitted alone, because nothing forces its -1
            ' partner to be flagged too.
            Me.q04AA51092Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51092Specified() As Boolean
        Get
            Return Me.q04AA51092FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04AA51092FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04A-A5110 is the last row of the second table. Its -1 cell still follows the
    ''' value-plus-flag rule used throughout.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5110-1")>
    Public Property Q04AA51101() As Decimal
        Get
            ' Returned without looking at Q04AA51102; the two columns of the last row are separate
            ' fields.
            Return Me.q04AA51101Field
        End Get
        Set(value As Decimal)
            Me.q04AA51101Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51101Specified() As Boolean
        Get
            Return Me.q04AA51101FieldSpecified
        End Get
        Set(value As Boolean)
            ' As with the flags above, it is read at serialization time and changed by the reader
            ' or a caller.
            Me.q04AA51101FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5110-2")>
    Public Property Q04AA51102() As Decimal
        Get
            ' The last amount of the second table, returned straight from its field with no
            ' conversion.
            Return Me.q04AA51102Field
        End Get
        Set(value As Decimal)
            ' Stored as given. This setter, like each setter in the class, changes no other
            ' member.
            Me.q04AA51102Field = value
        End Set
    End Property

End Class
