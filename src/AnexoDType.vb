' Holds one set of form values as a plain data object that XmlSerializer can turn into XML and
' read back, with no logic of its own beyond storing what callers assign. Almost every value is a
' Decimal field paired with a Boolean "Specified" flag. The serializer reads that flag to decide
' whether the matching element is written at all, and sets it when the element is present on
' input. The numbered values fall into groups Q03, Q031A, Q04, Q05 and Q07, plus one repeating
' list Q06 whose rows are AnexoDTypeQ06linha objects. A single "id" value travels as an XML
' attribute instead of an element. Callers must set each value and its flag together, because the
' properties never touch each other's fields.
Imports System.Xml.Serialization

''' <summary>
''' The XmlType namespace puts every element this class writes into that one XML namespace, so a
''' reader expecting unqualified names will not match them. The class declares no constructor, so
''' Visual Basic supplies a public parameterless one, which XmlSerializer needs in order to create
''' instances while deserializing. DebuggerStepThrough makes the debugger step over these accessors
''' instead of into them. Serializable lets runtime serializers copy the private fields directly,
''' flags included, independently of the XML mapping below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")> _
Public Class AnexoDType

    ''' <summary>
    ''' Each value field has a partner flag field declared right after it. The pair is the only
    ''' state behind each numbered item: the Decimal holds the amount, and the flag records whether
    ''' that amount is meant to exist in the XML.
    ''' </summary>
    Private q03D101Field As Decimal

    ''' <summary>
    ''' Starts as False, like every flag in this class. On a freshly created instance nothing
    ''' numeric is written until a caller sets the flag, even though the value field already reads
    ''' 0.
    ''' </summary>
    Private q03D101FieldSpecified As Boolean

    Private q03D102Field As Decimal

    Private q03D102FieldSpecified As Boolean

    Private q03D103Field As Decimal

    Private q03D103FieldSpecified As Boolean

    Private q03D104Field As Decimal

    Private q03D104FieldSpecified As Boolean

    Private q03D105Field As Decimal

    Private q03D105FieldSpecified As Boolean

    Private q03D107Field As Decimal

    Private q03D107FieldSpecified As Boolean

    Private q03D108Field As Decimal

    Private q03D108FieldSpecified As Boolean

    ''' <summary>
    ''' Field declaration order has no effect on the XML. What matters is the order of the public
    ''' properties below, where Q03-D106 also comes after D107 and D108, so element order follows
    ''' that sequence rather than numeric order.
    ''' </summary>
    Private q03D106Field As Decimal

    Private q03D106FieldSpecified As Boolean

    ''' <summary>
    ''' D135 sits between D106 and D109 here and again among the properties. A maintainer adding or
    ''' moving items should keep the property order matching the required element sequence, not sort
    ''' by number.
    ''' </summary>
    Private q03D135Field As Decimal

    Private q03D135FieldSpecified As Boolean

    Private q03D109Field As Decimal

    Private q03D109FieldSpecified As Boolean

    Private q03D110Field As Decimal

    Private q03D110FieldSpecified As Boolean

    Private q03D111Field As Decimal

    Private q03D111FieldSpecified As Boolean

    Private q03D112Field As Decimal

    Private q03D112FieldSpecified As Boolean

    Private q03D113Field As Decimal

    Private q03D113FieldSpecified As Boolean

    Private q03D114Field As Decimal

    Private q03D114FieldSpecified As Boolean

    Private q03D115Field As Decimal

    Private q03D115FieldSpecified As Boolean

    Private q03D116Field As Decimal

    Private q03D116FieldSpecified As Boolean

    Private q03D117Field As Decimal

    Private q03D117FieldSpecified As Boolean

    Private q03D118Field As Decimal

    Private q03D118FieldSpecified As Boolean

    Private q03D119Field As Decimal

    Private q03D119FieldSpecified As Boolean

    Private q03D120Field As Decimal

    Private q03D120FieldSpecified As Boolean

    Private q03D121Field As Decimal

    Private q03D121FieldSpecified As Boolean

    Private q03D122Field As Decimal

    Private q03D122FieldSpecified As Boolean

    Private q03D123Field As Decimal

    Private q03D123FieldSpecified As Boolean

    Private q03D124Field As Decimal

    Private q03D124FieldSpecified As Boolean

    Private q03D125Field As Decimal

    Private q03D125FieldSpecified As Boolean

    Private q03D126Field As Decimal

    Private q03D126FieldSpecified As Boolean

    Private q03D127Field As Decimal

    Private q03D127FieldSpecified As Boolean

    Private q03D128Field As Decimal

    Private q03D128FieldSpecified As Boolean

    Private q03D129Field As Decimal

    Private q03D129FieldSpecified As Boolean

    Private q03D130Field As Decimal

    Private q03D130FieldSpecified As Boolean

    Private q03D131Field As Decimal

    Private q03D131FieldSpecified As Boolean

    Private q03D132Field As Decimal

    Private q03D132FieldSpecified As Boolean

    Private q03D133Field As Decimal

    Private q03D133FieldSpecified As Boolean

    Private q03D134Field As Decimal

    Private q03D134FieldSpecified As Boolean

    ''' <summary>
    ''' This is the only value field in the class typed Integer rather than Decimal. It holds whole
    ''' numbers within the Int32 range, defaults to 0, and is paired with a flag like the others.
    ''' </summary>
    Private q03D136Field As Integer

    Private q03D136FieldSpecified As Boolean

    ''' <summary>
    ''' Values in the Q031A group follow the same value-plus-flag pairing as Q03. Their XML names
    ''' carry the "Q031A-" prefix, set by the attributes on the matching properties.
    ''' </summary>
    Private q031AD137Field As Decimal

    Private q031AD137FieldSpecified As Boolean

    Private q031AD138Field As Decimal

    Private q031AD138FieldSpecified As Boolean

    Private q031AD139Field As Decimal

    Private q031AD139FieldSpecified As Boolean

    Private q031AD140Field As Decimal

    Private q031AD140FieldSpecified As Boolean

    Private q031AD141Field As Decimal

    Private q031AD141FieldSpecified As Boolean

    Private q031AD142Field As Decimal

    Private q031AD142FieldSpecified As Boolean

    Private q031AD143Field As Decimal

    Private q031AD143FieldSpecified As Boolean

    Private q031AD144Field As Decimal

    Private q031AD144FieldSpecified As Boolean

    Private q031AD145Field As Decimal

    Private q031AD145FieldSpecified As Boolean

    Private q031AD146Field As Decimal

    Private q031AD146FieldSpecified As Boolean

    Private q031AD147Field As Decimal

    Private q031AD147FieldSpecified As Boolean

    Private q031AD148Field As Decimal

    Private q031AD148FieldSpecified As Boolean

    ''' <summary>
    ''' Nothing in this class derives this field from the other Q031A fields. It holds exactly what
    ''' a caller assigns, so any relationship to neighbouring values must be kept by the code that
    ''' fills the object.
    ''' </summary>
    Private q031AD149somaField As Decimal

    Private q031AD149somaFieldSpecified As Boolean

    Private q031AD150Field As Decimal

    Private q031AD150FieldSpecified As Boolean

    Private q031AD151Field As Decimal

    Private q031AD151FieldSpecified As Boolean

    Private q031AD152Field As Decimal

    Private q031AD152FieldSpecified As Boolean

    Private q031AD153Field As Decimal

    Private q031AD153FieldSpecified As Boolean

    Private q031AD154Field As Decimal

    Private q031AD154FieldSpecified As Boolean

    Private q031AD155Field As Decimal

    Private q031AD155FieldSpecified As Boolean

    Private q031AD156Field As Decimal

    Private q031AD156FieldSpecified As Boolean

    Private q031AD157Field As Decimal

    Private q031AD157FieldSpecified As Boolean

    Private q031AD158Field As Decimal

    Private q031AD158FieldSpecified As Boolean

    Private q031AD159Field As Decimal

    Private q031AD159FieldSpecified As Boolean

    Private q031AD160Field As Decimal

    Private q031AD160FieldSpecified As Boolean

    ''' <summary>
    ''' Like the other "soma" field, this one is stored, not computed. If a caller leaves it unset
    ''' while filling the values around it, it stays at 0 with its flag False and is not written.
    ''' </summary>
    Private q031AD161somaField As Decimal

    Private q031AD161somaFieldSpecified As Boolean

    Private q031AD162Field As Decimal

    Private q031AD162FieldSpecified As Boolean

    ''' <summary>
    ''' This is the last field of the Q031A group and is again caller-supplied. Its flag must be set
    ''' for the element to appear, whatever the values before it hold.
    ''' </summary>
    Private q031AD163somaField As Decimal

    Private q031AD163somaFieldSpecified As Boolean

    ''' <summary>
    ''' The Q04 group begins here. Field order is irrelevant to the XML, but the property for D244
    ''' is likewise placed between D205 and D206.
    ''' </summary>
    Private q04D201Field As Decimal

    Private q04D201FieldSpecified As Boolean

    Private q04D202Field As Decimal

    Private q04D202FieldSpecified As Boolean

    Private q04D203Field As Decimal

    Private q04D203FieldSpecified As Boolean

    Private q04D204Field As Decimal

    Private q04D204FieldSpecified As Boolean

    Private q04D205Field As Decimal

    Private q04D205FieldSpecified As Boolean

    ''' <summary>
    ''' D244 is out of numeric sequence here and in the property list. Output order comes from the
    ''' property position, so moving that property changes where the element appears.
    ''' </summary>
    Private q04D244Field As Decimal

    Private q04D244FieldSpecified As Boolean

    Private q04D206Field As Decimal

    Private q04D206FieldSpecified As Boolean

    ''' <summary>
    ''' The Q05 group begins here. It has no D210 or D211 fields in this class, so only the listed
    ''' items can be read or written.
    ''' </summary>
    Private q05D207Field As Decimal

    Private q05D207FieldSpecified As Boolean

    ''' <summary>
    ''' D245 is placed between D207 and D208 in both fields and properties, so its element is
    ''' written second within this group.
    ''' </summary>
    Private q05D245Field As Decimal

    Private q05D245FieldSpecified As Boolean

    Private q05D208Field As Decimal

    Private q05D208FieldSpecified As Boolean

    Private q05D209Field As Decimal

    Private q05D209FieldSpecified As Boolean

    Private q05D212Field As Decimal

    Private q05D212FieldSpecified As Boolean

    ''' <summary>
    ''' The Q06 list has no Specified flag because an array is a reference. Nothing means the list
    ''' element is omitted entirely, while an array of length zero still produces an empty wrapper
    ''' element.
    ''' </summary>
    Private q06listaField() As AnexoDTypeQ06linha

    ''' <summary>
    ''' The Q07 group begins here. It uses the same value-and-flag pairs, with D246 declared between
    ''' D241 and D242.
    ''' </summary>
    Private q07D235Field As Decimal

    Private q07D235FieldSpecified As Boolean

    Private q07D236Field As Decimal

    Private q07D236FieldSpecified As Boolean

    Private q07D237Field As Decimal

    Private q07D237FieldSpecified As Boolean

    Private q07D238Field As Decimal

    Private q07D238FieldSpecified As Boolean

    Private q07D239Field As Decimal

    Private q07D239FieldSpecified As Boolean

    Private q07D240Field As Decimal

    Private q07D240FieldSpecified As Boolean

    Private q07D241Field As Decimal

    Private q07D241FieldSpecified As Boolean

    ''' <summary>
    ''' Out of numeric order on purpose as far as output goes. The property for D246 is declared in
    ''' the same relative place, so its element is written after D241 and before D242.
    ''' </summary>
    Private q07D246Field As Decimal

    Private q07D246FieldSpecified As Boolean

    Private q07D242Field As Decimal

    Private q07D242FieldSpecified As Boolean

    Private q07D243Field As Decimal

    Private q07D243FieldSpecified As Boolean

    ''' <summary>
    ''' Defaults to Nothing. In that state the serializer writes no id attribute, and after reading
    ''' XML without one it stays Nothing.
    ''' </summary>
    Private idField As String

    ''' <summary>
    ''' A Visual Basic name cannot contain a hyphen, so the attribute gives the real element name
    ''' "Q03-D101" while the property uses the name without it. Reading matches elements by this
    ''' exact attribute name, so a differently spelled element is ignored and the value stays at its
    ''' default.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-D101")> _
    Public Property Q03D101() As Decimal
        Get
            ' The getter returns the stored Decimal unchanged. It returns 0 both when the element
            ' was absent and when it was present with 0, so callers tell those apart through
            ' Q03D101Specified.
            Return Me.q03D101Field
        End Get
        Set(value As Decimal)
            ' No validation or rounding happens here. A value such as -12.345 is stored as given
            ' and written back in invariant format, for example "-12.345", using a period as the
            ' separator regardless of the machine's culture.
            Me.q03D101Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML itself, while its name, the value property's name
    ''' followed by "Specified", lets XmlSerializer treat it as the switch for writing Q03-D101.
    ''' With Q03D101 = 250 and this flag False, no element is written; with the flag True, the
    ''' output contains the element holding 250.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D101Specified() As Boolean
        Get
            ' After deserialization this reads True only when a Q03-D101 element was present in
            ' the input. A present element holding 0 yields value 0 with this flag True, which
            ' differs from an absent element, where the value is 0 and the flag stays False.
            Return Me.q03D101FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting the flag does not change the value, and setting the value does not change
            ' the flag. Code that fills the object must assign both, in either order, before
            ' serializing.
            Me.q03D101FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as Q03-D101. The element is written only when Q03D102Specified is True, and it
    ''' is written after Q03-D101 because of declaration order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-D102")> _
    Public Property Q03D102() As Decimal
        Get
            Return Me.q03D102Field
        End Get
        Set(value As Decimal)
            Me.q03D102Field = value
        End Set
    End Property

    ''' <summary>
    ''' Leaving this False on output drops the element even if Q03D102 holds a non-zero amount,
    ''' which can silently lose a value that was computed but never flagged.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D102Specified() As Boolean
        Get
            Return Me.q03D102FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D102FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A stored value such as 1000 is written as "1000", with no trailing decimals added. The
    ''' serializer does not pad to a fixed scale, so formatting rules for the output must be applied
    ''' by the caller before assignment.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-D103")> _
    Public Property Q03D103() As Decimal
        Get
            Return Me.q03D103Field
        End Get
        Set(value As Decimal)
            Me.q03D103Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag works the same as the others: True on input when the element is found, and on
    ''' output the deciding factor for whether Q03-D103 appears.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D103Specified() As Boolean
        Get
            Return Me.q03D103FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D103FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-D104")> _
    Public Property Q03D104() As Decimal
        Get
            Return Me.q03D104Field
        End Get
        Set(value As Decimal)
            Me.q03D104Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D104Specified() As Boolean
        Get
            Return Me.q03D104FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D104FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-D105")> _
    Public Property Q03D105() As Decimal
        Get
            Return Me.q03D105Field
        End Get
        Set(value As Decimal)
            Me.q03D105Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D105Specified() As Boolean
        Get
            Return Me.q03D105FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D105FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Declared before Q03-D108 and Q03-D106, so these elements are written in the order D107,
    ''' D108, D106. Reordering these property blocks changes the XML sequence, which a schema
    ''' requiring a fixed sequence would reject.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-D107")> _
    Public Property Q03D107() As Decimal
        Get
            Return Me.q03D107Field
        End Get
        Set(value As Decimal)
            Me.q03D107Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D107Specified() As Boolean
        Get
            Return Me.q03D107FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D107FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' D108 follows D107 and precedes D106 in the output. Its value and flag behave like every
    ''' other Decimal pair in the class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-D108")> _
    Public Property Q03D108() As Decimal
        Get
            Return Me.q03D108Field
        End Get
        Set(value As Decimal)
            Me.q03D108Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D108Specified() As Boolean
        Get
            Return Me.q03D108FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D108FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Although numbered lower than D107 and D108, this element is written after them because its
    ''' property is declared later. Keep it in this position when editing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-D106")> _
    Public Property Q03D106() As Decimal
        Get
            Return Me.q03D106Field
        End Get
        Set(value As Decimal)
            Me.q03D106Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q03D106. As with every flag here, False on output omits the element regardless of
    ''' the value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D106Specified() As Boolean
        Get
            Return Me.q03D106FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D106FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' D135 is written between D106 and D109 because of where this property sits. Its higher number
    ''' does not move it to the end of the Q03 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-D135")> _
    Public Property Q03D135() As Decimal
        Get
            Return Me.q03D135Field
        End Get
        Set(value As Decimal)
            Me.q03D135Field = value
        End Set
    End Property

    ''' <summary>
    ''' When reading, this becomes True only if Q03-D135 appears. Any sibling elements the input
    ''' orders differently from the declared sequence may not be read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D135Specified() As Boolean
        Get
            Return Me.q03D135FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D135FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Resumes the numeric run from D109 onward. Each property up to D134 maps one element to one
    ''' Decimal field without conversion.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-D109")> _
    Public Property Q03D109() As Decimal
        Get
            Return Me.q03D109Field
        End Get
        Set(value As Decimal)
            Me.q03D109Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D109Specified() As Boolean
        Get
            Return Me.q03D109FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D109FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-D110")> _
    Public Property Q03D110() As Decimal
        Get
            Return Me.q03D110Field
        End Get
        Set(value As Decimal)
            Me.q03D110Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D110Specified() As Boolean
        Get
            Return Me.q03D110FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D110FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The value is stored as Decimal, so amounts such as 0.1 keep their exact decimal form. When
    ''' these values are added elsewhere, results like 0.1 + 0.2 come out exactly 0.3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-D111")> _
    Public Property Q03D111() As Decimal
        Get
            Return Me.q03D111Field
        End Get
        Set(value As Decimal)
            Me.q03D111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D111Specified() As Boolean
        Get
            Return Me.q03D111FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D111FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like its neighbours, this holds whatever was last assigned or read. Reading the same object
    ''' twice from different XML overwrites only the elements present in the second input.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-D112")> _
    Public Property Q03D112() As Decimal
        Get
            Return Me.q03D112Field
        End Get
        Set(value As Decimal)
            Me.q03D112Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D112Specified() As Boolean
        Get
            Return Me.q03D112FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D112FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' If the input holds text that is not a valid decimal, such as "12,50" with a comma,
    ''' deserialization fails for the whole document rather than leaving just this value at 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-D113")> _
    Public Property Q03D113() As Decimal
        Get
            Return Me.q03D113Field
        End Get
        Set(value As Decimal)
            Me.q03D113Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D113Specified() As Boolean
        Get
            Return Me.q03D113FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D113FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Negative values are accepted unchanged. If only non-negative amounts are allowed, that check
    ''' is not made in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-D114")> _
    Public Property Q03D114() As Decimal
        Get
            Return Me.q03D114Field
        End Get
        Set(value As Decimal)
            Me.q03D114Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D114Specified() As Boolean
        Get
            Return Me.q03D114FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D114FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-D115")> _
    Public Property Q03D115() As Decimal
        Get
            Return Me.q03D115Field
        End Get
        Set(value As Decimal)
            Me.q03D115Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D115Specified() As Boolean
        Get
            Return Me.q03D115FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D115FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Passes through without transformation. The setter stores the exact Decimal, so 15.5 and
    ''' 15.50 keep their different scales and are written as "15.5" and "15.50".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-D116")> _
    Public Property Q03D116() As Decimal
        Get
            Return Me.q03D116Field
        End Get
        Set(value As Decimal)
            Me.q03D116Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D116Specified() As Boolean
        Get
            Return Me.q03D116FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D116FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-D117")> _
    Public Property Q03D117() As Decimal
        Get
            Return Me.q03D117Field
        End Get
        Set(value As Decimal)
            Me.q03D117Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D117Specified() As Boolean
        Get
            Return Me.q03D117FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D117FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-D118")> _
    Public Property Q03D118() As Decimal
        Get
            Return Me.q03D118Field
        End Get
        Set(value As Decimal)
            Me.q03D118Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D118Specified() As Boolean
        Get
            Return Me.q03D118FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D118FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other Q03 amounts, this is omitted from output unless its Specified partner is
    ''' True, so an all-zero form can still be written with no Q03 elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-D119")> _
    Public Property Q03D119() As Decimal
        Get
            Return Me.q03D119Field
        End Get
        Set(value As Decimal)
            Me.q03D119Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D119Specified() As Boolean
        Get
            Return Me.q03D119FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D119FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-D120")> _
    Public Property Q03D120() As Decimal
        Get
            Return Me.q03D120Field
        End Get
        Set(value As Decimal)
            Me.q03D120Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D120Specified() As Boolean
        Get
            Return Me.q03D120FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D120FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The getter and setter touch only their own field. Nothing recalculates other items when this
    ''' one changes, even items whose names suggest a total.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-D121")> _
    Public Property Q03D121() As Decimal
        Get
            Return Me.q03D121Field
        End Get
        Set(value As Decimal)
            Me.q03D121Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D121Specified() As Boolean
        Get
            Return Me.q03D121FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D121FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-D122")> _
    Public Property Q03D122() As Decimal
        Get
            Return Me.q03D122Field
        End Get
        Set(value As Decimal)
            Me.q03D122Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D122Specified() As Boolean
        Get
            Return Me.q03D122FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D122FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-D123")> _
    Public Property Q03D123() As Decimal
        Get
            Return Me.q03D123Field
        End Get
        Set(value As Decimal)
            Me.q03D123Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D123Specified() As Boolean
        Get
            Return Me.q03D123FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D123FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading an element here sets the matching flag as a side effect of deserialization, not
    ''' through code in this class, because the serializer assigns the Specified property it finds
    ''' by name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-D124")> _
    Public Property Q03D124() As Decimal
        Get
            Return Me.q03D124Field
        End Get
        Set(value As Decimal)
            Me.q03D124Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D124Specified() As Boolean
        Get
            Return Me.q03D124FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D124FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-D125")> _
    Public Property Q03D125() As Decimal
        Get
            Return Me.q03D125Field
        End Get
        Set(value As Decimal)
            Me.q03D125Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D125Specified() As Boolean
        Get
            Return Me.q03D125FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D125FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-D126")> _
    Public Property Q03D126() As Decimal
        Get
            Return Me.q03D126Field
        End Get
        Set(value As Decimal)
            Me.q03D126Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D126Specified() As Boolean
        Get
            Return Me.q03D126FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D126FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Holds a Decimal, so values up to roughly 7.9e28 fit. Input text with more digits than
    ''' Decimal can represent makes deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-D127")> _
    Public Property Q03D127() As Decimal
        Get
            Return Me.q03D127Field
        End Get
        Set(value As Decimal)
            Me.q03D127Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D127Specified() As Boolean
        Get
            Return Me.q03D127FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D127FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-D128")> _
    Public Property Q03D128() As Decimal
        Get
            Return Me.q03D128Field
        End Get
        Set(value As Decimal)
            Me.q03D128Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D128Specified() As Boolean
        Get
            Return Me.q03D128FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D128FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-D129")> _
    Public Property Q03D129() As Decimal
        Get
            Return Me.q03D129Field
        End Get
        Set(value As Decimal)
            Me.q03D129Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D129Specified() As Boolean
        Get
            Return Me.q03D129FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D129FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same pairing rule applies. If the caller wants an explicit zero in the output, it sets the
    ''' value to 0 and the flag to True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-D130")> _
    Public Property Q03D130() As Decimal
        Get
            Return Me.q03D130Field
        End Get
        Set(value As Decimal)
            Me.q03D130Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D130Specified() As Boolean
        Get
            Return Me.q03D130FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D130FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-D131")> _
    Public Property Q03D131() As Decimal
        Get
            Return Me.q03D131Field
        End Get
        Set(value As Decimal)
            Me.q03D131Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D131Specified() As Boolean
        Get
            Return Me.q03D131FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D131FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-D132")> _
    Public Property Q03D132() As Decimal
        Get
            Return Me.q03D132Field
        End Get
        Set(value As Decimal)
            Me.q03D132Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D132Specified() As Boolean
        Get
            Return Me.q03D132FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D132FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The flag for D133 is separate from every other flag, so setting one item present never makes
    ''' neighbouring items appear.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-D133")> _
    Public Property Q03D133() As Decimal
        Get
            Return Me.q03D133Field
        End Get
        Set(value As Decimal)
            Me.q03D133Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D133Specified() As Boolean
        Get
            Return Me.q03D133FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D133FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' D134 is the last Decimal item in the Q03 run. The Integer item D136 follows it in
    ''' declaration order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-D134")> _
    Public Property Q03D134() As Decimal
        Get
            Return Me.q03D134Field
        End Get
        Set(value As Decimal)
            Me.q03D134Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D134Specified() As Boolean
        Get
            Return Me.q03D134FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D134FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This element holds an Integer, so it is written without a decimal point, for example "7".
    ''' Input such as "7.0" or "7.5" cannot be read into it, and deserialization of the document
    ''' fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-D136")> _
    Public Property Q03D136() As Integer
        Get
            Return Me.q03D136Field
        End Get
        Set(value As Integer)
            Me.q03D136Field = value
        End Set
    End Property

    ''' <summary>
    ''' Works like the Decimal flags. When False, the Integer value is not written, even if it is
    ''' non-zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03D136Specified() As Boolean
        Get
            Return Me.q03D136FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q03D136FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The first Q031A element. Its XML name keeps the hyphen after "Q031A", while the property
    ''' name drops it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q031A-D137")> _
    Public Property Q031AD137() As Decimal
        Get
            Return Me.q031AD137Field
        End Get
        Set(value As Decimal)
            Me.q031AD137Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD137Specified() As Boolean
        Get
            Return Me.q031AD137FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD137FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q031A-D138")> _
    Public Property Q031AD138() As Decimal
        Get
            Return Me.q031AD138Field
        End Get
        Set(value As Decimal)
            Me.q031AD138Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD138Specified() As Boolean
        Get
            Return Me.q031AD138FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD138FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q031A-D139")> _
    Public Property Q031AD139() As Decimal
        Get
            Return Me.q031AD139Field
        End Get
        Set(value As Decimal)
            Me.q031AD139Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD139Specified() As Boolean
        Get
            Return Me.q031AD139FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD139FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given. Values in this group are written after every Q03 element because all Q03
    ''' properties are declared first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q031A-D140")> _
    Public Property Q031AD140() As Decimal
        Get
            Return Me.q031AD140Field
        End Get
        Set(value As Decimal)
            Me.q031AD140Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD140Specified() As Boolean
        Get
            Return Me.q031AD140FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD140FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q031A-D141")> _
    Public Property Q031AD141() As Decimal
        Get
            Return Me.q031AD141Field
        End Get
        Set(value As Decimal)
            Me.q031AD141Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD141Specified() As Boolean
        Get
            Return Me.q031AD141FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD141FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q031A-D142")> _
    Public Property Q031AD142() As Decimal
        Get
            Return Me.q031AD142Field
        End Get
        Set(value As Decimal)
            Me.q031AD142Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD142Specified() As Boolean
        Get
            Return Me.q031AD142FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD142FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Caller must set Q031AD143Specified as well as the value. Setting the value alone leaves the
    ''' element out of the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q031A-D143")> _
    Public Property Q031AD143() As Decimal
        Get
            Return Me.q031AD143Field
        End Get
        Set(value As Decimal)
            Me.q031AD143Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD143Specified() As Boolean
        Get
            Return Me.q031AD143FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD143FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q031A-D144")> _
    Public Property Q031AD144() As Decimal
        Get
            Return Me.q031AD144Field
        End Get
        Set(value As Decimal)
            Me.q031AD144Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD144Specified() As Boolean
        Get
            Return Me.q031AD144FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD144FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q031A-D145")> _
    Public Property Q031AD145() As Decimal
        Get
            Return Me.q031AD145Field
        End Get
        Set(value As Decimal)
            Me.q031AD145Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD145Specified() As Boolean
        Get
            Return Me.q031AD145FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD145FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like its siblings, this property has no link to the "soma" items below. Changing it does not
    ''' alter Q031AD149soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q031A-D146")> _
    Public Property Q031AD146() As Decimal
        Get
            Return Me.q031AD146Field
        End Get
        Set(value As Decimal)
            Me.q031AD146Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD146Specified() As Boolean
        Get
            Return Me.q031AD146FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD146FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q031A-D147")> _
    Public Property Q031AD147() As Decimal
        Get
            Return Me.q031AD147Field
        End Get
        Set(value As Decimal)
            Me.q031AD147Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD147Specified() As Boolean
        Get
            Return Me.q031AD147FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD147FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q031A-D148")> _
    Public Property Q031AD148() As Decimal
        Get
            Return Me.q031AD148Field
        End Get
        Set(value As Decimal)
            Me.q031AD148Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD148Specified() As Boolean
        Get
            Return Me.q031AD148FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD148FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The XML name ends in "-soma", and the property keeps "soma" without the hyphen. The value is
    ''' whatever the caller assigns; for example, after setting D137 to 100 and D138 to 50, this
    ''' still reads 0 until the caller sets it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q031A-D149-soma")> _
    Public Property Q031AD149soma() As Decimal
        Get
            Return Me.q031AD149somaField
        End Get
        Set(value As Decimal)
            Me.q031AD149somaField = value
        End Set
    End Property

    ''' <summary>
    ''' A "soma" item is written only when this flag is True. If the caller never sets it, the
    ''' element is omitted even when the items before it are present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD149somaSpecified() As Boolean
        Get
            Return Me.q031AD149somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD149somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q031A-D150")> _
    Public Property Q031AD150() As Decimal
        Get
            Return Me.q031AD150Field
        End Get
        Set(value As Decimal)
            Me.q031AD150Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD150Specified() As Boolean
        Get
            Return Me.q031AD150FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD150FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q031A-D151")> _
    Public Property Q031AD151() As Decimal
        Get
            Return Me.q031AD151Field
        End Get
        Set(value As Decimal)
            Me.q031AD151Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD151Specified() As Boolean
        Get
            Return Me.q031AD151FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD151FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Follows the first "soma" item in output order and is otherwise an ordinary value-and-flag
    ''' pair.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q031A-D152")> _
    Public Property Q031AD152() As Decimal
        Get
            Return Me.q031AD152Field
        End Get
        Set(value As Decimal)
            Me.q031AD152Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD152Specified() As Boolean
        Get
            Return Me.q031AD152FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD152FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q031A-D153")> _
    Public Property Q031AD153() As Decimal
        Get
            Return Me.q031AD153Field
        End Get
        Set(value As Decimal)
            Me.q031AD153Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD153Specified() As Boolean
        Get
            Return Me.q031AD153FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD153FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q031A-D154")> _
    Public Property Q031AD154() As Decimal
        Get
            Return Me.q031AD154Field
        End Get
        Set(value As Decimal)
            Me.q031AD154Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD154Specified() As Boolean
        Get
            Return Me.q031AD154FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD154FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Pass-through storage. Rounding to a set number of decimal places is not applied here, so
    ''' 10.005 is written as "10.005".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q031A-D155")> _
    Public Property Q031AD155() As Decimal
        Get
            Return Me.q031AD155Field
        End Get
        Set(value As Decimal)
            Me.q031AD155Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD155Specified() As Boolean
        Get
            Return Me.q031AD155FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD155FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q031A-D156")> _
    Public Property Q031AD156() As Decimal
        Get
            Return Me.q031AD156Field
        End Get
        Set(value As Decimal)
            Me.q031AD156Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD156Specified() As Boolean
        Get
            Return Me.q031AD156FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD156FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q031A-D157")> _
    Public Property Q031AD157() As Decimal
        Get
            Return Me.q031AD157Field
        End Get
        Set(value As Decimal)
            Me.q031AD157Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD157Specified() As Boolean
        Get
            Return Me.q031AD157FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD157FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q031A-D158")> _
    Public Property Q031AD158() As Decimal
        Get
            Return Me.q031AD158Field
        End Get
        Set(value As Decimal)
            Me.q031AD158Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD158Specified() As Boolean
        Get
            Return Me.q031AD158FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD158FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q031A-D159")> _
    Public Property Q031AD159() As Decimal
        Get
            Return Me.q031AD159Field
        End Get
        Set(value As Decimal)
            Me.q031AD159Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD159Specified() As Boolean
        Get
            Return Me.q031AD159FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD159FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q031A-D160")> _
    Public Property Q031AD160() As Decimal
        Get
            Return Me.q031AD160Field
        End Get
        Set(value As Decimal)
            Me.q031AD160Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD160Specified() As Boolean
        Get
            Return Me.q031AD160FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD160FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Another caller-supplied "soma" value. Nothing here compares it with D150 to D160, so
    ''' mismatches pass through serialization unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q031A-D161-soma")> _
    Public Property Q031AD161soma() As Decimal
        Get
            Return Me.q031AD161somaField
        End Get
        Set(value As Decimal)
            Me.q031AD161somaField = value
        End Set
    End Property

    ''' <summary>
    ''' The same independent flag rule applies. The element is written only when this is True,
    ''' whatever Q031AD161soma holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD161somaSpecified() As Boolean
        Get
            Return Me.q031AD161somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD161somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' D162 sits between the two later "soma" items in output order. It is an ordinary stored
    ''' amount.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q031A-D162")> _
    Public Property Q031AD162() As Decimal
        Get
            Return Me.q031AD162Field
        End Get
        Set(value As Decimal)
            Me.q031AD162Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD162Specified() As Boolean
        Get
            Return Me.q031AD162FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD162FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The final Q031A item is stored exactly as assigned, with no dependence on Q031AD161soma or
    ''' Q031AD162 in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q031A-D163-soma")> _
    Public Property Q031AD163soma() As Decimal
        Get
            Return Me.q031AD163somaField
        End Get
        Set(value As Decimal)
            Me.q031AD163somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q031AD163somaSpecified() As Boolean
        Get
            Return Me.q031AD163somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q031AD163somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The first Q04 item. It is written after every Q031A element that is present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-D201")> _
    Public Property Q04D201() As Decimal
        Get
            Return Me.q04D201Field
        End Get
        Set(value As Decimal)
            Me.q04D201Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04D201Specified() As Boolean
        Get
            Return Me.q04D201FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04D201FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-D202")> _
    Public Property Q04D202() As Decimal
        Get
            Return Me.q04D202Field
        End Get
        Set(value As Decimal)
            Me.q04D202Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04D202Specified() As Boolean
        Get
            Return Me.q04D202FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04D202FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-D203")> _
    Public Property Q04D203() As Decimal
        Get
            Return Me.q04D203Field
        End Get
        Set(value As Decimal)
            Me.q04D203Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04D203Specified() As Boolean
        Get
            Return Me.q04D203FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04D203FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Behaves like the other Decimal pairs. With the value 0 and the flag True, the output
    ''' contains the element holding 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-D204")> _
    Public Property Q04D204() As Decimal
        Get
            Return Me.q04D204Field
        End Get
        Set(value As Decimal)
            Me.q04D204Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04D204Specified() As Boolean
        Get
            Return Me.q04D204FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04D204FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-D205")> _
    Public Property Q04D205() As Decimal
        Get
            Return Me.q04D205Field
        End Get
        Set(value As Decimal)
            Me.q04D205Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04D205Specified() As Boolean
        Get
            Return Me.q04D205FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04D205FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Placed between D205 and D206 in the property list, so its element is written there despite
    ''' its higher number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-D244")> _
    Public Property Q04D244() As Decimal
        Get
            Return Me.q04D244Field
        End Get
        Set(value As Decimal)
            Me.q04D244Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04D244Specified() As Boolean
        Get
            Return Me.q04D244FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04D244FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The last Q04 item, written after D244 because it is declared after it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-D206")> _
    Public Property Q04D206() As Decimal
        Get
            Return Me.q04D206Field
        End Get
        Set(value As Decimal)
            Me.q04D206Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04D206Specified() As Boolean
        Get
            Return Me.q04D206FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04D206FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The first Q05 item, followed in output by D245, then D208, D209 and D212.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-D207")> _
    Public Property Q05D207() As Decimal
        Get
            Return Me.q05D207Field
        End Get
        Set(value As Decimal)
            Me.q05D207Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05D207Specified() As Boolean
        Get
            Return Me.q05D207FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05D207FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Written second in the Q05 group because of its position here, not because of its number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-D245")> _
    Public Property Q05D245() As Decimal
        Get
            Return Me.q05D245Field
        End Get
        Set(value As Decimal)
            Me.q05D245Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05D245Specified() As Boolean
        Get
            Return Me.q05D245FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05D245FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-D208")> _
    Public Property Q05D208() As Decimal
        Get
            Return Me.q05D208Field
        End Get
        Set(value As Decimal)
            Me.q05D208Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05D208Specified() As Boolean
        Get
            Return Me.q05D208FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05D208FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-D209")> _
    Public Property Q05D209() As Decimal
        Get
            Return Me.q05D209Field
        End Get
        Set(value As Decimal)
            Me.q05D209Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05D209Specified() As Boolean
        Get
            Return Me.q05D209FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05D209FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The group ends at D212. No properties exist for numbers between D209 and D212, so such
    ''' elements in input are not stored on this object.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-D212")> _
    Public Property Q05D212() As Decimal
        Get
            Return Me.q05D212Field
        End Get
        Set(value As Decimal)
            Me.q05D212Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05D212Specified() As Boolean
        Get
            Return Me.q05D212FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05D212FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlArray wraps the rows in one "Q06-lista" element, and XmlArrayItem names each row
    ''' "Q06-linha". IsNullable False means a Nothing entry inside the array is skipped instead of
    ''' written as a nil element. With three rows, the output has one wrapper holding three row
    ''' elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Q06-linha", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("Q06-lista")> _
    Public Property Q06lista() As AnexoDTypeQ06linha()
        Get
            ' Returns the stored array itself, since arrays are reference types. Changing an
            ' element through the returned array changes this object's list.
            Return Me.q06listaField
        End Get
        Set(value As AnexoDTypeQ06linha())
            ' Keeps the reference the caller passed in. Later changes to that array by the caller
            ' are seen here, and assigning Nothing removes the Q06-lista element from the next
            ' output.
            Me.q06listaField = value
        End Set
    End Property

    ''' <summary>
    ''' Q07 elements come after the Q06 list in output because these properties are declared after
    ''' Q06lista.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-D235")> _
    Public Property Q07D235() As Decimal
        Get
            Return Me.q07D235Field
        End Get
        Set(value As Decimal)
            Me.q07D235Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07D235Specified() As Boolean
        Get
            Return Me.q07D235FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07D235FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-D236")> _
    Public Property Q07D236() As Decimal
        Get
            Return Me.q07D236Field
        End Get
        Set(value As Decimal)
            Me.q07D236Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07D236Specified() As Boolean
        Get
            Return Me.q07D236FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07D236FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-D237")> _
    Public Property Q07D237() As Decimal
        Get
            Return Me.q07D237Field
        End Get
        Set(value As Decimal)
            Me.q07D237Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07D237Specified() As Boolean
        Get
            Return Me.q07D237FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07D237FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same value-and-flag rules as the other groups. Absent input leaves the value 0 and the flag
    ''' False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-D238")> _
    Public Property Q07D238() As Decimal
        Get
            Return Me.q07D238Field
        End Get
        Set(value As Decimal)
            Me.q07D238Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07D238Specified() As Boolean
        Get
            Return Me.q07D238FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07D238FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-D239")> _
    Public Property Q07D239() As Decimal
        Get
            Return Me.q07D239Field
        End Get
        Set(value As Decimal)
            Me.q07D239Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07D239Specified() As Boolean
        Get
            Return Me.q07D239FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07D239FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-D240")> _
    Public Property Q07D240() As Decimal
        Get
            Return Me.q07D240Field
        End Get
        Set(value As Decimal)
            Me.q07D240Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07D240Specified() As Boolean
        Get
            Return Me.q07D240FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07D240FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' D241 is followed in output by D246 rather than D242, matching the declaration order below.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-D241")> _
    Public Property Q07D241() As Decimal
        Get
            Return Me.q07D241Field
        End Get
        Set(value As Decimal)
            Me.q07D241Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07D241Specified() As Boolean
        Get
            Return Me.q07D241FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07D241FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Declared between D241 and D242, so its element is written in that position. Moving this
    ''' property block would move the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-D246")> _
    Public Property Q07D246() As Decimal
        Get
            Return Me.q07D246Field
        End Get
        Set(value As Decimal)
            Me.q07D246Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07D246Specified() As Boolean
        Get
            Return Me.q07D246FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07D246FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' D242 comes after D246 and before D243, the last numbered item of the class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-D242")> _
    Public Property Q07D242() As Decimal
        Get
            Return Me.q07D242Field
        End Get
        Set(value As Decimal)
            Me.q07D242Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07D242Specified() As Boolean
        Get
            Return Me.q07D242FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07D242FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last element written by this class. Only the id attribute, which is part of the
    ''' opening tag, is declared after it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-D243")> _
    Public Property Q07D243() As Decimal
        Get
            Return Me.q07D243Field
        End Get
        Set(value As Decimal)
            Me.q07D243Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07D243Specified() As Boolean
        Get
            Return Me.q07D243FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q07D243FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlAttribute writes this value as an attribute named "id" on this object's element, not as a
    ''' child element. There is no Specified flag because a String can be Nothing, and Nothing
    ''' causes the attribute to be omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property id() As String
        Get
            ' Returns Nothing when the input carried no id attribute, so callers comparing it must
            ' allow for Nothing.
            Return Me.idField
        End Get
        Set(value As String)
            ' Any string is stored without checks. An empty string is written as an attribute with
            ' no content, which differs from Nothing, where the attribute is not written at all.
            Me.idField = value
        End Set
    End Property
End Class
