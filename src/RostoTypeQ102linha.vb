' One XML-serializable row of six text values bound to the Q10-2 elements of the IES-DA 2015
' namespace, serialized by XmlSerializer in declaration order. There are no Specified companions:
' a Nothing string is simply not written, and every other value appears as its own element.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Partial Public Class RostoTypeQ102linha
    
    ''' <summary>
    ''' Plain strings throughout, so numeric-looking input such as "0042" is kept as typed, leading
    ''' zeros included.
    ''' </summary>
    Private q102A0005Field As String
    
    Private q102A0025Field As String
    
    Private q102A0026Field As String
    
    Private q102A0007Field As String
    
    Private q102A0027Field As String
    
    Private q102A0028Field As String
    
    ''' <summary>
    ''' Written first; the order A0005, A0025, A0026, A0007, A0027, A0028 comes from declaration, so
    ''' moving a property moves its element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-2-A0005")>  _
    Public Property Q102A0005() As String
        Get
            Return Me.q102A0005Field
        End Get
        Set
            Me.q102A0005Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-2-A0025")>  _
    Public Property Q102A0025() As String
        Get
            Return Me.q102A0025Field
        End Get
        Set
            Me.q102A0025Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-2-A0026")>  _
    Public Property Q102A0026() As String
        Get
            Return Me.q102A0026Field
        End Get
        Set
            Me.q102A0026Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-2-A0007")>  _
    Public Property Q102A0007() As String
        Get
            Return Me.q102A0007Field
        End Get
        Set
            Me.q102A0007Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-2-A0027")>  _
    Public Property Q102A0027() As String
        Get
            Return Me.q102A0027Field
        End Get
        Set
            Me.q102A0027Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last element of the row; reading XML assigns it through this setter, and a missing element
    ''' leaves it Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-2-A0028")>  _
    Public Property Q102A0028() As String
        Get
            Return Me.q102A0028Field
        End Get
        Set
            Me.q102A0028Field = value
        End Set
    End Property
End Class
