' Holds the values that the .NET XmlSerializer reads from and writes to an XML element of type
' AnexoFType, in the namespace set on the class. Each child element has one public property, and
' the class has no logic of its own. Almost every value-type property has a Boolean partner ending
' in Specified, backed by its own field. When writing, the serializer emits the element only if
' that flag is True. When reading, it sets the flag to True for each element it finds. Q07lista,
' the only array, has no flag and is written as a wrapper element holding Q07-linha items. Callers
' must therefore set a value and its flag together, and check the flag before trusting a value
' read back, because a missing element leaves the value at zero or False.
Imports System.Xml.Serialization

''' <summary>
''' Serializable lets formatter-based serializers copy every private field, flags included, so a
''' copy keeps each value's present or absent state. DebuggerStepThrough makes the debugger step
''' over these one-line accessors. DesignerCategory "code" makes the IDE open the file in the code
''' editor. XmlType places the type in the stated namespace, and child elements declared without a
''' namespace of their own use it too. No constructor is declared, so VB supplies the public
''' parameterless one that XmlSerializer needs to create instances while reading.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoFType

    ''' <summary>
    ''' Backing store for Q03031F102. A Boolean starts as False, so a new instance reads False
    ''' whether or not the element was ever supplied, and only q03031F102FieldSpecified tells the
    ''' two cases apart.
    ''' </summary>
    Private q03031F102Field As Boolean

    ''' <summary>
    ''' Records whether Q03-031-F102 takes part in serialization. It starts False, so a freshly
    ''' built instance writes none of these optional elements until a caller sets the flags. Every
    ''' value field below is followed by a flag field that works the same way.
    ''' </summary>
    Private q03031F102FieldSpecified As Boolean

    ''' <summary>
    ''' Q03-031-F178, F179, F104 and F105 repeat the F102 layout of one Boolean value field plus one
    ''' flag. That makes five value/flag pairs in this Boolean group.
    ''' </summary>
    Private q03031F178Field As Boolean

    Private q03031F178FieldSpecified As Boolean

    Private q03031F179Field As Boolean

    Private q03031F179FieldSpecified As Boolean

    Private q03031F104Field As Boolean

    Private q03031F104FieldSpecified As Boolean

    Private q03031F105Field As Boolean

    Private q03031F105FieldSpecified As Boolean

    ''' <summary>
    ''' SByte holds only -128 to 127. If the XML holds a wider whole number, such as 200, it cannot
    ''' be parsed into this field and the whole Deserialize call fails. A VB caller converting 200
    ''' into SByte gets an OverflowException before the setter is reached.
    ''' </summary>
    Private q03032opcaoField As SByte

    Private q03032opcaoFieldSpecified As Boolean

    ''' <summary>
    ''' The six Long fields for Q03-F111 to Q03-F116 take whole numbers only. Reading text such as
    ''' 12.5 or 1,000 into one of them fails, whereas the Decimal fields further down accept a
    ''' fractional part.
    ''' </summary>
    Private q03F111Field As Long

    Private q03F111FieldSpecified As Boolean

    Private q03F112Field As Long

    Private q03F112FieldSpecified As Boolean

    Private q03F113Field As Long

    Private q03F113FieldSpecified As Boolean

    Private q03F114Field As Long

    Private q03F114FieldSpecified As Boolean

    Private q03F115Field As Long

    Private q03F115FieldSpecified As Boolean

    Private q03F116Field As Long

    Private q03F116FieldSpecified As Boolean

    ''' <summary>
    ''' Decimal keeps base-10 digits exactly, so 0.1D + 0.2D is exactly 0.3 and is written as 0.3,
    ''' with none of the binary rounding a Double can add. It holds up to 28 or 29 significant
    ''' digits, and every Q04, Q06, Q08 and Q09 amount below uses it.
    ''' </summary>
    Private q04F118Field As Decimal

    Private q04F118FieldSpecified As Boolean

    Private q04F122Field As Decimal

    Private q04F122FieldSpecified As Boolean

    Private q04F123Field As Decimal

    Private q04F123FieldSpecified As Boolean

    Private q04F155Field As Decimal

    Private q04F155FieldSpecified As Boolean

    Private q04F156Field As Decimal

    Private q04F156FieldSpecified As Boolean

    Private q04F163Field As Decimal

    Private q04F163FieldSpecified As Boolean

    Private q04F124Field As Decimal

    Private q04F124FieldSpecified As Boolean

    Private q04F125Field As Decimal

    Private q04F125FieldSpecified As Boolean

    Private q04F127Field As Decimal

    Private q04F127FieldSpecified As Boolean

    Private q04F131Field As Decimal

    Private q04F131FieldSpecified As Boolean

    Private q04F132Field As Decimal

    Private q04F132FieldSpecified As Boolean

    Private q04F157Field As Decimal

    Private q04F157FieldSpecified As Boolean

    Private q04F158Field As Decimal

    Private q04F158FieldSpecified As Boolean

    Private q04F164Field As Decimal

    Private q04F164FieldSpecified As Boolean

    Private q04F133Field As Decimal

    Private q04F133FieldSpecified As Boolean

    Private q04F134Field As Decimal

    Private q04F134FieldSpecified As Boolean

    Private q04F136Field As Decimal

    Private q04F136FieldSpecified As Boolean

    Private q04F140Field As Decimal

    Private q04F140FieldSpecified As Boolean

    Private q04F141Field As Decimal

    Private q04F141FieldSpecified As Boolean

    Private q04F159Field As Decimal

    Private q04F159FieldSpecified As Boolean

    Private q04F160Field As Decimal

    Private q04F160FieldSpecified As Boolean

    Private q04F165Field As Decimal

    Private q04F165FieldSpecified As Boolean

    Private q04F142Field As Decimal

    Private q04F142FieldSpecified As Boolean

    Private q04F143Field As Decimal

    Private q04F143FieldSpecified As Boolean

    Private q04F145Field As Decimal

    Private q04F145FieldSpecified As Boolean

    Private q04F149Field As Decimal

    Private q04F149FieldSpecified As Boolean

    Private q04F150Field As Decimal

    Private q04F150FieldSpecified As Boolean

    Private q04F161Field As Decimal

    Private q04F161FieldSpecified As Boolean

    Private q04F162Field As Decimal

    Private q04F162FieldSpecified As Boolean

    Private q04F166Field As Decimal

    Private q04F166FieldSpecified As Boolean

    Private q04F151Field As Decimal

    Private q04F151FieldSpecified As Boolean

    Private q04F152Field As Decimal

    Private q04F152FieldSpecified As Boolean

    Private q04F169Field As Decimal

    Private q04F169FieldSpecified As Boolean

    Private q04F170Field As Decimal

    Private q04F170FieldSpecified As Boolean

    Private q04F171Field As Decimal

    Private q04F171FieldSpecified As Boolean

    Private q04F172Field As Decimal

    Private q04F172FieldSpecified As Boolean

    Private q04F173Field As Decimal

    Private q04F173FieldSpecified As Boolean

    Private q04F174Field As Decimal

    Private q04F174FieldSpecified As Boolean

    Private q04F175Field As Decimal

    Private q04F175FieldSpecified As Boolean

    Private q04F176Field As Decimal

    Private q04F176FieldSpecified As Boolean

    Private q04F182Field As Decimal

    Private q04F182FieldSpecified As Boolean

    Private q04F183Field As Decimal

    Private q04F183FieldSpecified As Boolean

    Private q04F184Field As Decimal

    Private q04F184FieldSpecified As Boolean

    Private q04F185Field As Decimal

    Private q04F185FieldSpecified As Boolean

    ''' <summary>
    ''' None of the XmlElement attributes set an Order, so the output sequence comes from the
    ''' property order the serializer sees. The Q06 numbers are not ascending: F299 is followed by
    ''' F428 to F431, F440 to F443, then F373, F426, F427 and finally F286. Sorting these
    ''' declarations or their properties can therefore change the order of the written elements.
    ''' </summary>
    Private q06F210Field As Decimal

    Private q06F210FieldSpecified As Boolean

    Private q06F220Field As Decimal

    Private q06F220FieldSpecified As Boolean

    Private q06F230Field As Decimal

    Private q06F230FieldSpecified As Boolean

    Private q06F240Field As Decimal

    Private q06F240FieldSpecified As Boolean

    Private q06F245Field As Decimal

    Private q06F245FieldSpecified As Boolean

    Private q06F250Field As Decimal

    Private q06F250FieldSpecified As Boolean

    Private q06F255Field As Decimal

    Private q06F255FieldSpecified As Boolean

    Private q06F260Field As Decimal

    Private q06F260FieldSpecified As Boolean

    Private q06F265Field As Decimal

    Private q06F265FieldSpecified As Boolean

    Private q06F270Field As Decimal

    Private q06F270FieldSpecified As Boolean

    Private q06F275Field As Decimal

    Private q06F275FieldSpecified As Boolean

    Private q06F280Field As Decimal

    Private q06F280FieldSpecified As Boolean

    Private q06F290Field As Decimal

    Private q06F290FieldSpecified As Boolean

    Private q06F293Field As Decimal

    Private q06F293FieldSpecified As Boolean

    Private q06F296Field As Decimal

    Private q06F296FieldSpecified As Boolean

    Private q06F299Field As Decimal

    Private q06F299FieldSpecified As Boolean

    Private q06F428Field As Decimal

    Private q06F428FieldSpecified As Boolean

    Private q06F429Field As Decimal

    Private q06F429FieldSpecified As Boolean

    Private q06F430Field As Decimal

    Private q06F430FieldSpecified As Boolean

    Private q06F431Field As Decimal

    Private q06F431FieldSpecified As Boolean

    Private q06F440Field As Decimal

    Private q06F440FieldSpecified As Boolean

    Private q06F441Field As Decimal

    Private q06F441FieldSpecified As Boolean

    Private q06F442Field As Decimal

    Private q06F442FieldSpecified As Boolean

    Private q06F443Field As Decimal

    Private q06F443FieldSpecified As Boolean

    Private q06F373Field As Decimal

    Private q06F373FieldSpecified As Boolean

    Private q06F426Field As Decimal

    Private q06F426FieldSpecified As Boolean

    Private q06F427Field As Decimal

    Private q06F427FieldSpecified As Boolean

    Private q06F286Field As Decimal

    Private q06F286FieldSpecified As Boolean

    ''' <summary>
    ''' Unlike the value fields, this starts as Nothing and has no Specified partner. The serializer
    ''' decides whether to write the Q07-lista wrapper by whether this reference is Nothing.
    ''' </summary>
    Private q07listaField() As AnexoFTypeQ07linha

    ''' <summary>
    ''' Q08-F400 to Q08-F405 are six Decimal pairs that behave like the Q06 ones. No setter in the
    ''' class reads or updates any other field, so any sums or balances among these values must be
    ''' worked out by the caller before serializing.
    ''' </summary>
    Private q08F400Field As Decimal

    Private q08F400FieldSpecified As Boolean

    Private q08F401Field As Decimal

    Private q08F401FieldSpecified As Boolean

    Private q08F402Field As Decimal

    Private q08F402FieldSpecified As Boolean

    Private q08F403Field As Decimal

    Private q08F403FieldSpecified As Boolean

    Private q08F404Field As Decimal

    Private q08F404FieldSpecified As Boolean

    Private q08F405Field As Decimal

    Private q08F405FieldSpecified As Boolean

    ''' <summary>
    ''' Q09opcao is the only Boolean outside the Q03-031 group. With its flag set, False is written
    ''' as an explicit false element. With the flag clear, nothing is written at all.
    ''' </summary>
    Private q09opcaoField As Boolean

    Private q09opcaoFieldSpecified As Boolean

    ''' <summary>
    ''' Sixteen Decimal pairs follow, Q09-F410 to Q09-F425. Nothing in the class ties them to
    ''' Q09opcao, so each is written according to its own flag whether the option is True, False or
    ''' absent.
    ''' </summary>
    Private q09F410Field As Decimal

    Private q09F410FieldSpecified As Boolean

    Private q09F411Field As Decimal

    Private q09F411FieldSpecified As Boolean

    Private q09F412Field As Decimal

    Private q09F412FieldSpecified As Boolean

    Private q09F413Field As Decimal

    Private q09F413FieldSpecified As Boolean

    Private q09F414Field As Decimal

    Private q09F414FieldSpecified As Boolean

    Private q09F415Field As Decimal

    Private q09F415FieldSpecified As Boolean

    Private q09F416Field As Decimal

    Private q09F416FieldSpecified As Boolean

    Private q09F417Field As Decimal

    Private q09F417FieldSpecified As Boolean

    Private q09F418Field As Decimal

    Private q09F418FieldSpecified As Boolean

    Private q09F419Field As Decimal

    Private q09F419FieldSpecified As Boolean

    Private q09F420Field As Decimal

    Private q09F420FieldSpecified As Boolean

    Private q09F421Field As Decimal

    Private q09F421FieldSpecified As Boolean

    Private q09F422Field As Decimal

    Private q09F422FieldSpecified As Boolean

    Private q09F423Field As Decimal

    Private q09F423FieldSpecified As Boolean

    Private q09F424Field As Decimal

    Private q09F424FieldSpecified As Boolean

    Private q09F425Field As Decimal

    Private q09F425FieldSpecified As Boolean

    ''' <summary>
    ''' The element name Q03-031-F102 contains hyphens, which a VB identifier cannot, so this
    ''' attribute maps the element onto the property. Renaming the property leaves the XML
    ''' unchanged. Editing the string changes which element is read and written, and a document
    ''' still using the old name then leaves this value unset.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-031-F102")>
    Public Property Q03031F102() As Boolean
        Get
            ' The getter does not look at Q03031F102Specified. After reading a document without
            ' this element, it still returns False rather than signalling that the value is
            ' missing.
            Return Me.q03031F102Field
        End Get
        Set(ByVal value As Boolean)
            ' Assigning the value does not touch Q03031F102Specified. Setting Q03031F102 = True
            ' alone writes nothing. Both the value and the flag must be True for a true
            ' Q03-031-F102 element to appear.
            Me.q03031F102Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore stops the flag from being written as an element of its own. The serializer still
    ''' finds it by its name, which is the value property's name plus Specified. If it is renamed,
    ''' that pairing is lost and the Q03-031-F102 element is then written every time, even when
    ''' unset.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03031F102Specified() As Boolean
        Get
            ' The serializer reads this before writing Q03-031-F102. False makes it skip the
            ' element entirely; no empty element and no xsi:nil marker is produced.
            Return Me.q03031F102FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' While reading, the serializer calls this setter with True for each Q03-031-F102
            ' element it finds and never passes False. On a newly created object the flag
            ' therefore stays False when the element is missing. Clearing it later drops the
            ' element from the next write, while the stored value remains in memory.
            Me.q03031F102FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Booleans are written as true or false. On reading, 1 and 0 are also accepted, so an element
    ''' containing 1 gives Q03031F178 = True with its flag set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-031-F178")>
    Public Property Q03031F178() As Boolean
        Get
            Return Me.q03031F178Field
        End Get
        Set(ByVal value As Boolean)
            Me.q03031F178Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03031F178Specified() As Boolean
        Get
            Return Me.q03031F178FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03031F178FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-031-F179")>
    Public Property Q03031F179() As Boolean
        Get
            Return Me.q03031F179Field
        End Get
        Set(ByVal value As Boolean)
            Me.q03031F179Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03031F179Specified() As Boolean
        Get
            Return Me.q03031F179FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03031F179FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-031-F104")>
    Public Property Q03031F104() As Boolean
        Get
            Return Me.q03031F104Field
        End Get
        Set(ByVal value As Boolean)
            Me.q03031F104Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03031F104Specified() As Boolean
        Get
            Return Me.q03031F104FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03031F104FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-031-F105")>
    Public Property Q03031F105() As Boolean
        Get
            Return Me.q03031F105Field
        End Get
        Set(ByVal value As Boolean)
            Me.q03031F105Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03031F105Specified() As Boolean
        Get
            Return Me.q03031F105FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03031F105FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The option is written as a plain signed integer. A value of -1 goes out as -1, and 0 goes
    ''' out as 0 only when the flag is True. With the flag False, a stored 0 and a never-set option
    ''' look the same in the object and produce no element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-032-opcao")>
    Public Property Q03032opcao() As SByte
        Get
            Return Me.q03032opcaoField
        End Get
        Set(ByVal value As SByte)
            Me.q03032opcaoField = value
        End Set
    End Property

    ''' <summary>
    ''' A zero option can only be sent through this flag. Q03032opcao = 0 with this flag True writes
    ''' a Q03-032-opcao element containing 0. With the flag False, it writes nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03032opcaoSpecified() As Boolean
        Get
            Return Me.q03032opcaoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03032opcaoFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A Long is written in invariant digits with no separators, so 1234567 becomes 1234567 in the
    ''' XML whatever the thread culture. Anything between the Long limits, about ±9.2 × 10^18,
    ''' round-trips unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-F111")>
    Public Property Q03F111() As Long
        Get
            Return Me.q03F111Field
        End Get
        Set(ByVal value As Long)
            ' When a VB caller assigns a Double here, the value is rounded to the nearest even
            ' integer before the setter sees it. For example, 2.5 becomes 2 and 3.5 becomes 4. The
            ' field only ever holds the rounded whole number.
            Me.q03F111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03F111Specified() As Boolean
        Get
            Return Me.q03F111FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03F111FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-F112")>
    Public Property Q03F112() As Long
        Get
            Return Me.q03F112Field
        End Get
        Set(ByVal value As Long)
            Me.q03F112Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03F112Specified() As Boolean
        Get
            Return Me.q03F112FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03F112FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-F113")>
    Public Property Q03F113() As Long
        Get
            Return Me.q03F113Field
        End Get
        Set(ByVal value As Long)
            Me.q03F113Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03F113Specified() As Boolean
        Get
            Return Me.q03F113FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03F113FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-F114")>
    Public Property Q03F114() As Long
        Get
            Return Me.q03F114Field
        End Get
        Set(ByVal value As Long)
            Me.q03F114Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03F114Specified() As Boolean
        Get
            Return Me.q03F114FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03F114FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-F115")>
    Public Property Q03F115() As Long
        Get
            Return Me.q03F115Field
        End Get
        Set(ByVal value As Long)
            Me.q03F115Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03F115Specified() As Boolean
        Get
            Return Me.q03F115FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03F115FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-F116")>
    Public Property Q03F116() As Long
        Get
            Return Me.q03F116Field
        End Get
        Set(ByVal value As Long)
            Me.q03F116Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03F116Specified() As Boolean
        Get
            Return Me.q03F116FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03F116FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked example: Q04F118 = 1500.25D together with Q04F118Specified = True writes a Q04-F118
    ''' element containing 1500.25. The decimal point is a dot regardless of the current culture. If
    ''' Q04F118Specified stays False, the same 1500.25 is held in memory but never reaches the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-F118")>
    Public Property Q04F118() As Decimal
        Get
            Return Me.q04F118Field
        End Get
        Set(ByVal value As Decimal)
            ' No rounding or scale change happens here, so 10.005D stays 10.005 and is written
            ' with three decimals. Any rounding, for instance to two places, has to be done before
            ' assignment.
            Me.q04F118Field = value
        End Set
    End Property

    ''' <summary>
    ''' After reading, True here means the document had a Q04-F118 element. When it is False,
    ''' Q04F118 reads 0, exactly as a document containing 0 would give, so this flag is the only way
    ''' to tell an absent amount from a zero one.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F118Specified() As Boolean
        Get
            Return Me.q04F118FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F118FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F122")>
    Public Property Q04F122() As Decimal
        Get
            Return Me.q04F122Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F122Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F122Specified() As Boolean
        Get
            Return Me.q04F122FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F122FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F123")>
    Public Property Q04F123() As Decimal
        Get
            Return Me.q04F123Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F123Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F123Specified() As Boolean
        Get
            Return Me.q04F123FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F123FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading uses XML decimal syntax. Text such as 1234.56 or -0.5 parses, but exponent forms
    ''' such as 1E3 and comma separators such as 1,5 do not. In those cases the whole Deserialize
    ''' call throws rather than leaving just this field unset.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-F155")>
    Public Property Q04F155() As Decimal
        Get
            Return Me.q04F155Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F155Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F155Specified() As Boolean
        Get
            Return Me.q04F155FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F155FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F156")>
    Public Property Q04F156() As Decimal
        Get
            Return Me.q04F156Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F156Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F156Specified() As Boolean
        Get
            Return Me.q04F156FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F156FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F163")>
    Public Property Q04F163() As Decimal
        Get
            Return Me.q04F163Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F163Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F163Specified() As Boolean
        Get
            Return Me.q04F163FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F163FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Negative amounts are stored and written as given: -250.75 becomes a Q04-F124 element
    ''' containing -250.75. The setter checks neither sign nor range, so limits a schema may place
    ''' on this element are not enforced by this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-F124")>
    Public Property Q04F124() As Decimal
        Get
            Return Me.q04F124Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F124Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F124Specified() As Boolean
        Get
            Return Me.q04F124FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F124FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F125")>
    Public Property Q04F125() As Decimal
        Get
            Return Me.q04F125Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F125Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F125Specified() As Boolean
        Get
            Return Me.q04F125FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F125FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F127")>
    Public Property Q04F127() As Decimal
        Get
            Return Me.q04F127Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F127Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F127Specified() As Boolean
        Get
            Return Me.q04F127FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F127FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Every Q04 pair, from F118 to F185, behaves the same way, so a change made to one pair, such
    ''' as a type or element name, has to be repeated by hand on its value field, flag field, value
    ''' property and flag property together.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-F131")>
    Public Property Q04F131() As Decimal
        Get
            Return Me.q04F131Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F131Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F131Specified() As Boolean
        Get
            Return Me.q04F131FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F131FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F132")>
    Public Property Q04F132() As Decimal
        Get
            Return Me.q04F132Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F132Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F132Specified() As Boolean
        Get
            Return Me.q04F132FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F132FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F157")>
    Public Property Q04F157() As Decimal
        Get
            Return Me.q04F157Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F157Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F157Specified() As Boolean
        Get
            Return Me.q04F157FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F157FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F158")>
    Public Property Q04F158() As Decimal
        Get
            Return Me.q04F158Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F158Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F158Specified() As Boolean
        Get
            Return Me.q04F158FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F158FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F164")>
    Public Property Q04F164() As Decimal
        Get
            Return Me.q04F164Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F164Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F164Specified() As Boolean
        Get
            Return Me.q04F164FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F164FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F133")>
    Public Property Q04F133() As Decimal
        Get
            Return Me.q04F133Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F133Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F133Specified() As Boolean
        Get
            Return Me.q04F133FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F133FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F134")>
    Public Property Q04F134() As Decimal
        Get
            Return Me.q04F134Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F134Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F134Specified() As Boolean
        Get
            Return Me.q04F134FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F134FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F136")>
    Public Property Q04F136() As Decimal
        Get
            Return Me.q04F136Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F136Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F136Specified() As Boolean
        Get
            Return Me.q04F136FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F136FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F140")>
    Public Property Q04F140() As Decimal
        Get
            ' Reading this property never changes the flag, and setting the flag never changes
            ' this value. The two can be set in either order before serializing.
            Return Me.q04F140Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F140Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F140Specified() As Boolean
        Get
            Return Me.q04F140FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F140FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F141")>
    Public Property Q04F141() As Decimal
        Get
            Return Me.q04F141Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F141Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F141Specified() As Boolean
        Get
            Return Me.q04F141FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F141FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F159")>
    Public Property Q04F159() As Decimal
        Get
            Return Me.q04F159Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F159Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F159Specified() As Boolean
        Get
            Return Me.q04F159FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F159FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F160")>
    Public Property Q04F160() As Decimal
        Get
            Return Me.q04F160Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F160Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F160Specified() As Boolean
        Get
            Return Me.q04F160FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F160FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F165")>
    Public Property Q04F165() As Decimal
        Get
            Return Me.q04F165Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F165Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F165Specified() As Boolean
        Get
            Return Me.q04F165FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F165FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' To withdraw a value that should no longer be sent, clear Q04F142Specified instead of
    ''' assigning 0. Assigning 0 while the flag is True keeps the element and writes 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-F142")>
    Public Property Q04F142() As Decimal
        Get
            Return Me.q04F142Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F142Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F142Specified() As Boolean
        Get
            Return Me.q04F142FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F142FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F143")>
    Public Property Q04F143() As Decimal
        Get
            Return Me.q04F143Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F143Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F143Specified() As Boolean
        Get
            Return Me.q04F143FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F143FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F145")>
    Public Property Q04F145() As Decimal
        Get
            Return Me.q04F145Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F145Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F145Specified() As Boolean
        Get
            Return Me.q04F145FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F145FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F149")>
    Public Property Q04F149() As Decimal
        Get
            Return Me.q04F149Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F149Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F149Specified() As Boolean
        Get
            Return Me.q04F149FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F149FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F150")>
    Public Property Q04F150() As Decimal
        Get
            Return Me.q04F150Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F150Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F150Specified() As Boolean
        Get
            Return Me.q04F150FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F150FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F161")>
    Public Property Q04F161() As Decimal
        Get
            Return Me.q04F161Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F161Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F161Specified() As Boolean
        Get
            Return Me.q04F161FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F161FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F162")>
    Public Property Q04F162() As Decimal
        Get
            Return Me.q04F162Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F162Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F162Specified() As Boolean
        Get
            Return Me.q04F162FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F162FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F166")>
    Public Property Q04F166() As Decimal
        Get
            Return Me.q04F166Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F166Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F166Specified() As Boolean
        Get
            Return Me.q04F166FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F166FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal reaches about ±7.9 × 10^28, far beyond Long. Text above that range in the XML makes
    ''' reading fail with an exception from the serializer instead of being clipped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-F151")>
    Public Property Q04F151() As Decimal
        Get
            Return Me.q04F151Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F151Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F151Specified() As Boolean
        Get
            Return Me.q04F151FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F151FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F152")>
    Public Property Q04F152() As Decimal
        Get
            Return Me.q04F152Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F152Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F152Specified() As Boolean
        Get
            Return Me.q04F152FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F152FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F169")>
    Public Property Q04F169() As Decimal
        Get
            Return Me.q04F169Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F169Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F169Specified() As Boolean
        Get
            Return Me.q04F169FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F169FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F170")>
    Public Property Q04F170() As Decimal
        Get
            Return Me.q04F170Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F170Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F170Specified() As Boolean
        Get
            Return Me.q04F170FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F170FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F171")>
    Public Property Q04F171() As Decimal
        Get
            Return Me.q04F171Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F171Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F171Specified() As Boolean
        Get
            Return Me.q04F171FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F171FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F172")>
    Public Property Q04F172() As Decimal
        Get
            Return Me.q04F172Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F172Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F172Specified() As Boolean
        Get
            Return Me.q04F172FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F172FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F173")>
    Public Property Q04F173() As Decimal
        Get
            Return Me.q04F173Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F173Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F173Specified() As Boolean
        Get
            Return Me.q04F173FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F173FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F174")>
    Public Property Q04F174() As Decimal
        Get
            Return Me.q04F174Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F174Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F174Specified() As Boolean
        Get
            Return Me.q04F174FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F174FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F175")>
    Public Property Q04F175() As Decimal
        Get
            Return Me.q04F175Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F175Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F175Specified() As Boolean
        Get
            Return Me.q04F175FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F175FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F176")>
    Public Property Q04F176() As Decimal
        Get
            Return Me.q04F176Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F176Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F176Specified() As Boolean
        Get
            Return Me.q04F176FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F176FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04-F182 to Q04-F185 close the Q04 group. They are declared after F176 and written after it,
    ''' and their numbers follow on from F176 only by coincidence of the order chosen here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-F182")>
    Public Property Q04F182() As Decimal
        Get
            Return Me.q04F182Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F182Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F182Specified() As Boolean
        Get
            Return Me.q04F182FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F182FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F183")>
    Public Property Q04F183() As Decimal
        Get
            Return Me.q04F183Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F183Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F183Specified() As Boolean
        Get
            Return Me.q04F183FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F183FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F184")>
    Public Property Q04F184() As Decimal
        Get
            Return Me.q04F184Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F184Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F184Specified() As Boolean
        Get
            Return Me.q04F184FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F184FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-F185")>
    Public Property Q04F185() As Decimal
        Get
            Return Me.q04F185Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04F185Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04F185Specified() As Boolean
        Get
            Return Me.q04F185FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04F185FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-F210")>
    Public Property Q06F210() As Decimal
        Get
            Return Me.q06F210Field
        End Get
        Set(ByVal value As Decimal)
            ' A plain assignment, so setting Q06F210 twice keeps only the second value. When the
            ' flag is True, the serializer writes that last value once, in a single Q06-F210
            ' element.
            Me.q06F210Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F210Specified() As Boolean
        Get
            Return Me.q06F210FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' A flag set here with no value ever assigned sends the Decimal default.
            ' Q06F210Specified = True alone writes a Q06-F210 element containing 0.
            Me.q06F210FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-F220")>
    Public Property Q06F220() As Decimal
        Get
            Return Me.q06F220Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F220Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F220Specified() As Boolean
        Get
            Return Me.q06F220FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F220FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-F230")>
    Public Property Q06F230() As Decimal
        Get
            Return Me.q06F230Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F230Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F230Specified() As Boolean
        Get
            Return Me.q06F230FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F230FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-F240")>
    Public Property Q06F240() As Decimal
        Get
            Return Me.q06F240Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F240Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F240Specified() As Boolean
        Get
            Return Me.q06F240FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F240FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-F245")>
    Public Property Q06F245() As Decimal
        Get
            Return Me.q06F245Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F245Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F245Specified() As Boolean
        Get
            Return Me.q06F245FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F245FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-F250")>
    Public Property Q06F250() As Decimal
        Get
            Return Me.q06F250Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F250Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F250Specified() As Boolean
        Get
            Return Me.q06F250FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F250FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-F255")>
    Public Property Q06F255() As Decimal
        Get
            Return Me.q06F255Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F255Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F255Specified() As Boolean
        Get
            Return Me.q06F255FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F255FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-F260")>
    Public Property Q06F260() As Decimal
        Get
            Return Me.q06F260Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F260Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F260Specified() As Boolean
        Get
            Return Me.q06F260FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F260FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-F265")>
    Public Property Q06F265() As Decimal
        Get
            Return Me.q06F265Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F265Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F265Specified() As Boolean
        Get
            Return Me.q06F265FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F265FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-F270")>
    Public Property Q06F270() As Decimal
        Get
            Return Me.q06F270Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F270Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F270Specified() As Boolean
        Get
            Return Me.q06F270FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F270FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-F275")>
    Public Property Q06F275() As Decimal
        Get
            Return Me.q06F275Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F275Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F275Specified() As Boolean
        Get
            Return Me.q06F275FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F275FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-F280")>
    Public Property Q06F280() As Decimal
        Get
            Return Me.q06F280Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F280Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F280Specified() As Boolean
        Get
            Return Me.q06F280FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F280FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The accessors hold no cached or derived state, so reading Q06F290 right after a Deserialize
    ''' call gives exactly the text that was in the Q06-F290 element, parsed to Decimal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-F290")>
    Public Property Q06F290() As Decimal
        Get
            Return Me.q06F290Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F290Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F290Specified() As Boolean
        Get
            Return Me.q06F290FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F290FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-F293")>
    Public Property Q06F293() As Decimal
        Get
            Return Me.q06F293Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F293Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F293Specified() As Boolean
        Get
            Return Me.q06F293FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F293FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-F296")>
    Public Property Q06F296() As Decimal
        Get
            Return Me.q06F296Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F296Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F296Specified() As Boolean
        Get
            Return Me.q06F296FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F296FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-F299")>
    Public Property Q06F299() As Decimal
        Get
            Return Me.q06F299Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F299Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F299Specified() As Boolean
        Get
            Return Me.q06F299FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F299FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' F428 is the first of eight pairs (F428 to F431 and F440 to F443) placed between F299 and
    ''' F373. Adding a new Q06 element means choosing its slot in this sequence, not just appending
    ''' at the end.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-F428")>
    Public Property Q06F428() As Decimal
        Get
            Return Me.q06F428Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F428Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F428Specified() As Boolean
        Get
            Return Me.q06F428FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F428FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-F429")>
    Public Property Q06F429() As Decimal
        Get
            Return Me.q06F429Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F429Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F429Specified() As Boolean
        Get
            Return Me.q06F429FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F429FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-F430")>
    Public Property Q06F430() As Decimal
        Get
            Return Me.q06F430Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F430Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F430Specified() As Boolean
        Get
            Return Me.q06F430FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F430FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-F431")>
    Public Property Q06F431() As Decimal
        Get
            Return Me.q06F431Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F431Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F431Specified() As Boolean
        Get
            Return Me.q06F431FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F431FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-F440")>
    Public Property Q06F440() As Decimal
        Get
            Return Me.q06F440Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F440Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F440Specified() As Boolean
        Get
            Return Me.q06F440FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F440FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-F441")>
    Public Property Q06F441() As Decimal
        Get
            Return Me.q06F441Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F441Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F441Specified() As Boolean
        Get
            Return Me.q06F441FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F441FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-F442")>
    Public Property Q06F442() As Decimal
        Get
            Return Me.q06F442Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F442Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F442Specified() As Boolean
        Get
            Return Me.q06F442FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F442FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-F443")>
    Public Property Q06F443() As Decimal
        Get
            Return Me.q06F443Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F443Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F443Specified() As Boolean
        Get
            Return Me.q06F443FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F443FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' F373, F426 and F427 come after F443 in declaration order despite their lower numbers, so
    ''' they appear after F443 in the written XML as well.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-F373")>
    Public Property Q06F373() As Decimal
        Get
            Return Me.q06F373Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F373Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F373Specified() As Boolean
        Get
            Return Me.q06F373FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F373FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-F426")>
    Public Property Q06F426() As Decimal
        Get
            Return Me.q06F426Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F426Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F426Specified() As Boolean
        Get
            Return Me.q06F426FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F426FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-F427")>
    Public Property Q06F427() As Decimal
        Get
            Return Me.q06F427Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F427Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F427Specified() As Boolean
        Get
            Return Me.q06F427FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F427FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' F286 is the last Q06 property and so the last Q06 element written, ahead of the Q07-lista
    ''' wrapper that follows.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-F286")>
    Public Property Q06F286() As Decimal
        Get
            Return Me.q06F286Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06F286Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06F286Specified() As Boolean
        Get
            Return Me.q06F286FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06F286FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlArray names the wrapper element Q07-lista, and XmlArrayItem names each entry Q07-linha.
    ''' IsNullable False means a Nothing entry in the array is skipped rather than written with
    ''' xsi:nil. A Nothing array omits the wrapper entirely. An empty array writes an empty
    ''' Q07-lista element, and reading that back yields an empty array rather than Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q07-lista"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Q07-linha", IsNullable:=False)>
    Public Property Q07lista() As AnexoFTypeQ07linha()
        Get
            ' Returns the stored array itself, not a copy. Changing an element through the
            ' returned array changes what this instance will serialize.
            Return Me.q07listaField
        End Get
        Set(ByVal value As AnexoFTypeQ07linha())
            ' Stores the caller's array reference as is. Later edits the caller makes to that
            ' array show up here, and assigning Nothing removes the whole Q07-lista section from
            ' the next write.
            Me.q07listaField = value
        End Set
    End Property

    ''' <summary>
    ''' Q08 amounts follow the same present-or-absent pattern as Q04 and Q06. For example, Q08F400 =
    ''' 75.5D with its flag set writes a Q08-F400 element containing 75.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-F400")>
    Public Property Q08F400() As Decimal
        Get
            Return Me.q08F400Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08F400Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08F400Specified() As Boolean
        Get
            ' If the Q08-F400 element is missing when reading, this stays False and Q08F400 stays
            ' 0. Code that adds Q08 values together can check these flags to tell which inputs
            ' were actually supplied.
            Return Me.q08F400FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q08F400FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-F401")>
    Public Property Q08F401() As Decimal
        Get
            Return Me.q08F401Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08F401Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08F401Specified() As Boolean
        Get
            Return Me.q08F401FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q08F401FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-F402")>
    Public Property Q08F402() As Decimal
        Get
            Return Me.q08F402Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08F402Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08F402Specified() As Boolean
        Get
            Return Me.q08F402FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q08F402FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-F403")>
    Public Property Q08F403() As Decimal
        Get
            Return Me.q08F403Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08F403Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08F403Specified() As Boolean
        Get
            Return Me.q08F403FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q08F403FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-F404")>
    Public Property Q08F404() As Decimal
        Get
            Return Me.q08F404Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08F404Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08F404Specified() As Boolean
        Get
            Return Me.q08F404FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q08F404FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-F405")>
    Public Property Q08F405() As Decimal
        Get
            Return Me.q08F405Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08F405Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08F405Specified() As Boolean
        Get
            Return Me.q08F405FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q08F405FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q09opcao is serialized on its own, before the sixteen Q09 amounts. Setting it to False does
    ''' not clear those amounts or their flags, because the setter only stores this one Boolean.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-opcao")>
    Public Property Q09opcao() As Boolean
        Get
            Return Me.q09opcaoField
        End Get
        Set(ByVal value As Boolean)
            Me.q09opcaoField = value
        End Set
    End Property

    ''' <summary>
    ''' This flag works exactly like the Q03-031 flags. With it False, a document leaves out
    ''' Q09-opcao even when Q09opcao holds True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09opcaoSpecified() As Boolean
        Get
            Return Me.q09opcaoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09opcaoFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q09-F410 is the first of the sixteen Q09 Decimal pairs. Its element name differs from the
    ''' property name only by the hyphen, and that is the pattern all of them follow.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-F410")>
    Public Property Q09F410() As Decimal
        Get
            Return Me.q09F410Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09F410Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09F410Specified() As Boolean
        Get
            Return Me.q09F410FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09F410FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-F411")>
    Public Property Q09F411() As Decimal
        Get
            Return Me.q09F411Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09F411Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09F411Specified() As Boolean
        Get
            Return Me.q09F411FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09F411FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-F412")>
    Public Property Q09F412() As Decimal
        Get
            Return Me.q09F412Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09F412Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09F412Specified() As Boolean
        Get
            Return Me.q09F412FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09F412FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-F413")>
    Public Property Q09F413() As Decimal
        Get
            Return Me.q09F413Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09F413Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09F413Specified() As Boolean
        Get
            Return Me.q09F413FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09F413FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-F414")>
    Public Property Q09F414() As Decimal
        Get
            Return Me.q09F414Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09F414Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09F414Specified() As Boolean
        Get
            Return Me.q09F414FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09F414FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-F415")>
    Public Property Q09F415() As Decimal
        Get
            Return Me.q09F415Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09F415Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09F415Specified() As Boolean
        Get
            Return Me.q09F415FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09F415FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-F416")>
    Public Property Q09F416() As Decimal
        Get
            Return Me.q09F416Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09F416Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09F416Specified() As Boolean
        Get
            Return Me.q09F416FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09F416FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each Q09 getter returns the stored Decimal unchanged. Any totals derived from Q09-F410 to
    ''' Q09-F425 are not kept here and would need to be computed elsewhere from these properties.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-F417")>
    Public Property Q09F417() As Decimal
        Get
            Return Me.q09F417Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09F417Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09F417Specified() As Boolean
        Get
            Return Me.q09F417FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09F417FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-F418")>
    Public Property Q09F418() As Decimal
        Get
            Return Me.q09F418Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09F418Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09F418Specified() As Boolean
        Get
            Return Me.q09F418FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09F418FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-F419")>
    Public Property Q09F419() As Decimal
        Get
            Return Me.q09F419Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09F419Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09F419Specified() As Boolean
        Get
            Return Me.q09F419FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09F419FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-F420")>
    Public Property Q09F420() As Decimal
        Get
            Return Me.q09F420Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09F420Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09F420Specified() As Boolean
        Get
            Return Me.q09F420FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09F420FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-F421")>
    Public Property Q09F421() As Decimal
        Get
            Return Me.q09F421Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09F421Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09F421Specified() As Boolean
        Get
            Return Me.q09F421FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09F421FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-F422")>
    Public Property Q09F422() As Decimal
        Get
            Return Me.q09F422Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09F422Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09F422Specified() As Boolean
        Get
            Return Me.q09F422FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09F422FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-F423")>
    Public Property Q09F423() As Decimal
        Get
            Return Me.q09F423Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09F423Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09F423Specified() As Boolean
        Get
            Return Me.q09F423FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09F423FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-F424")>
    Public Property Q09F424() As Decimal
        Get
            Return Me.q09F424Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09F424Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09F424Specified() As Boolean
        Get
            Return Me.q09F424FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09F424FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q09-F425 is the last property declared and so the last element written when its flag is
    ''' True. Nothing follows it inside an AnexoFType element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-F425")>
    Public Property Q09F425() As Decimal
        Get
            Return Me.q09F425Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09F425Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09F425Specified() As Boolean
        Get
            ' With every flag left at its default of False and Q07lista left as Nothing,
            ' serializing an instance produces an AnexoFType element with no child elements at
            ' all.
            Return Me.q09F425FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09F425FieldSpecified = value
        End Set
    End Property
End Class
