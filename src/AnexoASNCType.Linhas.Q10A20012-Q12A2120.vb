' Two XML-serializable row classes whose properties map one-to-one onto hyphenated elements in a
' fixed XML namespace. There is no logic beyond storing values: XmlSerializer reads and writes the
' public properties. Each Decimal property has a paired Boolean flag ending in "Specified", which
' the serializer checks before writing that element and sets when it reads one. Callers building a
' row must therefore set both the value and its flag.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

''' <summary>
''' AnonymousType means this row has no named type of its own in the schema and is serialized inline
''' where a parent declares it. It has two text columns, then seven optional amounts.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")> _
Public Class AnexoASNCTypeQ10A20012linha

    ''' <summary>
    ''' Held as text even though the element is declared positiveInteger, so nothing here parses or
    ''' range-checks the number.
    ''' </summary>
    Private q10A2001Field As String

    Private q10A2002Field As String

    ''' <summary>
    ''' A Decimal cannot be Nothing, so 0 here cannot by itself mean "absent"; the matching
    ''' Specified field carries that.
    ''' </summary>
    Private q10A200121Field As Decimal

    ''' <summary>
    ''' XmlSerializer pairs a member named X with XSpecified by convention. When it is False,
    ''' element X is left out of the output. Deserializing sets it to True only if the element was
    ''' present.
    ''' </summary>
    Private q10A200121FieldSpecified As Boolean

    Private q10A200122Field As Decimal

    Private q10A200122FieldSpecified As Boolean

    Private q10A200123Field As Decimal

    Private q10A200123FieldSpecified As Boolean

    Private q10A200124Field As Decimal

    Private q10A200124FieldSpecified As Boolean

    Private q10A200125Field As Decimal

    Private q10A200125FieldSpecified As Boolean

    Private q10A200126Field As Decimal

    Private q10A200126FieldSpecified As Boolean

    Private q10A200127Field As Decimal

    Private q10A200127FieldSpecified As Boolean

    ''' <summary>
    ''' The attribute gives the real element name, because hyphens are not legal in VB identifiers.
    ''' DataType tells the serializer to treat this string as the schema's positiveInteger type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-A2001", DataType:="positiveInteger")> _
    Public Property Q10A2001() As String
        Get
            Return Me.q10A2001Field
        End Get
        Set
            Me.q10A2001Field = Value
        End Set
    End Property

    ''' <summary>
    ''' No Specified flag exists for this string. If the value is Nothing, the element is omitted;
    ''' an empty string is written as an empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-A2002")> _
    Public Property Q10A2002() As String
        Get
            Return Me.q10A2002Field
        End Get
        Set
            Me.q10A2002Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q10-A2001-2-1")> _
    Public Property Q10A200121() As Decimal
        Get
            Return Me.q10A200121Field
        End Get
        Set
            Me.q10A200121Field = Value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. For example, setting Q10A200121 = 5 while
    ''' this stays False writes no Q10-A2001-2-1 element. Setting it True writes the element with 5.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q10A200121Specified() As Boolean
        Get
            Return Me.q10A200121FieldSpecified
        End Get
        Set
            Me.q10A200121FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q10-A2001-2-2")> _
    Public Property Q10A200122() As Decimal
        Get
            Return Me.q10A200122Field
        End Get
        Set
            Me.q10A200122Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q10A200122Specified() As Boolean
        Get
            Return Me.q10A200122FieldSpecified
        End Get
        Set
            Me.q10A200122FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q10-A2001-2-3")> _
    Public Property Q10A200123() As Decimal
        Get
            Return Me.q10A200123Field
        End Get
        Set
            Me.q10A200123Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q10A200123Specified() As Boolean
        Get
            Return Me.q10A200123FieldSpecified
        End Get
        Set
            Me.q10A200123FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q10-A2001-2-4")> _
    Public Property Q10A200124() As Decimal
        Get
            Return Me.q10A200124Field
        End Get
        Set
            Me.q10A200124Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q10A200124Specified() As Boolean
        Get
            Return Me.q10A200124FieldSpecified
        End Get
        Set
            Me.q10A200124FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q10-A2001-2-5")> _
    Public Property Q10A200125() As Decimal
        Get
            Return Me.q10A200125Field
        End Get
        Set
            Me.q10A200125Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q10A200125Specified() As Boolean
        Get
            Return Me.q10A200125FieldSpecified
        End Get
        Set
            Me.q10A200125FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q10-A2001-2-6")> _
    Public Property Q10A200126() As Decimal
        Get
            Return Me.q10A200126Field
        End Get
        Set
            Me.q10A200126Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q10A200126Specified() As Boolean
        Get
            Return Me.q10A200126FieldSpecified
        End Get
        Set
            Me.q10A200126FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The last of the seven optional amounts behaves like the other six. A value of 0 with its
    ''' flag True is written explicitly, which differs from leaving the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-A2001-2-7")> _
    Public Property Q10A200127() As Decimal
        Get
            Return Me.q10A200127Field
        End Get
        Set
            Me.q10A200127Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q10A200127Specified() As Boolean
        Get
            Return Me.q10A200127FieldSpecified
        End Get
        Set
            Me.q10A200127FieldSpecified = Value
        End Set
    End Property
End Class

''' <summary>
''' Single-column row with one text value and no optional numeric columns, so it has no Specified
''' flags.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")> _
Public Class AnexoASNCTypeQ12A2120linha

    Private q12A2120Field As String

    ''' <summary>
    ''' Whether this element appears depends only on whether the string is Nothing, because no flag
    ''' controls it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q12-A2120")> _
    Public Property Q12A2120() As String
        Get
            Return Me.q12A2120Field
        End Get
        Set
            Me.q12A2120Field = Value
        End Set
    End Property
End Class
