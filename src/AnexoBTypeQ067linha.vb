''' <summary>
''' Holds one row of table Q067 for XML serialization, mapping each property to a hyphenated element
''' name; the two numeric values are written only when their paired Specified flag is True, and the
''' two strings are left out when Nothing.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoBTypeQ067linha

    ''' <summary>
    ''' A Decimal cannot be Nothing, so the default 0 looks the same as an absent value without the
    ''' flag below.
    ''' </summary>
    Private q067B1650Field As Decimal

    Private q067B1650FieldSpecified As Boolean

    Private q067B1652Field As String

    Private q067B1653Field As Integer

    Private q067B1653FieldSpecified As Boolean

    Private q067B1654Field As String

    <Global.System.Xml.Serialization.XmlElementAttribute("Q067-B1650")>  _
    Public Property Q067B1650() As Decimal
        Get
            Return Me.q067B1650Field
        End Get
        Set
            Me.q067B1650Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer writes Q067-B1650 only when this is True and sets it True when reading that
    ''' element, so setting Q067B1650 alone leaves the element out.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q067B1650Specified() As Boolean
        Get
            Return Me.q067B1650FieldSpecified
        End Get
        Set
            Me.q067B1650FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Typed String because XmlSerializer maps xs:positiveInteger to String; a value such as "12"
    ''' becomes the element text.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q067-B1652", DataType:="positiveInteger")>  _
    Public Property Q067B1652() As String
        Get
            Return Me.q067B1652Field
        End Get
        Set
            Me.q067B1652Field = value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q067-B1653")>  _
    Public Property Q067B1653() As Integer
        Get
            Return Me.q067B1653Field
        End Get
        Set
            Me.q067B1653Field = value
        End Set
    End Property

    ''' <summary>
    ''' Same rule as Q067B1650Specified: while False, Q067-B1653 is not written, even if Q067B1653
    ''' holds 5.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q067B1653Specified() As Boolean
        Get
            Return Me.q067B1653FieldSpecified
        End Get
        Set
            Me.q067B1653FieldSpecified = value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q067-B1654")>  _
    Public Property Q067B1654() As String
        Get
            Return Me.q067B1654Field
        End Get
        Set
            Me.q067B1654Field = value
        End Set
    End Property
End Class
