' Holds the rows of four tables as plain data objects that XmlSerializer turns into XML elements,
' and back, in the namespace given on each class. Each class is a row type that is declared inline
' in the schema (AnonymousType). Each public property reads or writes exactly one private backing
' field, and its XmlElementAttribute gives the hyphenated element name. Integer and Decimal values
' are value types and can never be Nothing. Each one therefore has a paired Boolean XxxSpecified
' property that XmlSerializer checks before writing the element and sets to True when it reads the
' element back. String values need no flag, because a Nothing string is simply left out.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization


''' <summary>
''' One row of table Q069-0699 with fourteen columns. The first three columns are text and the rest
''' are numbers, each with its own Specified flag. None of the setters cross-check columns, so any
''' mix of present and absent cells is accepted here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoBTypeQ0690699linha
    
    ''' <summary>
    ''' The String backing fields start as Nothing, and the serializer writes no element for them
    ''' until a value is assigned.
    ''' </summary>
    Private q0690699B21221Field As String
    
    Private q0690699B21222Field As String
    
    Private q0690699B21223Field As String
    
    ''' <summary>
    ''' Integer and Decimal backing fields default to 0. They cannot show whether a cell was filled,
    ''' which is why each one has a separate Specified field.
    ''' </summary>
    Private q0690699B21224Field As Integer
    
    ''' <summary>
    ''' This flag defaults to False. If a caller sets the value but not this flag, the element is
    ''' silently dropped from the output.
    ''' </summary>
    Private q0690699B21224FieldSpecified As Boolean
    
    Private q0690699B21225Field As Integer
    
    Private q0690699B21225FieldSpecified As Boolean
    
    Private q0690699B21226Field As Decimal
    
    Private q0690699B21226FieldSpecified As Boolean
    
    Private q0690699B21227Field As Decimal
    
    Private q0690699B21227FieldSpecified As Boolean
    
    Private q0690699B21228Field As Decimal
    
    Private q0690699B21228FieldSpecified As Boolean
    
    Private q0690699B21229Field As Decimal
    
    Private q0690699B21229FieldSpecified As Boolean
    
    Private q0690699B212210Field As Decimal
    
    Private q0690699B212210FieldSpecified As Boolean
    
    Private q0690699B212211Field As Decimal
    
    Private q0690699B212211FieldSpecified As Boolean
    
    Private q0690699B212212Field As Decimal
    
    Private q0690699B212212FieldSpecified As Boolean
    
    Private q0690699B212213Field As Decimal
    
    Private q0690699B212213FieldSpecified As Boolean
    
    Private q0690699B212214Field As Decimal
    
    Private q0690699B212214FieldSpecified As Boolean
    
    ''' <summary>
    ''' The property name is the element name with its hyphens removed. Renaming the property is
    ''' harmless, but changing the attribute string changes the XML that is produced and the XML
    ''' that is accepted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q069-0699-B2122-1")>  _
    Public Property Q0690699B21221() As String
        Get
            Return Me.q0690699B21221Field
        End Get
        Set
            Me.q0690699B21221Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q069-0699-B2122-2")>  _
    Public Property Q0690699B21222() As String
        Get
            Return Me.q0690699B21222Field
        End Get
        Set
            Me.q0690699B21222Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q069-0699-B2122-3")>  _
    Public Property Q0690699B21223() As String
        Get
            Return Me.q0690699B21223Field
        End Get
        Set
            Me.q0690699B21223Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is an Integer column. A value of 0 is written only when Q0690699B21224Specified is
    ''' True, so 0 and "absent" can be told apart.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q069-0699-B2122-4")>  _
    Public Property Q0690699B21224() As Integer
        Get
            Return Me.q0690699B21224Field
        End Get
        Set
            Me.q0690699B21224Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML. XmlSerializer finds it by the name pattern
    ''' &lt;Property&gt;Specified, so renaming either member breaks the pairing. On read it becomes
    ''' True only when the element appears in the input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690699B21224Specified() As Boolean
        Get
            Return Me.q0690699B21224FieldSpecified
        End Get
        Set
            Me.q0690699B21224FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q069-0699-B2122-5")>  _
    Public Property Q0690699B21225() As Integer
        Get
            Return Me.q0690699B21225Field
        End Get
        Set
            Me.q0690699B21225Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690699B21225Specified() As Boolean
        Get
            Return Me.q0690699B21225FieldSpecified
        End Get
        Set
            Me.q0690699B21225FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' For example, setting this to 150.25 with Q0690699B21226Specified left False yields a row
    ''' with no Q069-0699-B2122-6 element. Setting the flag to True writes 150.25.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q069-0699-B2122-6")>  _
    Public Property Q0690699B21226() As Decimal
        Get
            Return Me.q0690699B21226Field
        End Get
        Set
            Me.q0690699B21226Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A caller who reuses an instance must clear this flag, not just zero the value, to remove the
    ''' cell from the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690699B21226Specified() As Boolean
        Get
            Return Me.q0690699B21226FieldSpecified
        End Get
        Set
            Me.q0690699B21226FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q069-0699-B2122-7")>  _
    Public Property Q0690699B21227() As Decimal
        Get
            Return Me.q0690699B21227Field
        End Get
        Set
            Me.q0690699B21227Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690699B21227Specified() As Boolean
        Get
            Return Me.q0690699B21227FieldSpecified
        End Get
        Set
            Me.q0690699B21227FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q069-0699-B2122-8")>  _
    Public Property Q0690699B21228() As Decimal
        Get
            Return Me.q0690699B21228Field
        End Get
        Set
            Me.q0690699B21228Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690699B21228Specified() As Boolean
        Get
            Return Me.q0690699B21228FieldSpecified
        End Get
        Set
            Me.q0690699B21228FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q069-0699-B2122-9")>  _
    Public Property Q0690699B21229() As Decimal
        Get
            Return Me.q0690699B21229Field
        End Get
        Set
            Me.q0690699B21229Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690699B21229Specified() As Boolean
        Get
            Return Me.q0690699B21229FieldSpecified
        End Get
        Set
            Me.q0690699B21229FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' From column 10 on, the property name joins the row group and the column number with no
    ''' separator. "B2122" plus "10" gives B212210.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q069-0699-B2122-10")>  _
    Public Property Q0690699B212210() As Decimal
        Get
            Return Me.q0690699B212210Field
        End Get
        Set
            Me.q0690699B212210Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690699B212210Specified() As Boolean
        Get
            Return Me.q0690699B212210FieldSpecified
        End Get
        Set
            Me.q0690699B212210FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q069-0699-B2122-11")>  _
    Public Property Q0690699B212211() As Decimal
        Get
            Return Me.q0690699B212211Field
        End Get
        Set
            Me.q0690699B212211Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690699B212211Specified() As Boolean
        Get
            Return Me.q0690699B212211FieldSpecified
        End Get
        Set
            Me.q0690699B212211FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q069-0699-B2122-12")>  _
    Public Property Q0690699B212212() As Decimal
        Get
            Return Me.q0690699B212212Field
        End Get
        Set
            Me.q0690699B212212Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690699B212212Specified() As Boolean
        Get
            Return Me.q0690699B212212FieldSpecified
        End Get
        Set
            Me.q0690699B212212FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q069-0699-B2122-13")>  _
    Public Property Q0690699B212213() As Decimal
        Get
            Return Me.q0690699B212213Field
        End Get
        Set
            Me.q0690699B212213Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690699B212213Specified() As Boolean
        Get
            Return Me.q0690699B212213FieldSpecified
        End Get
        Set
            Me.q0690699B212213FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q069-0699-B2122-14")>  _
    Public Property Q0690699B212214() As Decimal
        Get
            Return Me.q0690699B212214Field
        End Get
        Set
            Me.q0690699B212214Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last flag in the row. Like the others, it has no link to its value's setter, so
    ''' the two must be kept in step by the caller.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690699B212214Specified() As Boolean
        Get
            Return Me.q0690699B212214FieldSpecified
        End Get
        Set
            Me.q0690699B212214FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' One row of table Q07-B1717, made of a text identifier and a single optional amount.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoBTypeQ07B1717linha
    
    ''' <summary>
    ''' The identifier column is held as text, and this class performs no range or format check on
    ''' it.
    ''' </summary>
    Private q07B17171Field As String
    
    Private q07B17172Field As Decimal
    
    Private q07B17172FieldSpecified As Boolean
    
    ''' <summary>
    ''' DataType positiveInteger tells XmlSerializer which schema type the element carries while the
    ''' value stays a String. Whatever characters the caller assigns reach the serializer unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-B1717-1", DataType:="positiveInteger")>  _
    Public Property Q07B17171() As String
        Get
            Return Me.q07B17171Field
        End Get
        Set
            Me.q07B17171Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This amount is emitted only when Q07B17172Specified is True. On read, a missing element
    ''' leaves it at 0 with the flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-B1717-2")>  _
    Public Property Q07B17172() As Decimal
        Get
            Return Me.q07B17172Field
        End Get
        Set
            Me.q07B17172Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This flag works the same way as the Specified flags in the Q069 row type: it is hidden from
    ''' the XML and matched to Q07B17172 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07B17172Specified() As Boolean
        Get
            Return Me.q07B17172FieldSpecified
        End Get
        Set
            Me.q07B17172FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' One row of table Q10 with two text key columns followed by seven optional amounts. The amount
