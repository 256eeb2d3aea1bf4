' Maps one section of form answers, and several kinds of row records, onto named XML elements so
' that System.Xml.Serialization.XmlSerializer can read and write them. Each class keeps one
' private field per value and exposes it through a property whose getter returns the field and
' whose setter stores it unchanged, with no calculation, rounding or validation, so every
' cross-field rule must be kept by the caller. Every Decimal, Integer, SByte, Boolean or Date
' property has a companion ...Specified Boolean, hidden from the XML, which the serializer checks
' before writing the element and sets to True when it reads one. String and array properties have
' no such flag and are left out of the output when they hold Nothing. The two arrays in
' AnexoCPCES2008Type are written as a wrapper element with one child element per row.
Partial Public Class AnexoCPCES2008Type
    
    ''' <summary>
    ''' Backing value for Q11-C2016; it keeps whatever was last set even while
    ''' q11C2016FieldSpecified is False, so turning the flag on later writes that stored value,
    ''' which is 0 if the property was never set. The same pairing of a value field with a flag
    ''' field repeats for each Decimal down to q11C2020somaField.
    ''' </summary>
    Private q11C2016Field As Decimal
    
    ''' <summary>
    ''' Starts False, so a newly created instance writes none of the Q11 elements until each flag is
    ''' set to True, either by a caller or by reading a document that contains the element.
    ''' </summary>
    Private q11C2016FieldSpecified As Boolean
    
    Private q11C2017Field As Decimal
    
    Private q11C2017FieldSpecified As Boolean
    
    Private q11C2007Field As Decimal
    
    Private q11C2007FieldSpecified As Boolean
    
    Private q11C2024Field As Decimal
    
    Private q11C2024FieldSpecified As Boolean
    
    Private q11C2018Field As Decimal
    
    Private q11C2018FieldSpecified As Boolean
    
    Private q11C2019Field As Decimal
    
    Private q11C2019FieldSpecified As Boolean
    
    Private q11C2008Field As Decimal
    
    Private q11C2008FieldSpecified As Boolean
    
    ''' <summary>
    ''' Nothing in the class derives this from the other Q11 fields; it holds only what a caller
    ''' assigned or what a read document contained.
    ''' </summary>
    Private q11C2020somaField As Decimal
    
    Private q11C2020somaFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nothing until assigned or read. While Nothing, no Q12-C2101-2-lista element is written, and
    ''' reading a document that lacks that element leaves it Nothing, so code that walks the rows
    ''' must test for Nothing before indexing. A wrapper element with no rows reads as a zero-length
    ''' array instead.
    ''' </summary>
    Private q12C21012listaField() As AnexoCPCES2008TypeQ12C21012linha
    
    ''' <summary>
    ''' SByte limits this option to -128 through 127; a document holding a number outside that range
    ''' fails to read rather than being truncated.
    ''' </summary>
    Private q12123opcaoField As SByte
    
    Private q12123opcaoFieldSpecified As Boolean
    
    ''' <summary>
    ''' Together with q1312FieldSpecified this gives three distinct states: element absent, written
    ''' as false, or written as true. Testing q1312Field alone cannot tell an absent element from a
    ''' false one, because both leave it False.
    ''' </summary>
    Private q1312Field As Boolean
    
    Private q1312FieldSpecified As Boolean
    
    ''' <summary>
    ''' Decimal keeps the exact decimal digits of the element text, so amounts round-trip without
    ''' binary floating-point rounding.
    ''' </summary>
    Private q13C2201Field As Decimal
    
    Private q13C2201FieldSpecified As Boolean
    
    Private q13C2202Field As Decimal
    
    Private q13C2202FieldSpecified As Boolean
    
    ''' <summary>
    ''' Follows the same three-state rule as q1312Field: while its flag is False, Q14-1-2 is omitted
    ''' whatever this value holds.
    ''' </summary>
    Private q1412Field As Boolean
    
    Private q1412FieldSpecified As Boolean
    
    ''' <summary>
    ''' Rows for Q14-C2230-lista; the same Nothing-versus-empty-array behaviour as
    ''' q12C21012listaField applies when writing and reading.
    ''' </summary>
    Private q14C2230listaField() As AnexoCPCES2008TypeQ14C2230linha
    
    ''' <summary>
    ''' Trace: setting Q11C2016 = 1500.25 alone writes nothing; also setting Q11C2016Specified =
    ''' True writes &lt;Q11-C2016&gt;1500.25&lt;/Q11-C2016&gt;. The attribute supplies the
    ''' hyphenated element name that a property name cannot carry.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2016")>  _
    Public Property Q11C2016() As Decimal
        Get
            Return Me.q11C2016Field
        End Get
        Set
            Me.q11C2016Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer links this flag to Q11C2016 by name, the value property's name plus Specified,
    ''' so renaming either one breaks the link, after which the element would always be written.
    ''' XmlIgnore stops the flag itself from appearing as an element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2016Specified() As Boolean
        Get
            Return Me.q11C2016FieldSpecified
        End Get
        Set
            Me.q11C2016FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2017")>  _
    Public Property Q11C2017() As Decimal
        Get
            Return Me.q11C2017Field
        End Get
        Set
            Me.q11C2017Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2017Specified() As Boolean
        Get
            Return Me.q11C2017FieldSpecified
        End Get
        Set
            Me.q11C2017FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2007")>  _
    Public Property Q11C2007() As Decimal
        Get
            Return Me.q11C2007Field
        End Get
        Set
            Me.q11C2007Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2007Specified() As Boolean
        Get
            Return Me.q11C2007FieldSpecified
        End Get
        Set
            Me.q11C2007FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name comes only from the attribute string, so Q11C2024 maps to Q11-C2024 even
    ''' though it sits between Q11-C2007 and Q11-C2018 here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2024")>  _
    Public Property Q11C2024() As Decimal
        Get
            Return Me.q11C2024Field
        End Get
        Set
            Me.q11C2024Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2024Specified() As Boolean
        Get
            Return Me.q11C2024FieldSpecified
        End Get
        Set
            Me.q11C2024FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2018")>  _
    Public Property Q11C2018() As Decimal
        Get
            Return Me.q11C2018Field
        End Get
        Set
            Me.q11C2018Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2018Specified() As Boolean
        Get
            Return Me.q11C2018FieldSpecified
        End Get
        Set
            Me.q11C2018FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2019")>  _
    Public Property Q11C2019() As Decimal
        Get
            Return Me.q11C2019Field
        End Get
        Set
            Me.q11C2019Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2019Specified() As Boolean
        Get
            Return Me.q11C2019FieldSpecified
        End Get
        Set
            Me.q11C2019FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2008")>  _
    Public Property Q11C2008() As Decimal
        Get
            Return Me.q11C2008Field
        End Get
        Set
            Me.q11C2008Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2008Specified() As Boolean
        Get
            Return Me.q11C2008FieldSpecified
        End Get
        Set
            Me.q11C2008FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' When reading, this value is taken straight from the document's element text, with no
    ''' comparison against the Q11 values read alongside it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2020-soma")>  _
    Public Property Q11C2020soma() As Decimal
        Get
            Return Me.q11C2020somaField
        End Get
        Set
            Me.q11C2020somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2020somaSpecified() As Boolean
        Get
            Return Me.q11C2020somaFieldSpecified
        End Get
        Set
            Me.q11C2020somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray names the wrapper and XmlArrayItem names each row, so a two-row array writes one
    ''' Q12-C2101-2-lista element holding two Q12-C2101-2-linha elements. IsNullable:=false means a
    ''' Nothing entry inside the array is skipped rather than written as a nil element. The setter
    ''' stores the caller's array reference, so later changes to that array's entries are seen here.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q12-C2101-2-lista"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Q12-C2101-2-linha", IsNullable:=false)>  _
    Public Property Q12C21012lista() As AnexoCPCES2008TypeQ12C21012linha()
        Get
            Return Me.q12C21012listaField
        End Get
        Set
            Me.q12C21012listaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Example: Q12123opcao = 2 with Q12123opcaoSpecified = True writes
    ''' &lt;Q12-1-2-3-opcao&gt;2&lt;/Q12-1-2-3-opcao&gt;; without the flag the element is left out
    ''' even though 2 is stored. Nothing here limits which numbers are allowed beyond the SByte
    ''' range.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q12-1-2-3-opcao")>  _
    Public Property Q12123opcao() As SByte
        Get
            Return Me.q12123opcaoField
        End Get
        Set
            Me.q12123opcaoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q12123opcaoSpecified() As Boolean
        Get
            Return Me.q12123opcaoFieldSpecified
        End Get
        Set
            Me.q12123opcaoFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as the XML Boolean text true or false; on reading, the XML Boolean forms 1 and 0 are
    ''' accepted as well.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q13-1-2")>  _
    Public Property Q1312() As Boolean
        Get
            Return Me.q1312Field
        End Get
        Set
            Me.q1312Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q1312Specified() As Boolean
        Get
            Return Me.q1312FieldSpecified
        End Get
        Set
            Me.q1312FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A zero is not the same as absence: Q13C2201 = 0 with its flag True writes an element holding
    ''' 0, while a False flag writes no element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q13-C2201")>  _
    Public Property Q13C2201() As Decimal
        Get
            Return Me.q13C2201Field
        End Get
        Set
            Me.q13C2201Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q13C2201Specified() As Boolean
        Get
            Return Me.q13C2201FieldSpecified
        End Get
        Set
            Me.q13C2201FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Has its own flag, so Q13-C2202 can be written without Q13-C2201 and the reverse; no rule
    ''' between the two is enforced.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q13-C2202")>  _
    Public Property Q13C2202() As Decimal
        Get
            Return Me.q13C2202Field
        End Get
        Set
            Me.q13C2202Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q13C2202Specified() As Boolean
        Get
            Return Me.q13C2202FieldSpecified
        End Get
        Set
            Me.q13C2202FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same Boolean text rules as Q1312; a document with Q14-1-2 sets Q1412Specified to True even
    ''' when the value read is false.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q14-1-2")>  _
    Public Property Q1412() As Boolean
        Get
            Return Me.q1412Field
        End Get
        Set
            Me.q1412Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q1412Specified() As Boolean
        Get
            Return Me.q1412FieldSpecified
        End Get
        Set
            Me.q1412FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' As with Q12C21012lista, each Nothing row is skipped when writing, and assigning Nothing
    ''' drops the whole Q14-C2230-lista element from the output.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q14-C2230-lista"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Q14-C2230-linha", IsNullable:=false)>  _
    Public Property Q14C2230lista() As AnexoCPCES2008TypeQ14C2230linha()
        Get
            Return Me.q14C2230listaField
        End Get
        Set
            Me.q14C2230listaField = value
        End Set
    End Property
