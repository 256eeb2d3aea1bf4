' Holds one row of a table for XML serialization: a positive-integer element kept as text, plus an
' optional decimal element that is written only when its Specified flag is true.
Option Strict Off
Option Explicit On

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2012", AnonymousType:=True)> _
Public Class AnexoBTypeQ07B1713linha

    Private Q07B17131Field As String

    ''' <summary>
    ''' Left at zero until set, and zero is still omitted from the XML unless the flag below is
    ''' true.
    ''' </summary>
    Private Q07B17132Field As Decimal

    Private Q07B17132FieldSpecified As Boolean

    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-B1713-1", DataType:="positiveInteger")> _
    Public Property Q07B17131() As String
        Get
            Return Me.Q07B17131Field
        End Get
        Set(ByVal value As String)
            Me.Q07B17131Field = Value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-B1713-2")> _
    Public Property Q07B17132() As Decimal
        Get
            Return Me.Q07B17132Field
        End Get
        Set(ByVal value As Decimal)
            ' Setting the amount does not set Q07B17132Specified, so callers must also set that
            ' flag or the element will not be written.
            Me.Q07B17132Field = Value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07B17132Specified() As Boolean
        Get
            Return Me.Q07B17132FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' XmlSerializer pairs this XmlIgnore'd flag with Q07B17132 by name, and sets it to
            ' True when the element is read.
            Me.Q07B17132FieldSpecified = Value
        End Set
    End Property
End Class
