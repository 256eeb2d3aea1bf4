' One XML-serializable row pairing a key, kept as text under the positiveInteger schema type, with
' a Decimal amount that is written only while Q07A08092Specified is True.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Partial Public Class AnexoATypeQ07A0809linha
    
    Private q07A08091Field As String
    
    Private q07A08092Field As Decimal
    
    Private q07A08092FieldSpecified As Boolean
    
    ''' <summary>
    ''' The setter stores the key as given, for example "2", with no parsing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-A0809-1", DataType:="positiveInteger")>  _
    Public Property Q07A08091() As String
        Get
            Return Me.q07A08091Field
        End Get
        Set
            Me.q07A08091Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-A0809-2")>  _
    Public Property Q07A08092() As Decimal
        Get
            Return Me.q07A08092Field
        End Get
        Set
            Me.q07A08092Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The amount's setter leaves this False, so setting Q07A08092 to 75 alone writes only the
    ''' Q07-A0809-1 element, if the key is set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A08092Specified() As Boolean
        Get
            Return Me.q07A08092FieldSpecified
        End Get
        Set
            Me.q07A08092FieldSpecified = value
        End Set
    End Property
End Class
