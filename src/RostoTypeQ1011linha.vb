' One XML-serializable row of six text members mapped to Q10-11 elements of the IES-DA 2015
' namespace, written and read by XmlSerializer in declaration order. No member has a Specified
' flag, because a String can be Nothing: Nothing omits the element and any other value writes it.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Partial Public Class RostoTypeQ1011linha
    
    ''' <summary>
    ''' Stored and returned unchanged; this class applies no length, pattern or character check to
    ''' any of its six values.
    ''' </summary>
    Private q1011A0013Field As String
    
    Private q1011A0029Field As String
    
    Private q1011A0030Field As String
    
    Private q1011A0015Field As String
    
    Private q1011A0031Field As String
    
    Private q1011A0032Field As String
    
    ''' <summary>
    ''' Declared first, so written first; the output order A0013, A0029, A0030, A0015, A0031, A0032
    ''' follows declaration, not the numbers in the names.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-11-A0013")>  _
    Public Property Q1011A0013() As String
        Get
            Return Me.q1011A0013Field
        End Get
        Set
            Me.q1011A0013Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-11-A0029")>  _
    Public Property Q1011A0029() As String
        Get
            Return Me.q1011A0029Field
        End Get
        Set
            Me.q1011A0029Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-11-A0030")>  _
    Public Property Q1011A0030() As String
        Get
            Return Me.q1011A0030Field
        End Get
        Set
            Me.q1011A0030Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-11-A0015")>  _
    Public Property Q1011A0015() As String
        Get
            Return Me.q1011A0015Field
        End Get
        Set
            Me.q1011A0015Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-11-A0031")>  _
    Public Property Q1011A0031() As String
        Get
            Return Me.q1011A0031Field
        End Get
        Set
            Me.q1011A0031Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last element of the row; markup characters in the text are escaped on output, so "&lt;"
    ''' becomes "&amp;lt;".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-11-A0032")>  _
    Public Property Q1011A0032() As String
        Get
            Return Me.q1011A0032Field
        End Get
        Set
            Me.q1011A0032Field = value
        End Set
    End Property
End Class
