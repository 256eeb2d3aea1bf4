' Stores numeric values, a list of Q07-linha entries and an id as a plain data object that
' XmlSerializer turns into XML and back. The class has no logic beyond keeping values. Each scalar
' item is a private field behind a property whose XmlElement name gives the hyphenated element
' name. Each item is paired with a Boolean Specified property that decides whether its element is
' written, and that records on reading whether the element was present. Callers fill values
' through the setters, and the serializer reads the properties in declaration order to emit
' elements, then the Q07 list, with id placed as an attribute. For any scalar element to appear,
' the caller must set both the value and its Specified flag.
Imports System.Xml.Serialization


''' <summary>
''' The attributes here serve XmlSerializer, runtime serialization, the debugger and the designer.
''' Serializable lets the private fields, flags included, be serialized directly.
''' DebuggerStepThrough makes the debugger step over these accessors, and DesignerCategory("code")
''' keeps the IDE from opening a designer for the file. XmlType puts the type's child elements in
''' the namespace it names. There is no constructor, so a new instance holds 0 in every number,
''' False in every flag and Nothing in the array and id; serializing it emits the element with no
''' children and no id attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoQType
    
    ''' <summary>
    ''' Backing store for Q01opcao as a signed byte, so only -128 to 127 fit. It starts at 0, which
    ''' cannot be told apart from a real 0 unless q01opcaoFieldSpecified is consulted.
    ''' </summary>
    Private q01opcaoField As SByte
    
    ''' <summary>
    ''' Presence flag for q01opcaoField, False on a new instance. The serializer sets it to True
    ''' through Q01opcaoSpecified when it reads a Q01-opcao element, and it must be True for that
    ''' element to be written.
    ''' </summary>
    Private q01opcaoFieldSpecified As Boolean
    
    ''' <summary>
    ''' First of the Q04 backing fields. Each Q04 value is held as Decimal next to its own Boolean
    ''' flag, and the two are stored independently, so changing one never changes the other.
    ''' </summary>
    Private q04Q101Field As Decimal
    
    ''' <summary>
    ''' Flags like this one are ordinary private fields, so runtime serialization through the
    ''' Serializable attribute carries them along with the values and keeps the record of which
    ''' items were present.
    ''' </summary>
    Private q04Q101FieldSpecified As Boolean
    
    Private q04Q102Field As Decimal
    
    Private q04Q102FieldSpecified As Boolean
    
    Private q04Q103Field As Decimal
    
    Private q04Q103FieldSpecified As Boolean
    
    Private q04Q104Field As Decimal
    
    Private q04Q104FieldSpecified As Boolean
    
    Private q04Q105Field As Decimal
    
    Private q04Q105FieldSpecified As Boolean
    
    Private q04Q106Field As Decimal
    
    Private q04Q106FieldSpecified As Boolean
    
    Private q04Q107Field As Decimal
    
    Private q04Q107FieldSpecified As Boolean
    
    Private q04Q108Field As Decimal
    
    Private q04Q108FieldSpecified As Boolean
    
    Private q04Q109Field As Decimal
    
    Private q04Q109FieldSpecified As Boolean
    
    ''' <summary>
    ''' XmlSerializer does not walk private fields, so their order here has no effect on output.
    ''' Element order comes from the public properties further down, where Q04Q182 likewise sits
    ''' right after Q04Q109.
    ''' </summary>
    Private q04Q182Field As Decimal
    
    Private q04Q182FieldSpecified As Boolean
    
    Private q04Q185Field As Decimal
    
    Private q04Q185FieldSpecified As Boolean
    
    Private q04Q110Field As Decimal
    
    Private q04Q110FieldSpecified As Boolean
    
    Private q04Q111Field As Decimal
    
    Private q04Q111FieldSpecified As Boolean
    
    Private q04Q112Field As Decimal
    
    Private q04Q112FieldSpecified As Boolean
    
    Private q04Q113Field As Decimal
    
    Private q04Q113FieldSpecified As Boolean
    
    Private q04Q114Field As Decimal
    
    Private q04Q114FieldSpecified As Boolean
    
    Private q04Q115Field As Decimal
    
    Private q04Q115FieldSpecified As Boolean
    
    Private q04Q116Field As Decimal
    
    Private q04Q116FieldSpecified As Boolean
    
    Private q04Q117Field As Decimal
    
    Private q04Q117FieldSpecified As Boolean
    
    Private q04Q118Field As Decimal
    
    Private q04Q118FieldSpecified As Boolean
    
    Private q04Q119Field As Decimal
    
    Private q04Q119FieldSpecified As Boolean
    
    Private q04Q120Field As Decimal
    
    Private q04Q120FieldSpecified As Boolean
    
    Private q04Q121Field As Decimal
    
    Private q04Q121FieldSpecified As Boolean
    
    Private q04Q122Field As Decimal
    
    Private q04Q122FieldSpecified As Boolean
    
    Private q04Q123Field As Decimal
    
    Private q04Q123FieldSpecified As Boolean
    
    Private q04Q124Field As Decimal
    
    Private q04Q124FieldSpecified As Boolean
    
    Private q04Q125Field As Decimal
    
    Private q04Q125FieldSpecified As Boolean
    
    Private q04Q126Field As Decimal
    
    Private q04Q126FieldSpecified As Boolean
    
    Private q04Q127Field As Decimal
    
    Private q04Q127FieldSpecified As Boolean
    
    Private q04Q128Field As Decimal
    
    Private q04Q128FieldSpecified As Boolean
    
    Private q04Q129Field As Decimal
    
    Private q04Q129FieldSpecified As Boolean
    
    Private q04Q183Field As Decimal
    
    Private q04Q183FieldSpecified As Boolean
    
    Private q04Q186Field As Decimal
    
    Private q04Q186FieldSpecified As Boolean
    
    Private q04Q130Field As Decimal
    
    Private q04Q130FieldSpecified As Boolean
    
    Private q04Q131Field As Decimal
    
    Private q04Q131FieldSpecified As Boolean
    
    Private q04Q132Field As Decimal
    
    Private q04Q132FieldSpecified As Boolean
    
    Private q04Q133Field As Decimal
    
    Private q04Q133FieldSpecified As Boolean
    
    Private q04Q134Field As Decimal
    
    Private q04Q134FieldSpecified As Boolean
    
    Private q04Q135Field As Decimal
    
    Private q04Q135FieldSpecified As Boolean
    
    Private q04Q136Field As Decimal
    
    Private q04Q136FieldSpecified As Boolean
    
    Private q04Q137Field As Decimal
    
    Private q04Q137FieldSpecified As Boolean
    
    Private q04Q138Field As Decimal
    
    Private q04Q138FieldSpecified As Boolean
    
    Private q04Q139Field As Decimal
    
    Private q04Q139FieldSpecified As Boolean
    
    Private q04Q140Field As Decimal
    
    Private q04Q140FieldSpecified As Boolean
    
    Private q04Q141Field As Decimal
    
    Private q04Q141FieldSpecified As Boolean
    
    Private q04Q142Field As Decimal
    
    Private q04Q142FieldSpecified As Boolean
    
    Private q04Q143Field As Decimal
    
    Private q04Q143FieldSpecified As Boolean
    
    Private q04Q144Field As Decimal
    
    Private q04Q144FieldSpecified As Boolean
    
    Private q04Q145Field As Decimal
    
    Private q04Q145FieldSpecified As Boolean
    
    Private q04Q146Field As Decimal
    
    Private q04Q146FieldSpecified As Boolean
    
    Private q04Q147Field As Decimal
    
    Private q04Q147FieldSpecified As Boolean
    
    Private q04Q148Field As Decimal
    
    Private q04Q148FieldSpecified As Boolean
    
    Private q04Q149Field As Decimal
    
    Private q04Q149FieldSpecified As Boolean
    
    Private q04Q150Field As Decimal
    
    Private q04Q150FieldSpecified As Boolean
    
    Private q04Q151Field As Decimal
    
    Private q04Q151FieldSpecified As Boolean
    
    Private q04Q152Field As Decimal
    
    Private q04Q152FieldSpecified As Boolean
    
    Private q04Q153Field As Decimal
    
    Private q04Q153FieldSpecified As Boolean
    
    Private q04Q154Field As Decimal
    
    Private q04Q154FieldSpecified As Boolean
    
    Private q04Q155Field As Decimal
    
    Private q04Q155FieldSpecified As Boolean
    
    Private q04Q156Field As Decimal
    
    Private q04Q156FieldSpecified As Boolean
    
    Private q04Q157Field As Decimal
    
    Private q04Q157FieldSpecified As Boolean
    
    Private q04Q158Field As Decimal
    
    Private q04Q158FieldSpecified As Boolean
    
    Private q04Q159Field As Decimal
    
    Private q04Q159FieldSpecified As Boolean
    
    Private q04Q184Field As Decimal
    
    Private q04Q184FieldSpecified As Boolean
    
    Private q04Q187Field As Decimal
    
    Private q04Q187FieldSpecified As Boolean
    
    Private q04Q160Field As Decimal
    
    Private q04Q160FieldSpecified As Boolean
    
    Private q04Q161Field As Decimal
    
    Private q04Q161FieldSpecified As Boolean
    
    Private q04Q162Field As Decimal
    
    Private q04Q162FieldSpecified As Boolean
    
    Private q04Q163Field As Decimal
    
    Private q04Q163FieldSpecified As Boolean
    
    Private q04Q164Field As Decimal
    
    Private q04Q164FieldSpecified As Boolean
    
    Private q04Q165Field As Decimal
    
    Private q04Q165FieldSpecified As Boolean
    
    Private q04Q166Field As Decimal
    
    Private q04Q166FieldSpecified As Boolean
    
    Private q04Q167Field As Decimal
    
    Private q04Q167FieldSpecified As Boolean
    
    Private q04Q168Field As Decimal
    
    Private q04Q168FieldSpecified As Boolean
    
    Private q04Q169Field As Decimal
    
    Private q04Q169FieldSpecified As Boolean
    
    Private q04Q170Field As Decimal
    
    Private q04Q170FieldSpecified As Boolean
    
    Private q04Q171Field As Decimal
    
    Private q04Q171FieldSpecified As Boolean
    
    Private q04Q172Field As Decimal
    
    Private q04Q172FieldSpecified As Boolean
    
    Private q04Q173Field As Decimal
    
    Private q04Q173FieldSpecified As Boolean
    
    Private q04Q176Field As Decimal
    
    Private q04Q176FieldSpecified As Boolean
    
    Private q04Q177Field As Decimal
    
    Private q04Q177FieldSpecified As Boolean
    
    Private q04Q178Field As Decimal
    
    Private q04Q178FieldSpecified As Boolean
    
    Private q04Q179Field As Decimal
    
    Private q04Q179FieldSpecified As Boolean
    
    Private q04Q180Field As Decimal
    
    Private q04Q180FieldSpecified As Boolean
    
    Private q04Q181Field As Decimal
    
    Private q04Q181FieldSpecified As Boolean
    
    Private q05Q201Field As Decimal
    
    Private q05Q201FieldSpecified As Boolean
    
    Private q05Q202Field As Decimal
    
    Private q05Q202FieldSpecified As Boolean
    
    ''' <summary>
    ''' Held as Integer rather than Decimal, so the matching element accepts only whole numbers
    ''' between Integer.MinValue and Integer.MaxValue. Text such as 3.5 cannot be read into it.
    ''' </summary>
    Private q06Q203Field As Integer
    
    Private q06Q203FieldSpecified As Boolean
    
    Private q06Q204Field As Decimal
    
    Private q06Q204FieldSpecified As Boolean
    
    Private q06Q205Field As Integer
    
    Private q06Q205FieldSpecified As Boolean
    
    Private q06Q206Field As Decimal
    
    Private q06Q206FieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds the Q07 line array, Nothing on a new instance. Unlike the scalar members it has no
    ''' Specified flag, because Nothing itself marks absence.
    ''' </summary>
    Private q07listaField() As AnexoQTypeQ07linha
    
    ''' <summary>
    ''' Text of the id attribute. It is Nothing on a new instance, and in that case the attribute is
    ''' left out of the output.
    ''' </summary>
    Private idField As String
    
    ''' <summary>
    ''' Maps to the Q01-opcao element, a hyphenated name that no VB identifier can carry. Reading a
    ''' Q01-opcao element containing 5 stores 5 here and sets Q01opcaoSpecified to True. A value
    ''' such as 200 lies outside SByte, so deserialization fails with an InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q01-opcao")>  _
    Public Property Q01opcao() As SByte
        Get
            ' Returns the stored value whether or not the flag is set. A caller that reads 0 here
            ' cannot tell an absent element from an explicit 0 without checking Q01opcaoSpecified.
            Return Me.q01opcaoField
        End Get
        Set
            ' Only stores the value and leaves Q01opcaoSpecified untouched. Setting Q01opcao = 3
            ' on its own therefore still writes no Q01-opcao element until the flag is also set to
            ' True.
            Me.q01opcaoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer links this property to Q01opcao purely by the pattern member name plus
    ''' Specified, so renaming either side quietly breaks the link. XmlIgnore keeps the flag itself
    ''' from being written as an element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q01opcaoSpecified() As Boolean
        Get
            ' On output the serializer reads this getter before deciding whether to emit
            ' Q01-opcao; False skips the element entirely.
            Return Me.q01opcaoFieldSpecified
        End Get
        Set
            ' The serializer calls this with True when Q01-opcao appears in the input. It is not
            ' called for an absent element, so the flag keeps the value it already had, which is
            ' False on the fresh instance the serializer creates.
            Me.q01opcaoFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Opens the Q04 block; like each member after it in that block, it is a Decimal written under
    ''' a hyphenated element name. XmlSerializer formats decimals with the invariant culture, so
    ''' 1234.56 is written as 1234.56 with a period even when the thread culture uses a comma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q101")>  _
    Public Property Q04Q101() As Decimal
        Get
            Return Me.q04Q101Field
        End Get
        Set
            ' No range or sign check happens here. A negative amount such as -50.25 is stored and
            ' later written as -50.25 just as readily as a positive one.
            Me.q04Q101Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Worked case: with Q04Q101 = 12.5 and this flag False, no Q04-Q101 element appears. Switching
    ''' the flag to True makes the serializer write Q04-Q101 with the text 12.5 at this member's
    ''' place in the sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q101Specified() As Boolean
        Get
            Return Me.q04Q101FieldSpecified
        End Get
        Set
            Me.q04Q101FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal keeps its scale through serialization. The value 100.00 is written as 100.00 while
    ''' 100 is written as 100, because the text comes from the stored value, not from a fixed number
    ''' of decimal places.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q102")>  _
    Public Property Q04Q102() As Decimal
        Get
            Return Me.q04Q102Field
        End Get
        Set
            Me.q04Q102Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading a Q04-Q102 element whose text is 0 sets this flag to True and the value to 0. That
    ''' is how a present zero is kept apart from an absent element, for which the flag stays False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q102Specified() As Boolean
        Get
            Return Me.q04Q102FieldSpecified
        End Get
        Set
            Me.q04Q102FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal cannot exceed Decimal.MaxValue in magnitude, so an input value beyond that range
    ''' cannot be parsed and makes deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q103")>  _
    Public Property Q04Q103() As Decimal
        Get
            Return Me.q04Q103Field
        End Get
        Set
            Me.q04Q103Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q103Specified() As Boolean
        Get
            Return Me.q04Q103FieldSpecified
        End Get
        Set
            Me.q04Q103FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Input in exponent form such as 1E3 is not accepted for a Decimal element. Q04-Q104 must be
    ''' written as plain digits with an optional leading sign and decimal point.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q104")>  _
    Public Property Q04Q104() As Decimal
        Get
            Return Me.q04Q104Field
        End Get
        Set
            Me.q04Q104Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' To drop an item that was written before, set this flag to False. The old Q04Q104 value stays
    ''' in the field and reappears in the output if the flag is later turned back on.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q104Specified() As Boolean
        Get
            Return Me.q04Q104FieldSpecified
        End Get
        Set
            Me.q04Q104FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q105")>  _
    Public Property Q04Q105() As Decimal
        Get
            Return Me.q04Q105Field
        End Get
        Set
            Me.q04Q105Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q105Specified() As Boolean
        Get
            Return Me.q04Q105FieldSpecified
        End Get
        Set
            Me.q04Q105FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Values read from XML are also parsed with the invariant culture. Input written in
    ''' comma-decimal style, such as 1.234,56, is rejected rather than read as 1234.56.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q106")>  _
    Public Property Q04Q106() As Decimal
        Get
            Return Me.q04Q106Field
        End Get
        Set
            Me.q04Q106Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q106Specified() As Boolean
        Get
            Return Me.q04Q106FieldSpecified
        End Get
        Set
            Me.q04Q106FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q107")>  _
    Public Property Q04Q107() As Decimal
        Get
            Return Me.q04Q107Field
        End Get
        Set
            Me.q04Q107Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q107Specified() As Boolean
        Get
            Return Me.q04Q107FieldSpecified
        End Get
        Set
            Me.q04Q107FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because each Q04 flag is separate, a caller filling several items must set each value and
    ''' each matching Specified property. Writing only Q04Q108 = 7 with Q04Q108Specified = True
    ''' emits that single element and none of its neighbours.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q108")>  _
    Public Property Q04Q108() As Decimal
        Get
            Return Me.q04Q108Field
        End Get
        Set
            Me.q04Q108Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q108Specified() As Boolean
        Get
            Return Me.q04Q108FieldSpecified
        End Get
        Set
            Me.q04Q108FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q109")>  _
    Public Property Q04Q109() As Decimal
        Get
            Return Me.q04Q109Field
        End Get
        Set
            Me.q04Q109Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q109Specified() As Boolean
        Get
            Return Me.q04Q109FieldSpecified
        End Get
        Set
            Me.q04Q109FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Output order follows the order in which the properties are declared, not their numbers.
    ''' Q04-Q182 is therefore written right after Q04-Q109 and before Q04-Q110, and moving this
    ''' property changes where the element lands in the XML sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q182")>  _
    Public Property Q04Q182() As Decimal
        Get
            Return Me.q04Q182Field
        End Get
        Set
            Me.q04Q182Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q182Specified() As Boolean
        Get
            Return Me.q04Q182FieldSpecified
        End Get
        Set
            Me.q04Q182FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-Q185 follows Q04-Q182 directly, so with all four flags True the output reads Q04-Q109,
    ''' Q04-Q182, Q04-Q185, Q04-Q110.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q185")>  _
    Public Property Q04Q185() As Decimal
        Get
            Return Me.q04Q185Field
        End Get
        Set
            Me.q04Q185Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q185Specified() As Boolean
        Get
            Return Me.q04Q185FieldSpecified
        End Get
        Set
            Me.q04Q185FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Numeric order resumes here after the Q182 and Q185 pair, and keeping this property after
    ''' Q04Q185 preserves that element sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q110")>  _
    Public Property Q04Q110() As Decimal
        Get
            Return Me.q04Q110Field
        End Get
        Set
            Me.q04Q110Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q110Specified() As Boolean
        Get
            Return Me.q04Q110FieldSpecified
        End Get
        Set
            Me.q04Q110FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q111")>  _
    Public Property Q04Q111() As Decimal
        Get
            Return Me.q04Q111Field
        End Get
        Set
            Me.q04Q111Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q111Specified() As Boolean
        Get
            Return Me.q04Q111FieldSpecified
        End Get
        Set
            Me.q04Q111FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q112")>  _
    Public Property Q04Q112() As Decimal
        Get
            Return Me.q04Q112Field
        End Get
        Set
            Me.q04Q112Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q112Specified() As Boolean
        Get
            Return Me.q04Q112FieldSpecified
        End Get
        Set
            Me.q04Q112FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q113")>  _
    Public Property Q04Q113() As Decimal
        Get
            Return Me.q04Q113Field
        End Get
        Set
            Me.q04Q113Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q113Specified() As Boolean
        Get
            Return Me.q04Q113FieldSpecified
        End Get
        Set
            Me.q04Q113FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q114")>  _
    Public Property Q04Q114() As Decimal
        Get
            Return Me.q04Q114Field
        End Get
        Set
            Me.q04Q114Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q114Specified() As Boolean
        Get
            Return Me.q04Q114FieldSpecified
        End Get
        Set
            Me.q04Q114FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q115")>  _
    Public Property Q04Q115() As Decimal
        Get
            Return Me.q04Q115Field
        End Get
        Set
            Me.q04Q115Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q115Specified() As Boolean
        Get
            Return Me.q04Q115FieldSpecified
        End Get
        Set
            Me.q04Q115FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q116")>  _
    Public Property Q04Q116() As Decimal
        Get
            Return Me.q04Q116Field
        End Get
        Set
            Me.q04Q116Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q116Specified() As Boolean
        Get
            Return Me.q04Q116FieldSpecified
        End Get
        Set
            Me.q04Q116FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q117")>  _
    Public Property Q04Q117() As Decimal
        Get
            Return Me.q04Q117Field
        End Get
        Set
            Me.q04Q117Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q117Specified() As Boolean
        Get
            Return Me.q04Q117FieldSpecified
        End Get
        Set
            Me.q04Q117FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q118")>  _
    Public Property Q04Q118() As Decimal
        Get
            Return Me.q04Q118Field
        End Get
        Set
            Me.q04Q118Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q118Specified() As Boolean
        Get
            Return Me.q04Q118FieldSpecified
        End Get
        Set
            Me.q04Q118FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q119")>  _
    Public Property Q04Q119() As Decimal
        Get
            Return Me.q04Q119Field
        End Get
        Set
            Me.q04Q119Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q119Specified() As Boolean
        Get
            Return Me.q04Q119FieldSpecified
        End Get
        Set
            Me.q04Q119FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q120")>  _
    Public Property Q04Q120() As Decimal
        Get
            Return Me.q04Q120Field
        End Get
        Set
            Me.q04Q120Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q120Specified() As Boolean
        Get
            Return Me.q04Q120FieldSpecified
        End Get
        Set
            Me.q04Q120FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q121")>  _
    Public Property Q04Q121() As Decimal
        Get
            Return Me.q04Q121Field
        End Get
        Set
            Me.q04Q121Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q121Specified() As Boolean
        Get
            Return Me.q04Q121FieldSpecified
        End Get
        Set
            Me.q04Q121FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q122")>  _
    Public Property Q04Q122() As Decimal
        Get
            Return Me.q04Q122Field
        End Get
        Set
            Me.q04Q122Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q122Specified() As Boolean
        Get
            Return Me.q04Q122FieldSpecified
        End Get
        Set
            Me.q04Q122FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q123")>  _
    Public Property Q04Q123() As Decimal
        Get
            Return Me.q04Q123Field
        End Get
        Set
            Me.q04Q123Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q123Specified() As Boolean
        Get
            Return Me.q04Q123FieldSpecified
        End Get
        Set
            Me.q04Q123FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q124")>  _
    Public Property Q04Q124() As Decimal
        Get
            Return Me.q04Q124Field
        End Get
        Set
            Me.q04Q124Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q124Specified() As Boolean
        Get
            Return Me.q04Q124FieldSpecified
        End Get
        Set
            Me.q04Q124FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q125")>  _
    Public Property Q04Q125() As Decimal
        Get
            Return Me.q04Q125Field
        End Get
        Set
            Me.q04Q125Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q125Specified() As Boolean
        Get
            Return Me.q04Q125FieldSpecified
        End Get
        Set
            Me.q04Q125FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q126")>  _
    Public Property Q04Q126() As Decimal
        Get
            Return Me.q04Q126Field
        End Get
        Set
            Me.q04Q126Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q126Specified() As Boolean
        Get
            Return Me.q04Q126FieldSpecified
        End Get
        Set
            Me.q04Q126FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q127")>  _
    Public Property Q04Q127() As Decimal
        Get
            Return Me.q04Q127Field
        End Get
        Set
            Me.q04Q127Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q127Specified() As Boolean
        Get
            Return Me.q04Q127FieldSpecified
        End Get
        Set
            Me.q04Q127FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q128")>  _
    Public Property Q04Q128() As Decimal
        Get
            Return Me.q04Q128Field
        End Get
        Set
            Me.q04Q128Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q128Specified() As Boolean
        Get
            Return Me.q04Q128FieldSpecified
        End Get
        Set
            Me.q04Q128FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q129")>  _
    Public Property Q04Q129() As Decimal
        Get
            Return Me.q04Q129Field
        End Get
        Set
            Me.q04Q129Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q129Specified() As Boolean
        Get
            Return Me.q04Q129FieldSpecified
        End Get
        Set
            Me.q04Q129FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Another placement out of number order: Q04-Q183 comes right after Q04-Q129, matching how
    ''' Q182 follows Q109 earlier in the block.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q183")>  _
    Public Property Q04Q183() As Decimal
        Get
            Return Me.q04Q183Field
        End Get
        Set
            Me.q04Q183Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q183Specified() As Boolean
        Get
            Return Me.q04Q183FieldSpecified
        End Get
        Set
            Me.q04Q183FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-Q186 completes the pair that starts with Q183. With those flags set, this segment runs
    ''' Q04-Q129, Q04-Q183, Q04-Q186, Q04-Q130.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q186")>  _
    Public Property Q04Q186() As Decimal
        Get
            Return Me.q04Q186Field
        End Get
        Set
            Me.q04Q186Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q186Specified() As Boolean
        Get
            Return Me.q04Q186FieldSpecified
        End Get
        Set
            Me.q04Q186FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Numbering continues from Q04-Q130 once the Q183 and Q186 pair has been written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q130")>  _
    Public Property Q04Q130() As Decimal
        Get
            Return Me.q04Q130Field
        End Get
        Set
            Me.q04Q130Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q130Specified() As Boolean
        Get
            Return Me.q04Q130FieldSpecified
        End Get
        Set
            Me.q04Q130FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q131")>  _
    Public Property Q04Q131() As Decimal
        Get
            Return Me.q04Q131Field
        End Get
        Set
            Me.q04Q131Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q131Specified() As Boolean
        Get
            Return Me.q04Q131FieldSpecified
        End Get
        Set
            Me.q04Q131FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q132")>  _
    Public Property Q04Q132() As Decimal
        Get
            Return Me.q04Q132Field
        End Get
        Set
            Me.q04Q132Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q132Specified() As Boolean
        Get
            Return Me.q04Q132FieldSpecified
        End Get
        Set
            Me.q04Q132FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q133")>  _
    Public Property Q04Q133() As Decimal
        Get
            Return Me.q04Q133Field
        End Get
        Set
            Me.q04Q133Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q133Specified() As Boolean
        Get
            Return Me.q04Q133FieldSpecified
        End Get
        Set
            Me.q04Q133FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q134")>  _
    Public Property Q04Q134() As Decimal
        Get
            Return Me.q04Q134Field
        End Get
        Set
            Me.q04Q134Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q134Specified() As Boolean
        Get
            Return Me.q04Q134FieldSpecified
        End Get
        Set
            Me.q04Q134FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q135")>  _
    Public Property Q04Q135() As Decimal
        Get
            Return Me.q04Q135Field
        End Get
        Set
            Me.q04Q135Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q135Specified() As Boolean
        Get
            Return Me.q04Q135FieldSpecified
        End Get
        Set
            Me.q04Q135FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q136")>  _
    Public Property Q04Q136() As Decimal
        Get
            Return Me.q04Q136Field
        End Get
        Set
            Me.q04Q136Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q136Specified() As Boolean
        Get
            Return Me.q04Q136FieldSpecified
        End Get
        Set
            Me.q04Q136FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q137")>  _
    Public Property Q04Q137() As Decimal
        Get
            Return Me.q04Q137Field
        End Get
        Set
            Me.q04Q137Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q137Specified() As Boolean
        Get
            Return Me.q04Q137FieldSpecified
        End Get
        Set
            Me.q04Q137FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q138")>  _
    Public Property Q04Q138() As Decimal
        Get
            Return Me.q04Q138Field
        End Get
        Set
            Me.q04Q138Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q138Specified() As Boolean
        Get
            Return Me.q04Q138FieldSpecified
        End Get
        Set
            Me.q04Q138FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q139")>  _
    Public Property Q04Q139() As Decimal
        Get
            Return Me.q04Q139Field
        End Get
        Set
            Me.q04Q139Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q139Specified() As Boolean
        Get
            Return Me.q04Q139FieldSpecified
        End Get
        Set
            Me.q04Q139FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q140")>  _
    Public Property Q04Q140() As Decimal
        Get
            Return Me.q04Q140Field
        End Get
        Set
            Me.q04Q140Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q140Specified() As Boolean
        Get
            Return Me.q04Q140FieldSpecified
        End Get
        Set
            Me.q04Q140FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q141")>  _
    Public Property Q04Q141() As Decimal
        Get
            Return Me.q04Q141Field
        End Get
        Set
            Me.q04Q141Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q141Specified() As Boolean
        Get
            Return Me.q04Q141FieldSpecified
        End Get
        Set
            Me.q04Q141FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' When the input lacks Q04-Q142, this property stays at 0 and its flag stays False on the
    ''' freshly created object, so a sum over these properties counts the absent item as 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q142")>  _
    Public Property Q04Q142() As Decimal
        Get
            Return Me.q04Q142Field
        End Get
        Set
            Me.q04Q142Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q142Specified() As Boolean
        Get
            Return Me.q04Q142FieldSpecified
        End Get
        Set
            Me.q04Q142FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q143")>  _
    Public Property Q04Q143() As Decimal
        Get
            Return Me.q04Q143Field
        End Get
        Set
            Me.q04Q143Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q143Specified() As Boolean
        Get
            Return Me.q04Q143FieldSpecified
        End Get
        Set
            Me.q04Q143FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q144")>  _
    Public Property Q04Q144() As Decimal
        Get
            Return Me.q04Q144Field
        End Get
        Set
            Me.q04Q144Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q144Specified() As Boolean
        Get
            Return Me.q04Q144FieldSpecified
        End Get
        Set
            Me.q04Q144FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q145")>  _
    Public Property Q04Q145() As Decimal
        Get
            Return Me.q04Q145Field
        End Get
        Set
            Me.q04Q145Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q145Specified() As Boolean
        Get
            Return Me.q04Q145FieldSpecified
        End Get
        Set
            Me.q04Q145FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q146")>  _
    Public Property Q04Q146() As Decimal
        Get
            Return Me.q04Q146Field
        End Get
        Set
            Me.q04Q146Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q146Specified() As Boolean
        Get
            Return Me.q04Q146FieldSpecified
        End Get
        Set
            Me.q04Q146FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q147")>  _
    Public Property Q04Q147() As Decimal
        Get
            Return Me.q04Q147Field
        End Get
        Set
            Me.q04Q147Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q147Specified() As Boolean
        Get
            Return Me.q04Q147FieldSpecified
        End Get
        Set
            Me.q04Q147FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q148")>  _
    Public Property Q04Q148() As Decimal
        Get
            Return Me.q04Q148Field
        End Get
        Set
            Me.q04Q148Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q148Specified() As Boolean
        Get
            Return Me.q04Q148FieldSpecified
        End Get
        Set
            Me.q04Q148FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q149")>  _
    Public Property Q04Q149() As Decimal
        Get
            Return Me.q04Q149Field
        End Get
        Set
            Me.q04Q149Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q149Specified() As Boolean
        Get
            Return Me.q04Q149FieldSpecified
        End Get
        Set
            Me.q04Q149FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing here ties Q04Q150 to any other item. Any sum or cross-check between Q04 values
    ''' happens in code that uses this class, because these accessors only store and return values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q150")>  _
    Public Property Q04Q150() As Decimal
        Get
            Return Me.q04Q150Field
        End Get
        Set
            Me.q04Q150Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q150Specified() As Boolean
        Get
            Return Me.q04Q150FieldSpecified
        End Get
        Set
            Me.q04Q150FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q151")>  _
    Public Property Q04Q151() As Decimal
        Get
            Return Me.q04Q151Field
        End Get
        Set
            Me.q04Q151Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q151Specified() As Boolean
        Get
            Return Me.q04Q151FieldSpecified
        End Get
        Set
            Me.q04Q151FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q152")>  _
    Public Property Q04Q152() As Decimal
        Get
            Return Me.q04Q152Field
        End Get
        Set
            Me.q04Q152Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q152Specified() As Boolean
        Get
            Return Me.q04Q152FieldSpecified
        End Get
        Set
            Me.q04Q152FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q153")>  _
    Public Property Q04Q153() As Decimal
        Get
            Return Me.q04Q153Field
        End Get
        Set
            Me.q04Q153Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q153Specified() As Boolean
        Get
            Return Me.q04Q153FieldSpecified
        End Get
        Set
            Me.q04Q153FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q154")>  _
    Public Property Q04Q154() As Decimal
        Get
            Return Me.q04Q154Field
        End Get
        Set
            Me.q04Q154Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q154Specified() As Boolean
        Get
            Return Me.q04Q154FieldSpecified
        End Get
        Set
            Me.q04Q154FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q155")>  _
    Public Property Q04Q155() As Decimal
        Get
            Return Me.q04Q155Field
        End Get
        Set
            Me.q04Q155Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q155Specified() As Boolean
        Get
            Return Me.q04Q155FieldSpecified
        End Get
        Set
            Me.q04Q155FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q156")>  _
    Public Property Q04Q156() As Decimal
        Get
            Return Me.q04Q156Field
        End Get
        Set
            Me.q04Q156Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q156Specified() As Boolean
        Get
            Return Me.q04Q156FieldSpecified
        End Get
        Set
            Me.q04Q156FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q157")>  _
    Public Property Q04Q157() As Decimal
        Get
            Return Me.q04Q157Field
        End Get
        Set
            Me.q04Q157Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q157Specified() As Boolean
        Get
            Return Me.q04Q157FieldSpecified
        End Get
        Set
            Me.q04Q157FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q158")>  _
    Public Property Q04Q158() As Decimal
        Get
            Return Me.q04Q158Field
        End Get
        Set
            Me.q04Q158Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q158Specified() As Boolean
        Get
            Return Me.q04Q158FieldSpecified
        End Get
        Set
            Me.q04Q158FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q159")>  _
    Public Property Q04Q159() As Decimal
        Get
            Return Me.q04Q159Field
        End Get
        Set
            Me.q04Q159Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q159Specified() As Boolean
        Get
            Return Me.q04Q159FieldSpecified
        End Get
        Set
            Me.q04Q159FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A third such pair: Q04-Q184 is written immediately after Q04-Q159 rather than after
    ''' Q04-Q183.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q184")>  _
    Public Property Q04Q184() As Decimal
        Get
            Return Me.q04Q184Field
        End Get
        Set
            Me.q04Q184Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q184Specified() As Boolean
        Get
            Return Me.q04Q184FieldSpecified
        End Get
        Set
            Me.q04Q184FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-Q187 follows Q04-Q184 and comes before Q04-Q160. This repeats the pattern of a pair
    ''' placed after Q109, after Q129 and after Q159.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q187")>  _
    Public Property Q04Q187() As Decimal
        Get
            Return Me.q04Q187Field
        End Get
        Set
            Me.q04Q187Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q187Specified() As Boolean
        Get
            Return Me.q04Q187FieldSpecified
        End Get
        Set
            Me.q04Q187FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q160")>  _
    Public Property Q04Q160() As Decimal
        Get
            Return Me.q04Q160Field
        End Get
        Set
            Me.q04Q160Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q160Specified() As Boolean
        Get
            Return Me.q04Q160FieldSpecified
        End Get
        Set
            Me.q04Q160FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q161")>  _
    Public Property Q04Q161() As Decimal
        Get
            Return Me.q04Q161Field
        End Get
        Set
            Me.q04Q161Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q161Specified() As Boolean
        Get
            Return Me.q04Q161FieldSpecified
        End Get
        Set
            Me.q04Q161FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q162")>  _
    Public Property Q04Q162() As Decimal
        Get
            Return Me.q04Q162Field
        End Get
        Set
            Me.q04Q162Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q162Specified() As Boolean
        Get
            Return Me.q04Q162FieldSpecified
        End Get
        Set
            Me.q04Q162FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q163")>  _
    Public Property Q04Q163() As Decimal
        Get
            Return Me.q04Q163Field
        End Get
        Set
            Me.q04Q163Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q163Specified() As Boolean
        Get
            Return Me.q04Q163FieldSpecified
        End Get
        Set
            Me.q04Q163FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q164")>  _
    Public Property Q04Q164() As Decimal
        Get
            Return Me.q04Q164Field
        End Get
        Set
            Me.q04Q164Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q164Specified() As Boolean
        Get
            Return Me.q04Q164FieldSpecified
        End Get
        Set
            Me.q04Q164FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Whitespace around the number in the input, such as a line break before 42, is tolerated when
    ''' the text is parsed into a Decimal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q165")>  _
    Public Property Q04Q165() As Decimal
        Get
            Return Me.q04Q165Field
        End Get
        Set
            Me.q04Q165Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q165Specified() As Boolean
        Get
            Return Me.q04Q165FieldSpecified
        End Get
        Set
            Me.q04Q165FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q166")>  _
    Public Property Q04Q166() As Decimal
        Get
            Return Me.q04Q166Field
        End Get
        Set
            Me.q04Q166Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q166Specified() As Boolean
        Get
            Return Me.q04Q166FieldSpecified
        End Get
        Set
            Me.q04Q166FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q167")>  _
    Public Property Q04Q167() As Decimal
        Get
            Return Me.q04Q167Field
        End Get
        Set
            Me.q04Q167Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Values and flags are separate fields. Copying only the values from another instance, without
    ''' its flags, produces an object that writes none of those elements.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q167Specified() As Boolean
        Get
            Return Me.q04Q167FieldSpecified
        End Get
        Set
            Me.q04Q167FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q168")>  _
    Public Property Q04Q168() As Decimal
        Get
            Return Me.q04Q168Field
        End Get
        Set
            Me.q04Q168Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q168Specified() As Boolean
        Get
            Return Me.q04Q168FieldSpecified
        End Get
        Set
            Me.q04Q168FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q169")>  _
    Public Property Q04Q169() As Decimal
        Get
            Return Me.q04Q169Field
        End Get
        Set
            Me.q04Q169Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q169Specified() As Boolean
        Get
            Return Me.q04Q169FieldSpecified
        End Get
        Set
            Me.q04Q169FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q170")>  _
    Public Property Q04Q170() As Decimal
        Get
            Return Me.q04Q170Field
        End Get
        Set
            Me.q04Q170Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q170Specified() As Boolean
        Get
            Return Me.q04Q170FieldSpecified
        End Get
        Set
            Me.q04Q170FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q171")>  _
    Public Property Q04Q171() As Decimal
        Get
            Return Me.q04Q171Field
        End Get
        Set
            Me.q04Q171Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q171Specified() As Boolean
        Get
            Return Me.q04Q171FieldSpecified
        End Get
        Set
            Me.q04Q171FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q172")>  _
    Public Property Q04Q172() As Decimal
        Get
            Return Me.q04Q172Field
        End Get
        Set
            Me.q04Q172Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q172Specified() As Boolean
        Get
            Return Me.q04Q172FieldSpecified
        End Get
        Set
            Me.q04Q172FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' In this class Q04Q176 is declared straight after Q04Q173, so Q04-Q173 is followed directly
    ''' by Q04-Q176 in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q173")>  _
    Public Property Q04Q173() As Decimal
        Get
            Return Me.q04Q173Field
        End Get
        Set
            Me.q04Q173Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q173Specified() As Boolean
        Get
            Return Me.q04Q173FieldSpecified
        End Get
        Set
            Me.q04Q173FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' From here through Q04Q181 the numbers rise by one again, and Q04-Q181 is the last Q04
    ''' element before the Q05 items.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q176")>  _
    Public Property Q04Q176() As Decimal
        Get
            Return Me.q04Q176Field
        End Get
        Set
            Me.q04Q176Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q176Specified() As Boolean
        Get
            Return Me.q04Q176FieldSpecified
        End Get
        Set
            Me.q04Q176FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q177")>  _
    Public Property Q04Q177() As Decimal
        Get
            Return Me.q04Q177Field
        End Get
        Set
            Me.q04Q177Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q177Specified() As Boolean
        Get
            Return Me.q04Q177FieldSpecified
        End Get
        Set
            Me.q04Q177FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q178")>  _
    Public Property Q04Q178() As Decimal
        Get
            Return Me.q04Q178Field
        End Get
        Set
            Me.q04Q178Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q178Specified() As Boolean
        Get
            Return Me.q04Q178FieldSpecified
        End Get
        Set
            Me.q04Q178FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q179")>  _
    Public Property Q04Q179() As Decimal
        Get
            Return Me.q04Q179Field
        End Get
        Set
            Me.q04Q179Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q179Specified() As Boolean
        Get
            Return Me.q04Q179FieldSpecified
        End Get
        Set
            Me.q04Q179FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q180")>  _
    Public Property Q04Q180() As Decimal
        Get
            Return Me.q04Q180Field
        End Get
        Set
            Me.q04Q180Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q180Specified() As Boolean
        Get
            Return Me.q04Q180FieldSpecified
        End Get
        Set
            Me.q04Q180FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-Q181")>  _
    Public Property Q04Q181() As Decimal
        Get
            Return Me.q04Q181Field
        End Get
        Set
            Me.q04Q181Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' If this flag and each earlier Q04 flag are all False, the Q04 block contributes no elements
    ''' to the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04Q181Specified() As Boolean
        Get
            Return Me.q04Q181FieldSpecified
        End Get
        Set
            Me.q04Q181FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Starts the Q05 items, which are written after all Q04 elements. They use the same pairing of
    ''' a Decimal value with a Specified flag as the Q04 block.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-Q201")>  _
    Public Property Q05Q201() As Decimal
        Get
            Return Me.q05Q201Field
        End Get
        Set
            Me.q05Q201Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05Q201Specified() As Boolean
        Get
            Return Me.q05Q201FieldSpecified
        End Get
        Set
            Me.q05Q201FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' If Q05Q202Specified is True and Q05Q201Specified is False, the output has a Q05-Q202 element
    ''' and no Q05-Q201, because each element is gated only on its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-Q202")>  _
    Public Property Q05Q202() As Decimal
        Get
            Return Me.q05Q202Field
        End Get
        Set
            Me.q05Q202Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05Q202Specified() As Boolean
        Get
            Return Me.q05Q202FieldSpecified
        End Get
        Set
            Me.q05Q202FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike its neighbours this is an Integer, so the element must hold a whole number. The text
    ''' 12 reads as 12, while 12.5 fails to parse and makes deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-Q203")>  _
    Public Property Q06Q203() As Integer
        Get
            Return Me.q06Q203Field
        End Get
        Set
            Me.q06Q203Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06Q203Specified() As Boolean
        Get
            Return Me.q06Q203FieldSpecified
        End Get
        Set
            Me.q06Q203FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Q06 items alternate between Integer and Decimal. This Decimal member therefore accepts
    ''' fractions such as 3.75, which its Integer neighbours Q06Q203 and Q06Q205 would reject.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-Q204")>  _
    Public Property Q06Q204() As Decimal
        Get
            Return Me.q06Q204Field
        End Get
        Set
            Me.q06Q204Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06Q204Specified() As Boolean
        Get
            Return Me.q06Q204FieldSpecified
        End Get
        Set
            Me.q06Q204FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An Integer like Q06Q203, written as plain digits, so 40 becomes the text 40. A negative
    ''' number would be written with a leading minus, since nothing here forbids it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-Q205")>  _
    Public Property Q06Q205() As Integer
        Get
            Return Me.q06Q205Field
        End Get
        Set
            Me.q06Q205Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06Q205Specified() As Boolean
        Get
            Return Me.q06Q205FieldSpecified
        End Get
        Set
            Me.q06Q205FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last scalar member. The serializer writes the Q07 list after it, while id goes out as an
    ''' attribute on the enclosing element, not as a child element, wherever it is declared.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-Q206")>  _
    Public Property Q06Q206() As Decimal
        Get
            Return Me.q06Q206Field
        End Get
        Set
            Me.q06Q206Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06Q206Specified() As Boolean
        Get
            Return Me.q06Q206FieldSpecified
        End Get
        Set
            Me.q06Q206FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a Q07-lista wrapper holding one Q07-linha element per array entry, in array
    ''' order. A Nothing array produces no wrapper at all, and IsNullable:=false means a Nothing
    ''' entry is not written as a nil element. On reading, the serializer builds a new array from
    ''' the Q07-linha children it finds.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q07-lista"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Q07-linha", IsNullable:=false)>  _
    Public Property Q07lista() As AnexoQTypeQ07linha()
        Get
            ' Returns the stored array itself, so a caller changing an entry through this
            ' reference changes what this object will serialize.
            Return Me.q07listaField
        End Get
        Set
            ' Stores the caller's array reference as given. Later edits the caller makes to that
            ' array show up in this object's output as well.
            Me.q07listaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an attribute named id on the element for this object. A Nothing value omits
    ''' the attribute, while an empty string still writes it with an empty value. The text gets no
    ''' format check.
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
