''' <summary>
''' Carries an annex table for XmlSerializer as an array of AnexoPTypeQ03linha rows, wrapped in
''' Q03-lista, plus a Long Q03soma total with its own Specified flag. Each row pairs a text Q03-1
''' with a Long Q03-2, whose flag decides whether that amount is written. The shape matches the O
''' annex classes but shares no type with them, so a change to one pair does not reach the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")> _
Public Class AnexoPType
    
    Private q03listaField() As AnexoPTypeQ03linha
    
    Private q03somaField As Long
    
    ''' <summary>
    ''' Because the default is False, a total of 0 and a total never set look the same to the
    ''' serializer: neither is written until this is True.
    ''' </summary>
    Private q03somaFieldSpecified As Boolean

    <System.Xml.Serialization.XmlArrayItemAttribute("Q03-linha", IsNullable:=false), _
     System.Xml.Serialization.XmlArrayAttribute("Q03-lista")> _
    Public Property Q03lista() As AnexoPTypeQ03linha()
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
Public Class AnexoPTypeQ03linha

    Private q031Field As String

    Private q032Field As Long

    ''' <summary>
    ''' Example: a row with Q031 "1", Q032 500 and this flag True writes
    ''' &lt;Q03-linha&gt;&lt;Q03-1&gt;1&lt;/Q03-1&gt;&lt;Q03-2&gt;500&lt;/Q03-2&gt;&lt;/Q03-linha&gt;.
    ''' With the flag False, only the Q03-1 element appears in that row.
    ''' </summary>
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