End Class

''' <summary>
''' One row of four values, each mapped to a Q08-C08xx element. The class attributes mark it as a
''' nested, unnamed row type of the schema, allow runtime serialization of its fields, make the
''' debugger step over its accessors and open it as code rather than in a designer. The XmlType
''' namespace places its elements in the same namespace as the other row types here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoCPCES2008TypeQ08082linha
    
    Private q08C0835Field As String
    
    Private q08C0832Field As Decimal
    
    Private q08C0832FieldSpecified As Boolean
    
    Private q08C0836Field As Integer
    
    Private q08C0836FieldSpecified As Boolean
    
    Private q08C0837Field As String
    
    ''' <summary>
    ''' DataType positiveInteger keeps the number as text in a String, so values too long for
    ''' Integer pass through unchanged. The property does not check that the text is a positive
    ''' integer, and Nothing omits the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0835", DataType:="positiveInteger")>  _
    Public Property Q08C0835() As String
        Get
            Return Me.q08C0835Field
        End Get
        Set
            Me.q08C0835Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal with a companion flag; Q08C0832 = 250.5 writes
    ''' &lt;Q08-C0832&gt;250.5&lt;/Q08-C0832&gt; only once Q08C0832Specified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0832")>  _
    Public Property Q08C0832() As Decimal
        Get
            Return Me.q08C0832Field
        End Get
        Set
            Me.q08C0832Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0832Specified() As Boolean
        Get
            Return Me.q08C0832FieldSpecified
        End Get
        Set
            Me.q08C0832FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Integer holds -2147483648 through 2147483647; a document with a number outside that range
    ''' fails to read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0836")>  _
    Public Property Q08C0836() As Integer
        Get
            Return Me.q08C0836Field
        End Get
        Set
            Me.q08C0836Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0836Specified() As Boolean
        Get
            Return Me.q08C0836FieldSpecified
        End Get
        Set
            Me.q08C0836FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' String with no flag: Nothing omits Q08-C0837, and any other value, whatever its content,
    ''' writes the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0837")>  _
    Public Property Q08C0837() As String
        Get
            Return Me.q08C0837Field
        End Get
        Set
            Me.q08C0837Field = value
        End Set
    End Property