''' elements are named Q10-B1901-2-1 through Q10-B1901-2-7.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoBTypeQ10B19012linha
    
    ''' <summary>
    ''' Like the Q07 identifier, this column is text, and the class places no constraint on its
    ''' content.
    ''' </summary>
    Private q10B1901Field As String
    
    Private q10B1902Field As String
    
    ''' <summary>
    ''' Each of the seven Decimal fields is paired with a Specified field. A row in which every flag
    ''' is False serializes with only its two text columns, or with none of them if those are also
    ''' Nothing.
    ''' </summary>
    Private q10B190121Field As Decimal
    
    Private q10B190121FieldSpecified As Boolean
    
    Private q10B190122Field As Decimal
    
    Private q10B190122FieldSpecified As Boolean
    
    Private q10B190123Field As Decimal
    
    Private q10B190123FieldSpecified As Boolean
    
    Private q10B190124Field As Decimal
    
    Private q10B190124FieldSpecified As Boolean
    
    Private q10B190125Field As Decimal
    
    Private q10B190125FieldSpecified As Boolean
    
    Private q10B190126Field As Decimal
    
    Private q10B190126FieldSpecified As Boolean
    
    Private q10B190127Field As Decimal
    
    Private q10B190127FieldSpecified As Boolean
    
    ''' <summary>
    ''' This element is typed positiveInteger for the serializer, but the value is stored as a
    ''' String. An empty or non-numeric string is not rejected by this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-B1901", DataType:="positiveInteger")>  _
    Public Property Q10B1901() As String
        Get
            Return Me.q10B1901Field
        End Get
        Set
            Me.q10B1901Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-B1902")>  _
    Public Property Q10B1902() As String
        Get
            Return Me.q10B1902Field
        End Get
        Set
            Me.q10B1902Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The property name drops the hyphens of Q10-B1901-2-1. The trailing digits run from 21 to 27
    ''' and match the last two parts of the element name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-B1901-2-1")>  _
    Public Property Q10B190121() As Decimal
        Get
            Return Me.q10B190121Field
        End Get
        Set
            Me.q10B190121Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10B190121Specified() As Boolean
        Get
            Return Me.q10B190121FieldSpecified
        End Get
        Set
            Me.q10B190121FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-B1901-2-2")>  _
    Public Property Q10B190122() As Decimal
        Get
            Return Me.q10B190122Field
        End Get
        Set
            Me.q10B190122Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10B190122Specified() As Boolean
        Get
            Return Me.q10B190122FieldSpecified
        End Get
        Set
            Me.q10B190122FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-B1901-2-3")>  _
    Public Property Q10B190123() As Decimal
        Get
            Return Me.q10B190123Field
        End Get
        Set
            Me.q10B190123Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10B190123Specified() As Boolean
        Get
            Return Me.q10B190123FieldSpecified
        End Get
        Set
            Me.q10B190123FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-B1901-2-4")>  _
    Public Property Q10B190124() As Decimal
        Get
            Return Me.q10B190124Field
        End Get
        Set
            Me.q10B190124Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10B190124Specified() As Boolean
        Get
            Return Me.q10B190124FieldSpecified
        End Get
        Set
            Me.q10B190124FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-B1901-2-5")>  _
    Public Property Q10B190125() As Decimal
        Get
            Return Me.q10B190125Field
        End Get
        Set
            Me.q10B190125Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10B190125Specified() As Boolean
        Get
            Return Me.q10B190125FieldSpecified
        End Get
        Set
            Me.q10B190125FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-B1901-2-6")>  _
    Public Property Q10B190126() As Decimal
        Get
            Return Me.q10B190126Field
        End Get
        Set
            Me.q10B190126Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10B190126Specified() As Boolean
        Get
            Return Me.q10B190126FieldSpecified
        End Get
        Set
            Me.q10B190126FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-B1901-2-7")>  _
    Public Property Q10B190127() As Decimal
        Get
            Return Me.q10B190127Field
        End Get
        Set
            Me.q10B190127Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the final flag of the Q10 row. It is read and written by XmlSerializer only through
    ''' its name pairing with Q10B190127.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10B190127Specified() As Boolean
        Get
            Return Me.q10B190127FieldSpecified
        End Get
        Set
            Me.q10B190127FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' One row of table Q12 that holds a single text column and has no numeric cells, so it needs no
''' Specified flags.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoBTypeQ12B1970linha
    
    ''' <summary>
    ''' While this field is Nothing, the row serializes as an empty element with no child.
    ''' </summary>
    Private q12B1970Field As String
    
    ''' <summary>
    ''' Maps to the single element Q12-B1970. The serializer neither trims nor checks the text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q12-B1970")>  _
    Public Property Q12B1970() As String
        Get
            Return Me.q12B1970Field
        End Get
        Set
            Me.q12B1970Field = value
        End Set
    End Property
End Class
