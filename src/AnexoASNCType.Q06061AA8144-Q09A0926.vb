' Maps one section of an XML document onto this object through XmlSerializer attributes, with each
' public property standing for one XML element and passing reads and writes straight to its
' backing field. Most Decimal, Boolean and Date elements have an ignored Boolean companion whose
' name ends in Specified. When writing, the serializer checks that companion to decide whether the
' element appears, and when reading it sets the companion to record that the element was present.
' String, byte-array and array members have no companion and are left out when they hold Nothing.
' Three members wrap repeated rows in a list element. Because neither setter of a pair touches the
' other, a caller must set the value and its flag together.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Partial Public Class AnexoASNCType

    ''' <summary>
    ''' A Visual Basic identifier cannot hold hyphens, so the attribute carries the exact XML
    ''' element name and the property uses a hyphen-free form. Renaming the property is harmless to
    ''' the XML, but changing the string stops existing documents from binding, because the
    ''' serializer matches element names exactly, case included.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8144")>
    Public Property Q06061AA8144() As Decimal
        Get
            ' The getter returns the stored value even when the companion flag is False. After
            ' reading a document that lacks this element, the result is 0, and only
            ' Q06061AA8144Specified tells an absent element apart from an explicit zero.
            Return Me.q06061AA8144Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning here leaves Q06061AA8144Specified unchanged. Setting 1250.5 while the flag
            ' is still False writes no Q06-061A-A8144 element at all, so code that fills this
            ' value must also set the flag to True.
            Me.q06061AA8144Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag from becoming an element of its own. The serializer still finds it
    ''' through the name pattern of the value property plus Specified. If either name changes, the
    ''' pairing is lost and the Decimal element is then written on every serialization, even when it
    ''' holds the default 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06061AA8144Specified() As Boolean
        Get
            ' After deserialization this is True only if the element appeared in the input. A
            ' missing element leaves it at the Boolean default of False.
            Return Me.q06061AA8144FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting False suppresses the element on output without clearing the stored Decimal.
            ' Setting True again brings back the old value.
            Me.q06061AA8144FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Works the same way as Q06-A8144. The serializer writes a Decimal in culture-invariant form,
    ''' so 1234.56 appears as 1234.56 whatever the thread culture, and text such as 1234,56 in an
    ''' input document is rejected when read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8145")>
    Public Property Q06061AA8145() As Decimal
        Get
            Return Me.q06061AA8145Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8145Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q06061AA8145 by name only. Keep the two names in step whenever either is renamed.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06061AA8145Specified() As Boolean
        Get
            Return Me.q06061AA8145FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8145FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Another optional Decimal element. The value and its flag are independent fields, so clearing
    ''' the flag is enough to drop the element from output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8146")>
    Public Property Q06061AA8146() As Decimal
        Get
            Return Me.q06061AA8146Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8146Field = value
        End Set
    End Property

    ''' <summary>
    ''' Read by the serializer before Q06061AA8146 is written. False means the element is skipped
    ''' entirely, not written empty.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06061AA8146Specified() As Boolean
        Get
            Return Me.q06061AA8146FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8146FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same optional Decimal pattern. A deserialized value of 0 with this flag False means the
    ''' element was missing, not that it held zero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8147")>
    Public Property Q06061AA8147() As Decimal
        Get
            Return Me.q06061AA8147Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8147Field = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer sets this to True on reading, so round-tripping a document keeps the element
    ''' present even when its value is 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06061AA8147Specified() As Boolean
        Get
            Return Me.q06061AA8147FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8147FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Declared between Q06-061A-A8147 and Q06-061A-A8148-soma rather than in numeric order. The
    ''' serializer writes elements in the order it finds the members, so moving this property can
    ''' change where the element appears in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8176")>
    Public Property Q06061AA8176() As Decimal
        Get
            ' Returns the stored Decimal unchanged. No rounding or scaling is applied here, so any
            ' required precision is whatever the caller assigned.
            Return Me.q06061AA8176Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8176Field = value
        End Set
    End Property

    ''' <summary>
    ''' Controls output of Q06-061A-A8176 only. It has no effect on the neighbouring A8147 or
    ''' A8148-soma elements.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06061AA8176Specified() As Boolean
        Get
            Return Me.q06061AA8176FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8176FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The setter stores whatever it is given. No property in this class derives this total from
    ''' the neighbouring values, so a caller that changes those values must update this one and its
    ''' flag as well.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8148-soma")>
    Public Property Q06061AA8148soma() As Decimal
        Get
            Return Me.q06061AA8148somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8148somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other flags, this one must be True for the total to be written, even when the total
    ''' is non-zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06061AA8148somaSpecified() As Boolean
        Get
            Return Me.q06061AA8148somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8148somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Declared after the -soma element, not before it. Member order, not element number, decides
    ''' where it is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8177")>
    Public Property Q06061AA8177() As Decimal
        Get
            Return Me.q06061AA8177Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8177Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q06061AA8177. When it is False the stored Decimal is kept in memory but never
    ''' serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06061AA8177Specified() As Boolean
        Get
            Return Me.q06061AA8177FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8177FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Decimal element, following the same value-plus-flag rule as the members above.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8149")>
    Public Property Q06061AA8149() As Decimal
        Get
            Return Me.q06061AA8149Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8149Field = value
        End Set
    End Property

    ''' <summary>
    ''' Check this flag before trusting Q06061AA8149 on a deserialized object, because the value
    ''' reads 0 whether the element held zero or was missing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06061AA8149Specified() As Boolean
        Get
            Return Me.q06061AA8149FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8149FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Decimal of the Q06-061A group before the free-text element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8150")>
    Public Property Q06061AA8150() As Decimal
        Get
            Return Me.q06061AA8150Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06061AA8150Field = value
        End Set
    End Property

    ''' <summary>
    ''' Setting True with the value still at its default writes the element with 0. That output
    ''' differs from leaving the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06061AA8150Specified() As Boolean
        Get
            Return Me.q06061AA8150FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06061AA8150FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A String has no Specified companion. Nothing omits the element, while an empty string writes
    ''' an empty element, and reading an empty element gives back an empty string rather than
    ''' Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-OutrasInformacoes")>
    Public Property Q06061AOutrasInformacoes() As String
        Get
            Return Me.q06061AOutrasInformacoesField
        End Get
        Set(ByVal value As String)
            ' Text is stored as given. The serializer escapes characters such as the ampersand and
            ' the less-than sign on output, so callers should pass plain text, not pre-escaped
            ' markup.
            Me.q06061AOutrasInformacoesField = value
        End Set
    End Property

    ''' <summary>
    ''' Starts the Q06-A group of optional Decimals, which follow the same value-plus-flag rule.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0668")>
    Public Property Q06A0668() As Decimal
        Get
            Return Me.q06A0668Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06A0668Field = value
        End Set
    End Property

    ''' <summary>
    ''' False by default, so a freshly created object writes no Q06-A0668 element until this is set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06A0668Specified() As Boolean
        Get
            Return Me.q06A0668FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06A0668FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Decimal element. The flag below decides whether it is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0669")>
    Public Property Q06A0669() As Decimal
        Get
            Return Me.q06A0669Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06A0669Field = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer sets this when Q06-A0669 is present in the input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06A0669Specified() As Boolean
        Get
            Return Me.q06A0669FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06A0669FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Decimal element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0670")>
    Public Property Q06A0670() As Decimal
        Get
            Return Me.q06A0670Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06A0670Field = value
        End Set
    End Property

    ''' <summary>
    ''' Must be set by any code that fills Q06A0670 for output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06A0670Specified() As Boolean
        Get
            Return Me.q06A0670FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06A0670FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Decimal element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0671")>
    Public Property Q06A0671() As Decimal
        Get
            Return Me.q06A0671Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06A0671Field = value
        End Set
    End Property

    ''' <summary>
    ''' Distinguishes an absent Q06-A0671 from one that holds zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06A0671Specified() As Boolean
        Get
            Return Me.q06A0671FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06A0671FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Decimal element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0672")>
    Public Property Q06A0672() As Decimal
        Get
            Return Me.q06A0672Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06A0672Field = value
        End Set
    End Property

    ''' <summary>
    ''' A False value here hides Q06A0672 from the output even when it is non-zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06A0672Specified() As Boolean
        Get
            Return Me.q06A0672FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06A0672FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlArray names the wrapper element and XmlArrayItem names each child row. With IsNullable
    ''' set to False, an entry that is Nothing is skipped rather than written as a nil element, so a
    ''' three-slot array holding one Nothing produces a wrapper with two rows. A Nothing array
    ''' produces no wrapper at all.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Q06-A0674-linha", IsNullable:=False), System.Xml.Serialization.XmlArrayAttribute("Q06-A0674-lista")>
    Public Property Q06A0674lista() As AnexoASNCTypeQ06A0674linha()
        Get
            ' Returns the array reference itself. Changing a row through it alters what the next
            ' serialization writes, with no call to the setter needed.
            Return Me.q06A0674listaField
        End Get
        Set(ByVal value As AnexoASNCTypeQ06A0674linha())
            ' On deserialization the serializer builds a new array from the rows it reads and
            ' assigns it here, replacing any array set earlier.
            Me.q06A0674listaField = value
        End Set
    End Property

    ''' <summary>
    ''' Q06-A0678 is declared before Q06-A0677, so it is written first. Swapping the two properties
    ''' would swap the two elements in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0678")>
    Public Property Q06A0678() As Decimal
        Get
            Return Me.q06A0678Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06A0678Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q06A0678 by name. False keeps the element out of the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06A0678Specified() As Boolean
        Get
            Return Me.q06A0678FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06A0678FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Declared after Q06-A0678, which fixes its place in the written order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0677")>
    Public Property Q06A0677() As Decimal
        Get
            Return Me.q06A0677Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06A0677Field = value
        End Set
    End Property

    ''' <summary>
    ''' Set on reading when Q06-A0677 appears in the input. Otherwise it stays False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06A0677Specified() As Boolean
        Get
            Return Me.q06A0677FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06A0677FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The two attributes appear in the opposite order from those on Q06-A0674-lista. Attribute
    ''' order has no effect, and the result is still a wrapper named by XmlArray with children named
    ''' by XmlArrayItem.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q06-A0679-lista"), System.Xml.Serialization.XmlArrayItemAttribute("Q06-A0679-linha", IsNullable:=False)>
    Public Property Q06A0679lista() As AnexoASNCTypeQ06A0679linha()
        Get
            ' Returns the live array, so a caller can add rows only by assigning a new array
            ' through the setter. Arrays cannot grow in place.
            Return Me.q06A0679listaField
        End Get
        Set(ByVal value As AnexoASNCTypeQ06A0679linha())
            Me.q06A0679listaField = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean elements are written as true or false. On reading, the serializer also accepts 1 and
    ''' 0, so input written either way binds here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-1-2")>
    Public Property Q0712() As Boolean
        Get
            Return Me.q0712Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0712Field = value
        End Set
    End Property

    ''' <summary>
    ''' Without this flag a Boolean would always be written, and False would then be
    ''' indistinguishable from an unanswered field. Leaving the flag False omits the element
    ''' instead.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0712Specified() As Boolean
        Get
            Return Me.q0712FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0712FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' DataType date writes only the calendar part in yyyy-MM-dd form. A value that carries a time
    ''' of day comes back at midnight after a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-3", DataType:="date")>
    Public Property Q073() As Date
        Get
            ' An unset field holds Date.MinValue. Q073Specified, not this value, shows whether the
            ' input supplied a date.
            Return Me.q073Field
        End Get
        Set(ByVal value As Date)
            Me.q073Field = value
        End Set
    End Property

    ''' <summary>
    ''' When this is False the stored date is never written, whatever it holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q073Specified() As Boolean
        Get
            Return Me.q073FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q073FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Boolean element. The element name joins two numbers with a hyphen, while the
    ''' property name joins them without one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-4-5")>
    Public Property Q0745() As Boolean
        Get
            Return Me.q0745Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0745Field = value
        End Set
    End Property

    ''' <summary>
    ''' Controls whether Q07-4-5 is written at all, since False as a value and an absent element are
    ''' different outputs.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0745Specified() As Boolean
        Get
            Return Me.q0745FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0745FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Decimal element among the Boolean answers of the Q07 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-6")>
    Public Property Q076() As Decimal
        Get
            Return Me.q076Field
        End Get
        Set(ByVal value As Decimal)
            Me.q076Field = value
        End Set
    End Property

    ''' <summary>
    ''' Set on reading when Q07-6 is present in the input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q076Specified() As Boolean
        Get
            Return Me.q076FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q076FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Boolean element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-7-8")>
    Public Property Q0778() As Boolean
        Get
            Return Me.q0778Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0778Field = value
        End Set
    End Property

    ''' <summary>
    ''' Must be True for Q07-7-8 to appear, including when the value is False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0778Specified() As Boolean
        Get
            Return Me.q0778FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0778FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Boolean element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-9")>
    Public Property Q079() As Boolean
        Get
            Return Me.q079Field
        End Get
        Set(ByVal value As Boolean)
            Me.q079Field = value
        End Set
    End Property

    ''' <summary>
    ''' Distinguishes a missing Q07-9 from an explicit false.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q079Specified() As Boolean
        Get
            Return Me.q079FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q079FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Boolean element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-10")>
    Public Property Q0710() As Boolean
        Get
            Return Me.q0710Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0710Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q0710 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0710Specified() As Boolean
        Get
            Return Me.q0710FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0710FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Boolean element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-11")>
    Public Property Q0711() As Boolean
        Get
            Return Me.q0711Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0711Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q0711 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0711Specified() As Boolean
        Get
            Return Me.q0711FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0711FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The XML element is Q07-12 while the property is Q07121. Only the attribute string decides
    ''' the element name, so the extra digit in the identifier has no effect on the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-12")>
    Public Property Q07121() As Boolean
        Get
            Return Me.q07121Field
        End Get
        Set(ByVal value As Boolean)
            Me.q07121Field = value
        End Set
    End Property

    ''' <summary>
    ''' The companion must match the property name Q07121, not the element name, for the serializer
    ''' to pair them.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07121Specified() As Boolean
        Get
            Return Me.q07121FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07121FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Boolean element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-13")>
    Public Property Q0713() As Boolean
        Get
            Return Me.q0713Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0713Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q0713 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0713Specified() As Boolean
        Get
            Return Me.q0713FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0713FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Another date-only element. Any time of day set here is dropped on output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-14", DataType:="date")>
    Public Property Q0714() As Date
        Get
            Return Me.q0714Field
        End Get
        Set(ByVal value As Date)
            Me.q0714Field = value
        End Set
    End Property

    ''' <summary>
    ''' False by default, so Date.MinValue in an unset field is never written out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0714Specified() As Boolean
        Get
            Return Me.q0714FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0714FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Boolean element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-15")>
    Public Property Q0715() As Boolean
        Get
            Return Me.q0715Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0715Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q0715 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0715Specified() As Boolean
        Get
            Return Me.q0715FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0715FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Boolean element that is paired with the binary Q07-16-pdf element declared after
    ''' it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-16")>
    Public Property Q0716() As Boolean
        Get
            Return Me.q0716Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0716Field = value
        End Set
    End Property

    ''' <summary>
    ''' Controls Q07-16 only. The following binary element has no flag and is written whenever it is
    ''' not Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0716Specified() As Boolean
        Get
            Return Me.q0716FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0716FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' base64Binary encodes the bytes as base64 text inside the element, and reading decodes that
    ''' text into a new array. A Nothing array omits the element, while an empty array writes an
    ''' empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-16-pdf", DataType:="base64Binary")>
    Public Property Q0716pdf() As Byte()
        Get
            ' Returns the stored array itself rather than a copy, so changing its bytes changes
            ' what is serialized next.
            Return Me.q0716pdfField
        End Get
        Set(ByVal value As Byte())
            Me.q0716pdfField = value
        End Set
    End Property

    ''' <summary>
    ''' Date-only element. Its time part is lost on a round trip, just as for Q07-3 and Q07-14.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-17", DataType:="date")>
    Public Property Q0717() As Date
        Get
            Return Me.q0717Field
        End Get
        Set(ByVal value As Date)
            Me.q0717Field = value
        End Set
    End Property

    ''' <summary>
    ''' Must be True for Q07-17 to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0717Specified() As Boolean
        Get
            Return Me.q0717FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0717FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Starts the run of optional Decimal elements in the Q07-A group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-A0801")>
    Public Property Q07A0801() As Decimal
        Get
            Return Me.q07A0801Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0801Field = value
        End Set
    End Property

    ''' <summary>
    ''' Set on reading when Q07-A0801 is present in the input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0801Specified() As Boolean
        Get
            Return Me.q07A0801FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0801FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Decimal element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-A0802")>
    Public Property Q07A0802() As Decimal
        Get
            Return Me.q07A0802Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0802Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q07A0802 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0802Specified() As Boolean
        Get
            Return Me.q07A0802FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0802FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Declared after Q07-A0802 but before Q07-A0803, so the A0815 to A0822 elements are written
    ''' between those two.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-A0815")>
    Public Property Q07A0815() As Decimal
        Get
            Return Me.q07A0815Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0815Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q07A0815 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0815Specified() As Boolean
        Get
            Return Me.q07A0815FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0815FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Decimal element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-A0816")>
    Public Property Q07A0816() As Decimal
        Get
            Return Me.q07A0816Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0816Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q07A0816 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0816Specified() As Boolean
        Get
            Return Me.q07A0816FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0816FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Decimal element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-A0817")>
    Public Property Q07A0817() As Decimal
        Get
            Return Me.q07A0817Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0817Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q07A0817 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0817Specified() As Boolean
        Get
            Return Me.q07A0817FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0817FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Decimal element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-A0818")>
    Public Property Q07A0818() As Decimal
        Get
            Return Me.q07A0818Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0818Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q07A0818 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0818Specified() As Boolean
        Get
            Return Me.q07A0818FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0818FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Decimal element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-A0819")>
    Public Property Q07A0819() As Decimal
        Get
            Return Me.q07A0819Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0819Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q07A0819 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0819Specified() As Boolean
        Get
            Return Me.q07A0819FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0819FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Decimal element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-A0820")>
    Public Property Q07A0820() As Decimal
        Get
            Return Me.q07A0820Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0820Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q07A0820 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0820Specified() As Boolean
        Get
            Return Me.q07A0820FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0820FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Decimal element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-A0821")>
    Public Property Q07A0821() As Decimal
        Get
            Return Me.q07A0821Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0821Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q07A0821 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0821Specified() As Boolean
        Get
            Return Me.q07A0821FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0821FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last of the out-of-sequence run. Q07-A0803 follows it in declaration order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-A0822")>
    Public Property Q07A0822() As Decimal
        Get
            Return Me.q07A0822Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0822Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q07A0822 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0822Specified() As Boolean
        Get
            Return Me.q07A0822FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0822FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Resumes the numeric run from A0803 up to A0808.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-A0803")>
    Public Property Q07A0803() As Decimal
        Get
            Return Me.q07A0803Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0803Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q07A0803 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0803Specified() As Boolean
        Get
            Return Me.q07A0803FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0803FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Decimal element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-A0804")>
    Public Property Q07A0804() As Decimal
        Get
            Return Me.q07A0804Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0804Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q07A0804 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0804Specified() As Boolean
        Get
            Return Me.q07A0804FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0804FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Decimal element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-A0805")>
    Public Property Q07A0805() As Decimal
        Get
            Return Me.q07A0805Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0805Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q07A0805 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0805Specified() As Boolean
        Get
            Return Me.q07A0805FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0805FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Decimal element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-A0806")>
    Public Property Q07A0806() As Decimal
        Get
            Return Me.q07A0806Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0806Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q07A0806 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0806Specified() As Boolean
        Get
            Return Me.q07A0806FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0806FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Decimal element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-A0807")>
    Public Property Q07A0807() As Decimal
        Get
            Return Me.q07A0807Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0807Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q07A0807 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0807Specified() As Boolean
        Get
            Return Me.q07A0807FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0807FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last scalar of the Q07 group before its row list.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-A0808")>
    Public Property Q07A0808() As Decimal
        Get
            Return Me.q07A0808Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0808Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q07A0808 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0808Specified() As Boolean
        Get
            Return Me.q07A0808FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0808FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A wrapper element with one child per row, following the same rules as Q06-A0674-lista:
    ''' Nothing entries are skipped, and a Nothing array writes no wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Q07-A0809-linha", IsNullable:=False), System.Xml.Serialization.XmlArrayAttribute("Q07-A0809-lista")>
    Public Property Q07A0809lista() As AnexoASNCTypeQ07A0809linha()
        Get
            ' Returns the live array reference, so edits to its rows are seen by the next
            ' serialization.
            Return Me.q07A0809listaField
        End Get
        Set(ByVal value As AnexoASNCTypeQ07A0809linha())
            Me.q07A0809listaField = value
        End Set
    End Property

    ''' <summary>
    ''' Starts the Q08 group of optional Boolean elements, each with its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-1-2")>
    Public Property Q0812() As Boolean
        Get
            Return Me.q0812Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0812Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q0812 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0812Specified() As Boolean
        Get
            Return Me.q0812FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0812FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Boolean element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-3-4")>
    Public Property Q0834() As Boolean
        Get
            Return Me.q0834Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0834Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q0834 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0834Specified() As Boolean
        Get
            Return Me.q0834FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0834FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Boolean element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-5-6")>
    Public Property Q0856() As Boolean
        Get
            Return Me.q0856Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0856Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q0856 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0856Specified() As Boolean
        Get
            Return Me.q0856FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0856FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Boolean element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-7-8")>
    Public Property Q0878() As Boolean
        Get
            Return Me.q0878Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0878Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q0878 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0878Specified() As Boolean
        Get
            Return Me.q0878FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0878FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Boolean element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-9-10")>
    Public Property Q08910() As Boolean
        Get
            Return Me.q08910Field
        End Get
        Set(ByVal value As Boolean)
            Me.q08910Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q08910 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08910Specified() As Boolean
        Get
            Return Me.q08910FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q08910FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Boolean element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-11")>
    Public Property Q0811() As Boolean
        Get
            Return Me.q0811Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0811Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q0811 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0811Specified() As Boolean
        Get
            Return Me.q0811FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0811FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element is Q08-12 and the property is Q08121, mirroring Q07-12. The attribute string
    ''' alone fixes the XML name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-12")>
    Public Property Q08121() As Boolean
        Get
            Return Me.q08121Field
        End Get
        Set(ByVal value As Boolean)
            Me.q08121Field = value
        End Set
    End Property

    ''' <summary>
    ''' Must keep the Q08121 prefix to stay paired with its value property.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08121Specified() As Boolean
        Get
            Return Me.q08121FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q08121FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Boolean element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-13-14")>
    Public Property Q081314() As Boolean
        Get
            Return Me.q081314Field
        End Get
        Set(ByVal value As Boolean)
            Me.q081314Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q081314 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q081314Specified() As Boolean
        Get
            Return Me.q081314FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q081314FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Boolean element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-15-16")>
    Public Property Q081516() As Boolean
        Get
            Return Me.q081516Field
        End Get
        Set(ByVal value As Boolean)
            Me.q081516Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q081516 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q081516Specified() As Boolean
        Get
            Return Me.q081516FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q081516FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Boolean element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-17-18")>
    Public Property Q081718() As Boolean
        Get
            Return Me.q081718Field
        End Get
        Set(ByVal value As Boolean)
            Me.q081718Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q081718 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q081718Specified() As Boolean
        Get
            Return Me.q081718FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q081718FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Held as a String even though the schema type is positiveInteger. The text is stored and
    ''' written exactly as given, with no numeric conversion in this property, and Nothing leaves
    ''' the element out because no Specified flag exists.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-19", DataType:="positiveInteger")>
    Public Property Q0819() As String
        Get
            Return Me.q0819Field
        End Get
        Set(ByVal value As String)
            ' Any formatting of the number, such as leading zeros, is kept as the caller supplied
            ' it.
            Me.q0819Field = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Boolean element that follows the String Q08-19.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-20")>
    Public Property Q0820() As Boolean
        Get
            Return Me.q0820Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0820Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q0820 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0820Specified() As Boolean
        Get
            Return Me.q0820FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0820FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Boolean element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-21-22")>
    Public Property Q082122() As Boolean
        Get
            Return Me.q082122Field
        End Get
        Set(ByVal value As Boolean)
            Me.q082122Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q082122 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q082122Specified() As Boolean
        Get
            Return Me.q082122FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q082122FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Boolean element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-23")>
    Public Property Q0823() As Boolean
        Get
            Return Me.q0823Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0823Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q0823 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0823Specified() As Boolean
        Get
            Return Me.q0823FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0823FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Boolean element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-24")>
    Public Property Q0824() As Boolean
        Get
            Return Me.q0824Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0824Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q0824 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0824Specified() As Boolean
        Get
            Return Me.q0824FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0824FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Boolean element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-25")>
    Public Property Q0825() As Boolean
        Get
            Return Me.q0825Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0825Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q0825 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0825Specified() As Boolean
        Get
            Return Me.q0825FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0825FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Boolean element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-26")>
    Public Property Q0826() As Boolean
        Get
            Return Me.q0826Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0826Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q0826 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0826Specified() As Boolean
        Get
            Return Me.q0826FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0826FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Boolean element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-27")>
    Public Property Q0827() As Boolean
        Get
            Return Me.q0827Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0827Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q0827 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0827Specified() As Boolean
        Get
            Return Me.q0827FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0827FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Boolean element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-28")>
    Public Property Q0828() As Boolean
        Get
            Return Me.q0828Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0828Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q0828 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0828Specified() As Boolean
        Get
            Return Me.q0828FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0828FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A free-text String with no flag. Nothing omits it, and an empty string writes an empty
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-A0850")>
    Public Property Q08A0850() As String
        Get
            Return Me.q08A0850Field
        End Get
        Set(ByVal value As String)
            Me.q08A0850Field = value
        End Set
    End Property

    ''' <summary>
    ''' Last Boolean of the Q08 group, declared after the String Q08-A0850.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-29-30")>
    Public Property Q082930() As Boolean
        Get
            Return Me.q082930Field
        End Get
        Set(ByVal value As Boolean)
            Me.q082930Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q082930 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q082930Specified() As Boolean
        Get
            Return Me.q082930FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q082930FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Starts the Q09 group of optional Decimal elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-A0901")>
    Public Property Q09A0901() As Decimal
        Get
            Return Me.q09A0901Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0901Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q09A0901 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09A0901Specified() As Boolean
        Get
            Return Me.q09A0901FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0901FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Declared right after Q09-A0901 and ahead of A0909, so it is written in that position rather
    ''' than in numeric order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-A0925")>
    Public Property Q09A0925() As Decimal
        Get
            Return Me.q09A0925Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0925Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q09A0925 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09A0925Specified() As Boolean
        Get
            Return Me.q09A0925FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0925FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Decimal element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-A0909")>
    Public Property Q09A0909() As Decimal
        Get
            Return Me.q09A0909Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0909Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q09A0909 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09A0909Specified() As Boolean
        Get
            Return Me.q09A0909FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0909FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Decimal element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-A0910")>
    Public Property Q09A0910() As Decimal
        Get
            Return Me.q09A0910Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0910Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q09A0910 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09A0910Specified() As Boolean
        Get
            Return Me.q09A0910FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0910FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Decimal element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-A0911")>
    Public Property Q09A0911() As Decimal
        Get
            Return Me.q09A0911Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0911Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q09A0911 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09A0911Specified() As Boolean
        Get
            Return Me.q09A0911FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0911FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Declared after A0911, so Q09-A0902 is written after the A0909 to A0911 run.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-A0902")>
    Public Property Q09A0902() As Decimal
        Get
            Return Me.q09A0902Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0902Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q09A0902 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09A0902Specified() As Boolean
        Get
            Return Me.q09A0902FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0902FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A stored total, like Q06-061A-A8148-soma. The setter keeps whatever is assigned, and no
    ''' property here recomputes it when other Q09 values change.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-A0912-soma")>
    Public Property Q09A0912soma() As Decimal
        Get
            Return Me.q09A0912somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0912somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Must be set to True for the total to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09A0912somaSpecified() As Boolean
        Get
            Return Me.q09A0912somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0912somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Decimal element with the usual companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-A0913")>
    Public Property Q09A0913() As Decimal
        Get
            Return Me.q09A0913Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0913Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q09A0913 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09A0913Specified() As Boolean
        Get
            Return Me.q09A0913FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0913FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Final element of this part of the class. It is written after Q09-A0913 by declaration order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-A0926")>
    Public Property Q09A0926() As Decimal
        Get
            Return Me.q09A0926Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0926Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q09A0926 by name. False omits the closing element even when its value is set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09A0926Specified() As Boolean
        Get
            Return Me.q09A0926FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0926FieldSpecified = value
        End Set
    End Property
End Class