End Class

''' <summary>
''' One row of nine values: five text values, two decimals and two calendar dates, each numeric or
''' date value with its own hidden flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoCPCES2008TypeQ080873linha
    
    Private q080873C60791Field As String
    
    Private q080873C60792Field As String
    
    Private q080873C60793Field As String
    
    Private q080873C60794Field As String
    
    Private q080873C60795Field As String
    
    Private q080873C60796Field As Decimal
    
    Private q080873C60796FieldSpecified As Boolean
    
    Private q080873C60797Field As Decimal
    
    Private q080873C60797FieldSpecified As Boolean
    
    Private q080873C60798Field As Date
    
    Private q080873C60798FieldSpecified As Boolean
    
    Private q080873C60799Field As Date
    
    Private q080873C60799FieldSpecified As Boolean
    
    ''' <summary>
    ''' The five String values carry no type restriction here; each is written only when it is not
    ''' Nothing, independently of the others.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0873-C6079-1")>  _
    Public Property Q080873C60791() As String
        Get
            Return Me.q080873C60791Field
        End Get
        Set
            Me.q080873C60791Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0873-C6079-2")>  _
    Public Property Q080873C60792() As String
        Get
            Return Me.q080873C60792Field
        End Get
        Set
            Me.q080873C60792Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0873-C6079-3")>  _
    Public Property Q080873C60793() As String
        Get
            Return Me.q080873C60793Field
        End Get
        Set
            Me.q080873C60793Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0873-C6079-4")>  _
    Public Property Q080873C60794() As String
        Get
            Return Me.q080873C60794Field
        End Get
        Set
            Me.q080873C60794Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0873-C6079-5")>  _
    Public Property Q080873C60795() As String
        Get
            Return Me.q080873C60795Field
        End Get
        Set
            Me.q080873C60795Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Values 6 and 7 have separate flags, so either can be written without the other; the class
    ''' does not relate them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0873-C6079-6")>  _
    Public Property Q080873C60796() As Decimal
        Get
            Return Me.q080873C60796Field
        End Get
        Set
            Me.q080873C60796Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080873C60796Specified() As Boolean
        Get
            Return Me.q080873C60796FieldSpecified
        End Get
        Set
            Me.q080873C60796FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0873-C6079-7")>  _
    Public Property Q080873C60797() As Decimal
        Get
            Return Me.q080873C60797Field
        End Get
        Set
            Me.q080873C60797Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080873C60797Specified() As Boolean
        Get
            Return Me.q080873C60797FieldSpecified
        End Get
        Set
            Me.q080873C60797FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "date" writes only the calendar date, so any time of day stored in the Date is
    ''' dropped on output, and a value read back has midnight as its time. Comparisons against a
    ''' value read from a document should use its Date part.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0873-C6079-8", DataType:="date")>  _
    Public Property Q080873C60798() As Date
        Get
            Return Me.q080873C60798Field
        End Get
        Set
            Me.q080873C60798Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080873C60798Specified() As Boolean
        Get
            Return Me.q080873C60798FieldSpecified
        End Get
        Set
            Me.q080873C60798FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Second date with its own flag; the class does not check any order between this date and the
    ''' one above.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0873-C6079-9", DataType:="date")>  _
    Public Property Q080873C60799() As Date
        Get
            Return Me.q080873C60799Field
        End Get
        Set
            Me.q080873C60799Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080873C60799Specified() As Boolean
        Get
            Return Me.q080873C60799FieldSpecified
        End Get
        Set
            Me.q080873C60799FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' One row of fourteen values: text values, two Integer values whose element names end in -1-2, two
