' Maps an XML annex onto two plain data classes that XmlSerializer reads and writes: AnexoRType
' holds single-value elements plus a list, and each list entry is an AnexoRTypeQ04linha. Neither
' class computes or checks anything, since every property only stores and returns its backing
' field, so any validation against the schema is left to the code that builds or consumes these
' objects. Optional numeric and Boolean elements come in pairs of a value property and a Boolean
' XxxSpecified property. The serializer writes such an element only when its flag is True, and
' sets the flag True when it reads the element, so callers must set both members of a pair before
' serializing.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' Serializable lets runtime serializers copy the private fields, DebuggerStepThrough makes the
''' debugger step over these accessors, DesignerCategory("code") keeps the IDE from opening the
''' class in a designer, and XmlType places the type in the namespace the schema uses.
''' </summary>
<  _
 GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 SerializableAttribute(),  _
 DebuggerStepThroughAttribute(),  _
 DesignerCategoryAttribute("code"),  _
 XmlTypeAttribute(Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoRType
    
    ''' <summary>
    ''' Integer fields default to 0, so a document read without this element still leaves 0 here;
    ''' only the paired flag tells an absent element from an explicit zero.
    ''' </summary>
    Private q031Field As Integer
    
    ''' <summary>
    ''' Starts False, so a new instance writes no Q03-1 element until a caller sets Q031Specified to
    ''' True.
    ''' </summary>
    Private q031FieldSpecified As Boolean
    
    Private q032Field As Integer
    
    Private q032FieldSpecified As Boolean
    
    ''' <summary>
    ''' Nothing by default, and while it is Nothing no Q04-lista wrapper is written; otherwise each
    ''' array entry becomes one Q04-linha child, in array order.
    ''' </summary>
    Private q04listaField() As AnexoRTypeQ04linha
    
    ''' <summary>
    ''' Q05-R109 is the one Integer in the Q05 group; R110 to R116 are Decimal, so they hold
    ''' fractional amounts such as 1500.25 exactly rather than as binary floating point.
    ''' </summary>
    Private q05R109Field As Integer
    
    Private q05R109FieldSpecified As Boolean
    
    Private q05R110Field As Decimal
    
    Private q05R110FieldSpecified As Boolean
    
    Private q05R111Field As Decimal
    
    Private q05R111FieldSpecified As Boolean
    
    Private q05R112Field As Decimal
    
    Private q05R112FieldSpecified As Boolean
    
    Private q05R113Field As Decimal
    
    Private q05R113FieldSpecified As Boolean
    
    Private q05R114Field As Decimal
    
    Private q05R114FieldSpecified As Boolean
    
    Private q05R115Field As Decimal
    
    Private q05R115FieldSpecified As Boolean
    
    Private q05R116Field As Decimal
    
    Private q05R116FieldSpecified As Boolean
    
    ''' <summary>
    ''' The element name carries hyphens that a Visual Basic identifier cannot, which is why the XML
    ''' name is given explicitly here and on every other mapped property.
    ''' </summary>
    <XmlElementAttribute("Q03-1")>  _
    Public Property Q031() As Integer
        Get
            Return Me.q031Field
        End Get
        Set
            Me.q031Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore stops the flag from becoming an element of its own; the serializer still finds it
    ''' through the Name plus Specified naming convention, so renaming one property of a pair
    ''' without the other ends the pairing and the value is then always written.
    ''' </summary>
    <XmlIgnoreAttribute()>  _
    Public Property Q031Specified() As Boolean
        Get
            Return Me.q031FieldSpecified
        End Get
        Set
            Me.q031FieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute("Q03-2")>  _
    Public Property Q032() As Integer
        Get
            Return Me.q032Field
        End Get
        Set
            Me.q032Field = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property Q032Specified() As Boolean
        Get
            Return Me.q032FieldSpecified
        End Get
        Set
            Me.q032FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray names the wrapper element and XmlArrayItem the element for each entry; with
    ''' IsNullable False no xsi:nil entry is written for a Nothing item. Reading builds a new array
    ''' sized to the entries found and assigns it through this setter.
    ''' </summary>
    <XmlArrayItemAttribute("Q04-linha", IsNullable:=false),  _
     XmlArrayAttribute("Q04-lista")>  _
    Public Property Q04lista() As AnexoRTypeQ04linha()
        Get
            Return Me.q04listaField
        End Get
        Set
            Me.q04listaField = value
        End Set
    End Property
    
    <XmlElementAttribute("Q05-R109")>  _
    Public Property Q05R109() As Integer
        Get
            Return Me.q05R109Field
        End Get
        Set
            Me.q05R109Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The setter only stores the flag and nothing ties it to its value, so resetting Q05R109 to 0
    ''' leaves the flag as it was, and a True flag then writes 0.
    ''' </summary>
    <XmlIgnoreAttribute()>  _
    Public Property Q05R109Specified() As Boolean
        Get
            Return Me.q05R109FieldSpecified
        End Get
        Set
            Me.q05R109FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Worked case: Q05R110 = 1500.25D with Q05R110Specified = True writes
    ''' &lt;Q05-R110&gt;1500.25&lt;/Q05-R110&gt;; with the flag left False the value stays in memory
    ''' but nothing is written. Decimals are written with the invariant culture, so the separator is
    ''' always a dot.
    ''' </summary>
    <XmlElementAttribute("Q05-R110")>  _
    Public Property Q05R110() As Decimal
        Get
            Return Me.q05R110Field
        End Get
        Set
            Me.q05R110Field = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property Q05R110Specified() As Boolean
        Get
            Return Me.q05R110FieldSpecified
        End Get
        Set
            Me.q05R110FieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute("Q05-R111")>  _
    Public Property Q05R111() As Decimal
        Get
            Return Me.q05R111Field
        End Get
        Set
            Me.q05R111Field = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property Q05R111Specified() As Boolean
        Get
            Return Me.q05R111FieldSpecified
        End Get
        Set
            Me.q05R111FieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute("Q05-R112")>  _
    Public Property Q05R112() As Decimal
        Get
            Return Me.q05R112Field
        End Get
        Set
            Me.q05R112Field = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property Q05R112Specified() As Boolean
        Get
            Return Me.q05R112FieldSpecified
        End Get
        Set
            Me.q05R112FieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute("Q05-R113")>  _
    Public Property Q05R113() As Decimal
        Get
            Return Me.q05R113Field
        End Get
        Set
            Me.q05R113Field = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property Q05R113Specified() As Boolean
        Get
            Return Me.q05R113FieldSpecified
        End Get
        Set
            Me.q05R113FieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute("Q05-R114")>  _
    Public Property Q05R114() As Decimal
        Get
            Return Me.q05R114Field
        End Get
        Set
            Me.q05R114Field = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property Q05R114Specified() As Boolean
        Get
            Return Me.q05R114FieldSpecified
        End Get
        Set
            Me.q05R114FieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute("Q05-R115")>  _
    Public Property Q05R115() As Decimal
        Get
            Return Me.q05R115Field
        End Get
        Set
            Me.q05R115Field = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property Q05R115Specified() As Boolean
        Get
            Return Me.q05R115FieldSpecified
        End Get
        Set
            Me.q05R115FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The class never derives this or any other Q05 value from the Q04 entries; whatever the
    ''' caller stores is what gets written.
    ''' </summary>
    <XmlElementAttribute("Q05-R116")>  _
    Public Property Q05R116() As Decimal
        Get
            Return Me.q05R116Field
        End Get
        Set
            Me.q05R116Field = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property Q05R116Specified() As Boolean
        Get
            Return Me.q05R116FieldSpecified
        End Get
        Set
            Me.q05R116FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' AnonymousType True marks the schema type as defined inline under its list element, so it has no
''' type name of its own; it shares the parent's namespace.
''' </summary>
<  _
 GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 SerializableAttribute(),  _
 DebuggerStepThroughAttribute(),  _
 DesignerCategoryAttribute("code"),  _
 XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoRTypeQ04linha
    
    ''' <summary>
    ''' String fields carry no Specified flag: a Nothing string leaves its element out, and any
    ''' other value is written as given.
    ''' </summary>
    Private q041Field As String
    
    ''' <summary>
    ''' Kept as text rather than a number, so leading zeros survive a round trip.
    ''' </summary>
    Private q04sedecodpostalField As String
    
    Private q04sedeunifuncionalField As String
    
    Private q043Field As String
    
    Private q044Field As String
    
    Private q045Field As String
    
    Private q046Field As String
    
    ''' <summary>
    ''' Q04-7 and Q04-8 are Integer pairs ahead of the R rows, and each needs its flag set just like
    ''' the Decimal rows below.
    ''' </summary>
    Private q047Field As Integer
    
    Private q047FieldSpecified As Boolean
    
    Private q048Field As Integer
    
    Private q048FieldSpecified As Boolean
    
    Private q049Field As String
    
    Private q0410Field As String
    
    Private q0411Field As String
    
    Private q0412Field As String
    
    ''' <summary>
    ''' Within each entry Q04-R101 is Integer and R102 to R108 are Decimal, the same split as
    ''' Q05-R109 against R110 to R116 in AnexoRType.
    ''' </summary>
    Private q04R101Field As Integer
    
    Private q04R101FieldSpecified As Boolean
    
    Private q04R102Field As Decimal
    
    Private q04R102FieldSpecified As Boolean
    
    Private q04R103Field As Decimal
    
    Private q04R103FieldSpecified As Boolean
    
    Private q04R104Field As Decimal
    
    Private q04R104FieldSpecified As Boolean
    
    Private q04R105Field As Decimal
    
    Private q04R105FieldSpecified As Boolean
    
    Private q04R106Field As Decimal
    
    Private q04R106FieldSpecified As Boolean
    
    Private q04R107Field As Decimal
    
    Private q04R107FieldSpecified As Boolean
    
    Private q04R108Field As Decimal
    
    Private q04R108FieldSpecified As Boolean
    
    Private q0413Field As Integer
    
    Private q0413FieldSpecified As Boolean
    
    ''' <summary>
    ''' A Boolean with its own flag has three states: flag False omits Q04-14-15, flag True with a
    ''' False value writes false, and flag True with a True value writes true.
    ''' </summary>
    Private q041415Field As Boolean
    
    Private q041415FieldSpecified As Boolean
    
    ''' <summary>
    ''' Q04-1 opens each entry and, like every string here, gets no length or format check in its
    ''' setter.
    ''' </summary>
    <XmlElementAttribute("Q04-1")>  _
    Public Property Q041() As String
        Get
            Return Me.q041Field
        End Get
        Set
            Me.q041Field = value
        End Set
    End Property
    
    <XmlElementAttribute("Q04-sede-cod-postal")>  _
    Public Property Q04sedecodpostal() As String
        Get
            Return Me.q04sedecodpostalField
        End Get
        Set
            Me.q04sedecodpostalField = value
        End Set
    End Property
    
    <XmlElementAttribute("Q04-sede-uni-funcional")>  _
    Public Property Q04sedeunifuncional() As String
        Get
            Return Me.q04sedeunifuncionalField
        End Get
        Set
            Me.q04sedeunifuncionalField = value
        End Set
    End Property
    
    <XmlElementAttribute("Q04-3")>  _
    Public Property Q043() As String
        Get
            Return Me.q043Field
        End Get
        Set
            Me.q043Field = value
        End Set
    End Property
    
    <XmlElementAttribute("Q04-4")>  _
    Public Property Q044() As String
        Get
            Return Me.q044Field
        End Get
        Set
            Me.q044Field = value
        End Set
    End Property
    
    <XmlElementAttribute("Q04-5")>  _
    Public Property Q045() As String
        Get
            Return Me.q045Field
        End Get
        Set
            Me.q045Field = value
        End Set
    End Property
    
    <XmlElementAttribute("Q04-6")>  _
    Public Property Q046() As String
        Get
            Return Me.q046Field
        End Get
        Set
            Me.q046Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Worked case: Q047 = 3 with Q047Specified left False writes no Q04-7 element, and reading
    ''' that XML back gives Q047 = 0 with the flag False.
    ''' </summary>
    <XmlElementAttribute("Q04-7")>  _
    Public Property Q047() As Integer
        Get
            Return Me.q047Field
        End Get
        Set
            Me.q047Field = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property Q047Specified() As Boolean
        Get
            Return Me.q047FieldSpecified
        End Get
        Set
            Me.q047FieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute("Q04-8")>  _
    Public Property Q048() As Integer
        Get
            Return Me.q048Field
        End Get
        Set
            Me.q048Field = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property Q048Specified() As Boolean
        Get
            Return Me.q048FieldSpecified
        End Get
        Set
            Me.q048FieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute("Q04-9")>  _
    Public Property Q049() As String
        Get
            Return Me.q049Field
        End Get
        Set
            Me.q049Field = value
        End Set
    End Property
    
    <XmlElementAttribute("Q04-10")>  _
    Public Property Q0410() As String
        Get
            Return Me.q0410Field
        End Get
        Set
            Me.q0410Field = value
        End Set
    End Property
    
    <XmlElementAttribute("Q04-11")>  _
    Public Property Q0411() As String
        Get
            Return Me.q0411Field
        End Get
        Set
            Me.q0411Field = value
        End Set
    End Property
    
    <XmlElementAttribute("Q04-12")>  _
    Public Property Q0412() As String
        Get
            Return Me.q0412Field
        End Get
        Set
            Me.q0412Field = value
        End Set
    End Property
    
    <XmlElementAttribute("Q04-R101")>  _
    Public Property Q04R101() As Integer
        Get
            Return Me.q04R101Field
        End Get
        Set
            Me.q04R101Field = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property Q04R101Specified() As Boolean
        Get
            Return Me.q04R101FieldSpecified
        End Get
        Set
            Me.q04R101FieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute("Q04-R102")>  _
    Public Property Q04R102() As Decimal
        Get
            Return Me.q04R102Field
        End Get
        Set
            Me.q04R102Field = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property Q04R102Specified() As Boolean
        Get
            Return Me.q04R102FieldSpecified
        End Get
        Set
            Me.q04R102FieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute("Q04-R103")>  _
    Public Property Q04R103() As Decimal
        Get
            Return Me.q04R103Field
        End Get
        Set
            Me.q04R103Field = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property Q04R103Specified() As Boolean
        Get
            Return Me.q04R103FieldSpecified
        End Get
        Set
            Me.q04R103FieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute("Q04-R104")>  _
    Public Property Q04R104() As Decimal
        Get
            Return Me.q04R104Field
        End Get
        Set
            Me.q04R104Field = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property Q04R104Specified() As Boolean
        Get
            Return Me.q04R104FieldSpecified
        End Get
        Set
            Me.q04R104FieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute("Q04-R105")>  _
    Public Property Q04R105() As Decimal
        Get
            Return Me.q04R105Field
        End Get
        Set
            Me.q04R105Field = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property Q04R105Specified() As Boolean
        Get
            Return Me.q04R105FieldSpecified
        End Get
        Set
            Me.q04R105FieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute("Q04-R106")>  _
    Public Property Q04R106() As Decimal
        Get
            Return Me.q04R106Field
        End Get
        Set
            Me.q04R106Field = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property Q04R106Specified() As Boolean
        Get
            Return Me.q04R106FieldSpecified
        End Get
        Set
            Me.q04R106FieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute("Q04-R107")>  _
    Public Property Q04R107() As Decimal
        Get
            Return Me.q04R107Field
        End Get
        Set
            Me.q04R107Field = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property Q04R107Specified() As Boolean
        Get
            Return Me.q04R107FieldSpecified
        End Get
        Set
            Me.q04R107FieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute("Q04-R108")>  _
    Public Property Q04R108() As Decimal
        Get
            Return Me.q04R108Field
        End Get
        Set
            Me.q04R108Field = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property Q04R108Specified() As Boolean
        Get
            Return Me.q04R108FieldSpecified
        End Get
        Set
            Me.q04R108FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like Q04-7 and Q04-8, Q04-13 is an Integer written only when Q0413Specified is True.
    ''' </summary>
    <XmlElementAttribute("Q04-13")>  _
    Public Property Q0413() As Integer
        Get
            Return Me.q0413Field
        End Get
        Set
            Me.q0413Field = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property Q0413Specified() As Boolean
        Get
            Return Me.q0413FieldSpecified
        End Get
        Set
            Me.q0413FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as true or false; on reading, the XML Schema Boolean forms are accepted, including 1
    ''' and 0.
    ''' </summary>
    <XmlElementAttribute("Q04-14-15")>  _
    Public Property Q041415() As Boolean
        Get
            Return Me.q041415Field
        End Get
        Set
            Me.q041415Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' After deserializing, check this flag before trusting Q041415, since False here means the
    ''' element was absent and Q041415 simply kept its default of False.
    ''' </summary>
    <XmlIgnoreAttribute()>  _
    Public Property Q041415Specified() As Boolean
        Get
            Return Me.q041415FieldSpecified
        End Get
        Set
            Me.q041415FieldSpecified = value
        End Set
    End Property
End Class
