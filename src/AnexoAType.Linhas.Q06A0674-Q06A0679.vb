' Two XML-serializable row classes, each mapping one repeated line onto elements in the IES-DA
' 2015 namespace. XmlSerializer reads and writes them through their public properties, in
' declaration order. Each value-type member has an XmlIgnore Boolean ending in Specified; the
' serializer checks it before writing the element and sets it to True when reading one, so a 0 and
' an absent element stay distinct. String members need no flag, because Nothing leaves the element
' out.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Partial Public Class AnexoATypeQ06A0674linha
    
    ''' <summary>
    ''' Kept as text under the positiveInteger schema type; the setter stores whatever it receives,
    ''' for example "1", without parsing or checking it.
    ''' </summary>
    Private q06A06741Field As String
    
    Private q06A06742Field As Decimal
    
    Private q06A06742FieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0674-1", DataType:="positiveInteger")>  _
    Public Property Q06A06741() As String
        Get
            Return Me.q06A06741Field
        End Get
        Set
            Me.q06A06741Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0674-2")>  _
    Public Property Q06A06742() As Decimal
        Get
            Return Me.q06A06742Field
        End Get
        Set
            Me.q06A06742Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set to True for Q06A06742 to be written; after a read, True means the element was
    ''' present, even if it held 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06A06742Specified() As Boolean
        Get
            Return Me.q06A06742FieldSpecified
        End Get
        Set
            Me.q06A06742FieldSpecified = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Partial Public Class AnexoATypeQ06A0679linha
    
    ''' <summary>
    ''' Row number kept as text, as in the other row class; no numeric range check happens here.
    ''' </summary>
    Private q06A0679Field As String
    
    Private q06A0673Field As Decimal
    
    Private q06A0673FieldSpecified As Boolean
    
    ''' <summary>
    ''' Integer, not Decimal like Q06A0673, so XML text such as "2.5" cannot be read into it; it too
    ''' is written only while its flag is True.
    ''' </summary>
    Private q06A0680Field As Integer
    
    Private q06A0680FieldSpecified As Boolean
    
    Private q06A0681Field As String
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0679", DataType:="positiveInteger")>  _
    Public Property Q06A0679() As String
        Get
            Return Me.q06A0679Field
        End Get
        Set
            Me.q06A0679Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0673")>  _
    Public Property Q06A0673() As Decimal
        Get
            Return Me.q06A0673Field
        End Get
        Set
            Me.q06A0673Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06A0673Specified() As Boolean
        Get
            Return Me.q06A0673FieldSpecified
        End Get
        Set
            Me.q06A0673FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0680")>  _
    Public Property Q06A0680() As Integer
        Get
            Return Me.q06A0680Field
        End Get
        Set
            Me.q06A0680Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06A0680Specified() As Boolean
        Get
            Return Me.q06A0680FieldSpecified
        End Get
        Set
            Me.q06A0680FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The only member after the key without a Specified flag; a Nothing string omits the element,
    ''' and any other string writes it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0681")>  _
    Public Property Q06A0681() As String
        Get
            Return Me.q06A0681Field
        End Get
        Set
            Me.q06A0681Field = value
        End Set
    End Property
End Class