''' decimals and two dates. Every non-String value is paired with its own hidden flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoCPCES2008TypeQ080874linha
    
    Private q080874C60811Field As String
    
    Private q080874C60812Field As String
    
    Private q080874C60813Field As String
    
    Private q080874C60814Field As String
    
    Private q080874C60815Field As String
    
    Private q080874C60816Field As Decimal
    
    Private q080874C60816FieldSpecified As Boolean
    
    Private q080874C60817Field As String
    
    Private q080874C6081812Field As Integer
    
    Private q080874C6081812FieldSpecified As Boolean
    
    Private q080874C60819Field As String
    
    Private q080874C60811012Field As Integer
    
    Private q080874C60811012FieldSpecified As Boolean
    
    Private q080874C608111Field As Decimal
    
    Private q080874C608111FieldSpecified As Boolean
    
    Private q080874C608112Field As Decimal
    
    Private q080874C608112FieldSpecified As Boolean
    
    Private q080874C608113Field As Date
    
    Private q080874C608113FieldSpecified As Boolean
    
    Private q080874C608114Field As Date
    
    Private q080874C608114FieldSpecified As Boolean
    
    ''' <summary>
    ''' Text values 1 to 5 are independent; each is written only when not Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0874-C6081-1")>  _
    Public Property Q080874C60811() As String
        Get
            Return Me.q080874C60811Field
        End Get
        Set
            Me.q080874C60811Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0874-C6081-2")>  _
    Public Property Q080874C60812() As String
        Get
            Return Me.q080874C60812Field
        End Get
        Set
            Me.q080874C60812Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0874-C6081-3")>  _
    Public Property Q080874C60813() As String
        Get
            Return Me.q080874C60813Field
        End Get
        Set
            Me.q080874C60813Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0874-C6081-4")>  _
    Public Property Q080874C60814() As String
        Get
            Return Me.q080874C60814Field
        End Get
        Set
            Me.q080874C60814Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0874-C6081-5")>  _
    Public Property Q080874C60815() As String
        Get
            Return Me.q080874C60815Field
        End Get
        Set
            Me.q080874C60815Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal 6 sits between text values and has its own flag, so it can be omitted while its
    ''' neighbours are written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0874-C6081-6")>  _
    Public Property Q080874C60816() As Decimal
        Get
            Return Me.q080874C60816Field
        End Get
        Set
            Me.q080874C60816Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080874C60816Specified() As Boolean
        Get
            Return Me.q080874C60816FieldSpecified
        End Get
        Set
            Me.q080874C60816FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0874-C6081-7")>  _
    Public Property Q080874C60817() As String
        Get
            Return Me.q080874C60817Field
        End Get
        Set
            Me.q080874C60817Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Integer mapped to the element Q08-0874-C6081-8-1-2 exactly as spelled in the attribute;
    ''' out-of-range numbers in a document make reading fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0874-C6081-8-1-2")>  _
    Public Property Q080874C6081812() As Integer
        Get
            Return Me.q080874C6081812Field
        End Get
        Set
            Me.q080874C6081812Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080874C6081812Specified() As Boolean
        Get
            Return Me.q080874C6081812FieldSpecified
        End Get
        Set
            Me.q080874C6081812FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Text value 9 lies between the two Integer values and has no flag, so only Nothing omits it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0874-C6081-9")>  _
    Public Property Q080874C60819() As String
        Get
            Return Me.q080874C60819Field
        End Get
        Set
            Me.q080874C60819Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same Integer rules as Q080874C6081812 for Q08-0874-C6081-10-1-2; the two Integer values are
    ''' set and flagged separately.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0874-C6081-10-1-2")>  _
    Public Property Q080874C60811012() As Integer
        Get
            Return Me.q080874C60811012Field
        End Get
        Set
            Me.q080874C60811012Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080874C60811012Specified() As Boolean
        Get
            Return Me.q080874C60811012FieldSpecified
        End Get
        Set
            Me.q080874C60811012FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimals 11 and 12 each need their own flag set before they are written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0874-C6081-11")>  _
    Public Property Q080874C608111() As Decimal
        Get
            Return Me.q080874C608111Field
        End Get
        Set
            Me.q080874C608111Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080874C608111Specified() As Boolean
        Get
            Return Me.q080874C608111FieldSpecified
        End Get
        Set
            Me.q080874C608111FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0874-C6081-12")>  _
    Public Property Q080874C608112() As Decimal
        Get
            Return Me.q080874C608112Field
        End Get
        Set
            Me.q080874C608112Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080874C608112Specified() As Boolean
        Get
            Return Me.q080874C608112FieldSpecified
        End Get
        Set
            Me.q080874C608112FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Date-only output as in the other rows: a time of day is lost when written and comes back as
    ''' midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0874-C6081-13", DataType:="date")>  _
    Public Property Q080874C608113() As Date
        Get
            Return Me.q080874C608113Field
        End Get
        Set
            Me.q080874C608113Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080874C608113Specified() As Boolean
        Get
            Return Me.q080874C608113FieldSpecified
        End Get
        Set
            Me.q080874C608113FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last date of the row; no ordering check against Q080874C608113.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0874-C6081-14", DataType:="date")>  _
    Public Property Q080874C608114() As Date
        Get
            Return Me.q080874C608114Field
        End Get
        Set
            Me.q080874C608114Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080874C608114Specified() As Boolean
        Get
            Return Me.q080874C608114FieldSpecified
        End Get
        Set
            Me.q080874C608114FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' One row of fourteen values: ten text values followed by two decimals and two dates, with flags
''' only on the last four.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoCPCES2008TypeQ080876linha
    
    Private q080876C60871Field As String
    
    Private q080876C60872Field As String
    
    Private q080876C60873Field As String
    
    Private q080876C60874Field As String
    
    Private q080876C60875Field As String
    
    Private q080876C60876Field As String
    
    Private q080876C60877Field As String
    
    Private q080876C60878Field As String
    
    Private q080876C60879Field As String
    
    Private q080876C608710Field As String
    
    Private q080876C608711Field As Decimal
    
    Private q080876C608711FieldSpecified As Boolean
    
    Private q080876C608712Field As Decimal
    
    Private q080876C608712FieldSpecified As Boolean
    
    Private q080876C608713Field As Date
    
    Private q080876C608713FieldSpecified As Boolean
    
    Private q080876C608714Field As Date
    
    Private q080876C608714FieldSpecified As Boolean
    
    ''' <summary>
    ''' Text values 1 to 10 follow the same rule: written when not Nothing, omitted otherwise, with
    ''' no length or format check.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0876-C6087-1")>  _
    Public Property Q080876C60871() As String
        Get
            Return Me.q080876C60871Field
        End Get
        Set
            Me.q080876C60871Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0876-C6087-2")>  _
    Public Property Q080876C60872() As String
        Get
            Return Me.q080876C60872Field
        End Get
        Set
            Me.q080876C60872Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0876-C6087-3")>  _
    Public Property Q080876C60873() As String
        Get
            Return Me.q080876C60873Field
        End Get
        Set
            Me.q080876C60873Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0876-C6087-4")>  _
    Public Property Q080876C60874() As String
        Get
            Return Me.q080876C60874Field
        End Get
        Set
            Me.q080876C60874Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0876-C6087-5")>  _
    Public Property Q080876C60875() As String
        Get
            Return Me.q080876C60875Field
        End Get
        Set
            Me.q080876C60875Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0876-C6087-6")>  _
    Public Property Q080876C60876() As String
        Get
            Return Me.q080876C60876Field
        End Get
        Set
            Me.q080876C60876Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0876-C6087-7")>  _
    Public Property Q080876C60877() As String
        Get
            Return Me.q080876C60877Field
        End Get
        Set
            Me.q080876C60877Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0876-C6087-8")>  _
    Public Property Q080876C60878() As String
        Get
            Return Me.q080876C60878Field
        End Get
        Set
            Me.q080876C60878Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0876-C6087-9")>  _
    Public Property Q080876C60879() As String
        Get
            Return Me.q080876C60879Field
        End Get
        Set
            Me.q080876C60879Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element names with two-digit suffixes such as C6087-10 come only from the attribute strings,
    ''' not from the property names.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0876-C6087-10")>  _
    Public Property Q080876C608710() As String
        Get
            Return Me.q080876C608710Field
        End Get
        Set
            Me.q080876C608710Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimals 11 and 12 each need their own flag set; leaving a flag False omits that element
    ''' even when the value is nonzero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0876-C6087-11")>  _
    Public Property Q080876C608711() As Decimal
        Get
            Return Me.q080876C608711Field
        End Get
        Set
            Me.q080876C608711Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080876C608711Specified() As Boolean
        Get
            Return Me.q080876C608711FieldSpecified
        End Get
        Set
            Me.q080876C608711FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0876-C6087-12")>  _
    Public Property Q080876C608712() As Decimal
        Get
            Return Me.q080876C608712Field
        End Get
        Set
            Me.q080876C608712Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080876C608712Specified() As Boolean
        Get
            Return Me.q080876C608712FieldSpecified
        End Get
        Set
            Me.q080876C608712FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Date-only output: a time of day is dropped when written and reads back as midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0876-C6087-13", DataType:="date")>  _
    Public Property Q080876C608713() As Date
        Get
            Return Me.q080876C608713Field
        End Get
        Set
            Me.q080876C608713Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080876C608713Specified() As Boolean
        Get
            Return Me.q080876C608713FieldSpecified
        End Get
        Set
            Me.q080876C608713FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last date of the row, flagged separately from Q080876C608713.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0876-C6087-14", DataType:="date")>  _
    Public Property Q080876C608714() As Date
        Get
            Return Me.q080876C608714Field
        End Get
        Set
            Me.q080876C608714Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080876C608714Specified() As Boolean
        Get
            Return Me.q080876C608714FieldSpecified
        End Get
        Set
            Me.q080876C608714FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' One row of eighteen values: eleven text values, two Integer values around a further text value,
''' then two decimals and two dates, each non-String value with its own flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoCPCES2008TypeQ080877linha
    
    Private q080877C60891Field As String
    
    Private q080877C60892Field As String
    
    Private q080877C60893Field As String
    
    Private q080877C60894Field As String
    
    Private q080877C60895Field As String
    
    Private q080877C60896Field As String
    
    Private q080877C60897Field As String
    
    Private q080877C60898Field As String
    
    Private q080877C60899Field As String
    
    Private q080877C608910Field As String
    
    Private q080877C608911Field As String
    
    Private q080877C60891212Field As Integer
    
    Private q080877C60891212FieldSpecified As Boolean
    
    Private q080877C608913Field As String
    
    Private q080877C60891412Field As Integer
    
    Private q080877C60891412FieldSpecified As Boolean
    
    Private q080877C608915Field As Decimal
    
    Private q080877C608915FieldSpecified As Boolean
    
    Private q080877C608916Field As Decimal
    
    Private q080877C608916FieldSpecified As Boolean
    
    Private q080877C608917Field As Date
    
    Private q080877C608917FieldSpecified As Boolean
    
    Private q080877C608918Field As Date
    
    Private q080877C608918FieldSpecified As Boolean
    
    ''' <summary>
    ''' Text values 1 to 11 are written only when not Nothing; the class applies no format rule to
    ''' any of them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0877-C6089-1")>  _
    Public Property Q080877C60891() As String
        Get
            Return Me.q080877C60891Field
        End Get
        Set
            Me.q080877C60891Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0877-C6089-2")>  _
    Public Property Q080877C60892() As String
        Get
            Return Me.q080877C60892Field
        End Get
        Set
            Me.q080877C60892Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0877-C6089-3")>  _
    Public Property Q080877C60893() As String
        Get
            Return Me.q080877C60893Field
        End Get
        Set
            Me.q080877C60893Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0877-C6089-4")>  _
    Public Property Q080877C60894() As String
        Get
            Return Me.q080877C60894Field
        End Get
        Set
            Me.q080877C60894Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0877-C6089-5")>  _
    Public Property Q080877C60895() As String
        Get
            Return Me.q080877C60895Field
        End Get
        Set
            Me.q080877C60895Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0877-C6089-6")>  _
    Public Property Q080877C60896() As String
        Get
            Return Me.q080877C60896Field
        End Get
        Set
            Me.q080877C60896Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0877-C6089-7")>  _
    Public Property Q080877C60897() As String
        Get
            Return Me.q080877C60897Field
        End Get
        Set
            Me.q080877C60897Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0877-C6089-8")>  _
    Public Property Q080877C60898() As String
        Get
            Return Me.q080877C60898Field
        End Get
        Set
            Me.q080877C60898Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0877-C6089-9")>  _
    Public Property Q080877C60899() As String
        Get
            Return Me.q080877C60899Field
        End Get
        Set
            Me.q080877C60899Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0877-C6089-10")>  _
    Public Property Q080877C608910() As String
        Get
            Return Me.q080877C608910Field
        End Get
        Set
            Me.q080877C608910Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0877-C6089-11")>  _
    Public Property Q080877C608911() As String
        Get
            Return Me.q080877C608911Field
        End Get
        Set
            Me.q080877C608911Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Integer mapped to Q08-0877-C6089-12-1-2; reading a number outside the Integer range fails
    ''' rather than truncating.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0877-C6089-12-1-2")>  _
    Public Property Q080877C60891212() As Integer
        Get
            Return Me.q080877C60891212Field
        End Get
        Set
            Me.q080877C60891212Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080877C60891212Specified() As Boolean
        Get
            Return Me.q080877C60891212FieldSpecified
        End Get
        Set
            Me.q080877C60891212FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Text value 13 has no flag, so Nothing is the only way to leave its element out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0877-C6089-13")>  _
    Public Property Q080877C608913() As String
        Get
            Return Me.q080877C608913Field
        End Get
        Set
            Me.q080877C608913Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same Integer rules as Q080877C60891212, with a separate flag for Q08-0877-C6089-14-1-2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0877-C6089-14-1-2")>  _
    Public Property Q080877C60891412() As Integer
        Get
            Return Me.q080877C60891412Field
        End Get
        Set
            Me.q080877C60891412Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080877C60891412Specified() As Boolean
        Get
            Return Me.q080877C60891412FieldSpecified
        End Get
        Set
            Me.q080877C60891412FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimals 15 and 16 are flagged independently, so one may be written while the other is
    ''' omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0877-C6089-15")>  _
    Public Property Q080877C608915() As Decimal
        Get
            Return Me.q080877C608915Field
        End Get
        Set
            Me.q080877C608915Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080877C608915Specified() As Boolean
        Get
            Return Me.q080877C608915FieldSpecified
        End Get
        Set
            Me.q080877C608915FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0877-C6089-16")>  _
    Public Property Q080877C608916() As Decimal
        Get
            Return Me.q080877C608916Field
        End Get
        Set
            Me.q080877C608916Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080877C608916Specified() As Boolean
        Get
            Return Me.q080877C608916FieldSpecified
        End Get
        Set
            Me.q080877C608916FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Date-only output: a time of day stored here is lost on writing and reads back as midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0877-C6089-17", DataType:="date")>  _
    Public Property Q080877C608917() As Date
        Get
            Return Me.q080877C608917Field
        End Get
        Set
            Me.q080877C608917Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080877C608917Specified() As Boolean
        Get
            Return Me.q080877C608917FieldSpecified
        End Get
        Set
            Me.q080877C608917FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Final date of the row; no ordering check against Q080877C608917 is made.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0877-C6089-18", DataType:="date")>  _
    Public Property Q080877C608918() As Date
        Get
            Return Me.q080877C608918Field
        End Get
        Set
            Me.q080877C608918Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080877C608918Specified() As Boolean
        Get
            Return Me.q080877C608918FieldSpecified
        End Get
        Set
            Me.q080877C608918FieldSpecified = value
        End Set
    End Property
End Class
