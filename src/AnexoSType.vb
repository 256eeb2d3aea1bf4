' Defines the classes that XmlSerializer maps to and from XML. AnexoSType holds an optional
' small-integer option, two repeated line lists and an id attribute, and the line classes carry
' the per-line text, integer, boolean and decimal fields. Deserialization fills the private
' backing fields through the public property setters, and serialization reads them back through
' the getters, writing elements in the order the properties are declared. Each value-typed element
' is paired with an XmlIgnore'd Specified flag that decides whether the element exists at all,
' while string and array members are left out when they are Nothing. No setter checks ranges,
' formats or required fields, so any value the .NET type allows is stored and written unchanged.
Imports System.Xml.Serialization


''' <summary>
''' The GeneratedCode, Serializable, DebuggerStepThrough and DesignerCategory attributes do not
''' affect the XML. XmlType sets the namespace that XmlSerializer uses for this type, so changing
''' that string makes existing documents fail to match on read. Because AnonymousType is not set
''' here, the type is treated as a named schema type, unlike the line classes below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoSType
    
    ''' <summary>
    ''' SByte limits the option to -128 through 127. A value outside that range fails when the
    ''' element text is converted on read, not in this class. The stored 0 of a fresh instance means
    ''' nothing on its own unless q03opcaoFieldSpecified is True.
    ''' </summary>
    Private q03opcaoField As SByte
    
    ''' <summary>
    ''' False by default, so a new AnexoSType writes no Q03-opcao element until a caller sets
    ''' Q03opcaoSpecified.
    ''' </summary>
    Private q03opcaoFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nothing and an empty array give different XML. Nothing omits the Q0405-lista wrapper
    ''' entirely, while a zero-length array writes an empty wrapper element.
    ''' </summary>
    Private q0405listaField() As AnexoSTypeQ0405linha
    
    ''' <summary>
    ''' Same storage pattern as q0405listaField, but for the separate Q0405A list. Each entry's own
    ''' members decide what goes inside every Q0405A-linha element.
    ''' </summary>
    Private q0405AlistaField() As AnexoSTypeQ0405Alinha
    
    ''' <summary>
    ''' Serialized as an XML attribute on the element that holds this object, not as a child
    ''' element. When it is Nothing, no id attribute is written.
    ''' </summary>
    Private idField As String
    
    ''' <summary>
    ''' The attribute supplies the real element name because "Q03-opcao" contains a hyphen that a VB
    ''' identifier cannot hold. Renaming the property leaves the XML unchanged, but editing this
    ''' string does not.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-opcao")>  _
    Public Property Q03opcao() As SByte
        Get
            ' Returns the stored value even when the Specified flag is False, so callers must
            ' check Q03opcaoSpecified to tell an absent option from a real 0.
            Return Me.q03opcaoField
        End Get
        Set
            Me.q03opcaoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer recognises the "&lt;member&gt;Specified" naming pattern. On write, Q03-opcao
    ''' is emitted only when this is True. On read, it is set to True when the element is present.
    ''' For example, Q03opcao = 2 with this flag False produces no element, and reading it back
    ''' gives 0 and False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03opcaoSpecified() As Boolean
        Get
            Return Me.q03opcaoFieldSpecified
        End Get
        Set
            ' Setting the flag does not touch the stored value. Turning it on without assigning
            ' Q03opcao writes the default 0.
            Me.q03opcaoFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray names the wrapper element and XmlArrayItem names each child, giving Q0405-lista
    ''' containing one Q0405-linha per array entry. IsNullable false means a Nothing entry in the
    ''' array is skipped instead of being written as a nil element, so the XML can hold fewer lines
    ''' than the array has slots.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q0405-lista"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Q0405-linha", IsNullable:=false)>  _
    Public Property Q0405lista() As AnexoSTypeQ0405linha()
        Get
            ' Hands out the stored array reference itself, so changing an element of the returned
            ' array changes this object's contents.
            Return Me.q0405listaField
        End Get
        Set
            Me.q0405listaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same wrapper-and-item mapping as Q0405lista, using the Q0405A-lista and Q0405A-linha names.
    ''' Both lists are independent, and either may be Nothing while the other is filled.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q0405A-lista"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Q0405A-linha", IsNullable:=false)>  _
    Public Property Q0405Alista() As AnexoSTypeQ0405Alinha()
        Get
            Return Me.q0405AlistaField
        End Get
        Set
            Me.q0405AlistaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because this is XmlAttribute rather than XmlElement, the value must be a plain string
    ''' without markup structure. Nothing omits the attribute, and there is no Specified flag
    ''' because a reference type already has a missing state.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
End Class

''' <summary>
''' AnonymousType true means this class maps to an unnamed type defined inline in the schema. It is
''' reached only through the Q0405-linha items of AnexoSType.Q0405lista and is never used as a named
''' type on its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoSTypeQ0405linha
    
    ''' <summary>
    ''' String elements need no Specified flag: Nothing omits the element, and any other value is
    ''' written as its text.
    ''' </summary>
    Private q040512paisField As String
    
    Private q040511designacaoField As String
    
    ''' <summary>
    ''' Integer elements are written in invariant digits, so a value such as 1500 is written as
    ''' "1500" whatever the current culture is.
    ''' </summary>
    Private q04052Field As Integer
    
    ''' <summary>
    ''' Distinguishes an absent Q0405-2 element from a genuine 0. Only this flag, not the value,
    ''' decides whether the element is written.
    ''' </summary>
    Private q04052FieldSpecified As Boolean
    
    Private q04053Field As String
    
    ''' <summary>
    ''' Stored as free text; nothing here checks the postal-code format, so validation has to happen
    ''' before serialization or against the schema.
    ''' </summary>
    Private q0405sedecodpostalField As String
    
    Private q0405sedeunifuncionalField As String
    
    Private q04055Field As String
    
    Private q04056Field As String
    
    Private q04057Field As String
    
    Private q04058Field As String
    
    ''' <summary>
    ''' q04059Field and q040510Field are the only integers in the block between Q0405-8 and
    ''' Q0405-11, and each has its own Specified flag.
    ''' </summary>
    Private q04059Field As Integer
    
    Private q04059FieldSpecified As Boolean
    
    Private q040510Field As Integer
    
    Private q040510FieldSpecified As Boolean
    
    Private q040511Field As String
    
    Private q040512Field As String
    
    ''' <summary>
    ''' A Boolean also needs a Specified flag, because otherwise every line would carry an explicit
    ''' false for an element that should be absent.
    ''' </summary>
    Private q04051314Field As Boolean
    
    Private q04051314FieldSpecified As Boolean
    
    ''' <summary>
    ''' Q0405-S101 is the only integer in the S-series. Q0405-S102 through Q0405-S127 are all
    ''' Decimal, which keeps exact base-10 amounts without binary floating-point rounding.
    ''' </summary>
    Private q0405S101Field As Integer
    
    Private q0405S101FieldSpecified As Boolean
    
    ''' <summary>
    ''' Each Decimal field from here to q0405S127Field follows the same value-plus-flag pairing as
    ''' the integers.
    ''' </summary>
    Private q0405S102Field As Decimal
    
    Private q0405S102FieldSpecified As Boolean
    
    Private q0405S103Field As Decimal
    
    Private q0405S103FieldSpecified As Boolean
    
    Private q0405S104Field As Decimal
    
    Private q0405S104FieldSpecified As Boolean
    
    Private q0405S105Field As Decimal
    
    Private q0405S105FieldSpecified As Boolean
    
    Private q0405S106Field As Decimal
    
    Private q0405S106FieldSpecified As Boolean
    
    Private q0405S107Field As Decimal
    
    Private q0405S107FieldSpecified As Boolean
    
    Private q0405S108Field As Decimal
    
    Private q0405S108FieldSpecified As Boolean
    
    Private q0405S109Field As Decimal
    
    Private q0405S109FieldSpecified As Boolean
    
    Private q0405S110Field As Decimal
    
    Private q0405S110FieldSpecified As Boolean
    
    Private q0405S111Field As Decimal
    
    Private q0405S111FieldSpecified As Boolean
    
    Private q0405S112Field As Decimal
    
    Private q0405S112FieldSpecified As Boolean
    
    Private q0405S113Field As Decimal
    
    Private q0405S113FieldSpecified As Boolean
    
    Private q0405S114Field As Decimal
    
    Private q0405S114FieldSpecified As Boolean
    
    Private q0405S115Field As Decimal
    
    Private q0405S115FieldSpecified As Boolean
    
    Private q0405S116Field As Decimal
    
    Private q0405S116FieldSpecified As Boolean
    
    Private q0405S117Field As Decimal
    
    Private q0405S117FieldSpecified As Boolean
    
    Private q0405S118Field As Decimal
    
    Private q0405S118FieldSpecified As Boolean
    
    Private q0405S119Field As Decimal
    
    Private q0405S119FieldSpecified As Boolean
    
    Private q0405S120Field As Decimal
    
    Private q0405S120FieldSpecified As Boolean
    
    Private q0405S121Field As Decimal
    
    Private q0405S121FieldSpecified As Boolean
    
    Private q0405S122Field As Decimal
    
    Private q0405S122FieldSpecified As Boolean
    
    Private q0405S123Field As Decimal
    
    Private q0405S123FieldSpecified As Boolean
    
    Private q0405S124Field As Decimal
    
    Private q0405S124FieldSpecified As Boolean
    
    Private q0405S125Field As Decimal
    
    Private q0405S125FieldSpecified As Boolean
    
    Private q0405S126Field As Decimal
    
    Private q0405S126FieldSpecified As Boolean
    
    Private q0405S127Field As Decimal
    
    Private q0405S127FieldSpecified As Boolean
    
    ''' <summary>
    ''' Serialization writes elements in property declaration order, so Q0405-1-2-pais comes before
    ''' Q0405-1-1-designacao despite the numbering. Moving this property changes the element
    ''' sequence in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405-1-2-pais")>  _
    Public Property Q040512pais() As String
        Get
            Return Me.q040512paisField
        End Get
        Set
            Me.q040512paisField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Text written as the element content. Characters such as "&amp;" or "&lt;" are escaped by the
    ''' serializer, not by this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405-1-1-designacao")>  _
    Public Property Q040511designacao() As String
        Get
            Return Me.q040511designacaoField
        End Get
        Set
            Me.q040511designacaoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The value is written only if Q04052Specified is True. Assigning Q04052 = 7 alone produces no
    ''' Q0405-2 element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405-2")>  _
    Public Property Q04052() As Integer
        Get
            Return Me.q04052Field
        End Get
        Set
            Me.q04052Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Set to True by XmlSerializer when a Q0405-2 element is read, and left False when the element
    ''' is missing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04052Specified() As Boolean
        Get
            Return Me.q04052FieldSpecified
        End Get
        Set
            Me.q04052FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q0405-3 sits between two numbered elements yet is a string, so it is omitted when Nothing
    ''' instead of through a flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405-3")>  _
    Public Property Q04053() As String
        Get
            Return Me.q04053Field
        End Get
        Set
            Me.q04053Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405-sede-cod-postal")>  _
    Public Property Q0405sedecodpostal() As String
        Get
            Return Me.q0405sedecodpostalField
        End Get
        Set
            Me.q0405sedecodpostalField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Another free-text element. Its position after Q0405-sede-cod-postal in the class fixes its
    ''' position in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405-sede-uni-funcional")>  _
    Public Property Q0405sedeunifuncional() As String
        Get
            Return Me.q0405sedeunifuncionalField
        End Get
        Set
            Me.q0405sedeunifuncionalField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q0405-5 through Q0405-8 are consecutive string elements, and each is omitted independently
    ''' when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405-5")>  _
    Public Property Q04055() As String
        Get
            Return Me.q04055Field
        End Get
        Set
            Me.q04055Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405-6")>  _
    Public Property Q04056() As String
        Get
            Return Me.q04056Field
        End Get
        Set
            Me.q04056Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405-7")>  _
    Public Property Q04057() As String
        Get
            Return Me.q04057Field
        End Get
        Set
            Me.q04057Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405-8")>  _
    Public Property Q04058() As String
        Get
            Return Me.q04058Field
        End Get
        Set
            Me.q04058Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like Q04052, Q0405-9 is written only when Q04059Specified is set, and then as its invariant
    ''' integer text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405-9")>  _
    Public Property Q04059() As Integer
        Get
            Return Me.q04059Field
        End Get
        Set
            Me.q04059Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Forgetting to set this after assigning Q04059 is the usual reason a value silently
    ''' disappears from the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04059Specified() As Boolean
        Get
            Return Me.q04059FieldSpecified
        End Get
        Set
            Me.q04059FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The stored value stays at 0 after reading a document without Q0405-10. Only Q040510Specified
    ''' reveals whether it was present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405-10")>  _
    Public Property Q040510() As Integer
        Get
            Return Me.q040510Field
        End Get
        Set
            Me.q040510Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q040510Specified() As Boolean
        Get
            Return Me.q040510FieldSpecified
        End Get
        Set
            Me.q040510FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name "Q0405-11" differs from the Q0405-1-1-designacao element even though both
    ''' property names start with Q040511. The attribute string, not the property name, tells them
    ''' apart.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405-11")>  _
    Public Property Q040511() As String
        Get
            Return Me.q040511Field
        End Get
        Set
            Me.q040511Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405-12")>  _
    Public Property Q040512() As String
        Get
            Return Me.q040512Field
        End Get
        Set
            Me.q040512Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer writes a Boolean as "true" or "false" and accepts "true", "false", "1" or "0"
    ''' on read. Any other text makes deserialization throw.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405-13-14")>  _
    Public Property Q04051314() As Boolean
        Get
            Return Me.q04051314Field
        End Get
        Set
            Me.q04051314Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' With this False, the Q0405-13-14 element is omitted, so a reader sees no answer rather than
    ''' false.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04051314Specified() As Boolean
        Get
            Return Me.q04051314FieldSpecified
        End Get
        Set
            Me.q04051314FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The value is stored as Integer, so a document carrying a fractional Q0405-S101 such as "3.5"
    ''' fails to deserialize instead of being rounded.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S101")>  _
    Public Property Q0405S101() As Integer
        Get
            Return Me.q0405S101Field
        End Get
        Set
            Me.q0405S101Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S101Specified() As Boolean
        Get
            Return Me.q0405S101FieldSpecified
        End Get
        Set
            Me.q0405S101FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal values are written with XmlConvert in invariant format, always with a dot separator.
    ''' For example, 1234.5 is written as "1234.5", never "1234,5".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S102")>  _
    Public Property Q0405S102() As Decimal
        Get
            Return Me.q0405S102Field
        End Get
        Set
            Me.q0405S102Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this to True while Q0405S102 is still 0 writes an explicit "0", which differs from
    ''' leaving the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S102Specified() As Boolean
        Get
            Return Me.q0405S102FieldSpecified
        End Get
        Set
            Me.q0405S102FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S103")>  _
    Public Property Q0405S103() As Decimal
        Get
            Return Me.q0405S103Field
        End Get
        Set
            Me.q0405S103Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S103Specified() As Boolean
        Get
            Return Me.q0405S103FieldSpecified
        End Get
        Set
            Me.q0405S103FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S104")>  _
    Public Property Q0405S104() As Decimal
        Get
            Return Me.q0405S104Field
        End Get
        Set
            Me.q0405S104Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S104Specified() As Boolean
        Get
            Return Me.q0405S104FieldSpecified
        End Get
        Set
            Me.q0405S104FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S105")>  _
    Public Property Q0405S105() As Decimal
        Get
            Return Me.q0405S105Field
        End Get
        Set
            Me.q0405S105Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S105Specified() As Boolean
        Get
            Return Me.q0405S105FieldSpecified
        End Get
        Set
            Me.q0405S105FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S106")>  _
    Public Property Q0405S106() As Decimal
        Get
            Return Me.q0405S106Field
        End Get
        Set
            Me.q0405S106Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S106Specified() As Boolean
        Get
            Return Me.q0405S106FieldSpecified
        End Get
        Set
            Me.q0405S106FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q0405-S107 follows the same rule as every S-series decimal: the value is ignored on write
    ''' unless its paired flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S107")>  _
    Public Property Q0405S107() As Decimal
        Get
            Return Me.q0405S107Field
        End Get
        Set
            Me.q0405S107Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S107Specified() As Boolean
        Get
            Return Me.q0405S107FieldSpecified
        End Get
        Set
            Me.q0405S107FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S108")>  _
    Public Property Q0405S108() As Decimal
        Get
            Return Me.q0405S108Field
        End Get
        Set
            Me.q0405S108Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S108Specified() As Boolean
        Get
            Return Me.q0405S108FieldSpecified
        End Get
        Set
            Me.q0405S108FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S109")>  _
    Public Property Q0405S109() As Decimal
        Get
            Return Me.q0405S109Field
        End Get
        Set
            Me.q0405S109Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S109Specified() As Boolean
        Get
            Return Me.q0405S109FieldSpecified
        End Get
        Set
            Me.q0405S109FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S110")>  _
    Public Property Q0405S110() As Decimal
        Get
            Return Me.q0405S110Field
        End Get
        Set
            Me.q0405S110Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S110Specified() As Boolean
        Get
            Return Me.q0405S110FieldSpecified
        End Get
        Set
            Me.q0405S110FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S111")>  _
    Public Property Q0405S111() As Decimal
        Get
            Return Me.q0405S111Field
        End Get
        Set
            Me.q0405S111Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S111Specified() As Boolean
        Get
            Return Me.q0405S111FieldSpecified
        End Get
        Set
            Me.q0405S111FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each S-series element has its own flag, so any subset of Q0405-S101 through Q0405-S127 can
    ''' appear in a line, in declaration order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S112")>  _
    Public Property Q0405S112() As Decimal
        Get
            Return Me.q0405S112Field
        End Get
        Set
            Me.q0405S112Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S112Specified() As Boolean
        Get
            Return Me.q0405S112FieldSpecified
        End Get
        Set
            Me.q0405S112FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S113")>  _
    Public Property Q0405S113() As Decimal
        Get
            Return Me.q0405S113Field
        End Get
        Set
            Me.q0405S113Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S113Specified() As Boolean
        Get
            Return Me.q0405S113FieldSpecified
        End Get
        Set
            Me.q0405S113FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S114")>  _
    Public Property Q0405S114() As Decimal
        Get
            Return Me.q0405S114Field
        End Get
        Set
            Me.q0405S114Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S114Specified() As Boolean
        Get
            Return Me.q0405S114FieldSpecified
        End Get
        Set
            Me.q0405S114FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S115")>  _
    Public Property Q0405S115() As Decimal
        Get
            Return Me.q0405S115Field
        End Get
        Set
            Me.q0405S115Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S115Specified() As Boolean
        Get
            Return Me.q0405S115FieldSpecified
        End Get
        Set
            Me.q0405S115FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S116")>  _
    Public Property Q0405S116() As Decimal
        Get
            Return Me.q0405S116Field
        End Get
        Set
            Me.q0405S116Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S116Specified() As Boolean
        Get
            Return Me.q0405S116FieldSpecified
        End Get
        Set
            Me.q0405S116FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer does not compute or check sums between these decimals. Any totals
    ''' relationship among the S-series values must be kept by the code that fills them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S117")>  _
    Public Property Q0405S117() As Decimal
        Get
            Return Me.q0405S117Field
        End Get
        Set
            Me.q0405S117Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S117Specified() As Boolean
        Get
            Return Me.q0405S117FieldSpecified
        End Get
        Set
            Me.q0405S117FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S118")>  _
    Public Property Q0405S118() As Decimal
        Get
            Return Me.q0405S118Field
        End Get
        Set
            Me.q0405S118Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S118Specified() As Boolean
        Get
            Return Me.q0405S118FieldSpecified
        End Get
        Set
            Me.q0405S118FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S119")>  _
    Public Property Q0405S119() As Decimal
        Get
            Return Me.q0405S119Field
        End Get
        Set
            Me.q0405S119Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S119Specified() As Boolean
        Get
            Return Me.q0405S119FieldSpecified
        End Get
        Set
            Me.q0405S119FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S120")>  _
    Public Property Q0405S120() As Decimal
        Get
            Return Me.q0405S120Field
        End Get
        Set
            Me.q0405S120Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S120Specified() As Boolean
        Get
            Return Me.q0405S120FieldSpecified
        End Get
        Set
            Me.q0405S120FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S121")>  _
    Public Property Q0405S121() As Decimal
        Get
            Return Me.q0405S121Field
        End Get
        Set
            Me.q0405S121Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S121Specified() As Boolean
        Get
            Return Me.q0405S121FieldSpecified
        End Get
        Set
            Me.q0405S121FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q0405-S122 is written as-is. Negative values are neither rejected nor altered here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S122")>  _
    Public Property Q0405S122() As Decimal
        Get
            Return Me.q0405S122Field
        End Get
        Set
            Me.q0405S122Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S122Specified() As Boolean
        Get
            Return Me.q0405S122FieldSpecified
        End Get
        Set
            Me.q0405S122FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S123")>  _
    Public Property Q0405S123() As Decimal
        Get
            Return Me.q0405S123Field
        End Get
        Set
            Me.q0405S123Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S123Specified() As Boolean
        Get
            Return Me.q0405S123FieldSpecified
        End Get
        Set
            Me.q0405S123FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S124")>  _
    Public Property Q0405S124() As Decimal
        Get
            Return Me.q0405S124Field
        End Get
        Set
            Me.q0405S124Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S124Specified() As Boolean
        Get
            Return Me.q0405S124FieldSpecified
        End Get
        Set
            Me.q0405S124FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S125")>  _
    Public Property Q0405S125() As Decimal
        Get
            Return Me.q0405S125Field
        End Get
        Set
            Me.q0405S125Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S125Specified() As Boolean
        Get
            Return Me.q0405S125FieldSpecified
        End Get
        Set
            Me.q0405S125FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S126")>  _
    Public Property Q0405S126() As Decimal
        Get
            Return Me.q0405S126Field
        End Get
        Set
            Me.q0405S126Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S126Specified() As Boolean
        Get
            Return Me.q0405S126FieldSpecified
        End Get
        Set
            Me.q0405S126FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q0405-S127 is the last S-series element, so it is written last in each Q0405-linha when its
    ''' flag is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405-S127")>  _
    Public Property Q0405S127() As Decimal
        Get
            Return Me.q0405S127Field
        End Get
        Set
            Me.q0405S127Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The final flag in the class. New S-series elements would need the same value-and-flag pair,
    ''' added here to keep their output order.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405S127Specified() As Boolean
        Get
            Return Me.q0405S127FieldSpecified
        End Get
        Set
            Me.q0405S127FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Another anonymous line type in the same schema namespace. Its layout runs parallel to
