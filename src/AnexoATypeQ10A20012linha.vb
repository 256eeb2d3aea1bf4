' One XML-serializable row of two text members followed by seven Decimal amounts, which
' XmlSerializer writes in declaration order under the IES-DA 2015 namespace. Each amount has an
' XmlIgnore Boolean ending in Specified. That flag decides whether its element is written and
' records whether one was read, since a Decimal alone cannot be absent. The two strings need no
' flag, because Nothing already omits them.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Partial Public Class AnexoATypeQ10A20012linha
    
    ''' <summary>
    ''' Kept as text despite the positiveInteger schema type; the setter stores "7" or "007" exactly
    ''' as given, with no parsing.
    ''' </summary>
    Private q10A2001Field As String
    
    ''' <summary>
    ''' Plain string with no DataType, so any text is accepted; the serializer only escapes markup
    ''' characters, writing "&amp;" as "&amp;amp;".
    ''' </summary>
    Private q10A2002Field As String
    
    ''' <summary>
    ''' First of seven amounts that share one pattern: a Decimal starting at 0 and a flag starting
    ''' False.
    ''' </summary>
    Private q10A200121Field As Decimal
    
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
    ''' Written before Q10-A2002 and the seven amounts, because XmlSerializer follows declaration
    ''' order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-A2001", DataType:="positiveInteger")>  _
    Public Property Q10A2001() As String
        Get
            Return Me.q10A2001Field
        End Get
        Set
            Me.q10A2001Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-A2002")>  _
    Public Property Q10A2002() As String
        Get
            Return Me.q10A2002Field
        End Get
        Set
            Me.q10A2002Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The attribute fixes the XML name, so property Q10A200121 writes element Q10-A2001-2-1, and
    ''' renaming the property would not change it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-A2001-2-1")>  _
    Public Property Q10A200121() As Decimal
        Get
            Return Me.q10A200121Field
        End Get
        Set
            Me.q10A200121Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing links this flag to Q10A200121: assigning 40.5 alone writes no element until this is
    ''' set to True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10A200121Specified() As Boolean
        Get
            Return Me.q10A200121FieldSpecified
        End Get
        Set
            Me.q10A200121FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-A2001-2-2")>  _
    Public Property Q10A200122() As Decimal
        Get
            Return Me.q10A200122Field
        End Get
        Set
            Me.q10A200122Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10A200122Specified() As Boolean
        Get
            Return Me.q10A200122FieldSpecified
        End Get
        Set
            Me.q10A200122FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-A2001-2-3")>  _
    Public Property Q10A200123() As Decimal
        Get
            Return Me.q10A200123Field
        End Get
        Set
            Me.q10A200123Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' After deserialization this is True exactly when Q10-A2001-2-3 appeared, which is the only
    ''' way to tell a read 0 from a missing value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10A200123Specified() As Boolean
        Get
            Return Me.q10A200123FieldSpecified
        End Get
        Set
            Me.q10A200123FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-A2001-2-4")>  _
    Public Property Q10A200124() As Decimal
        Get
            Return Me.q10A200124Field
        End Get
        Set
            Me.q10A200124Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10A200124Specified() As Boolean
        Get
            Return Me.q10A200124FieldSpecified
        End Get
        Set
            Me.q10A200124FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Amounts keep their Decimal scale on output, so 3.10 is written as "3.10", with a period in
    ''' any culture.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-A2001-2-5")>  _
    Public Property Q10A200125() As Decimal
        Get
            Return Me.q10A200125Field
        End Get
        Set
            Me.q10A200125Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10A200125Specified() As Boolean
        Get
            Return Me.q10A200125FieldSpecified
        End Get
        Set
            Me.q10A200125FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Negative values pass through unchanged; nothing in the class limits the range of any amount.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-A2001-2-6")>  _
    Public Property Q10A200126() As Decimal
        Get
            Return Me.q10A200126Field
        End Get
        Set
            Me.q10A200126Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10A200126Specified() As Boolean
        Get
            Return Me.q10A200126FieldSpecified
        End Get
        Set
            Me.q10A200126FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-A2001-2-7")>  _
    Public Property Q10A200127() As Decimal
        Get
            Return Me.q10A200127Field
        End Get
        Set
            Me.q10A200127Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last flag of the row; with all seven False and both strings Nothing, the row has no child
    ''' elements.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10A200127Specified() As Boolean
        Get
            Return Me.q10A200127FieldSpecified
        End Get
        Set
            Me.q10A200127FieldSpecified = value
        End Set
    End Property
End Class
