' Defines two XmlSerializer data classes that map XML elements to plain properties. Each property
' only stores to and reads from its private backing field, with no checks or conversion. Decimal
' and SByte values come with a Boolean companion flag that decides whether the element is present.
' String and byte-array values are omitted when they are Nothing. Option Strict rejects implicit
' narrowing conversions, so assigning a Double to one of the Decimal properties needs an explicit
' CDec. Option Explicit requires every variable to be declared.
Option Strict On
Option Explicit On


''' <summary>
''' AnonymousType:=True maps this class to a type declared inline in the schema, so it has no type
''' name of its own and is read and written under whatever element name the containing property
''' gives it. DebuggerStepThrough makes the debugger skip over these accessors when stepping.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")> _
Public Class AnexoDTypeQ06linha

    ''' <summary>
    ''' Every Decimal value has a matching Specified flag right after it. A new instance starts with
    ''' the value at 0 and the flag at False, so no element is written until a caller sets the flag.
    ''' </summary>
    Private q06D213Field As Decimal

    ''' <summary>
    ''' When this flag is False, XmlSerializer leaves out the Q06-D213 element entirely. On reading,
    ''' it is set to True only if the element was present, which lets a real 0 be told apart from an
    ''' absent value.
    ''' </summary>
    Private q06D213FieldSpecified As Boolean

    Private q06D214Field As Decimal

    Private q06D214FieldSpecified As Boolean

    ''' <summary>
    ''' This field has no Specified flag because String is a reference type. Leaving it Nothing is
    ''' what keeps its element out of the output.
    ''' </summary>
    Private q06D215Field As String

    Private q06D216Field As Decimal

    Private q06D216FieldSpecified As Boolean

    Private q06D217Field As Decimal

    Private q06D217FieldSpecified As Boolean

    Private q06D218Field As Decimal

    Private q06D218FieldSpecified As Boolean

    Private q06D219Field As Decimal

    Private q06D219FieldSpecified As Boolean

    Private q06D220Field As Decimal

    Private q06D220FieldSpecified As Boolean

    Private q06D221Field As Decimal

    Private q06D221FieldSpecified As Boolean

    Private q06D222Field As Decimal

    Private q06D222FieldSpecified As Boolean

    Private q06D223Field As Decimal

    Private q06D223FieldSpecified As Boolean

    Private q06D224Field As Decimal

    Private q06D224FieldSpecified As Boolean

    Private q06D225Field As Decimal

    Private q06D225FieldSpecified As Boolean

    Private q06D226Field As Decimal

    Private q06D226FieldSpecified As Boolean

    Private q06D227Field As Decimal

    Private q06D227FieldSpecified As Boolean

    Private q06D228Field As Decimal

    Private q06D228FieldSpecified As Boolean

    Private q06D229Field As Decimal

    Private q06D229FieldSpecified As Boolean

    Private q06D230Field As Decimal

    Private q06D230FieldSpecified As Boolean

    Private q06D231Field As Decimal

    Private q06D231FieldSpecified As Boolean

    Private q06D232Field As Decimal

    Private q06D232FieldSpecified As Boolean

    Private q06D233Field As Decimal

    Private q06D233FieldSpecified As Boolean

    Private q06D234Field As Decimal

    Private q06D234FieldSpecified As Boolean

    ''' <summary>
    ''' The XML element name contains a hyphen, which a VB identifier cannot hold, so the name is
    ''' given here. Renaming the property leaves the XML unchanged, but editing this string changes
    ''' the wire format. XmlSerializer writes the decimal in invariant culture, using a dot as the
    ''' decimal separator.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-D213")> _
    Public Property Q06D213() As Decimal
        Get
            Return Me.q06D213Field
        End Get
        Set(value As Decimal)
            Me.q06D213Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML. XmlSerializer finds it by the name pattern
    ''' &lt;Property&gt;Specified, so renaming it breaks the pairing. For example, setting Q06D213 =
    ''' 150.25 with this flag False writes nothing, while setting the flag True writes the Q06-D213
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06D213Specified() As Boolean
        Get
            Return Me.q06D213FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06D213FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-D214")> _
    Public Property Q06D214() As Decimal
        Get
            Return Me.q06D214Field
        End Get
        Set(value As Decimal)
            Me.q06D214Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06D214Specified() As Boolean
        Get
            Return Me.q06D214FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06D214FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The year is held as text with the gYear schema type, for example "2015". Nothing here checks
    ''' the format, so a caller must supply a well-formed year. When this is Nothing, the element is
    ''' omitted, because there is no Specified flag for it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-D215", DataType:="gYear")> _
    Public Property Q06D215() As String
        Get
            Return Me.q06D215Field
        End Get
        Set(value As String)
            Me.q06D215Field = value
        End Set
    End Property

    ''' <summary>
    ''' Follows the same pattern as Q06D213: set both this value and Q06D216Specified for the
    ''' element to appear.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-D216")> _
    Public Property Q06D216() As Decimal
        Get
            Return Me.q06D216Field
        End Get
        Set(value As Decimal)
            Me.q06D216Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06D216Specified() As Boolean
        Get
            Return Me.q06D216FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06D216FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-D217")> _
    Public Property Q06D217() As Decimal
        Get
            Return Me.q06D217Field
        End Get
        Set(value As Decimal)
            Me.q06D217Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06D217Specified() As Boolean
        Get
            Return Me.q06D217FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06D217FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-D218")> _
    Public Property Q06D218() As Decimal
        Get
            Return Me.q06D218Field
        End Get
        Set(value As Decimal)
            Me.q06D218Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06D218Specified() As Boolean
        Get
            Return Me.q06D218FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06D218FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-D219")> _
    Public Property Q06D219() As Decimal
        Get
            Return Me.q06D219Field
        End Get
        Set(value As Decimal)
            Me.q06D219Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06D219Specified() As Boolean
        Get
            Return Me.q06D219FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06D219FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reordering these properties may change the order of elements in the output. A schema
    ''' sequence usually requires a fixed order, so keep the order when editing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-D220")> _
    Public Property Q06D220() As Decimal
        Get
            Return Me.q06D220Field
        End Get
        Set(value As Decimal)
            Me.q06D220Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06D220Specified() As Boolean
        Get
            Return Me.q06D220FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06D220FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-D221")> _
    Public Property Q06D221() As Decimal
        Get
            Return Me.q06D221Field
        End Get
        Set(value As Decimal)
            Me.q06D221Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06D221Specified() As Boolean
        Get
            Return Me.q06D221FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06D221FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-D222")> _
    Public Property Q06D222() As Decimal
        Get
            Return Me.q06D222Field
        End Get
        Set(value As Decimal)
            Me.q06D222Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06D222Specified() As Boolean
        Get
            Return Me.q06D222FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06D222FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-D223")> _
    Public Property Q06D223() As Decimal
        Get
            Return Me.q06D223Field
        End Get
        Set(value As Decimal)
            Me.q06D223Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06D223Specified() As Boolean
        Get
            Return Me.q06D223FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06D223FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-D224")> _
    Public Property Q06D224() As Decimal
        Get
            Return Me.q06D224Field
        End Get
        Set(value As Decimal)
            Me.q06D224Field = value
        End Set
    End Property

    ''' <summary>
    ''' As with every flag here, clearing it on an instance that was read from XML drops this
    ''' element the next time that instance is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06D224Specified() As Boolean
        Get
            Return Me.q06D224FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06D224FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-D225")> _
    Public Property Q06D225() As Decimal
        Get
            Return Me.q06D225Field
        End Get
        Set(value As Decimal)
            Me.q06D225Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06D225Specified() As Boolean
        Get
            Return Me.q06D225FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06D225FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-D226")> _
    Public Property Q06D226() As Decimal
        Get
            Return Me.q06D226Field
        End Get
        Set(value As Decimal)
            Me.q06D226Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06D226Specified() As Boolean
        Get
            Return Me.q06D226FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06D226FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-D227")> _
    Public Property Q06D227() As Decimal
        Get
            Return Me.q06D227Field
        End Get
        Set(value As Decimal)
            Me.q06D227Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06D227Specified() As Boolean
        Get
            Return Me.q06D227FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06D227FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-D228")> _
    Public Property Q06D228() As Decimal
        Get
            Return Me.q06D228Field
        End Get
        Set(value As Decimal)
            Me.q06D228Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06D228Specified() As Boolean
        Get
            Return Me.q06D228FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06D228FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-D229")> _
    Public Property Q06D229() As Decimal
        Get
            Return Me.q06D229Field
        End Get
        Set(value As Decimal)
            Me.q06D229Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06D229Specified() As Boolean
        Get
            Return Me.q06D229FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06D229FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-D230")> _
    Public Property Q06D230() As Decimal
        Get
            Return Me.q06D230Field
        End Get
        Set(value As Decimal)
            Me.q06D230Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06D230Specified() As Boolean
        Get
            Return Me.q06D230FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06D230FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-D231")> _
    Public Property Q06D231() As Decimal
        Get
            Return Me.q06D231Field
        End Get
        Set(value As Decimal)
            Me.q06D231Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06D231Specified() As Boolean
        Get
            Return Me.q06D231FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06D231FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-D232")> _
    Public Property Q06D232() As Decimal
        Get
            Return Me.q06D232Field
        End Get
        Set(value As Decimal)
            Me.q06D232Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06D232Specified() As Boolean
        Get
            Return Me.q06D232FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06D232FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-D233")> _
    Public Property Q06D233() As Decimal
        Get
            Return Me.q06D233Field
        End Get
        Set(value As Decimal)
            Me.q06D233Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06D233Specified() As Boolean
        Get
            Return Me.q06D233FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06D233FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last value in the row. Like the others, it needs Q06D234Specified set to True before it is
    ''' written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-D234")> _
    Public Property Q06D234() As Decimal
        Get
            Return Me.q06D234Field
        End Get
        Set(value As Decimal)
            Me.q06D234Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06D234Specified() As Boolean
        Get
            Return Me.q06D234FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06D234FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Unlike the row class above, this class maps to a named schema type in the same namespace, so