''' AnexoSTypeQ0405linha, but it has its own field set: a pais string, an integer first item,
''' free-text middle items, one Boolean and a T-series of integers and decimals.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoTTypeQ0304linha
    
    ''' <summary>
    ''' As in the Q0405 line, the pais element is declared first and therefore written before
    ''' Q0304-1-1.
    ''' </summary>
    Private q030412paisField As String
    
    ''' <summary>
    ''' Unlike the string designation in the Q0405 line, Q0304-1-1 is an Integer. It therefore
    ''' carries a Specified flag and rejects non-numeric text on read.
    ''' </summary>
    Private q030411Field As Integer
    
    Private q030411FieldSpecified As Boolean
    
    Private q03042Field As String
    
    Private q0304sedecodpostalField As String
    
    Private q0304sedeunifuncionalField As String
    
    Private q03044Field As String
    
    Private q03045Field As String
    
    Private q03046Field As String
    
    Private q03047Field As String
    
    Private q03048Field As Integer
    
    Private q03048FieldSpecified As Boolean
    
    Private q03049Field As Integer
    
    Private q03049FieldSpecified As Boolean
    
    Private q030410Field As String
    
    Private q0304111Field As String
    
    ''' <summary>
    ''' A Boolean with its own flag, so an unanswered Q0304-12-13 is left out rather than written as
    ''' false.
    ''' </summary>
    Private q03041213Field As Boolean
    
    Private q03041213FieldSpecified As Boolean
    
    ''' <summary>
    ''' T101 and T102 are integers. T103 through T114 are decimals, each paired with its own
    ''' Specified flag.
    ''' </summary>
    Private q0304T101Field As Integer
    
    Private q0304T101FieldSpecified As Boolean
    
    Private q0304T102Field As Integer
    
    Private q0304T102FieldSpecified As Boolean
    
    Private q0304T103Field As Decimal
    
    Private q0304T103FieldSpecified As Boolean
    
    Private q0304T104Field As Decimal
    
    Private q0304T104FieldSpecified As Boolean
    
    Private q0304T105Field As Decimal
    
    Private q0304T105FieldSpecified As Boolean
    
    Private q0304T106Field As Decimal
    
    Private q0304T106FieldSpecified As Boolean
    
    Private q0304T107Field As Decimal
    
    Private q0304T107FieldSpecified As Boolean
    
    Private q0304T108Field As Decimal
    
    Private q0304T108FieldSpecified As Boolean
    
    Private q0304T109Field As Decimal
    
    Private q0304T109FieldSpecified As Boolean
    
    Private q0304T110Field As Decimal
    
    Private q0304T110FieldSpecified As Boolean
    
    Private q0304T111Field As Decimal
    
    Private q0304T111FieldSpecified As Boolean
    
    Private q0304T112Field As Decimal
    
    Private q0304T112FieldSpecified As Boolean
    
    Private q0304T113Field As Decimal
    
    Private q0304T113FieldSpecified As Boolean
    
    Private q0304T114Field As Decimal
    
    Private q0304T114FieldSpecified As Boolean
    
    ''' <summary>
    ''' The element name carries the hyphenated form, and declaration order places Q0304-1-2-pais
    ''' first in each Q0304-linha.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0304-1-2-pais")>  _
    Public Property Q030412pais() As String
        Get
            Return Me.q030412paisField
        End Get
        Set
            Me.q030412paisField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The value is written only when Q030411Specified is True, as invariant digits such as "42".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0304-1-1")>  _
    Public Property Q030411() As Integer
        Get
            Return Me.q030411Field
        End Get
        Set
            Me.q030411Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer sets this when it reads Q0304-1-1. Callers building a line must set it
    ''' themselves for the integer to appear.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q030411Specified() As Boolean
        Get
            Return Me.q030411FieldSpecified
        End Get
        Set
            Me.q030411FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0304-2")>  _
    Public Property Q03042() As String
        Get
            Return Me.q03042Field
        End Get
        Set
            Me.q03042Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Postal-code text is stored unchecked, and a Nothing value omits the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0304-sede-cod-postal")>  _
    Public Property Q0304sedecodpostal() As String
        Get
            Return Me.q0304sedecodpostalField
        End Get
        Set
            Me.q0304sedecodpostalField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0304-sede-uni-funcional")>  _
    Public Property Q0304sedeunifuncional() As String
        Get
            Return Me.q0304sedeunifuncionalField
        End Get
        Set
            Me.q0304sedeunifuncionalField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0304-4")>  _
    Public Property Q03044() As String
        Get
            Return Me.q03044Field
        End Get
        Set
            Me.q03044Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0304-5")>  _
    Public Property Q03045() As String
        Get
            Return Me.q03045Field
        End Get
        Set
            Me.q03045Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0304-6")>  _
    Public Property Q03046() As String
        Get
            Return Me.q03046Field
        End Get
        Set
            Me.q03046Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0304-7")>  _
    Public Property Q03047() As String
        Get
            Return Me.q03047Field
        End Get
        Set
            Me.q03047Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q0304-8 and Q0304-9 are the only integers among the middle items, and each is gated by its
    ''' own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0304-8")>  _
    Public Property Q03048() As Integer
        Get
            Return Me.q03048Field
        End Get
        Set
            Me.q03048Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03048Specified() As Boolean
        Get
            Return Me.q03048FieldSpecified
        End Get
        Set
            Me.q03048FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0304-9")>  _
    Public Property Q03049() As Integer
        Get
            Return Me.q03049Field
        End Get
        Set
            Me.q03049Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03049Specified() As Boolean
        Get
            Return Me.q03049FieldSpecified
        End Get
        Set
            Me.q03049FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q0304-10 is a string and needs no flag; Nothing drops it from the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0304-10")>  _
    Public Property Q030410() As String
        Get
            Return Me.q030410Field
        End Get
        Set
            Me.q030410Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The property name Q0304111 does not match its element name "Q0304-11". The attribute decides
    ''' the XML, so code looking for the element must use this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0304-11")>  _
    Public Property Q0304111() As String
        Get
            Return Me.q0304111Field
        End Get
        Set
            Me.q0304111Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as "true" or "false" only when Q03041213Specified is True. On read, "1" and "0" are
    ''' also accepted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0304-12-13")>  _
    Public Property Q03041213() As Boolean
        Get
            Return Me.q03041213Field
        End Get
        Set
            Me.q03041213Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03041213Specified() As Boolean
        Get
            Return Me.q03041213FieldSpecified
        End Get
        Set
            Me.q03041213FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q0304-T101 holds whole numbers only, so fractional text in the element makes deserialization
    ''' throw.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0304-T101")>  _
    Public Property Q0304T101() As Integer
        Get
            Return Me.q0304T101Field
        End Get
        Set
            Me.q0304T101Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0304T101Specified() As Boolean
        Get
            Return Me.q0304T101FieldSpecified
        End Get
        Set
            Me.q0304T101FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' T102 is the second and last integer in the T-series. The decimal T103 follows it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0304-T102")>  _
    Public Property Q0304T102() As Integer
        Get
            Return Me.q0304T102Field
        End Get
        Set
            Me.q0304T102Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0304T102Specified() As Boolean
        Get
            Return Me.q0304T102FieldSpecified
        End Get
        Set
            Me.q0304T102FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' From here the T-series switches to Decimal, written in invariant format with a dot
    ''' separator, such as "250.75".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0304-T103")>  _
    Public Property Q0304T103() As Decimal
        Get
            Return Me.q0304T103Field
        End Get
        Set
            Me.q0304T103Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this True with Q0304T103 still at 0 writes "0", which differs from an absent
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0304T103Specified() As Boolean
        Get
            Return Me.q0304T103FieldSpecified
        End Get
        Set
            Me.q0304T103FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0304-T104")>  _
    Public Property Q0304T104() As Decimal
        Get
            Return Me.q0304T104Field
        End Get
        Set
            Me.q0304T104Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0304T104Specified() As Boolean
        Get
            Return Me.q0304T104FieldSpecified
        End Get
        Set
            Me.q0304T104FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0304-T105")>  _
    Public Property Q0304T105() As Decimal
        Get
            Return Me.q0304T105Field
        End Get
        Set
            Me.q0304T105Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0304T105Specified() As Boolean
        Get
            Return Me.q0304T105FieldSpecified
        End Get
        Set
            Me.q0304T105FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0304-T106")>  _
    Public Property Q0304T106() As Decimal
        Get
            Return Me.q0304T106Field
        End Get
        Set
            Me.q0304T106Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0304T106Specified() As Boolean
        Get
            Return Me.q0304T106FieldSpecified
        End Get
        Set
            Me.q0304T106FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0304-T107")>  _
    Public Property Q0304T107() As Decimal
        Get
            Return Me.q0304T107Field
        End Get
        Set
            Me.q0304T107Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0304T107Specified() As Boolean
        Get
            Return Me.q0304T107FieldSpecified
        End Get
        Set
            Me.q0304T107FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No cross-check exists between T-series amounts. Any relationship among them must be kept by
    ''' the code that fills the line.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0304-T108")>  _
    Public Property Q0304T108() As Decimal
        Get
            Return Me.q0304T108Field
        End Get
        Set
            Me.q0304T108Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0304T108Specified() As Boolean
        Get
            Return Me.q0304T108FieldSpecified
        End Get
        Set
            Me.q0304T108FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0304-T109")>  _
    Public Property Q0304T109() As Decimal
        Get
            Return Me.q0304T109Field
        End Get
        Set
            Me.q0304T109Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0304T109Specified() As Boolean
        Get
            Return Me.q0304T109FieldSpecified
        End Get
        Set
            Me.q0304T109FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0304-T110")>  _
    Public Property Q0304T110() As Decimal
        Get
            Return Me.q0304T110Field
        End Get
        Set
            Me.q0304T110Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0304T110Specified() As Boolean
        Get
            Return Me.q0304T110FieldSpecified
        End Get
        Set
            Me.q0304T110FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0304-T111")>  _
    Public Property Q0304T111() As Decimal
        Get
            Return Me.q0304T111Field
        End Get
        Set
            Me.q0304T111Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0304T111Specified() As Boolean
        Get
            Return Me.q0304T111FieldSpecified
        End Get
        Set
            Me.q0304T111FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0304-T112")>  _
    Public Property Q0304T112() As Decimal
        Get
            Return Me.q0304T112Field
        End Get
        Set
            Me.q0304T112Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0304T112Specified() As Boolean
        Get
            Return Me.q0304T112FieldSpecified
        End Get
        Set
            Me.q0304T112FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0304-T113")>  _
    Public Property Q0304T113() As Decimal
        Get
            Return Me.q0304T113Field
        End Get
        Set
            Me.q0304T113Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0304T113Specified() As Boolean
        Get
            Return Me.q0304T113FieldSpecified
        End Get
        Set
            Me.q0304T113FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q0304-T114 is the last element of the line and is written last when its flag is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0304-T114")>  _
    Public Property Q0304T114() As Decimal
        Get
            Return Me.q0304T114Field
        End Get
        Set
            Me.q0304T114Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The last flag in the file. Leaving it False omits Q0304-T114 whatever value Q0304T114 holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0304T114Specified() As Boolean
        Get
            Return Me.q0304T114FieldSpecified
        End Get
        Set
            Me.q0304T114FieldSpecified = value
        End Set
    End Property
End Class
