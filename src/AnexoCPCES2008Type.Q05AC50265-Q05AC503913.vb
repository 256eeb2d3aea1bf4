' Holds a block of declaration fields, Q05A-C5026-5 through Q05A-C5039-1-3, as typed properties
' that XmlSerializer writes to XML elements and reads back from them. Each value property stores
' one field and is paired with a Boolean Specified property over a second field. Callers must keep
' that pair in step, because the flag alone decides whether the element appears. Rows 5027 to 5039
' open with three Short columns, and rows up to 5038 follow them with Decimal columns drawn from
' -2, -3 and -5, while row 5026 has only -5. No accessor checks its value or reads another member,
' so no rule linking columns is enforced here.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization


Partial Public Class AnexoCPCES2008Type
    
    ''' <summary>
    ''' Each value below is paired with a Boolean named after it plus Specified. XmlSerializer
    ''' recognises that naming pattern. On write it emits the element only when the flag is
    ''' True. On read it sets the flag to True for each element it finds. Decimal and Short are
    ''' value types and cannot be Nothing, so the flag is the only way to tell an absent field
    ''' from one that holds 0. The XML names contain hyphens, which VB identifiers cannot, so
    ''' each property carries its element name in XmlElementAttribute. The property name is the
    ''' same text without the hyphens, for example Q05A-C5026-5 becomes Q05AC50265.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5026-5")>  _
    Public Property Q05AC50265() As Decimal
        Get
            ' Returns the stored amount even when the flag is False. A 0 here can mean an
            ' entered zero or a field never filled, so check Q05AC50265Specified before using
            ' it.
            Return Me.q05AC50265Field
        End Get
        Set
            ' Assigning here does not touch Q05AC50265Specified. A value set without also
            ' setting the flag to True is kept in memory but left out of the serialized
            ' declaration.
            Me.q05AC50265Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore stops the flag itself from being written. Without it the serializer would
    ''' output a Q05AC50265Specified element next to the data.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50265Specified() As Boolean
        Get
            ' Row 5026 appears in this class only through this -5 pair, while each later row
            ' begins with three Short columns. The getter only returns the stored flag, so reading
            ' it at any time changes neither the flag nor what gets written.
            Return Me.q05AC50265FieldSpecified
        End Get
        Set
            ' Setting False drops the element from output but keeps the stored amount, so
            ' setting True again restores the old value. Setting True while the value is 0
            ' writes an explicit 0.
            Me.q05AC50265FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' In each row, columns -1-1, -1-2 and -1-3 are Short and hold whole numbers from -32768 to
    ''' 32767. Columns -2, -3 and -5 are Decimal amounts. This split holds for every row from
    ''' 5027 to 5038.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5027-1-1")>  _
    Public Property Q05AC502711() As Short
        Get
            ' The returned Short keeps its type in VB arithmetic, so adding two columns gives a
            ' Short: 20000 + 20000 throws OverflowException even though each operand is in range.
            ' Widen one operand first, as in CInt(a) + b, when totalling columns.
            Return Me.q05AC502711Field
        End Get
        Set
            ' With Option Strict Off, an Integer or Long can be assigned here without a cast.
            ' The narrowing to Short happens at run time, so assigning 40000 compiles but
            ' throws OverflowException under the default integer overflow checks.
            Me.q05AC502711Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' On read the serializer sets this to True for every element it finds, including one whose
    ''' text is 0. A round trip therefore keeps an entered zero apart from a blank field.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC502711Specified() As Boolean
        Get
            ' XmlSerializer links this flag to Q05AC502711 only by name. The flag must stay public
            ' and be named exactly as the value property plus Specified. If one is renamed without
            ' the other, the pair breaks and the element is written every time, a never-filled 0
            ' included.
            Return Me.q05AC502711FieldSpecified
        End Get
        Set
            ' Under Option Strict Off a number can be assigned here: 0 becomes False, and any
            ' other value, such as -1 or 2, becomes True. The String "True" also converts, while
            ' "yes" throws InvalidCastException at run time.
            Me.q05AC502711FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' On read, text outside the Short range, such as 40000, or text that is not a whole
    ''' number, such as 1.5, makes Deserialize fail with InvalidOperationException. The value is
    ''' not clamped or rounded.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5027-1-2")>  _
    Public Property Q05AC502712() As Short
        Get
            ' Dividing two Short columns with / gives a Double, so 7 / 2 is 3.5, while \ gives the
            ' whole number 3. Assigning a Double back to a Short member rounds half to even, so
            ' 2.5 becomes 2 and 3.5 becomes 4.
            Return Me.q05AC502712Field
        End Get
        Set
            ' Nothing here checks the value. A negative number such as -5 is stored and
            ' written like any other.
            Me.q05AC502712Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC502712Specified() As Boolean
        Get
            Return Me.q05AC502712FieldSpecified
        End Get
        Set
            Me.q05AC502712FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The XML name comes only from this string, so renaming the property leaves files unchanged.
    ''' Changing the string does the reverse: elements under the old name are no longer matched,
    ''' XmlSerializer skips unknown elements by default, and the member keeps the value and flag a
    ''' new instance has. Matching is case-sensitive, so q05a-c5027-1-3 is not read into this member
    ''' either.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5027-1-3")>  _
    Public Property Q05AC502713() As Short
        Get
            ' Negating a stored -32768, or passing it to Math.Abs, throws OverflowException
            ' because 32768 has no Short form. Convert to Integer first when a magnitude is
            ' needed.
            Return Me.q05AC502713Field
        End Get
        Set
            ' Under Option Strict Off a String assigned here is converted at run time, so "12"
            ' stores 12 and "abc" throws InvalidCastException. A Decimal or Double with a fraction
            ' is rounded half to even before the range check. For example, 32767.5 rounds to 32768
            ' and throws OverflowException, while 32766.5 rounds to 32766 and is stored.
            Me.q05AC502713Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC502713Specified() As Boolean
        Get
            Return Me.q05AC502713FieldSpecified
        End Get
        Set
            Me.q05AC502713FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal values are written through XmlConvert, so the text uses a point as decimal
    ''' separator whatever the Windows regional settings. 1234.5 is written as 1234.5, never as
    ''' 1234,5. On read, text with a comma or with grouping separators fails the whole
    ''' Deserialize call.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5027-2")>  _
    Public Property Q05AC50272() As Decimal
        Get
            ' Decimal is a Structure, so the caller receives a copy, and changing that copy leaves
            ' the stored amount alone. A compound statement such as x.Q05AC50272 += 1.25D still
            ' updates the member, because VB calls Get, adds, and passes the sum to Set.
            Return Me.q05AC50272Field
        End Get
        Set
            ' With Option Strict Off a Double can be assigned here. The conversion to Decimal
            ' keeps 15 significant digits, so the Double sum 0.1 + 0.2 is stored as exactly
            ' 0.3.
            Me.q05AC50272Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50272Specified() As Boolean
        Get
            Return Me.q05AC50272FieldSpecified
        End Get
        Set
            Me.q05AC50272FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An empty element such as &lt;Q05A-C5027-3/&gt; is not a valid Decimal, so Deserialize
    ''' fails on it rather than reading 0. Leaving the element out is the way to keep the field
    ''' blank.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5027-3")>  _
    Public Property Q05AC50273() As Decimal
        Get
            ' Decimal arithmetic is exact in base ten, so 0.1D + 0.2D is exactly 0.3D. Sums and
            ' differences of two-place amounts need no rounding afterwards.
            Return Me.q05AC50273Field
        End Get
        Set
            ' Division can produce up to 28 fractional digits: 1D / 3D gives
            ' 0.3333333333333333333333333333, and all of those digits would be written. Round
            ' before assigning. Math.Round(2.345D, 2) gives 2.34 because the default rounds half
            ' to even, while passing MidpointRounding.AwayFromZero gives 2.35.
            Me.q05AC50273Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50273Specified() As Boolean
        Get
            ' Deriving this flag from the amount, as in Q05AC50273 <> 0, leaves an entered zero
            ' out of the written XML. Set it from whether the field was filled.
            Return Me.q05AC50273FieldSpecified
        End Get
        Set
            Me.q05AC50273FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The written text follows the scale the Decimal carries, not only its size. 10.50 keeps
    ''' its trailing zero and is written as 10.50, while 10.5 is written as 10.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5027-5")>  _
    Public Property Q05AC50275() As Decimal
        Get
            ' Comparison ignores scale: 10.5D = 10.50D is True although the two are written
            ' differently. When checking whether a field changed, compare values rather than
            ' serialized text.
            Return Me.q05AC50275Field
        End Get
        Set
            ' Multiplying adds the scales of the operands, so 1.10D * 2.00D stores 2.2000 and
            ' writes four decimals. Adding keeps the larger scale, so 1.50D + 1.50D writes 3.00.
            Me.q05AC50275Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' To copy a field between instances, copy Q05AC50275 and this flag together. Copying only
    ''' the value can turn a blank field into a written 0, or keep a filled field out of the
    ''' output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50275Specified() As Boolean
        Get
            Return Me.q05AC50275FieldSpecified
        End Get
        Set
            Me.q05AC50275FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No Order is given on any XmlElementAttribute. The serializer writes elements in the
    ''' member order it gets by reflection, so reordering these declarations may reorder the
    ''' elements in the written XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5028-1-1")>  _
    Public Property Q05AC502811() As Short
        Get
            ' A Short mixed with a Decimal widens implicitly, so Q05AC502811 + 2.5D is a Decimal.
            ' No conversion call is needed to combine the Short columns with the Decimal ones in
            ' one expression.
            Return Me.q05AC502811Field
        End Get
        Set
            Me.q05AC502811Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC502811Specified() As Boolean
        Get
            Return Me.q05AC502811FieldSpecified
        End Get
        Set
            Me.q05AC502811FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5028-1-2")>  _
    Public Property Q05AC502812() As Short
        Get
            ' XmlConvert writes a Short as plain digits, with a leading minus only when the value
            ' is negative. 1200 is written as 1200 and -5 as -5, never with a plus sign or a
            ' grouping separator.
            Return Me.q05AC502812Field
        End Get
        Set
            Me.q05AC502812Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC502812Specified() As Boolean
        Get
            Return Me.q05AC502812FieldSpecified
        End Get
        Set
            Me.q05AC502812FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5028-1-3")>  _
    Public Property Q05AC502813() As Short
        Get
            Return Me.q05AC502813Field
        End Get
        Set
            Me.q05AC502813Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC502813Specified() As Boolean
        Get
            Return Me.q05AC502813FieldSpecified
        End Get
        Set
            Me.q05AC502813FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No DataType is set on these XmlElementAttribute entries, so XmlSerializer maps Decimal
    ''' members to the XML Schema type xs:decimal and Short members to xs:short.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5028-2")>  _
    Public Property Q05AC50282() As Decimal
        Get
            ' Decimal arithmetic does not wrap. A result past about 7.9 × 10^28 throws
            ' OverflowException at the addition or multiplication itself, before any assignment to
            ' this member.
            Return Me.q05AC50282Field
        End Get
        Set
            ' Assigning Nothing stores 0 and leaves Q05AC50282Specified as it was. It does not
            ' blank the field; only setting the flag to False does that.
            Me.q05AC50282Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50282Specified() As Boolean
        Get
            Return Me.q05AC50282FieldSpecified
        End Get
        Set
            ' The value and its flag can be set in either order, because both are read only
            ' when the object is serialized.
            Me.q05AC50282FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5028-3")>  _
    Public Property Q05AC50283() As Decimal
        Get
            ' XmlConvert never uses exponent form for Decimal output, so a small amount such as
            ' 0.0000001D is written with all its leading zeros.
            Return Me.q05AC50283Field
        End Get
        Set
            ' Under Option Strict Off a String assigned here is converted with the current
            ' culture's number format. The serializer reads and writes invariant text instead, so
            ' the same String can give different amounts on machines with different regional
            ' settings.
            Me.q05AC50283Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50283Specified() As Boolean
        Get
            Return Me.q05AC50283FieldSpecified
        End Get
        Set
            Me.q05AC50283FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5028-5")>  _
    Public Property Q05AC50285() As Decimal
        Get
            ' Math.Truncate and Math.Floor differ on negatives: Math.Truncate(-2.7D) is -2, while
            ' Math.Floor(-2.7D) is -3. Choose one on purpose before storing a whole-unit amount or
            ' moving it into a Short column.
            Return Me.q05AC50285Field
        End Get
        Set
            Me.q05AC50285Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50285Specified() As Boolean
        Get
            Return Me.q05AC50285FieldSpecified
        End Get
        Set
            Me.q05AC50285FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5029-1-1")>  _
    Public Property Q05AC502911() As Short
        Get
            ' Multiplication overflows the same way as addition. 200 * 200 with both operands
            ' Short throws OverflowException because 40000 exceeds 32767, while CInt(200) * 200
            ' gives 40000.
            Return Me.q05AC502911Field
        End Get
        Set
            Me.q05AC502911Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC502911Specified() As Boolean
        Get
            Return Me.q05AC502911FieldSpecified
        End Get
        Set
            Me.q05AC502911FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5029-1-2")>  _
    Public Property Q05AC502912() As Short
        Get
            ' Under Option Strict Off, assigning True to a Short member stores -1 and assigning
            ' False stores 0, following VB's Boolean-to-number conversion. Assigning a flag to a
            ' value by mistake therefore compiles and runs.
            Return Me.q05AC502912Field
        End Get
        Set
            Me.q05AC502912Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC502912Specified() As Boolean
        Get
            Return Me.q05AC502912FieldSpecified
        End Get
        Set
            Me.q05AC502912FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5029-1-3")>  _
    Public Property Q05AC502913() As Short
        Get
            ' Integer division with \ truncates toward zero, so -7 \ 2 is -3, not -4. Use
            ' Math.Floor on a Double or Decimal quotient when rounding down is needed.
            Return Me.q05AC502913Field
        End Get
        Set
            Me.q05AC502913Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC502913Specified() As Boolean
        Get
            Return Me.q05AC502913FieldSpecified
        End Get
        Set
            Me.q05AC502913FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5029-2")>  _
    Public Property Q05AC50292() As Decimal
        Get
            ' ToString() with no arguments formats with the current culture, so an amount held as
            ' 1234.5 may appear as 1234,5 on screen while the XML holds 1234.5. Pass
            ' CultureInfo.InvariantCulture to match the file.
            Return Me.q05AC50292Field
        End Get
        Set
            Me.q05AC50292Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50292Specified() As Boolean
        Get
            Return Me.q05AC50292FieldSpecified
        End Get
        Set
            Me.q05AC50292FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5029-3")>  _
    Public Property Q05AC50293() As Decimal
        Get
            ' Dividing Decimals by zero throws DivideByZeroException. Dividing two Short columns
            ' with / when the divisor is 0 gives a Double Infinity instead, and assigning that
            ' Infinity to a Decimal member then throws OverflowException.
            Return Me.q05AC50293Field
        End Get
        Set
            Me.q05AC50293Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50293Specified() As Boolean
        Get
            Return Me.q05AC50293FieldSpecified
        End Get
        Set
            Me.q05AC50293FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5029-5")>  _
    Public Property Q05AC50295() As Decimal
        Get
            ' XmlConvert.ToString on this value returns the same text the serializer writes for
            ' the element. That is useful when comparing an amount with a file or building a
            ' message that must match it.
            Return Me.q05AC50295Field
        End Get
        Set
            Me.q05AC50295Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50295Specified() As Boolean
        Get
            Return Me.q05AC50295FieldSpecified
        End Get
        Set
            Me.q05AC50295FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5030-1-1")>  _
    Public Property Q05AC503011() As Short
        Get
            ' The three Short columns of one row sum to at most 3 × 32767 = 98301, which fits in
            ' Integer. Totalling in Integer avoids the Short overflow that 32767 + 1 would cause.
            Return Me.q05AC503011Field
        End Get
        Set
            Me.q05AC503011Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503011Specified() As Boolean
        Get
            Return Me.q05AC503011FieldSpecified
        End Get
        Set
            Me.q05AC503011FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5030-1-2")>  _
    Public Property Q05AC503012() As Short
        Get
            ' A Short read from text such as 007 is stored as 7 and written back as 7. A
            ' read-then-write round trip does not keep leading zeros.
            Return Me.q05AC503012Field
        End Get
        Set
            Me.q05AC503012Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503012Specified() As Boolean
        Get
            Return Me.q05AC503012FieldSpecified
        End Get
        Set
            Me.q05AC503012FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5030-1-3")>  _
    Public Property Q05AC503013() As Short
        Get
            Return Me.q05AC503013Field
        End Get
        Set
            Me.q05AC503013Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503013Specified() As Boolean
        Get
            Return Me.q05AC503013FieldSpecified
        End Get
        Set
            Me.q05AC503013FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5030-2")>  _
    Public Property Q05AC50302() As Decimal
        Get
            ' Code that looks members up by name must allow for rows without a -3 member.
            ' Type.GetProperty("Q05AC50303") returns Nothing, as do the -3 names for rows 5031 and
            ' 5032.
            Return Me.q05AC50302Field
        End Get
        Set
            Me.q05AC50302Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50302Specified() As Boolean
        Get
            Return Me.q05AC50302FieldSpecified
        End Get
        Set
            Me.q05AC50302FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' In rows 5030, 5031 and 5032 the member after -2 is -5. These rows have no -3 column,
    ''' unlike rows 5027 to 5029 and 5033 to 5038.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5030-5")>  _
    Public Property Q05AC50305() As Decimal
        Get
            Return Me.q05AC50305Field
        End Get
        Set
            Me.q05AC50305Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50305Specified() As Boolean
        Get
            Return Me.q05AC50305FieldSpecified
        End Get
        Set
            Me.q05AC50305FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5031-1-1")>  _
    Public Property Q05AC503111() As Short
        Get
            Return Me.q05AC503111Field
        End Get
        Set
            Me.q05AC503111Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503111Specified() As Boolean
        Get
            Return Me.q05AC503111FieldSpecified
        End Get
        Set
            Me.q05AC503111FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5031-1-2")>  _
    Public Property Q05AC503112() As Short
        Get
            Return Me.q05AC503112Field
        End Get
        Set
            Me.q05AC503112Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503112Specified() As Boolean
        Get
            Return Me.q05AC503112FieldSpecified
        End Get
        Set
            Me.q05AC503112FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5031-1-3")>  _
    Public Property Q05AC503113() As Short
        Get
            Return Me.q05AC503113Field
        End Get
        Set
            Me.q05AC503113Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503113Specified() As Boolean
        Get
            Return Me.q05AC503113FieldSpecified
        End Get
        Set
            Me.q05AC503113FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5031-2")>  _
    Public Property Q05AC50312() As Decimal
        Get
            Return Me.q05AC50312Field
        End Get
        Set
            Me.q05AC50312Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50312Specified() As Boolean
        Get
            Return Me.q05AC50312FieldSpecified
        End Get
        Set
            Me.q05AC50312FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5031-5")>  _
    Public Property Q05AC50315() As Decimal
        Get
            ' Serialize calls this getter only for a field whose flag is True, and Deserialize
            ' calls the setter once for each matching element it reads. Any logic added to either
            ' accessor therefore also runs inside those calls.
            Return Me.q05AC50315Field
        End Get
        Set
            Me.q05AC50315Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50315Specified() As Boolean
        Get
            Return Me.q05AC50315FieldSpecified
        End Get
        Set
            Me.q05AC50315FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5032-1-1")>  _
    Public Property Q05AC503211() As Short
        Get
            Return Me.q05AC503211Field
        End Get
        Set
            Me.q05AC503211Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503211Specified() As Boolean
        Get
            Return Me.q05AC503211FieldSpecified
        End Get
        Set
            Me.q05AC503211FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5032-1-2")>  _
    Public Property Q05AC503212() As Short
        Get
            Return Me.q05AC503212Field
        End Get
        Set
            Me.q05AC503212Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503212Specified() As Boolean
        Get
            Return Me.q05AC503212FieldSpecified
        End Get
        Set
            Me.q05AC503212FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5032-1-3")>  _
    Public Property Q05AC503213() As Short
        Get
            Return Me.q05AC503213Field
        End Get
        Set
            Me.q05AC503213Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503213Specified() As Boolean
        Get
            Return Me.q05AC503213FieldSpecified
        End Get
        Set
            Me.q05AC503213FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5032-2")>  _
    Public Property Q05AC50322() As Decimal
        Get
            ' A Decimal read from text such as 007.50 is stored as 7.50. It loses the leading
            ' zeros but keeps the trailing zero, so it is written back as 7.50.
            Return Me.q05AC50322Field
        End Get
        Set
            Me.q05AC50322Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50322Specified() As Boolean
        Get
            Return Me.q05AC50322FieldSpecified
        End Get
        Set
            Me.q05AC50322FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5032-5")>  _
    Public Property Q05AC50325() As Decimal
        Get
            Return Me.q05AC50325Field
        End Get
        Set
            Me.q05AC50325Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50325Specified() As Boolean
        Get
            Return Me.q05AC50325FieldSpecified
        End Get
        Set
            Me.q05AC50325FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5033-1-1")>  _
    Public Property Q05AC503311() As Short
        Get
            Return Me.q05AC503311Field
        End Get
        Set
            Me.q05AC503311Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503311Specified() As Boolean
        Get
            Return Me.q05AC503311FieldSpecified
        End Get
        Set
            Me.q05AC503311FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5033-1-2")>  _
    Public Property Q05AC503312() As Short
        Get
            Return Me.q05AC503312Field
        End Get
        Set
            Me.q05AC503312Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503312Specified() As Boolean
        Get
            Return Me.q05AC503312FieldSpecified
        End Get
        Set
            Me.q05AC503312FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5033-1-3")>  _
    Public Property Q05AC503313() As Short
        Get
            Return Me.q05AC503313Field
        End Get
        Set
            Me.q05AC503313Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503313Specified() As Boolean
        Get
            Return Me.q05AC503313FieldSpecified
        End Get
        Set
            Me.q05AC503313FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5033-2")>  _
    Public Property Q05AC50332() As Decimal
        Get
            Return Me.q05AC50332Field
        End Get
        Set
            Me.q05AC50332Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50332Specified() As Boolean
        Get
            Return Me.q05AC50332FieldSpecified
        End Get
        Set
            Me.q05AC50332FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5033-3")>  _
    Public Property Q05AC50333() As Decimal
        Get
            Return Me.q05AC50333Field
        End Get
        Set
            Me.q05AC50333Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50333Specified() As Boolean
        Get
            Return Me.q05AC50333FieldSpecified
        End Get
        Set
            Me.q05AC50333FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5033-5")>  _
    Public Property Q05AC50335() As Decimal
        Get
            Return Me.q05AC50335Field
        End Get
        Set
            Me.q05AC50335Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50335Specified() As Boolean
        Get
            Return Me.q05AC50335FieldSpecified
        End Get
        Set
            Me.q05AC50335FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5034-1-1")>  _
    Public Property Q05AC503411() As Short
        Get
            Return Me.q05AC503411Field
        End Get
        Set
            Me.q05AC503411Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503411Specified() As Boolean
        Get
            Return Me.q05AC503411FieldSpecified
        End Get
        Set
            Me.q05AC503411FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5034-1-2")>  _
    Public Property Q05AC503412() As Short
        Get
            Return Me.q05AC503412Field
        End Get
        Set
            Me.q05AC503412Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503412Specified() As Boolean
        Get
            Return Me.q05AC503412FieldSpecified
        End Get
        Set
            Me.q05AC503412FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5034-1-3")>  _
    Public Property Q05AC503413() As Short
        Get
            Return Me.q05AC503413Field
        End Get
        Set
            Me.q05AC503413Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503413Specified() As Boolean
        Get
            Return Me.q05AC503413FieldSpecified
        End Get
        Set
            Me.q05AC503413FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5034-2")>  _
    Public Property Q05AC50342() As Decimal
        Get
            Return Me.q05AC50342Field
        End Get
        Set
            Me.q05AC50342Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50342Specified() As Boolean
        Get
            Return Me.q05AC50342FieldSpecified
        End Get
        Set
            Me.q05AC50342FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5034-3")>  _
    Public Property Q05AC50343() As Decimal
        Get
            Return Me.q05AC50343Field
        End Get
        Set
            Me.q05AC50343Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50343Specified() As Boolean
        Get
            Return Me.q05AC50343FieldSpecified
        End Get
        Set
            Me.q05AC50343FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5034-5")>  _
    Public Property Q05AC50345() As Decimal
        Get
            Return Me.q05AC50345Field
        End Get
        Set
            Me.q05AC50345Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50345Specified() As Boolean
        Get
            Return Me.q05AC50345FieldSpecified
        End Get
        Set
            Me.q05AC50345FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5035-1-1")>  _
    Public Property Q05AC503511() As Short
        Get
            Return Me.q05AC503511Field
        End Get
        Set
            Me.q05AC503511Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503511Specified() As Boolean
        Get
            Return Me.q05AC503511FieldSpecified
        End Get
        Set
            Me.q05AC503511FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5035-1-2")>  _
    Public Property Q05AC503512() As Short
        Get
            Return Me.q05AC503512Field
        End Get
        Set
            Me.q05AC503512Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503512Specified() As Boolean
        Get
            Return Me.q05AC503512FieldSpecified
        End Get
        Set
            Me.q05AC503512FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5035-1-3")>  _
    Public Property Q05AC503513() As Short
        Get
            Return Me.q05AC503513Field
        End Get
        Set
            Me.q05AC503513Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503513Specified() As Boolean
        Get
            Return Me.q05AC503513FieldSpecified
        End Get
        Set
            Me.q05AC503513FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5035-2")>  _
    Public Property Q05AC50352() As Decimal
        Get
            Return Me.q05AC50352Field
        End Get
        Set
            Me.q05AC50352Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50352Specified() As Boolean
        Get
            Return Me.q05AC50352FieldSpecified
        End Get
        Set
            Me.q05AC50352FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5035-3")>  _
    Public Property Q05AC50353() As Decimal
        Get
            Return Me.q05AC50353Field
        End Get
        Set
            Me.q05AC50353Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50353Specified() As Boolean
        Get
            Return Me.q05AC50353FieldSpecified
        End Get
        Set
            Me.q05AC50353FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' On read, text beyond the Decimal range of about ±7.9 × 10^28, or text in exponent form
    ''' such as 1E3, makes Deserialize fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5035-5")>  _
    Public Property Q05AC50355() As Decimal
        Get
            Return Me.q05AC50355Field
        End Get
        Set
            Me.q05AC50355Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50355Specified() As Boolean
        Get
            Return Me.q05AC50355FieldSpecified
        End Get
        Set
            Me.q05AC50355FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer handles a scalar property like this one only when both Get and Set are public.
    ''' Making Set Private, or removing it, drops the element from both output and input without
    ''' raising any error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5036-1-1")>  _
    Public Property Q05AC503611() As Short
        Get
            Return Me.q05AC503611Field
        End Get
        Set
            Me.q05AC503611Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503611Specified() As Boolean
        Get
            Return Me.q05AC503611FieldSpecified
        End Get
        Set
            Me.q05AC503611FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5036-1-2")>  _
    Public Property Q05AC503612() As Short
        Get
            Return Me.q05AC503612Field
        End Get
        Set
            Me.q05AC503612Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503612Specified() As Boolean
        Get
            Return Me.q05AC503612FieldSpecified
        End Get
        Set
            Me.q05AC503612FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5036-1-3")>  _
    Public Property Q05AC503613() As Short
        Get
            Return Me.q05AC503613Field
        End Get
        Set
            Me.q05AC503613Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503613Specified() As Boolean
        Get
            Return Me.q05AC503613FieldSpecified
        End Get
        Set
            Me.q05AC503613FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' When a row is added by copying a block, change every element string. Two members with the
    ''' same name, such as a second Q05A-C5036-1-1, make the XmlSerializer constructor throw
    ''' InvalidOperationException before anything is read or written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5036-2")>  _
    Public Property Q05AC50362() As Decimal
        Get
            Return Me.q05AC50362Field
        End Get
        Set
            Me.q05AC50362Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50362Specified() As Boolean
        Get
            Return Me.q05AC50362FieldSpecified
        End Get
        Set
            Me.q05AC50362FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5036-3")>  _
    Public Property Q05AC50363() As Decimal
        Get
            Return Me.q05AC50363Field
        End Get
        Set
            Me.q05AC50363Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50363Specified() As Boolean
        Get
            Return Me.q05AC50363FieldSpecified
        End Get
        Set
            Me.q05AC50363FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5036-5")>  _
    Public Property Q05AC50365() As Decimal
        Get
            Return Me.q05AC50365Field
        End Get
        Set
            Me.q05AC50365Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50365Specified() As Boolean
        Get
            Return Me.q05AC50365FieldSpecified
        End Get
        Set
            Me.q05AC50365FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5037-1-1")>  _
    Public Property Q05AC503711() As Short
        Get
            ' Totalling one Short column over the thirteen rows 5027 to 5039 gives at most 13 ×
            ' 32767 = 425971. That fits in Integer but not in Short.
            Return Me.q05AC503711Field
        End Get
        Set
            Me.q05AC503711Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503711Specified() As Boolean
        Get
            Return Me.q05AC503711FieldSpecified
        End Get
        Set
            Me.q05AC503711FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5037-1-2")>  _
    Public Property Q05AC503712() As Short
        Get
            Return Me.q05AC503712Field
        End Get
        Set
            Me.q05AC503712Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503712Specified() As Boolean
        Get
            Return Me.q05AC503712FieldSpecified
        End Get
        Set
            Me.q05AC503712FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5037-1-3")>  _
    Public Property Q05AC503713() As Short
        Get
            Return Me.q05AC503713Field
        End Get
        Set
            Me.q05AC503713Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503713Specified() As Boolean
        Get
            Return Me.q05AC503713FieldSpecified
        End Get
        Set
            Me.q05AC503713FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5037-2")>  _
    Public Property Q05AC50372() As Decimal
        Get
            Return Me.q05AC50372Field
        End Get
        Set
            Me.q05AC50372Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50372Specified() As Boolean
        Get
            Return Me.q05AC50372FieldSpecified
        End Get
        Set
            Me.q05AC50372FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5037-3")>  _
    Public Property Q05AC50373() As Decimal
        Get
            ' Under Option Strict Off, assigning True to a Decimal member stores -1 and assigning
            ' False stores 0, just as for the Short columns.
            Return Me.q05AC50373Field
        End Get
        Set
            Me.q05AC50373Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50373Specified() As Boolean
        Get
            Return Me.q05AC50373FieldSpecified
        End Get
        Set
            Me.q05AC50373FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5037-5")>  _
    Public Property Q05AC50375() As Decimal
        Get
            Return Me.q05AC50375Field
        End Get
        Set
            Me.q05AC50375Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50375Specified() As Boolean
        Get
            Return Me.q05AC50375FieldSpecified
        End Get
        Set
            Me.q05AC50375FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5038-1-1")>  _
    Public Property Q05AC503811() As Short
        Get
            ' The member type sets what loads. Changing this property from Short to Integer would
            ' let text such as 40000 be read and would make its schema type xs:int.
            Return Me.q05AC503811Field
        End Get
        Set
            Me.q05AC503811Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503811Specified() As Boolean
        Get
            Return Me.q05AC503811FieldSpecified
        End Get
        Set
            Me.q05AC503811FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5038-1-2")>  _
    Public Property Q05AC503812() As Short
        Get
            Return Me.q05AC503812Field
        End Get
        Set
            Me.q05AC503812Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503812Specified() As Boolean
        Get
            Return Me.q05AC503812FieldSpecified
        End Get
        Set
            Me.q05AC503812FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5038-1-3")>  _
    Public Property Q05AC503813() As Short
        Get
            Return Me.q05AC503813Field
        End Get
        Set
            Me.q05AC503813Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503813Specified() As Boolean
        Get
            Return Me.q05AC503813FieldSpecified
        End Get
        Set
            Me.q05AC503813FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5038-2")>  _
    Public Property Q05AC50382() As Decimal
        Get
            Return Me.q05AC50382Field
        End Get
        Set
            Me.q05AC50382Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50382Specified() As Boolean
        Get
            Return Me.q05AC50382FieldSpecified
        End Get
        Set
            Me.q05AC50382FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5038-3")>  _
    Public Property Q05AC50383() As Decimal
        Get
            ' Math.Round on a Decimal accepts 0 to 28 digits. Math.Round(x, 29) throws
            ' ArgumentOutOfRangeException rather than returning x unchanged.
            Return Me.q05AC50383Field
        End Get
        Set
            Me.q05AC50383Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50383Specified() As Boolean
        Get
            Return Me.q05AC50383FieldSpecified
        End Get
        Set
            Me.q05AC50383FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5038-5")>  _
    Public Property Q05AC50385() As Decimal
        Get
            ' Unlike Short, the Decimal range is symmetric, so negating any stored amount, such as
            ' -79228162514264337593543950335, succeeds without overflow.
            Return Me.q05AC50385Field
        End Get
        Set
            Me.q05AC50385Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50385Specified() As Boolean
        Get
            Return Me.q05AC50385FieldSpecified
        End Get
        Set
            Me.q05AC50385FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 5039 has only its three Short columns in this class; no -2, -3 or -5 members follow
    ''' them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5039-1-1")>  _
    Public Property Q05AC503911() As Short
        Get
            ' Short.TryParse checks typed text against the Short range without throwing: "40000"
            ' returns False, while "-32768" succeeds. Use it before assigning user input to any of
            ' the -1 columns.
            Return Me.q05AC503911Field
        End Get
        Set
            Me.q05AC503911Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503911Specified() As Boolean
        Get
            Return Me.q05AC503911FieldSpecified
        End Get
        Set
            Me.q05AC503911FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5039-1-2")>  _
    Public Property Q05AC503912() As Short
        Get
            Return Me.q05AC503912Field
        End Get
        Set
            Me.q05AC503912Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503912Specified() As Boolean
        Get
            Return Me.q05AC503912FieldSpecified
        End Get
        Set
            Me.q05AC503912FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5039-1-3")>  _
    Public Property Q05AC503913() As Short
        Get
            Return Me.q05AC503913Field
        End Get
        Set
            Me.q05AC503913Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC503913Specified() As Boolean
        Get
            Return Me.q05AC503913FieldSpecified
        End Get
        Set
            Me.q05AC503913FieldSpecified = value
        End Set
    End Property
    
End Class