''' other types can refer to it by that name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")> _
Public Class AnexoC1Type

    ''' <summary>
    ''' SByte limits the option to the range -128 to 127. Because Option Strict is on, storing an
    ''' Integer here needs an explicit CSByte, which throws OverflowException outside that range.
    ''' </summary>
    Private q01opcaoField As SByte

    ''' <summary>
    ''' Works like the flags in the row class. Without it set to True, Q01-opcao is not written even
    ''' if Q01opcao holds a non-zero value.
    ''' </summary>
    Private q01opcaoFieldSpecified As Boolean

    ''' <summary>
    ''' Holds raw bytes. The array is stored and returned as the same reference, so changes a caller
    ''' makes to it after setting show up when the object is serialized.
    ''' </summary>
    Private q02pdfField As Byte()

    Private idField As String

    <System.Xml.Serialization.XmlElementAttribute("Q01-opcao")> _
    Public Property Q01opcao() As SByte
        Get
            Return Me.q01opcaoField
        End Get
        Set(value As SByte)
            Me.q01opcaoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q01opcaoSpecified() As Boolean
        Get
            Return Me.q01opcaoFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q01opcaoFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The bytes are written as base64 text. For example, the three bytes 1, 2, 3 become "AQID" and
    ''' are decoded back into a byte array on reading. An array left as Nothing leaves out the
    ''' Q02-pdf element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q02-pdf", DataType:="base64Binary")> _
    Public Property Q02pdf() As Byte()
        Get
            Return Me.q02pdfField
        End Get
        Set(value As Byte())
            Me.q02pdfField = value
        End Set
    End Property

    ''' <summary>
    ''' This value is written as an XML attribute of the enclosing element named "id", not as a
    ''' child element. When it is Nothing, the attribute is left out.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property id() As String
        Get
            Return Me.idField
        End Get
        Set(value As String)
            Me.idField = value
        End Set
    End Property

End Class
