''' <summary>
''' Represents one row of a Q07 table for XmlSerializer. It is marked as an anonymous type because
''' its schema definition sits inline inside its parent's element. It holds a text row number and
''' two Decimal amounts. Each amount is paired with a flag that decides whether its element is
''' written, and reading sets that flag when the element is present.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")> _
Public Class AnexoQTypeQ07linha
    
    ''' <summary>
    ''' Nothing omits Q07-1, since a String member has no Specified flag. The positiveInteger data
    ''' type travels as text here, not as a number.
    ''' </summary>
    Private q071Field As String
    
    Private q072Field As Decimal
    
    Private q072FieldSpecified As Boolean
    
    ''' <summary>
    ''' Independent of Q072's flag, so a row may carry either amount, both or neither.
    ''' </summary>
    Private q073Field As Decimal
    
    Private q073FieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-1", DataType:="positiveInteger")> _
    Public Property Q071() As String
        Get
            Return Me.q071Field
        End Get
        Set
            Me.q071Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-2")> _
    Public Property Q072() As Decimal
        Get
            Return Me.q072Field
        End Get
        Set
            Me.q072Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q072Specified() As Boolean
        Get
            Return Me.q072FieldSpecified
        End Get
        Set
            Me.q072FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-3")> _
    Public Property Q073() As Decimal
        Get
            Return Me.q073Field
        End Get
        Set
            Me.q073Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q073Specified() As Boolean
        Get
            Return Me.q073FieldSpecified
        End Get
        Set
            Me.q073FieldSpecified = value
        End Set
    End Property
End Class
