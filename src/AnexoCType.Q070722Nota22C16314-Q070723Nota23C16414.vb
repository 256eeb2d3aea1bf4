' Holds one block of numeric cells as properties that XmlSerializer maps to hyphenated XML
' elements. The block has a Nota22 group of rows with a Long first column and Decimal columns, a
' free-text comment, and a Nota23 group with a Boolean indicator and rows of Decimal columns.
' Every value except the comment is paired with a Boolean Specified property. Serialize reads that
' property to decide whether to write the element, and Deserialize sets it when the element is
' present. Values enter only through the setters or Deserialize and leave through the getters or
' Serialize. Nothing in these properties validates, totals or cross-checks them, so callers must
' keep each value and its flag in step.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Partial Public Class AnexoCType
    
    ''' <summary>
    ''' XmlSerializer pairs each value here with the public Boolean property of the same name plus
    ''' "Specified". It writes the element only while that flag is True, and it sets the flag to
    ''' True when it reads the element back. Decimal and Long cannot be Nothing, so the flag is the
    ''' only way to tell a reported zero from a value that was left out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1631-4")>  _
    Public Property Q070722Nota22C16314() As Decimal
        Get
            ' The getter returns the stored number even when Q070722Nota22C16314Specified is
            ' False. After reading a document without this element it still yields a number, so
            ' check the flag before treating the value as reported.
            Return Me.q070722Nota22C16314Field
        End Get
        Set
            ' The setter stores the number only and leaves Q070722Nota22C16314Specified as it was.
            ' Setting 1500.00 here with the flag still False writes no element at all, so callers
            ' must set both. The same holds for every value and flag pair in this class.
            Me.q070722Nota22C16314Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer still finds it by name and
    ''' uses it to decide whether Q07-0722-Nota22-C1631-4 is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16314Specified() As Boolean
        Get
            ' Nothing in this getter looks at the stored number, so a nonzero value can sit behind
            ' a False flag and a zero behind a True one. To decide whether the cell was reported,
            ' read this property rather than comparing Q070722Nota22C16314 with zero.
            Return Me.q070722Nota22C16314FieldSpecified
        End Get
        Set
            ' Setting the flag to False drops the element from the output but keeps the stored
            ' number. Setting it back to True writes that same number again, so clear the value as
            ' well if it should not come back.
            Me.q070722Nota22C16314FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The hyphenated element names are not legal Visual Basic identifiers, so XmlElementAttribute
    ''' maps each property to its element. Renaming a property leaves the XML unchanged. Editing the
    ''' string changes both the element written and the one looked for on reading. An element under
    ''' an old name is then treated as unknown and skipped, leaving this value at its default and
    ''' its flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1631-5")>  _
    Public Property Q070722Nota22C16315() As Decimal
        Get
            ' Reading <Q07-0722-Nota22-C1631-5>0</Q07-0722-Nota22-C1631-5> gives 0 here and sets
            ' the flag True, exactly as a reported zero should appear. The flag, not the number,
            ' records that the element was in the file.
            Return Me.q070722Nota22C16315Field
        End Get
        Set
            ' Option Strict is Off, so a Double, Long or String assigned here compiles without a
            ' cast and is converted when the line runs. A String is converted using the current
            ' culture, so the same text can give different numbers on different machines, unlike
            ' the invariant text that Serialize and Deserialize use.
            Me.q070722Nota22C16315Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Deserialize sets this to True whenever the element is present, even when it holds 0. After a
    ''' read, True means the element was in the file, not that the value is nonzero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16315Specified() As Boolean
        Get
            ' A caller that adds up a row gets the same total whether this cell holds a reported 0
            ' or an unreported 0. Only the flags show which cells actually took part.
            Return Me.q070722Nota22C16315FieldSpecified
        End Get
        Set
            ' Setting True without also assigning Q070722Nota22C16315 publishes whatever number is
            ' stored. A cell that was never read or assigned then goes out as a plain value that
            ' cannot be told from a reported one.
            Me.q070722Nota22C16315FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' In each Nota22 row from C1632 to C1638, column 1 is Long and columns 2 to 5 are Decimal. A
    ''' Long is written as a whole number with no decimal point. On reading, text such as "2.5" is
    ''' not a valid integer, and Deserialize throws InvalidOperationException instead of rounding.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1632-1")>  _
    Public Property Q070722Nota22C16321() As Long
        Get
            ' The range is that of Long, −9,223,372,036,854,775,808 to 9,223,372,036,854,775,807.
            ' XML text outside it makes Deserialize fail.
            Return Me.q070722Nota22C16321Field
        End Get
        Set
            ' Under Option Strict Off, assigning a Decimal or Double here compiles and rounds to
            ' the nearest whole number, with halves going to the even neighbour: 2.5 stores 2 and
            ' 3.5 stores 4. A value beyond the Long range raises OverflowException at this
            ' assignment, before any XML is involved.
            Me.q070722Nota22C16321Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Under Visual Basic rules, assigning Nothing to a Long or Decimal property stores 0 and
    ''' leaves its flag untouched. Q070722Nota22C16321 = Nothing therefore does not drop the
    ''' element; only setting this flag to False does.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16321Specified() As Boolean
        Get
            ' With Q070722Nota22C16321 at 42 and this flag True, Serialize writes
            ' <Q07-0722-Nota22-C1632-1>42</Q07-0722-Nota22-C1632-1>. A negative value goes out as
            ' -42, with no grouping and no leading zeros.
            Return Me.q070722Nota22C16321FieldSpecified
        End Get
        Set
            ' Clearing this flag for column 1 leaves the other four flags of row C1632 as they
            ' were. Each column is written or left out on its own, so a partly filled row can
            ' appear in the output.
            Me.q070722Nota22C16321FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal values are written in invariant form with "." as the separator and no grouping, so
    ''' 1234.5 becomes "1234.5" whatever the machine's culture. Text such as "1.234,5" or "1 234.5"
    ''' in a file being read makes Deserialize throw.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1632-2")>  _
    Public Property Q070722Nota22C16322() As Decimal
        Get
            ' An element present but empty, as in <Q07-0722-Nota22-C1632-2/>, is not a valid
            ' decimal. Reading it throws instead of giving 0 or leaving the flag False.
            Return Me.q070722Nota22C16322Field
        End Get
        Set
            ' The stored Decimal keeps its scale, so assigning 1500.00 writes "1500.00" and
            ' assigning 1500 writes "1500". Both compare equal as Decimal, but the text in the
            ' file differs, which matters to anything that compares files as text.
            Me.q070722Nota22C16322Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Deserialize sets this flag only after the element's text parses. If the text does not parse,
    ''' the whole call throws InvalidOperationException and returns no object, so there is no partly
    ''' read instance to inspect.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16322Specified() As Boolean
        Get
            Return Me.q070722Nota22C16322FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16322FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' On reading, a Decimal element accepts an optional sign, a "." decimal point and surrounding
    ''' white space, so " -12.5 " loads as -12.5. Exponent notation such as "1E3" is not accepted,
    ''' and a file holding it fails to load.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1632-3")>  _
    Public Property Q070722Nota22C16323() As Decimal
        Get
            Return Me.q070722Nota22C16323Field
        End Get
        Set
            Me.q070722Nota22C16323Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' To move a cell from one instance to another, copy the value and this flag together. Copying
    ''' only Q070722Nota22C16323 leaves the target's flag as it was, and the number is then written
    ''' or hidden according to that old flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16323Specified() As Boolean
        Get
            Return Me.q070722Nota22C16323FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16323FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal spans about ±7.9 × 10^28. Element text outside that range makes Deserialize throw
    ''' instead of clamping the value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1632-4")>  _
    Public Property Q070722Nota22C16324() As Decimal
        Get
            Return Me.q070722Nota22C16324Field
        End Get
        Set
            ' No range check happens here: a negative amount such as -250.75 is stored and written
            ' unchanged. Any sign rule for this column lies outside these properties.
            Me.q070722Nota22C16324Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16324Specified() As Boolean
        Get
            Return Me.q070722Nota22C16324FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16324FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Column 5 closes row C1632. Nothing in these properties links it to columns 2 to 4, so any
    ''' relation between them, such as a total, is neither computed nor checked here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1632-5")>  _
    Public Property Q070722Nota22C16325() As Decimal
        Get
            Return Me.q070722Nota22C16325Field
        End Get
        Set
            Me.q070722Nota22C16325Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16325Specified() As Boolean
        Get
            Return Me.q070722Nota22C16325FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16325FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row C1633 repeats the C1632 layout: a Long in column 1 and Decimals in columns 2 to 5, each
    ''' with its own flag. Rows C1634 to C1638 below follow the same pattern.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1633-1")>  _
    Public Property Q070722Nota22C16331() As Long
        Get
            ' On reading, a Long element accepts only digits with an optional sign and surrounding
            ' white space. "1.0" and "1,000" both make Deserialize throw, even though each names a
            ' whole number.
            Return Me.q070722Nota22C16331Field
        End Get
        Set
            ' Under Option Strict Off, a String assigned here is converted by Visual Basic rules,
            ' so "7.6" stores 8 after rounding. The same text inside the XML element would make
            ' Deserialize throw.
            Me.q070722Nota22C16331Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16331Specified() As Boolean
        Get
            Return Me.q070722Nota22C16331FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16331FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1633-2")>  _
    Public Property Q070722Nota22C16332() As Decimal
        Get
            Return Me.q070722Nota22C16332Field
        End Get
        Set
            Me.q070722Nota22C16332Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16332Specified() As Boolean
        Get
            Return Me.q070722Nota22C16332FieldSpecified
        End Get
        Set
            ' The value setters never touch a flag. Filling this five-column row from another
            ' source therefore takes ten assignments: one value and one flag for each column.
            Me.q070722Nota22C16332FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1633-3")>  _
    Public Property Q070722Nota22C16333() As Decimal
        Get
            Return Me.q070722Nota22C16333Field
        End Get
        Set
            Me.q070722Nota22C16333Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16333Specified() As Boolean
        Get
            Return Me.q070722Nota22C16333FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16333FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1633-4")>  _
    Public Property Q070722Nota22C16334() As Decimal
        Get
            Return Me.q070722Nota22C16334Field
        End Get
        Set
            Me.q070722Nota22C16334Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16334Specified() As Boolean
        Get
            Return Me.q070722Nota22C16334FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16334FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1633-5")>  _
    Public Property Q070722Nota22C16335() As Decimal
        Get
            Return Me.q070722Nota22C16335Field
        End Get
        Set
            Me.q070722Nota22C16335Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16335Specified() As Boolean
        Get
            Return Me.q070722Nota22C16335FieldSpecified
        End Get
        Set
            ' Nothing groups the flags of a row. Hiding row C1633 from the output means setting
            ' all five of its flags to False, and the other rows are unaffected.
            Me.q070722Nota22C16335FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Under Option Strict Off, moving a number from a Decimal column into this Long column rounds
    ''' it without any error. 12.75 stores 13 and 12.5 stores 12, and this column's flag stays as it
    ''' was.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1634-1")>  _
    Public Property Q070722Nota22C16341() As Long
        Get
            Return Me.q070722Nota22C16341Field
        End Get
        Set
            Me.q070722Nota22C16341Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16341Specified() As Boolean
        Get
            Return Me.q070722Nota22C16341FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16341FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1634-2")>  _
    Public Property Q070722Nota22C16342() As Decimal
        Get
            Return Me.q070722Nota22C16342Field
        End Get
        Set
            Me.q070722Nota22C16342Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16342Specified() As Boolean
        Get
            Return Me.q070722Nota22C16342FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16342FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1634-3")>  _
    Public Property Q070722Nota22C16343() As Decimal
        Get
            Return Me.q070722Nota22C16343Field
        End Get
        Set
            Me.q070722Nota22C16343Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16343Specified() As Boolean
        Get
            Return Me.q070722Nota22C16343FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16343FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1634-4")>  _
    Public Property Q070722Nota22C16344() As Decimal
        Get
            Return Me.q070722Nota22C16344Field
        End Get
        Set
            Me.q070722Nota22C16344Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16344Specified() As Boolean
        Get
            Return Me.q070722Nota22C16344FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16344FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1634-5")>  _
    Public Property Q070722Nota22C16345() As Decimal
        Get
            Return Me.q070722Nota22C16345Field
        End Get
        Set
            Me.q070722Nota22C16345Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16345Specified() As Boolean
        Get
            Return Me.q070722Nota22C16345FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16345FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1635-1")>  _
    Public Property Q070722Nota22C16351() As Long
        Get
            Return Me.q070722Nota22C16351Field
        End Get
        Set
            Me.q070722Nota22C16351Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16351Specified() As Boolean
        Get
            Return Me.q070722Nota22C16351FieldSpecified
        End Get
        Set
            ' Neither a value nor its flag has side effects on the other when read. Both may be
            ' queried in any order and any number of times without changing what Serialize will
            ' write.
            Me.q070722Nota22C16351FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1635-2")>  _
    Public Property Q070722Nota22C16352() As Decimal
        Get
            Return Me.q070722Nota22C16352Field
        End Get
        Set
            Me.q070722Nota22C16352Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16352Specified() As Boolean
        Get
            Return Me.q070722Nota22C16352FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16352FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1635-3")>  _
    Public Property Q070722Nota22C16353() As Decimal
        Get
            Return Me.q070722Nota22C16353Field
        End Get
        Set
            Me.q070722Nota22C16353Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16353Specified() As Boolean
        Get
            Return Me.q070722Nota22C16353FieldSpecified
        End Get
        Set
            ' A Decimal zero keeps its scale too: 0.00 is written as "0.00" and 0 as "0". Both
            ' read back as zero with this flag True.
            Me.q070722Nota22C16353FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1635-4")>  _
    Public Property Q070722Nota22C16354() As Decimal
        Get
            Return Me.q070722Nota22C16354Field
        End Get
        Set
            Me.q070722Nota22C16354Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16354Specified() As Boolean
        Get
            Return Me.q070722Nota22C16354FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16354FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1635-5")>  _
    Public Property Q070722Nota22C16355() As Decimal
        Get
            Return Me.q070722Nota22C16355Field
        End Get
        Set
            Me.q070722Nota22C16355Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16355Specified() As Boolean
        Get
            Return Me.q070722Nota22C16355FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16355FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1636-1")>  _
    Public Property Q070722Nota22C16361() As Long
        Get
            Return Me.q070722Nota22C16361Field
        End Get
        Set
            ' Under Option Strict Off, assigning a Boolean here stores -1 for True and 0 for
            ' False, following the Visual Basic conversion. A True copied in this way appears in
            ' the file as -1.
            Me.q070722Nota22C16361Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16361Specified() As Boolean
        Get
            Return Me.q070722Nota22C16361FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16361FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1636-2")>  _
    Public Property Q070722Nota22C16362() As Decimal
        Get
            Return Me.q070722Nota22C16362Field
        End Get
        Set
            Me.q070722Nota22C16362Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16362Specified() As Boolean
        Get
            Return Me.q070722Nota22C16362FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16362FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1636-3")>  _
    Public Property Q070722Nota22C16363() As Decimal
        Get
            Return Me.q070722Nota22C16363Field
        End Get
        Set
            Me.q070722Nota22C16363Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16363Specified() As Boolean
        Get
            Return Me.q070722Nota22C16363FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16363FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1636-4")>  _
    Public Property Q070722Nota22C16364() As Decimal
        Get
            Return Me.q070722Nota22C16364Field
        End Get
        Set
            Me.q070722Nota22C16364Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16364Specified() As Boolean
        Get
            Return Me.q070722Nota22C16364FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16364FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1636-5")>  _
    Public Property Q070722Nota22C16365() As Decimal
        Get
            Return Me.q070722Nota22C16365Field
        End Get
        Set
            Me.q070722Nota22C16365Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16365Specified() As Boolean
        Get
            Return Me.q070722Nota22C16365FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16365FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1637-1")>  _
    Public Property Q070722Nota22C16371() As Long
        Get
            Return Me.q070722Nota22C16371Field
        End Get
        Set
            Me.q070722Nota22C16371Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16371Specified() As Boolean
        Get
            Return Me.q070722Nota22C16371FieldSpecified
        End Get
        Set
            ' Serialize reads this flag but never clears it. Serializing the same instance twice
            ' writes the element both times.
            Me.q070722Nota22C16371FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1637-2")>  _
    Public Property Q070722Nota22C16372() As Decimal
        Get
            Return Me.q070722Nota22C16372Field
        End Get
        Set
            Me.q070722Nota22C16372Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16372Specified() As Boolean
        Get
            Return Me.q070722Nota22C16372FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16372FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1637-3")>  _
    Public Property Q070722Nota22C16373() As Decimal
        Get
            Return Me.q070722Nota22C16373Field
        End Get
        Set
            Me.q070722Nota22C16373Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16373Specified() As Boolean
        Get
            Return Me.q070722Nota22C16373FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16373FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1637-4")>  _
    Public Property Q070722Nota22C16374() As Decimal
        Get
            Return Me.q070722Nota22C16374Field
        End Get
        Set
            Me.q070722Nota22C16374Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16374Specified() As Boolean
        Get
            Return Me.q070722Nota22C16374FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16374FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1637-5")>  _
    Public Property Q070722Nota22C16375() As Decimal
        Get
            Return Me.q070722Nota22C16375Field
        End Get
        Set
            Me.q070722Nota22C16375Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16375Specified() As Boolean
        Get
            Return Me.q070722Nota22C16375FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16375FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1638-1")>  _
    Public Property Q070722Nota22C16381() As Long
        Get
            Return Me.q070722Nota22C16381Field
        End Get
        Set
            Me.q070722Nota22C16381Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16381Specified() As Boolean
        Get
            Return Me.q070722Nota22C16381FieldSpecified
        End Get
        Set
            ' Deserialize builds a new object on every call, so reading a file neither resets nor
            ' merges the flags of an existing instance. To reload, replace the instance with the
            ' one returned.
            Me.q070722Nota22C16381FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1638-2")>  _
    Public Property Q070722Nota22C16382() As Decimal
        Get
            Return Me.q070722Nota22C16382Field
        End Get
        Set
            Me.q070722Nota22C16382Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16382Specified() As Boolean
        Get
            Return Me.q070722Nota22C16382FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16382FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1638-3")>  _
    Public Property Q070722Nota22C16383() As Decimal
        Get
            Return Me.q070722Nota22C16383Field
        End Get
        Set
            Me.q070722Nota22C16383Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16383Specified() As Boolean
        Get
            Return Me.q070722Nota22C16383FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16383FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1638-4")>  _
    Public Property Q070722Nota22C16384() As Decimal
        Get
            Return Me.q070722Nota22C16384Field
        End Get
        Set
            Me.q070722Nota22C16384Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16384Specified() As Boolean
        Get
            Return Me.q070722Nota22C16384FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16384FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1638-5")>  _
    Public Property Q070722Nota22C16385() As Decimal
        Get
            Return Me.q070722Nota22C16385Field
        End Get
        Set
            Me.q070722Nota22C16385Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16385Specified() As Boolean
        Get
            Return Me.q070722Nota22C16385FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16385FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This String has no Specified partner. Nothing leaves the element out. An empty string writes
    ''' an empty element, which reads back as "" and not as Nothing, so the two cases do not survive
    ''' a write and read in the same way.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-comentario")>  _
    Public Property Q070722Nota22comentario() As String
        Get
            ' The getter hands back the stored reference as it is, Nothing included. Code that
            ' concatenates or measures the comment has to allow for Nothing as well as for an
            ' empty string.
            Return Me.q070722Nota22comentarioField
        End Get
        Set
            ' Characters such as "&" and "<" are escaped when written, so "A & B" appears in the
            ' file as "A &amp; B" and reads back as "A & B". No length limit is applied here.
            Me.q070722Nota22comentarioField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The indicator is written as "true" or "false". On reading, xs:boolean also accepts "1" and
    ''' "0". With its flag False the element is left out, and a stored False then cannot be told
    ''' apart from an absent indicator unless Q070723Nota23indicadorSpecified is checked.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-indicador")>  _
    Public Property Q070723Nota23indicador() As Boolean
        Get
            ' The getter returns False both when the element said "false" and when it was missing.
            ' Q070723Nota23indicadorSpecified is what tells the two apart.
            Return Me.q070723Nota23indicadorField
        End Get
        Set
            ' Under Option Strict Off, any nonzero number assigned here becomes True and 0 becomes
            ' False, so 2 and -1 both store True. The flag is left as it was.
            Me.q070723Nota23indicadorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' On reading, the indicator text must be exactly "true", "false", "1" or "0", apart from
    ''' surrounding white space. "True" or "yes" makes Deserialize throw.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23indicadorSpecified() As Boolean
        Get
            Return Me.q070723Nota23indicadorFieldSpecified
        End Get
        Set
            ' The flag governs the indicator just as it governs the numbers. With the flag True
            ' and the indicator False, Serialize writes an element containing "false".
            Me.q070723Nota23indicadorFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Every Nota23 value is Decimal, including column 1 of each row. This differs from the Long
    ''' column 1 in the Nota22 rows above, so the two groups parse different text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1639-1")>  _
    Public Property Q070723Nota23C16391() As Decimal
        Get
            ' The same text loads differently in the two groups: "2.5" read into
            ' Q07-0723-Nota23-C1639-1 gives 2.5, while that text in Q07-0722-Nota22-C1632-1 makes
            ' Deserialize throw.
            Return Me.q070723Nota23C16391Field
        End Get
        Set
            Me.q070723Nota23C16391Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16391Specified() As Boolean
        Get
            Return Me.q070723Nota23C16391FieldSpecified
        End Get
        Set
            ' The Nota23 flags do not depend on the indicator. With Q070723Nota23indicador False,
            ' or its flag False, the row C1639 columns are still written whenever their own flags
            ' are True.
            Me.q070723Nota23C16391FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1639-2")>  _
    Public Property Q070723Nota23C16392() As Decimal
        Get
            Return Me.q070723Nota23C16392Field
        End Get
        Set
            Me.q070723Nota23C16392Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16392Specified() As Boolean
        Get
            Return Me.q070723Nota23C16392FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16392FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1639-3")>  _
    Public Property Q070723Nota23C16393() As Decimal
        Get
            Return Me.q070723Nota23C16393Field
        End Get
        Set
            Me.q070723Nota23C16393Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16393Specified() As Boolean
        Get
            Return Me.q070723Nota23C16393FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16393FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1639-4")>  _
    Public Property Q070723Nota23C16394() As Decimal
        Get
            Return Me.q070723Nota23C16394Field
        End Get
        Set
            Me.q070723Nota23C16394Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16394Specified() As Boolean
        Get
            Return Me.q070723Nota23C16394FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16394FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1639-5")>  _
    Public Property Q070723Nota23C16395() As Decimal
        Get
            Return Me.q070723Nota23C16395Field
        End Get
        Set
            Me.q070723Nota23C16395Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16395Specified() As Boolean
        Get
            Return Me.q070723Nota23C16395FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16395FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1639-6")>  _
    Public Property Q070723Nota23C16396() As Decimal
        Get
            Return Me.q070723Nota23C16396Field
        End Get
        Set
            ' Columns 6 to 10 of row C1639 follow the same rules as columns 1 to 5. Nothing here
            ' treats any column as derived from the others.
            Me.q070723Nota23C16396Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16396Specified() As Boolean
        Get
            Return Me.q070723Nota23C16396FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16396FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1639-7")>  _
    Public Property Q070723Nota23C16397() As Decimal
        Get
            Return Me.q070723Nota23C16397Field
        End Get
        Set
            Me.q070723Nota23C16397Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16397Specified() As Boolean
        Get
            Return Me.q070723Nota23C16397FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16397FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1639-8")>  _
    Public Property Q070723Nota23C16398() As Decimal
        Get
            Return Me.q070723Nota23C16398Field
        End Get
        Set
            Me.q070723Nota23C16398Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16398Specified() As Boolean
        Get
            Return Me.q070723Nota23C16398FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16398FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1639-9")>  _
    Public Property Q070723Nota23C16399() As Decimal
        Get
            Return Me.q070723Nota23C16399Field
        End Get
        Set
            ' A Long assigned here widens to Decimal exactly, so moving column 1 of a Nota22 row
            ' into a Nota23 column loses nothing. The opposite move, into a Long column, rounds
            ' any fraction.
            Me.q070723Nota23C16399Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16399Specified() As Boolean
        Get
            Return Me.q070723Nota23C16399FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16399FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The property name joins row and column without the hyphen, so C1639-10 becomes C163910. That
    ''' joined form could equally be read as C16391 followed by 0, so use the string in the
    ''' attribute, not the property name, to find an element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1639-10")>  _
    Public Property Q070723Nota23C163910() As Decimal
        Get
            Return Me.q070723Nota23C163910Field
        End Get
        Set
            Me.q070723Nota23C163910Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C163910Specified() As Boolean
        Get
            Return Me.q070723Nota23C163910FieldSpecified
        End Get
        Set
            Me.q070723Nota23C163910FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row C1640 has the same ten Decimal columns as C1639, each paired with its own flag, and the
    ''' C1639 rules on empty elements and number format apply unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1640-1")>  _
    Public Property Q070723Nota23C16401() As Decimal
        Get
            Return Me.q070723Nota23C16401Field
        End Get
        Set
            Me.q070723Nota23C16401Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16401Specified() As Boolean
        Get
            Return Me.q070723Nota23C16401FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16401FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1640-2")>  _
    Public Property Q070723Nota23C16402() As Decimal
        Get
            Return Me.q070723Nota23C16402Field
        End Get
        Set
            Me.q070723Nota23C16402Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16402Specified() As Boolean
        Get
            Return Me.q070723Nota23C16402FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16402FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1640-3")>  _
    Public Property Q070723Nota23C16403() As Decimal
        Get
            Return Me.q070723Nota23C16403Field
        End Get
        Set
            Me.q070723Nota23C16403Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16403Specified() As Boolean
        Get
            Return Me.q070723Nota23C16403FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16403FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1640-4")>  _
    Public Property Q070723Nota23C16404() As Decimal
        Get
            Return Me.q070723Nota23C16404Field
        End Get
        Set
            Me.q070723Nota23C16404Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16404Specified() As Boolean
        Get
            Return Me.q070723Nota23C16404FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16404FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1640-5")>  _
    Public Property Q070723Nota23C16405() As Decimal
        Get
            Return Me.q070723Nota23C16405Field
        End Get
        Set
            Me.q070723Nota23C16405Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16405Specified() As Boolean
        Get
            Return Me.q070723Nota23C16405FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16405FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1640-6")>  _
    Public Property Q070723Nota23C16406() As Decimal
        Get
            Return Me.q070723Nota23C16406Field
        End Get
        Set
            Me.q070723Nota23C16406Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16406Specified() As Boolean
        Get
            Return Me.q070723Nota23C16406FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16406FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1640-7")>  _
    Public Property Q070723Nota23C16407() As Decimal
        Get
            Return Me.q070723Nota23C16407Field
        End Get
        Set
            Me.q070723Nota23C16407Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16407Specified() As Boolean
        Get
            Return Me.q070723Nota23C16407FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16407FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1640-8")>  _
    Public Property Q070723Nota23C16408() As Decimal
        Get
            Return Me.q070723Nota23C16408Field
        End Get
        Set
            Me.q070723Nota23C16408Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16408Specified() As Boolean
        Get
            ' Column 8 of C1640 shares only its number with column 8 of C1639. The two have
            ' separate properties and separate flags, so setting one does not affect the other.
            Return Me.q070723Nota23C16408FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16408FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1640-9")>  _
    Public Property Q070723Nota23C16409() As Decimal
        Get
            Return Me.q070723Nota23C16409Field
        End Get
        Set
            Me.q070723Nota23C16409Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16409Specified() As Boolean
        Get
            Return Me.q070723Nota23C16409FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16409FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Column 10 follows the same naming as C1639-10: "C1640-10" maps to Q070723Nota23C164010, and
    ''' its flag property adds "Specified" to that joined name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1640-10")>  _
    Public Property Q070723Nota23C164010() As Decimal
        Get
            Return Me.q070723Nota23C164010Field
        End Get
        Set
            Me.q070723Nota23C164010Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C164010Specified() As Boolean
        Get
            Return Me.q070723Nota23C164010FieldSpecified
        End Get
        Set
            Me.q070723Nota23C164010FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row C1641 has columns 1 to 4 only. Each is a Decimal with its own flag, like the C1639 and
    ''' C1640 columns.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1641-1")>  _
    Public Property Q070723Nota23C16411() As Decimal
        Get
            Return Me.q070723Nota23C16411Field
        End Get
        Set
            ' Row C1641 stops at column 4, and no property maps Q07-0723-Nota23-C1641-5. Such an
            ' element in a file is skipped on reading without an error.
            Me.q070723Nota23C16411Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' As with every flag here, the serializer reads this property only by its exact name. Renaming
    ''' it to anything other than Q070723Nota23C16411 plus "Specified" breaks the pairing. The
    ''' element is then written on every save, whatever the flag says, and the flag is no longer set
    ''' on reading.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16411Specified() As Boolean
        Get
            Return Me.q070723Nota23C16411FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16411FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1641-2")>  _
    Public Property Q070723Nota23C16412() As Decimal
        Get
            Return Me.q070723Nota23C16412Field
        End Get
        Set
            Me.q070723Nota23C16412Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16412Specified() As Boolean
        Get
            Return Me.q070723Nota23C16412FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16412FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1641-3")>  _
    Public Property Q070723Nota23C16413() As Decimal
        Get
            Return Me.q070723Nota23C16413Field
        End Get
        Set
            Me.q070723Nota23C16413Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16413Specified() As Boolean
        Get
            Return Me.q070723Nota23C16413FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16413FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1641-4")>  _
    Public Property Q070723Nota23C16414() As Decimal
        Get
            Return Me.q070723Nota23C16414Field
        End Get
        Set
            ' Under Option Strict Off, a Double too large for Decimal raises OverflowException at
            ' this assignment. For example, 1E30 fails here rather than during Serialize.
            Me.q070723Nota23C16414Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16414Specified() As Boolean
        Get
            Return Me.q070723Nota23C16414FieldSpecified
        End Get
        Set
            ' A new cell needs three matching parts: a value property, a Specified property named
            ' exactly after it, and an XmlElementAttribute string equal to the element name. If
            ' any one is off, the cell is either never written or never read.
            Me.q070723Nota23C16414FieldSpecified = value
        End Set
    End Property
    
End Class
