' Stores a grid of Decimal cells, rows B0807 to B0812 with up to fifteen columns each, so that
' XmlSerializer can write them to and read them from XML elements named like "Q063-B0808-3". Most
' cells are a value property with an element name plus a Boolean partner that the serializer
' checks before writing and sets after reading. Calling code fills a cell by assigning the value
' and setting its flag, then hands the object to the serializer. Every accessor only copies to or
' from its backing field, with no validation, rounding or link between cells. Option Strict Off
' lets implicit narrowing conversions compile throughout this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization


Partial Public Class AnexoBType
    
    ''' <summary>
    ''' Each cell of this annex is a pair of properties: a Decimal mapped to an XML element, then a
    ''' Boolean with the same name plus "Specified". XmlSerializer recognises that naming pattern
    ''' and writes the element only when the flag is True. The flag therefore decides whether a cell
    ''' appears in the file at all, and the Decimal only decides what it says. XmlIgnore keeps the
    ''' flag itself out of the output. The pairing works by exact name, so if one half is renamed
    ''' and the other is not, the value is written every time, even when it is zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08077Specified() As Boolean
        Get
            ' When a file is loaded, the serializer sets this flag to True for each element it
            ' actually reads. After loading, False means the cell was absent from the file, not
            ' that it held zero.
            Return Me.q063B08077FieldSpecified
        End Get
        Set
            ' Setting this to True writes the value even when it is zero. Setting it to False
            ' drops the element even when the value is nonzero. This is the only way to tell an
            ' explicit zero from an empty cell.
            Me.q063B08077FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The attribute string is the element name in the saved file, and it is part of the schema
    ''' contract. Hyphens cannot appear in a Visual Basic identifier, so the property name is the
    ''' same text with the hyphens removed: "Q063-B0807-8" becomes Q063B08078. The property may be
    ''' renamed as long as its Specified partner is renamed with it. Changing the attribute string
    ''' breaks reading of files already saved in this format.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0807-8")>  _
    Public Property Q063B08078() As Decimal
        Get
            ' XmlSerializer writes a Decimal through XmlConvert, which always uses the invariant
            ' culture. The output has a period as the separator and no digit grouping, whatever
            ' the machine's regional settings. The value's scale is kept, so 1234.50 is written as
            ' "1234.50", not "1234.5".
            Return Me.q063B08078Field
        End Get
        Set
            ' Assigning a value here does not touch Q063B08078Specified. Code that fills a cell
            ' must also set the flag to True, or the value is silently left out when the return is
            ' saved.
            Me.q063B08078Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A new instance starts with this flag False, because a Boolean field defaults to False. An
    ''' object that is created and serialized with no assignments therefore writes none of these
    ''' cells.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08078Specified() As Boolean
        Get
            ' Returns the stored flag unchanged. It is not derived from Q063B08078, so a cell
            ' holding 42 still reads False here until code sets the flag.
            Return Me.q063B08078FieldSpecified
        End Get
        Set
            ' Nothing compares the flag with the value. Setting True while Q063B08078 is still 0
            ' makes the output contain "Q063-B0807-8" with the text "0".
            Me.q063B08078FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal holds about plus or minus 7.9 times ten to the 28th, with up to 28 fractional
    ''' digits. Element text beyond that range makes Deserialize throw; it is never clamped into a
    ''' cell.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0807-9")>  _
    Public Property Q063B08079() As Decimal
        Get
            ' Decimal is a value type, so the getter returns a copy. Changing the returned number
            ' in calling code does not alter the stored cell.
            Return Me.q063B08079Field
        End Get
        Set
            ' Any sign and scale is kept as assigned. For example, -12.5 is stored as it is and
            ' written as "-12.5". No range or sign rule for this column is enforced here.
            Me.q063B08079Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' If this flag is False when the object is saved, the element is left out. Reading that output
    ''' back leaves the flag False and Q063B08079 at 0, so the round trip does not restore a value
    ''' that was held but not flagged.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08079Specified() As Boolean
        Get
            ' Presence of "Q063-B0807-9" in a loaded file shows up only through this flag.
            ' Comparing Q063B08079 with zero cannot tell an absent cell from an explicit zero.
            Return Me.q063B08079FieldSpecified
        End Get
        Set
            ' Clearing the flag does not reset Q063B08079. The old number stays in the field and
            ' is still returned by its getter; it is only no longer written.
            Me.q063B08079FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' From column 10 onward, removing the hyphen makes the property name one digit longer:
    ''' "Q063-B0807-10" becomes Q063B080710. A search for the prefix Q063B08071 matches column 1 and
    ''' also columns 10 to 15. Search by the attribute string to find a single cell.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0807-10")>  _
    Public Property Q063B080710() As Decimal
        Get
            ' No rounding happens on read. Text "100.005" loaded from a file comes back here as
            ' 100.005 with scale 3.
            Return Me.q063B080710Field
        End Get
        Set
            ' Under Option Strict Off, an Integer such as 1500 widens exactly to 1500D. A String
            ' also compiles here, but at run time it throws InvalidCastException if the text is
            ' not a number.
            Me.q063B080710Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer finds each value and flag pair by reflection over names. Adding a cell needs
    ''' only the two properties with matching names; there is no list or index to update.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B080710Specified() As Boolean
        Get
            ' The getter has no side effects, so the serializer can call it any number of times
            ' while deciding what to write.
            Return Me.q063B080710FieldSpecified
        End Get
        Set
            ' The order of the two assignments does not matter. The serializer reads the value and
            ' the flag only when Serialize runs, so setting the flag before the value gives the
            ' same output.
            Me.q063B080710FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Loaded text is parsed with invariant rules, so "1.5" loads but "1,5" makes Deserialize
    ''' throw, even on a machine whose culture uses a comma as the decimal separator.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0807-11")>  _
    Public Property Q063B080711() As Decimal
        Get
            ' The value comes straight from the field, so a cell that was never assigned and never
            ' loaded reads 0D.
            Return Me.q063B080711Field
        End Get
        Set
            ' The setter also runs during Deserialize, once for each element found. Any check
            ' added here would therefore apply to loaded files as well as to values set in code.
            Me.q063B080711Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Code that copies data into another model should test this flag first. Copying Q063B080711
    ''' alone turns an absent cell into an explicit 0 on the next save.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B080711Specified() As Boolean
        Get
            ' A value of True after loading means "Q063-B0807-11" was present in the file, even if
            ' its text was "0".
            Return Me.q063B080711FieldSpecified
        End Get
        Set
            ' No locking is done. The value and the flag are separate fields, and a 16-byte
            ' Decimal is not written atomically, so another thread can see the flag set while the
            ' value is stale or half written.
            Me.q063B080711FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A leading plus sign is accepted on load. For example, "+5" loads as 5 and is written back as
    ''' "5", so the exact input text is not kept.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0807-12")>  _
    Public Property Q063B080712() As Decimal
        Get
            ' Two loaded values with equal worth can differ in scale: "5" and "5.00" both compare
            ' equal to 5D, but this getter returns each with the scale it was read with.
            Return Me.q063B080712Field
        End Get
        Set
            ' Cells are independent fields, and no row total or cross-column rule is computed.
            ' Setting column 12 leaves the other columns of B0807 as they were.
            Me.q063B080712Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' After Deserialize, this flag reflects only "Q063-B0807-12". Other cells in the same row can
    ''' be present or absent independently.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B080712Specified() As Boolean
        Get
            Return Me.q063B080712FieldSpecified
        End Get
        Set
            ' Setting True twice has the same effect as setting it once. Only the state at the
            ' moment Serialize runs decides whether the element is written.
            Me.q063B080712FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XML names are case-sensitive. An element spelled "q063-B0807-13" in a loaded file does not
    ''' bind to this property, and the cell stays unset.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0807-13")>  _
    Public Property Q063B080713() As Decimal
        Get
            ' Decimal keeps up to 28 fractional digits. A value computed as 1D / 3D is returned as
            ' 0.3333333333333333333333333333 and written with all of those digits.
            Return Me.q063B080713Field
        End Get
        Set
            ' Values are not rounded to a currency precision on assignment. Code that needs two
            ' decimal places must round before calling this setter.
            Me.q063B080713Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag and value of column 13 are read together only at serialization time. Changing
    ''' either one afterwards has no effect on output already produced.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B080713Specified() As Boolean
        Get
            Return Me.q063B080713FieldSpecified
        End Get
        Set
            ' To drop this cell from the next save it is enough to set False here. Q063B080713
            ' does not need to be zeroed.
            Me.q063B080713FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Columns of B0807 stop at 15 below. A loaded element such as "Q063-B0807-16" matches no
    ''' property; the serializer skips it and raises its UnknownElement event instead of failing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0807-14")>  _
    Public Property Q063B080714() As Decimal
        Get
            ' The getter is a plain field read, so it costs nothing to call it repeatedly in a
            ' loop over the row.
            Return Me.q063B080714Field
        End Get
        Set
            ' An empty element such as <Q063-B0807-14/> in a loaded file cannot be parsed as a
            ' decimal. Deserialize throws instead of setting 0.
            Me.q063B080714Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Counting the set flags of a row gives the number of elements the row will produce. For
    ''' example, flags set on columns 1, 4 and 15 of row B0807 mean three elements for that row.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B080714Specified() As Boolean
        Get
            Return Me.q063B080714FieldSpecified
        End Get
        Set
            ' The flag setter does not validate or notify. Any code that must react to a cell
            ' being added or removed has to do so where it calls this setter.
            Me.q063B080714FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Surrounding whitespace in loaded text is ignored, so " 7.0 " loads as 7.0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0807-15")>  _
    Public Property Q063B080715() As Decimal
        Get
            ' The scale read from a file is kept. Text "7.0" loads with one fractional digit and
            ' is written back as "7.0", not "7".
            Return Me.q063B080715Field
        End Get
        Set
            ' Assigning a value with trailing zeros keeps them. For example, 3.10D is stored with
            ' scale 2 and written as "3.10".
            Me.q063B080715Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the flag of the last column of row B0807. It is independent of the row B0808 flags
    ''' that follow.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B080715Specified() As Boolean
        Get
            Return Me.q063B080715FieldSpecified
        End Get
        Set
            ' Clearing this flag between a load and a save drops "Q063-B0807-15" from the saved
            ' file even if it was in the loaded one.
            Me.q063B080715FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No Order is given on any element, so the serializer emits these elements in the order the
    ''' properties are declared. That order is row by row, with "Q063-B0807-15" written before
    ''' "Q063-B0808-1". If the schema fixes element order, keep this sequence when inserting or
    ''' moving a pair.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0808-1")>  _
    Public Property Q063B08081() As Decimal
        Get
            ' This is the first cell of row B0808. Its property name is the row code followed by
            ' the single column digit: B0808 plus 1 gives Q063B08081.
            Return Me.q063B08081Field
        End Get
        Set
            Me.q063B08081Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A loaded file that lacks "Q063-B0808-1" leaves this flag False and Q063B08081 at 0. That is
    ''' the same in-memory state as a cell that was never touched.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08081Specified() As Boolean
        Get
            Return Me.q063B08081FieldSpecified
        End Get
        Set
            Me.q063B08081FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Both halves of a pair must stay Public read-write properties. XmlSerializer only handles
    ''' public members, so making either one Friend or ReadOnly breaks how this cell is written or
    ''' read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0808-2")>  _
    Public Property Q063B08082() As Decimal
        Get
            Return Me.q063B08082Field
        End Get
        Set
            ' Only the field changes here; Q063B08082Specified is untouched. Code that sets the
            ' value from user input must also set the flag.
            Me.q063B08082Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Both getters of a pair are plain field reads with no side effects, so the serializer may
    ''' call them in any order.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08082Specified() As Boolean
        Get
            Return Me.q063B08082FieldSpecified
        End Get
        Set
            Me.q063B08082FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Comparing this value with 0D treats 0, 0.0 and 0.00 as equal, even though they are written
    ''' differently as "0", "0.0" and "0.00".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0808-3")>  _
    Public Property Q063B08083() As Decimal
        Get
            Return Me.q063B08083Field
        End Get
        Set
            Me.q063B08083Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08083Specified() As Boolean
        Get
            Return Me.q063B08083FieldSpecified
        End Get
        Set
            ' Setting this flag True makes column 3 appear even when its value is zero, which is
            ' how a cell can be reported as an explicit zero.
            Me.q063B08083FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0808-4")>  _
    Public Property Q063B08084() As Decimal
        Get
            ' Assigning Nothing to this property in Visual Basic stores 0D, the Decimal default.
            ' It raises no error and leaves the flag as it was.
            Return Me.q063B08084Field
        End Get
        Set
            Me.q063B08084Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reusing an instance needs care with both halves. Clearing the flags hides the cells, but the
    ''' old numbers come back on save if a flag is later set without a new value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08084Specified() As Boolean
        Get
            Return Me.q063B08084FieldSpecified
        End Get
        Set
            Me.q063B08084FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Sums across these getters are exact decimal arithmetic for amounts within 28 significant
    ''' digits. For example, 0.1D + 0.2D gives exactly 0.3D, unlike the same sum in Double.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0808-5")>  _
    Public Property Q063B08085() As Decimal
        Get
            Return Me.q063B08085Field
        End Get
        Set
            ' Arithmetic that goes beyond the Decimal range throws OverflowException before this
            ' setter is reached, so the field never holds an out-of-range number.
            Me.q063B08085Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each of the fifteen columns of B0808 has its own flag. Code filling the row must set each
    ''' one; setting column 5 does not mark its neighbours.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08085Specified() As Boolean
        Get
            Return Me.q063B08085FieldSpecified
        End Get
        Set
            Me.q063B08085FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0808-6")>  _
    Public Property Q063B08086() As Decimal
        Get
            Return Me.q063B08086Field
        End Get
        Set
            Me.q063B08086Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08086Specified() As Boolean
        Get
            Return Me.q063B08086FieldSpecified
        End Get
        Set
            Me.q063B08086FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' For column 7 of row B0808, the element is "Q063-B0808-7" and the property is Q063B08087.
    ''' Removing the two hyphens from the element name gives the property name for every cell in
    ''' this grid.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0808-7")>  _
    Public Property Q063B08087() As Decimal
        Get
            Return Me.q063B08087Field
        End Get
        Set
            Me.q063B08087Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08087Specified() As Boolean
        Get
            Return Me.q063B08087FieldSpecified
        End Get
        Set
            Me.q063B08087FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0808-8")>  _
    Public Property Q063B08088() As Decimal
        Get
            Return Me.q063B08088Field
        End Get
        Set
            Me.q063B08088Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08088Specified() As Boolean
        Get
            Return Me.q063B08088FieldSpecified
        End Get
        Set
            Me.q063B08088FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Loaded text must be plain positional notation. A value written as "1E3" is rejected by
    ''' Deserialize, even though it is a valid Double literal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0808-9")>  _
    Public Property Q063B08089() As Decimal
        Get
            Return Me.q063B08089Field
        End Get
        Set
            Me.q063B08089Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08089Specified() As Boolean
        Get
            Return Me.q063B08089FieldSpecified
        End Get
        Set
            Me.q063B08089FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q063B080810 is row B0808 column 10, while Q063B08101 is row B0810 column 1. Both contain the
    ''' digits "0810", so a text search for "0810" finds cells in both rows.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0808-10")>  _
    Public Property Q063B080810() As Decimal
        Get
            Return Me.q063B080810Field
        End Get
        Set
            Me.q063B080810Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like every flag here, this one is False until set. Row B0808 column 10 is therefore absent
    ''' from output by default.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B080810Specified() As Boolean
        Get
            Return Me.q063B080810FieldSpecified
        End Get
        Set
            Me.q063B080810FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0808-11")>  _
    Public Property Q063B080811() As Decimal
        Get
            Return Me.q063B080811Field
        End Get
        Set
            Me.q063B080811Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B080811Specified() As Boolean
        Get
            Return Me.q063B080811FieldSpecified
        End Get
        Set
            Me.q063B080811FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No schema facet, such as a digit limit, is checked here. For example, 10.456 is stored and
    ''' written as "10.456", even if a consumer expects two decimal places.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0808-12")>  _
    Public Property Q063B080812() As Decimal
        Get
            Return Me.q063B080812Field
        End Get
        Set
            Me.q063B080812Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B080812Specified() As Boolean
        Get
            Return Me.q063B080812FieldSpecified
        End Get
        Set
            Me.q063B080812FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0808-13")>  _
    Public Property Q063B080813() As Decimal
        Get
            Return Me.q063B080813Field
        End Get
        Set
            Me.q063B080813Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B080813Specified() As Boolean
        Get
            ' A True value here after loading only means the element was present. It says nothing
            ' about whether the number is within a range a consumer accepts.
            Return Me.q063B080813FieldSpecified
        End Get
        Set
            Me.q063B080813FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0808-14")>  _
    Public Property Q063B080814() As Decimal
        Get
            Return Me.q063B080814Field
        End Get
        Set
            Me.q063B080814Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B080814Specified() As Boolean
        Get
            Return Me.q063B080814FieldSpecified
        End Get
        Set
            Me.q063B080814FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Column 15 is the last column of row B0808. The next pair starts row B0809 at column 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0808-15")>  _
    Public Property Q063B080815() As Decimal
        Get
            Return Me.q063B080815Field
        End Get
        Set
            Me.q063B080815Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B080815Specified() As Boolean
        Get
            Return Me.q063B080815FieldSpecified
        End Get
        Set
            Me.q063B080815FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row B0809 repeats the same fifteen-column layout as the rows before it. Each value is
    ''' followed directly by its Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0809-1")>  _
    Public Property Q063B08091() As Decimal
        Get
            ' Row B0809 column 1 maps to Q063B08091. The getter returns whatever was last assigned
            ' or loaded, independent of its flag.
            Return Me.q063B08091Field
        End Get
        Set
            Me.q063B08091Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A loop that copies only cells whose flag is True keeps absent B0809 cells absent when the
    ''' copy is saved.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08091Specified() As Boolean
        Get
            Return Me.q063B08091FieldSpecified
        End Get
        Set
            Me.q063B08091FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0809-2")>  _
    Public Property Q063B08092() As Decimal
        Get
            Return Me.q063B08092Field
        End Get
        Set
            Me.q063B08092Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08092Specified() As Boolean
        Get
            Return Me.q063B08092FieldSpecified
        End Get
        Set
            Me.q063B08092FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0809-3")>  _
    Public Property Q063B08093() As Decimal
        Get
            Return Me.q063B08093Field
        End Get
        Set
            Me.q063B08093Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08093Specified() As Boolean
        Get
            Return Me.q063B08093FieldSpecified
        End Get
        Set
            Me.q063B08093FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0809-4")>  _
    Public Property Q063B08094() As Decimal
        Get
            Return Me.q063B08094Field
        End Get
        Set
            Me.q063B08094Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08094Specified() As Boolean
        Get
            Return Me.q063B08094FieldSpecified
        End Get
        Set
            Me.q063B08094FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A cell's meaning depends only on its element name. Moving this property to another row or
    ''' column requires changing the attribute string, not just the property name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0809-5")>  _
    Public Property Q063B08095() As Decimal
        Get
            Return Me.q063B08095Field
        End Get
        Set
            Me.q063B08095Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08095Specified() As Boolean
        Get
            Return Me.q063B08095FieldSpecified
        End Get
        Set
            Me.q063B08095FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0809-6")>  _
    Public Property Q063B08096() As Decimal
        Get
            Return Me.q063B08096Field
        End Get
        Set
            Me.q063B08096Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08096Specified() As Boolean
        Get
            Return Me.q063B08096FieldSpecified
        End Get
        Set
            Me.q063B08096FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0809-7")>  _
    Public Property Q063B08097() As Decimal
        Get
            Return Me.q063B08097Field
        End Get
        Set
            Me.q063B08097Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting the flag without assigning a value writes the default 0, so "Q063-B0809-7" appears
    ''' as "0" in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08097Specified() As Boolean
        Get
            Return Me.q063B08097FieldSpecified
        End Get
        Set
            Me.q063B08097FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0809-8")>  _
    Public Property Q063B08098() As Decimal
        Get
            Return Me.q063B08098Field
        End Get
        Set
            Me.q063B08098Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08098Specified() As Boolean
        Get
            Return Me.q063B08098FieldSpecified
        End Get
        Set
            Me.q063B08098FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Scale is kept, so a value of 9.9000 written here appears as "9.9000" in the output. This can
    ''' matter if a consumer compares the text directly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0809-9")>  _
    Public Property Q063B08099() As Decimal
        Get
            Return Me.q063B08099Field
        End Get
        Set
            Me.q063B08099Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08099Specified() As Boolean
        Get
            Return Me.q063B08099FieldSpecified
        End Get
        Set
            Me.q063B08099FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Two-digit columns append both digits after the row code: B0809 plus column 10 gives
    ''' Q063B080910, one character longer than the single-digit columns of the same row.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0809-10")>  _
    Public Property Q063B080910() As Decimal
        Get
            Return Me.q063B080910Field
        End Get
        Set
            Me.q063B080910Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B080910Specified() As Boolean
        Get
            Return Me.q063B080910FieldSpecified
        End Get
        Set
            Me.q063B080910FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0809-11")>  _
    Public Property Q063B080911() As Decimal
        Get
            Return Me.q063B080911Field
        End Get
        Set
            Me.q063B080911Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B080911Specified() As Boolean
        Get
            Return Me.q063B080911FieldSpecified
        End Get
        Set
            Me.q063B080911FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' When the element is present but its text is not a number, Deserialize throws. No partly
    ''' loaded state with this flag True and a default value comes from such a file.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0809-12")>  _
    Public Property Q063B080912() As Decimal
        Get
            Return Me.q063B080912Field
        End Get
        Set
            Me.q063B080912Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B080912Specified() As Boolean
        Get
            Return Me.q063B080912FieldSpecified
        End Get
        Set
            Me.q063B080912FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0809-13")>  _
    Public Property Q063B080913() As Decimal
        Get
            Return Me.q063B080913Field
        End Get
        Set
            Me.q063B080913Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B080913Specified() As Boolean
        Get
            Return Me.q063B080913FieldSpecified
        End Get
        Set
            Me.q063B080913FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0809-14")>  _
    Public Property Q063B080914() As Decimal
        Get
            Return Me.q063B080914Field
        End Get
        Set
            Me.q063B080914Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B080914Specified() As Boolean
        Get
            Return Me.q063B080914FieldSpecified
        End Get
        Set
            Me.q063B080914FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last column of row B0809. Row B0810 follows immediately in declaration order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0809-15")>  _
    Public Property Q063B080915() As Decimal
        Get
            Return Me.q063B080915Field
        End Get
        Set
            Me.q063B080915Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B080915Specified() As Boolean
        Get
            Return Me.q063B080915FieldSpecified
        End Get
        Set
            Me.q063B080915FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row B0810 follows the same layout. Its first column maps "Q063-B0810-1" to Q063B08101, so
    ''' its single-digit columns cannot be confused with the two-digit columns of row B0801.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0810-1")>  _
    Public Property Q063B08101() As Decimal
        Get
            ' Row B0810 column 1: "Q063-B0810-1" maps to Q063B08101. Like every cell, it starts at
            ' 0 with its flag False.
            Return Me.q063B08101Field
        End Get
        Set
            Me.q063B08101Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08101Specified() As Boolean
        Get
            Return Me.q063B08101FieldSpecified
        End Get
        Set
            Me.q063B08101FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Any Decimal is accepted. For example, -0.01 is stored and written as "-0.01", and no sign
    ''' rule is applied to this column.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0810-2")>  _
    Public Property Q063B08102() As Decimal
        Get
            Return Me.q063B08102Field
        End Get
        Set
            Me.q063B08102Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08102Specified() As Boolean
        Get
            Return Me.q063B08102FieldSpecified
        End Get
        Set
            Me.q063B08102FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0810-3")>  _
    Public Property Q063B08103() As Decimal
        Get
            Return Me.q063B08103Field
        End Get
        Set
            Me.q063B08103Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08103Specified() As Boolean
        Get
            Return Me.q063B08103FieldSpecified
        End Get
        Set
            Me.q063B08103FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0810-4")>  _
    Public Property Q063B08104() As Decimal
        Get
            Return Me.q063B08104Field
        End Get
        Set
            Me.q063B08104Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08104Specified() As Boolean
        Get
            Return Me.q063B08104FieldSpecified
        End Get
        Set
            Me.q063B08104FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0810-5")>  _
    Public Property Q063B08105() As Decimal
        Get
            Return Me.q063B08105Field
        End Get
        Set
            Me.q063B08105Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Clearing this flag keeps Q063B08105 in memory. Code that checks values rather than flags
    ''' still sees the number.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08105Specified() As Boolean
        Get
            Return Me.q063B08105FieldSpecified
        End Get
        Set
            Me.q063B08105FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0810-6")>  _
    Public Property Q063B08106() As Decimal
        Get
            Return Me.q063B08106Field
        End Get
        Set
            Me.q063B08106Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08106Specified() As Boolean
        Get
            Return Me.q063B08106FieldSpecified
        End Get
        Set
            Me.q063B08106FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0810-7")>  _
    Public Property Q063B08107() As Decimal
        Get
            Return Me.q063B08107Field
        End Get
        Set
            Me.q063B08107Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08107Specified() As Boolean
        Get
            Return Me.q063B08107FieldSpecified
        End Get
        Set
            Me.q063B08107FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0810-8")>  _
    Public Property Q063B08108() As Decimal
        Get
            Return Me.q063B08108Field
        End Get
        Set
            Me.q063B08108Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08108Specified() As Boolean
        Get
            Return Me.q063B08108FieldSpecified
        End Get
        Set
            Me.q063B08108FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0810-9")>  _
    Public Property Q063B08109() As Decimal
        Get
            Return Me.q063B08109Field
        End Get
        Set
            Me.q063B08109Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08109Specified() As Boolean
        Get
            Return Me.q063B08109FieldSpecified
        End Get
        Set
            Me.q063B08109FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' For row B0810 column 10, the element "Q063-B0810-10" maps to Q063B081010. The digits "10"
    ''' appear twice, once in the row code and once as the column.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0810-10")>  _
    Public Property Q063B081010() As Decimal
        Get
            Return Me.q063B081010Field
        End Get
        Set
            Me.q063B081010Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081010Specified() As Boolean
        Get
            Return Me.q063B081010FieldSpecified
        End Get
        Set
            Me.q063B081010FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0810-11")>  _
    Public Property Q063B081011() As Decimal
        Get
            Return Me.q063B081011Field
        End Get
        Set
            Me.q063B081011Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081011Specified() As Boolean
        Get
            Return Me.q063B081011FieldSpecified
        End Get
        Set
            Me.q063B081011FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0810-12")>  _
    Public Property Q063B081012() As Decimal
        Get
            Return Me.q063B081012Field
        End Get
        Set
            Me.q063B081012Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081012Specified() As Boolean
        Get
            Return Me.q063B081012FieldSpecified
        End Get
        Set
            Me.q063B081012FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning a Long works through implicit widening. For example, 9223372036854775807 fits in a
    ''' Decimal exactly, so no precision is lost.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0810-13")>  _
    Public Property Q063B081013() As Decimal
        Get
            Return Me.q063B081013Field
        End Get
        Set
            Me.q063B081013Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081013Specified() As Boolean
        Get
            Return Me.q063B081013FieldSpecified
        End Get
        Set
            Me.q063B081013FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0810-14")>  _
    Public Property Q063B081014() As Decimal
        Get
            Return Me.q063B081014Field
        End Get
        Set
            Me.q063B081014Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081014Specified() As Boolean
        Get
            Return Me.q063B081014FieldSpecified
        End Get
        Set
            Me.q063B081014FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0810-15")>  _
    Public Property Q063B081015() As Decimal
        Get
            ' This is the last column of row B0810. Like every column, its element is written only
            ' when its own flag is True.
            Return Me.q063B081015Field
        End Get
        Set
            Me.q063B081015Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081015Specified() As Boolean
        Get
            Return Me.q063B081015FieldSpecified
        End Get
        Set
            Me.q063B081015FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row B0811 continues the same pattern. "Q063-B0811-11" becomes Q063B081111, which can only be
    ''' read back correctly by splitting after the four-digit row code.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0811-1")>  _
    Public Property Q063B08111() As Decimal
        Get
            ' Row B0811 column 1 maps "Q063-B0811-1" to Q063B08111. Its flag decides presence on
            ' its own, regardless of column 11.
            Return Me.q063B08111Field
        End Get
        Set
            Me.q063B08111Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08111Specified() As Boolean
        Get
            Return Me.q063B08111FieldSpecified
        End Get
        Set
            Me.q063B08111FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0811-2")>  _
    Public Property Q063B08112() As Decimal
        Get
            Return Me.q063B08112Field
        End Get
        Set
            Me.q063B08112Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08112Specified() As Boolean
        Get
            Return Me.q063B08112FieldSpecified
        End Get
        Set
            Me.q063B08112FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0811-3")>  _
    Public Property Q063B08113() As Decimal
        Get
            Return Me.q063B08113Field
        End Get
        Set
            Me.q063B08113Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08113Specified() As Boolean
        Get
            Return Me.q063B08113FieldSpecified
        End Get
        Set
            Me.q063B08113FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0811-4")>  _
    Public Property Q063B08114() As Decimal
        Get
            Return Me.q063B08114Field
        End Get
        Set
            Me.q063B08114Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08114Specified() As Boolean
        Get
            Return Me.q063B08114FieldSpecified
        End Get
        Set
            Me.q063B08114FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0811-5")>  _
    Public Property Q063B08115() As Decimal
        Get
            Return Me.q063B08115Field
        End Get
        Set
            Me.q063B08115Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08115Specified() As Boolean
        Get
            Return Me.q063B08115FieldSpecified
        End Get
        Set
            Me.q063B08115FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter does not compute anything from other cells. If a form rule ties this column to
    ''' others, calling code must compute it and assign the result here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0811-6")>  _
    Public Property Q063B08116() As Decimal
        Get
            Return Me.q063B08116Field
        End Get
        Set
            Me.q063B08116Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08116Specified() As Boolean
        Get
            Return Me.q063B08116FieldSpecified
        End Get
        Set
            Me.q063B08116FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0811-7")>  _
    Public Property Q063B08117() As Decimal
        Get
            Return Me.q063B08117Field
        End Get
        Set
            Me.q063B08117Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08117Specified() As Boolean
        Get
            Return Me.q063B08117FieldSpecified
        End Get
        Set
            Me.q063B08117FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0811-8")>  _
    Public Property Q063B08118() As Decimal
        Get
            Return Me.q063B08118Field
        End Get
        Set
            Me.q063B08118Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08118Specified() As Boolean
        Get
            Return Me.q063B08118FieldSpecified
        End Get
        Set
            Me.q063B08118FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0811-9")>  _
    Public Property Q063B08119() As Decimal
        Get
            Return Me.q063B08119Field
        End Get
        Set
            Me.q063B08119Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' After loading, this flag is True only if "Q063-B0811-9" appeared in the file. A missing
    ''' element leaves the flag False and the value at 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08119Specified() As Boolean
        Get
            Return Me.q063B08119FieldSpecified
        End Get
        Set
            Me.q063B08119FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0811-10")>  _
    Public Property Q063B081110() As Decimal
        Get
            Return Me.q063B081110Field
        End Get
        Set
            Me.q063B081110Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081110Specified() As Boolean
        Get
            Return Me.q063B081110FieldSpecified
        End Get
        Set
            Me.q063B081110FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0811-11")>  _
    Public Property Q063B081111() As Decimal
        Get
            Return Me.q063B081111Field
        End Get
        Set
            Me.q063B081111Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081111Specified() As Boolean
        Get
            Return Me.q063B081111FieldSpecified
        End Get
        Set
            Me.q063B081111FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0811-12")>  _
    Public Property Q063B081112() As Decimal
        Get
            Return Me.q063B081112Field
        End Get
        Set
            Me.q063B081112Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081112Specified() As Boolean
        Get
            Return Me.q063B081112FieldSpecified
        End Get
        Set
            Me.q063B081112FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0811-13")>  _
    Public Property Q063B081113() As Decimal
        Get
            Return Me.q063B081113Field
        End Get
        Set
            Me.q063B081113Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081113Specified() As Boolean
        Get
            Return Me.q063B081113FieldSpecified
        End Get
        Set
            Me.q063B081113FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0811-14")>  _
    Public Property Q063B081114() As Decimal
        Get
            Return Me.q063B081114Field
        End Get
        Set
            Me.q063B081114Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081114Specified() As Boolean
        Get
            Return Me.q063B081114FieldSpecified
        End Get
        Set
            Me.q063B081114FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last column of row B0811. As with other rows, the element is left out unless
    ''' Q063B081115Specified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0811-15")>  _
    Public Property Q063B081115() As Decimal
        Get
            Return Me.q063B081115Field
        End Get
        Set
            Me.q063B081115Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081115Specified() As Boolean
        Get
            Return Me.q063B081115FieldSpecified
        End Get
        Set
            Me.q063B081115FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row B0812 follows the same pairing. A cell here is written only if its own Specified flag is
    ''' set, never because cells in earlier rows are set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0812-1")>  _
    Public Property Q063B08121() As Decimal
        Get
            ' Row B0812 column 1 maps "Q063-B0812-1" to Q063B08121. Its flag and value start unset
            ' like every other cell.
            Return Me.q063B08121Field
        End Get
        Set
            Me.q063B08121Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08121Specified() As Boolean
        Get
            Return Me.q063B08121FieldSpecified
        End Get
        Set
            Me.q063B08121FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0812-2")>  _
    Public Property Q063B08122() As Decimal
        Get
            Return Me.q063B08122Field
        End Get
        Set
            Me.q063B08122Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08122Specified() As Boolean
        Get
            Return Me.q063B08122FieldSpecified
        End Get
        Set
            Me.q063B08122FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0812-3")>  _
    Public Property Q063B08123() As Decimal
        Get
            Return Me.q063B08123Field
        End Get
        Set
            Me.q063B08123Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08123Specified() As Boolean
        Get
            Return Me.q063B08123FieldSpecified
        End Get
        Set
            Me.q063B08123FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting the value alone does not make "Q063-B0812-4" appear. The Specified flag that follows
    ''' must also be set to True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0812-4")>  _
    Public Property Q063B08124() As Decimal
        Get
            Return Me.q063B08124Field
        End Get
        Set
            Me.q063B08124Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08124Specified() As Boolean
        Get
            Return Me.q063B08124FieldSpecified
        End Get
        Set
            Me.q063B08124FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0812-5")>  _
    Public Property Q063B08125() As Decimal
        Get
            Return Me.q063B08125Field
        End Get
        Set
            Me.q063B08125Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08125Specified() As Boolean
        Get
            Return Me.q063B08125FieldSpecified
        End Get
        Set
            Me.q063B08125FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0812-6")>  _
    Public Property Q063B08126() As Decimal
        Get
            Return Me.q063B08126Field
        End Get
        Set
            Me.q063B08126Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08126Specified() As Boolean
        Get
            Return Me.q063B08126FieldSpecified
        End Get
        Set
            Me.q063B08126FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Column 7 of row B0812. A value read from a file with text "0" sets this to 0D and sets its
    ''' flag to True, which keeps it apart from an absent cell.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0812-7")>  _
    Public Property Q063B08127() As Decimal
        Get
            Return Me.q063B08127Field
        End Get
        Set
            Me.q063B08127Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08127Specified() As Boolean
        Get
            Return Me.q063B08127FieldSpecified
        End Get
        Set
            Me.q063B08127FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q063B08128 is the last property declared in this block. With no Order given, it is the last
    ''' of these elements in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0812-8")>  _
    Public Property Q063B08128() As Decimal
        Get
            Return Me.q063B08128Field
        End Get
        Set
            ' The setter stores the number exactly as assigned. Like the other cells, it performs
            ' no range check, rounding or cross-cell update.
            Me.q063B08128Field = value
        End Set
    End Property
    
End Class
