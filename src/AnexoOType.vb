''' <summary>
''' Models an annex table as a list of rows plus a separate Long total, for XmlSerializer.
''' AnexoOType holds the rows in an array written as a Q03-lista wrapper with one Q03-linha element
''' per row. AnexoOTypeQ03linha holds each row's text key and Long amount. Nothing here computes
''' Q03soma from the rows, so callers set it and its flag themselves.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")> _
Public Class AnexoOType

    ''' <summary>
    ''' A Nothing array writes no Q03-lista element at all, while an empty array writes an empty
    ''' wrapper. Each row becomes a Q03-linha child, in array order.
    ''' </summary>
    Private q03listaField() As AnexoOTypeQ03linha

    Private q03somaField As Long

    Private q03somaFieldSpecified As Boolean

    <System.Xml.Serialization.XmlArrayItemAttribute("Q03-linha", IsNullable:=false), _
     System.Xml.Serialization.XmlArrayAttribute("Q03-lista")> _
    Public Property Q03lista() As AnexoOTypeQ03linha()
        Get
            Return Me.q03listaField
        End Get
        Set
            Me.q03listaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-soma")> _
    Public Property Q03soma() As Long
        Get
            Return Me.q03somaField
        End Get
        Set
            Me.q03somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03somaSpecified() As Boolean
        Get
            Return Me.q03somaFieldSpecified
        End Get
        Set
            Me.q03somaFieldSpecified = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")> _
Public Class AnexoOTypeQ03linha

    ''' <summary>
    ''' The schema's positiveInteger maps to String here, so the row number travels as text such as
    ''' "3", and nothing in this class converts or compares it. A Nothing value omits Q03-1, since
    ''' this member has no Specified flag.
    ''' </summary>
    Private q031Field As String

    Private q032Field As Long

    Private q032FieldSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q03-1", DataType:="positiveInteger")> _
    Public Property Q031() As String
        Get
            Return Me.q031Field
        End Get
        Set
            Me.q031Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-2")> _
    Public Property Q032() As Long
        Get
            Return Me.q032Field
        End Get
        Set
            Me.q032Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q032Specified() As Boolean
        Get
            Return Me.q032FieldSpecified
        End Get
        Set
            Me.q032FieldSpecified = value
        End Set
    End Property

End Class
