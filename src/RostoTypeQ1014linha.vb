' One XML-serializable row of six strings mapped to the Q10-14 elements of the IES-DA 2015
' namespace, which XmlSerializer handles through the public properties in the order they are
' declared. With no Specified flags, presence rests on each string alone: Nothing leaves its
' element out, and anything else is written.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Partial Public Class RostoTypeQ1014linha
    
    ''' <summary>
    ''' Each backing field starts as Nothing, so a new row writes no children until values are
    ''' assigned.
    ''' </summary>
    Private q1014A0017Field As String
    
    Private q1014A0033Field As String
    
    Private q1014A0034Field As String
    
    Private q1014A0019Field As String
    
    Private q1014A0035Field As String
    
    Private q1014A0036Field As String
    
    ''' <summary>
    ''' First in the output; the sequence A0017, A0033, A0034, A0019, A0035, A0036 is fixed by
    ''' declaration order rather than numeric order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-14-A0017")>  _
    Public Property Q1014A0017() As String
        Get
            Return Me.q1014A0017Field
        End Get
        Set
            Me.q1014A0017Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-14-A0033")>  _
    Public Property Q1014A0033() As String
        Get
            Return Me.q1014A0033Field
        End Get
        Set
            Me.q1014A0033Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-14-A0034")>  _
    Public Property Q1014A0034() As String
        Get
            Return Me.q1014A0034Field
        End Get
        Set
            Me.q1014A0034Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-14-A0019")>  _
    Public Property Q1014A0019() As String
        Get
            Return Me.q1014A0019Field
        End Get
        Set
            Me.q1014A0019Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-14-A0035")>  _
    Public Property Q1014A0035() As String
        Get
            Return Me.q1014A0035Field
        End Get
        Set
            Me.q1014A0035Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Final element; the getter returns exactly what the setter stored, with no trimming or
    ''' conversion.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-14-A0036")>  _
    Public Property Q1014A0036() As String
        Get
            Return Me.q1014A0036Field
        End Get
        Set
            Me.q1014A0036Field = value
        End Set
    End Property
End Class
