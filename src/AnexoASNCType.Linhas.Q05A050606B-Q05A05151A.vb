' Defines five row classes that XmlSerializer turns into XML and back, each holding one table line
' as a flat set of properties mapped to hyphenated element names in the namespace set on each
' type. Text cells are String properties. Numeric and date cells are Decimal, Integer or Date
' properties, and each of those is paired with a Boolean Specified property. XmlSerializer reads
' that flag to decide whether to write the element, and sets it when it reads the element back.
' The classes share no state and hold no logic. A caller must assign a value and also set its flag
' to True before serializing, in either order, or the value is silently left out of the output.
Imports System.Xml.Serialization

''' <summary>
''' Anonymous-type mapping gives this class no schema type name of its own, so the element that
''' wraps a row is named by whichever member holds it, not by this class. Serializable lets runtime
''' serialization copy every private field, the Specified flags included. DebuggerStepThrough makes
''' the debugger step over these accessors.
''' </summary>
<Serializable(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")> _
Public Class AnexoASNCTypeQ05A050606Blinha

    ''' <summary>
    ''' Nothing in this field means element -1 is left out when writing. An empty string is instead
    ''' written as an empty element, so the two cases produce different XML.
    ''' </summary>
    Private q05A050606BA61181Field As String

    Private q05A050606BA61182Field As String

    Private q05A050606BA61183Field As String

    Private q05A050606BA61184Field As String

    Private q05A050606BA61185Field As String

    Private q05A050606BA61186Field As String

    Private q05A050606BA61187Field As String

    Private q05A050606BA61188Field As String

    Private q05A050606BA61189Field As String

    Private q05A050606BA611810Field As String

    ''' <summary>
    ''' A Decimal defaults to 0, which cannot be told apart from an entered zero. The Specified
    ''' field that follows records whether the cell actually has a value.
    ''' </summary>
    Private q05A050606BA611811Field As Decimal

    ''' <summary>
    ''' This flag is False in a new instance, so a freshly created row writes none of its numeric or
    ''' date cells until each flag is set to True.
    ''' </summary>
    Private q05A050606BA611811FieldSpecified As Boolean

    Private q05A050606BA611812Field As Decimal

    Private q05A050606BA611812FieldSpecified As Boolean

    ''' <summary>
    ''' A Date defaults to DateTime.MinValue (0001-01-01), and it keeps that value after a read in
    ''' which element -13 is absent.
    ''' </summary>
    Private q05A050606BA611813Field As Date

    Private q05A050606BA611813FieldSpecified As Boolean

    Private q05A050606BA611814Field As Date

    Private q05A050606BA611814FieldSpecified As Boolean

    ''' <summary>
    ''' The attribute supplies the element name because hyphens are not allowed in a VB identifier.
    ''' Renaming the property leaves the XML unchanged, but editing this string changes it.
    ''' XmlSerializer ignores an incoming element whose name matches no member, so a mismatch loses
    ''' the value on read without raising an error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050606B-A6118-1")> _
    Public Property Q05A050606BA61181() As String
        Get
            Return Me.q05A050606BA61181Field
        End Get
        Set(value As String)
            ' No validation, trimming or length check happens here. Any text reaches the XML as
            ' given, with characters such as < and & escaped by the XML writer.
            Me.q05A050606BA61181Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050606B-A6118-2")> _
    Public Property Q05A050606BA61182() As String
        Get
            Return Me.q05A050606BA61182Field
        End Get
        Set(value As String)
            Me.q05A050606BA61182Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050606B-A6118-3")> _
    Public Property Q05A050606BA61183() As String
        Get
            Return Me.q05A050606BA61183Field
        End Get
        Set(value As String)
            Me.q05A050606BA61183Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050606B-A6118-4")> _
    Public Property Q05A050606BA61184() As String
        Get
            Return Me.q05A050606BA61184Field
        End Get
        Set(value As String)
            Me.q05A050606BA61184Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050606B-A6118-5")> _
    Public Property Q05A050606BA61185() As String
        Get
            Return Me.q05A050606BA61185Field
        End Get
        Set(value As String)
            Me.q05A050606BA61185Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050606B-A6118-6")> _
    Public Property Q05A050606BA61186() As String
        Get
            Return Me.q05A050606BA61186Field
        End Get
        Set(value As String)
            Me.q05A050606BA61186Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050606B-A6118-7")> _
    Public Property Q05A050606BA61187() As String
        Get
            Return Me.q05A050606BA61187Field
        End Get
        Set(value As String)
            Me.q05A050606BA61187Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050606B-A6118-8")> _
    Public Property Q05A050606BA61188() As String
        Get
            Return Me.q05A050606BA61188Field
        End Get
        Set(value As String)
            Me.q05A050606BA61188Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050606B-A6118-9")> _
    Public Property Q05A050606BA61189() As String
        Get
            Return Me.q05A050606BA61189Field
        End Get
        Set(value As String)
            Me.q05A050606BA61189Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050606B-A6118-10")> _
    Public Property Q05A050606BA611810() As String
        Get
            Return Me.q05A050606BA611810Field
        End Get
        Set(value As String)
            Me.q05A050606BA611810Field = value
        End Set
    End Property

    ''' <summary>
    ''' The value is written with invariant-culture formatting and with the scale the Decimal
    ''' carries. For example, 1234.5D is written as 1234.5 and 1234.50D as 1234.50, whatever the
    ''' machine's regional settings.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050606B-A6118-11")> _
    Public Property Q05A050606BA611811() As Decimal
        Get
            Return Me.q05A050606BA611811Field
        End Get
        Set(value As Decimal)
            Me.q05A050606BA611811Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still finds it through the
    ''' name pattern &lt;member&gt;Specified, and while it is False the serializer omits element -11
    ''' even if the value is non-zero. Example: a value of 250 with the flag False writes nothing,
    ''' and reading that output back yields 0 with the flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A050606BA611811Specified() As Boolean
        Get
            Return Me.q05A050606BA611811FieldSpecified
        End Get
        Set(value As Boolean)
            ' Deserialization sets this to True when element -11 is present. After a read, a True
            ' here is therefore the only sign that a 0 in the value came from the document.
            Me.q05A050606BA611811FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This cell follows the same pairing as -11. Setting only this value, or only its flag, writes
    ''' either nothing or a 0 that nobody entered.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050606B-A6118-12")> _
    Public Property Q05A050606BA611812() As Decimal
        Get
            Return Me.q05A050606BA611812Field
        End Get
        Set(value As Decimal)
            Me.q05A050606BA611812Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A050606BA611812Specified() As Boolean
        Get
            Return Me.q05A050606BA611812FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A050606BA611812FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' DataType date makes the serializer write only the calendar part, as yyyy-MM-dd. A value of
    ''' 2015-03-01 14:30 is written as 2015-03-01 and reads back as midnight of that day, so the
    ''' time of day is lost in a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050606B-A6118-13", DataType:="date")> _
    Public Property Q05A050606BA611813() As Date
        Get
            Return Me.q05A050606BA611813Field
        End Get
        Set(value As Date)
            Me.q05A050606BA611813Field = value
        End Set
    End Property

    ''' <summary>
    ''' When the flag is True and the date was never assigned, the serializer writes
    ''' DateTime.MinValue as 0001-01-01 rather than leaving the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A050606BA611813Specified() As Boolean
        Get
            Return Me.q05A050606BA611813FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A050606BA611813FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element -13 and element -14 have separate flags, so either date can be present without the
    ''' other. Nothing in this class compares the two dates.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050606B-A6118-14", DataType:="date")> _
    Public Property Q05A050606BA611814() As Date
        Get
            Return Me.q05A050606BA611814Field
        End Get
        Set(value As Date)
            Me.q05A050606BA611814Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A050606BA611814Specified() As Boolean
        Get
            Return Me.q05A050606BA611814FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A050606BA611814FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' This row mixes eleven text cells with two Integer cells, two Decimal cells and two Date cells.
''' Only the seven value-type cells carry presence flags.
''' </summary>
<Serializable(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")> _
Public Class AnexoASNCTypeQ05A050607Blinha

    Private q05A050607BA61201Field As String

    Private q05A050607BA61202Field As String

    Private q05A050607BA61203Field As String

    Private q05A050607BA61204Field As String

    Private q05A050607BA61205Field As String

    Private q05A050607BA61206Field As String

    Private q05A050607BA61207Field As String

    Private q05A050607BA61208Field As String

    Private q05A050607BA61209Field As String

    Private q05A050607BA612010Field As String

    ''' <summary>
    ''' The last of eleven consecutive text fields. Each one is written only when non-Nothing, so a
    ''' blank cell should be left as Nothing rather than set to an empty string if it is meant to be
    ''' absent.
    ''' </summary>
    Private q05A050607BA612011Field As String

    ''' <summary>
    ''' An Integer cell is written without a decimal point. An incoming value outside the Int32
    ''' range, or with a fraction, makes deserialization fail instead of being rounded or clipped.
    ''' </summary>
    Private q05A050607BA61201212Field As Integer

    Private q05A050607BA61201212FieldSpecified As Boolean

    ''' <summary>
    ''' A text cell sits between the two Integer cells. The elements are emitted in the order the
    ''' properties are declared, here -12-1-2, then -13, then -14-1-2, so reordering the
    ''' declarations can change the output order.
    ''' </summary>
    Private q05A050607BA612013Field As String

    Private q05A050607BA61201412Field As Integer

    Private q05A050607BA61201412FieldSpecified As Boolean

    Private q05A050607BA612015Field As Decimal

    Private q05A050607BA612015FieldSpecified As Boolean

    Private q05A050607BA612016Field As Decimal

    Private q05A050607BA612016FieldSpecified As Boolean

    ''' <summary>
    ''' Like the other Date fields, this one keeps DateTime.MinValue when element -17 is absent,
    ''' with its flag left False.
    ''' </summary>
    Private q05A050607BA612017Field As Date

    Private q05A050607BA612017FieldSpecified As Boolean

    Private q05A050607BA612018Field As Date

    Private q05A050607BA612018FieldSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050607B-A6120-1")> _
    Public Property Q05A050607BA61201() As String
        Get
            Return Me.q05A050607BA61201Field
        End Get
        Set(value As String)
            Me.q05A050607BA61201Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050607B-A6120-2")> _
    Public Property Q05A050607BA61202() As String
        Get
            Return Me.q05A050607BA61202Field
        End Get
        Set(value As String)
            Me.q05A050607BA61202Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050607B-A6120-3")> _
    Public Property Q05A050607BA61203() As String
        Get
            Return Me.q05A050607BA61203Field
        End Get
        Set(value As String)
            Me.q05A050607BA61203Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050607B-A6120-4")> _
    Public Property Q05A050607BA61204() As String
        Get
            Return Me.q05A050607BA61204Field
        End Get
        Set(value As String)
            Me.q05A050607BA61204Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050607B-A6120-5")> _
    Public Property Q05A050607BA61205() As String
        Get
            Return Me.q05A050607BA61205Field
        End Get
        Set(value As String)
            Me.q05A050607BA61205Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050607B-A6120-6")> _
    Public Property Q05A050607BA61206() As String
        Get
            Return Me.q05A050607BA61206Field
        End Get
        Set(value As String)
            Me.q05A050607BA61206Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050607B-A6120-7")> _
    Public Property Q05A050607BA61207() As String
        Get
            Return Me.q05A050607BA61207Field
        End Get
        Set(value As String)
            Me.q05A050607BA61207Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050607B-A6120-8")> _
    Public Property Q05A050607BA61208() As String
        Get
            Return Me.q05A050607BA61208Field
        End Get
        Set(value As String)
            Me.q05A050607BA61208Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050607B-A6120-9")> _
    Public Property Q05A050607BA61209() As String
        Get
            Return Me.q05A050607BA61209Field
        End Get
        Set(value As String)
            Me.q05A050607BA61209Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050607B-A6120-10")> _
    Public Property Q05A050607BA612010() As String
        Get
            Return Me.q05A050607BA612010Field
        End Get
        Set(value As String)
            Me.q05A050607BA612010Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050607B-A6120-11")> _
    Public Property Q05A050607BA612011() As String
        Get
            Return Me.q05A050607BA612011Field
        End Get
        Set(value As String)
            Me.q05A050607BA612011Field = value
        End Set
    End Property

    ''' <summary>
    ''' The element name has a -1-2 suffix, which the property name compresses to 1212. Only this
    ''' string fixes the XML side, so the element name cannot be derived from the property name by
    ''' re-inserting hyphens.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050607B-A6120-12-1-2")> _
    Public Property Q05A050607BA61201212() As Integer
        Get
            Return Me.q05A050607BA61201212Field
        End Get
        Set(value As Integer)
            Me.q05A050607BA61201212Field = value
        End Set
    End Property

    ''' <summary>
    ''' This flag controls the element "-12-1-2". With the value 0 and the flag True, the output
    ''' contains the element with content 0. With the flag False it contains no element, whatever
    ''' the value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A050607BA61201212Specified() As Boolean
        Get
            Return Me.q05A050607BA61201212FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A050607BA61201212FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050607B-A6120-13")> _
    Public Property Q05A050607BA612013() As String
        Get
            Return Me.q05A050607BA612013Field
        End Get
        Set(value As String)
            Me.q05A050607BA612013Field = value
        End Set
    End Property

    ''' <summary>
    ''' This property pairs with the Integer field that has the -14-1-2 element name. Like -12-1-2,
    ''' it is written only when its own flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050607B-A6120-14-1-2")> _
    Public Property Q05A050607BA61201412() As Integer
        Get
            Return Me.q05A050607BA61201412Field
        End Get
        Set(value As Integer)
            Me.q05A050607BA61201412Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A050607BA61201412Specified() As Boolean
        Get
            Return Me.q05A050607BA61201412FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A050607BA61201412FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The first of two Decimal cells in this row. It is written with invariant formatting and the
    ''' Decimal's own scale, for example 0.10D as 0.10.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050607B-A6120-15")> _
    Public Property Q05A050607BA612015() As Decimal
        Get
            Return Me.q05A050607BA612015Field
        End Get
        Set(value As Decimal)
            Me.q05A050607BA612015Field = value
        End Set
    End Property

    ''' <summary>
    ''' This flag is independent of the Integer flags above. Setting only the Integer cells' flags
    ''' still leaves -15 and -16 out of the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A050607BA612015Specified() As Boolean
        Get
            Return Me.q05A050607BA612015FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A050607BA612015FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050607B-A6120-16")> _
    Public Property Q05A050607BA612016() As Decimal
        Get
            Return Me.q05A050607BA612016Field
        End Get
        Set(value As Decimal)
            Me.q05A050607BA612016Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A050607BA612016Specified() As Boolean
        Get
            Return Me.q05A050607BA612016FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A050607BA612016FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The date is written as yyyy-MM-dd only. Any time of day assigned here is dropped on write
    ''' and comes back as midnight on read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050607B-A6120-17", DataType:="date")> _
    Public Property Q05A050607BA612017() As Date
        Get
            Return Me.q05A050607BA612017Field
        End Get
        Set(value As Date)
            Me.q05A050607BA612017Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A050607BA612017Specified() As Boolean
        Get
            Return Me.q05A050607BA612017FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A050607BA612017FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The second date cell in this row. Its presence is controlled by its own flag, so -17 and -18
    ''' may appear independently of each other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050607B-A6120-18", DataType:="date")> _
    Public Property Q05A050607BA612018() As Date
        Get
            Return Me.q05A050607BA612018Field
        End Get
        Set(value As Date)
            Me.q05A050607BA612018Field = value
        End Set
    End Property

    ''' <summary>
    ''' Set this to True together with the date. Leaving it False after assigning a date writes no
    ''' element -18 and raises no error.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A050607BA612018Specified() As Boolean
        Get
            Return Me.q05A050607BA612018FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A050607BA612018FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' This row has three leading text cells, four optional Decimal cells and one trailing text cell.
''' Only the four Decimals have presence flags.
''' </summary>
<Serializable(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")> _
Public Class AnexoASNCTypeQ05A050608Blinha

    Private q05A050608BA61221Field As String

    Private q05A050608BA61222Field As String

    Private q05A050608BA61223Field As String

    ''' <summary>
    ''' The first value-type cell in this row. Its default of 0 is written only when the flag that
    ''' follows is set.
    ''' </summary>
    Private q05A050608BA61224Field As Decimal

    Private q05A050608BA61224FieldSpecified As Boolean

    Private q05A050608BA61225Field As Decimal

    Private q05A050608BA61225FieldSpecified As Boolean

    Private q05A050608BA61226Field As Decimal

    Private q05A050608BA61226FieldSpecified As Boolean

    Private q05A050608BA61227Field As Decimal

    Private q05A050608BA61227FieldSpecified As Boolean

    ''' <summary>
    ''' The final cell is text, so unlike the Decimals before it, it needs no flag. It is left out
    ''' exactly when the string is Nothing.
    ''' </summary>
    Private q05A050608BA61228Field As String

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050608B-A6122-1")> _
    Public Property Q05A050608BA61221() As String
        Get
            Return Me.q05A050608BA61221Field
        End Get
        Set(value As String)
            Me.q05A050608BA61221Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050608B-A6122-2")> _
    Public Property Q05A050608BA61222() As String
        Get
            Return Me.q05A050608BA61222Field
        End Get
        Set(value As String)
            Me.q05A050608BA61222Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050608B-A6122-3")> _
    Public Property Q05A050608BA61223() As String
        Get
            Return Me.q05A050608BA61223Field
        End Get
        Set(value As String)
            Me.q05A050608BA61223Field = value
        End Set
    End Property

    ''' <summary>
    ''' Element -4 starts the run of four Decimal cells. Each cell is written as its own element in
    ''' declaration order, -4 through -7, before element -8.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050608B-A6122-4")> _
    Public Property Q05A050608BA61224() As Decimal
        Get
            Return Me.q05A050608BA61224Field
        End Get
        Set(value As Decimal)
            Me.q05A050608BA61224Field = value
        End Set
    End Property

    ''' <summary>
    ''' After deserialization this flag is True only if element -4 appeared in the document.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A050608BA61224Specified() As Boolean
        Get
            Return Me.q05A050608BA61224FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A050608BA61224FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050608B-A6122-5")> _
    Public Property Q05A050608BA61225() As Decimal
        Get
            Return Me.q05A050608BA61225Field
        End Get
        Set(value As Decimal)
            Me.q05A050608BA61225Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A050608BA61225Specified() As Boolean
        Get
            Return Me.q05A050608BA61225FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A050608BA61225FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050608B-A6122-6")> _
    Public Property Q05A050608BA61226() As Decimal
        Get
            Return Me.q05A050608BA61226Field
        End Get
        Set(value As Decimal)
            Me.q05A050608BA61226Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A050608BA61226Specified() As Boolean
        Get
            Return Me.q05A050608BA61226FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A050608BA61226FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The last Decimal in the row, paired with the flag below. Example: a value of 99.99 with the
    ''' flag True writes &lt;Q05A-050608B-A6122-7&gt;99.99&lt;/...&gt;.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050608B-A6122-7")> _
    Public Property Q05A050608BA61227() As Decimal
        Get
            Return Me.q05A050608BA61227Field
        End Get
        Set(value As Decimal)
            Me.q05A050608BA61227Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A050608BA61227Specified() As Boolean
        Get
            Return Me.q05A050608BA61227FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A050608BA61227FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This property maps to the trailing text element -8. Since it is declared last, it is also
    ''' written last, after all of the Decimals that are present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050608B-A6122-8")> _
    Public Property Q05A050608BA61228() As String
        Get
            Return Me.q05A050608BA61228Field
        End Get
        Set(value As String)
            Me.q05A050608BA61228Field = value
        End Set
    End Property
End Class

''' <summary>
''' The largest numeric row: three text cells, then two Int32 cells, then nine Decimal cells, and
''' each value-type cell has its own flag. Example: assigning values to -6 and -9 but setting only
''' -6's flag writes -6 and omits -9.
''' </summary>
<Serializable(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")> _
Public Class AnexoASNCTypeQ05A050609Blinha

    Private q05A050609BA61241Field As String

    Private q05A050609BA61242Field As String

    Private q05A050609BA61243Field As String

    ''' <summary>
    ''' Int32 is the same type as the Integer used in the previous row, so both serialize
    ''' identically as whole numbers with no decimal point.
    ''' </summary>
    Private q05A050609BA61244Field As Int32

    ''' <summary>
    ''' This flag stays False unless set in code or by reading a document that contains element -4.
    ''' </summary>
    Private q05A050609BA61244FieldSpecified As Boolean

    Private q05A050609BA61245Field As Int32

    Private q05A050609BA61245FieldSpecified As Boolean

    Private q05A050609BA61246Field As Decimal

    Private q05A050609BA61246FieldSpecified As Boolean

    Private q05A050609BA61247Field As Decimal

    Private q05A050609BA61247FieldSpecified As Boolean

    Private q05A050609BA61248Field As Decimal

    Private q05A050609BA61248FieldSpecified As Boolean

    Private q05A050609BA61249Field As Decimal

    Private q05A050609BA61249FieldSpecified As Boolean

    ''' <summary>
    ''' Cells -10 to -14 continue the Decimal run. Each field here keeps 0 with its flag False when
    ''' the element is missing from input.
    ''' </summary>
    Private q05A050609BA612410Field As Decimal

    Private q05A050609BA612410FieldSpecified As Boolean

    Private q05A050609BA612411Field As Decimal

    Private q05A050609BA612411FieldSpecified As Boolean

    Private q05A050609BA612412Field As Decimal

    Private q05A050609BA612412FieldSpecified As Boolean

    Private q05A050609BA612413Field As Decimal

    Private q05A050609BA612413FieldSpecified As Boolean

    Private q05A050609BA612414Field As Decimal

    Private q05A050609BA612414FieldSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050609B-A6124-1")> _
    Public Property Q05A050609BA61241() As String
        Get
            Return Me.q05A050609BA61241Field
        End Get
        Set(value As String)
            Me.q05A050609BA61241Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050609B-A6124-2")> _
    Public Property Q05A050609BA61242() As String
        Get
            Return Me.q05A050609BA61242Field
        End Get
        Set(value As String)
            Me.q05A050609BA61242Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050609B-A6124-3")> _
    Public Property Q05A050609BA61243() As String
        Get
            Return Me.q05A050609BA61243Field
        End Get
        Set(value As String)
            Me.q05A050609BA61243Field = value
        End Set
    End Property

    ''' <summary>
    ''' Element -4 is a whole-number cell. An input value with a fractional part or beyond the Int32
    ''' range makes deserialization throw rather than truncate.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050609B-A6124-4")> _
    Public Property Q05A050609BA61244() As Int32
        Get
            Return Me.q05A050609BA61244Field
        End Get
        Set(value As Int32)
            Me.q05A050609BA61244Field = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer omits element -4 when this flag is False, even if a non-zero count was
    ''' assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A050609BA61244Specified() As Boolean
        Get
            Return Me.q05A050609BA61244FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A050609BA61244FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050609B-A6124-5")> _
    Public Property Q05A050609BA61245() As Int32
        Get
            Return Me.q05A050609BA61245Field
        End Get
        Set(value As Int32)
            Me.q05A050609BA61245Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A050609BA61245Specified() As Boolean
        Get
            Return Me.q05A050609BA61245FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A050609BA61245FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element -6 begins the nine Decimal cells. Each one is written with invariant formatting, for
    ''' example 1500.00D as 1500.00.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050609B-A6124-6")> _
    Public Property Q05A050609BA61246() As Decimal
        Get
            Return Me.q05A050609BA61246Field
        End Get
        Set(value As Decimal)
            Me.q05A050609BA61246Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A050609BA61246Specified() As Boolean
        Get
            Return Me.q05A050609BA61246FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A050609BA61246FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050609B-A6124-7")> _
    Public Property Q05A050609BA61247() As Decimal
        Get
            Return Me.q05A050609BA61247Field
        End Get
        Set(value As Decimal)
            Me.q05A050609BA61247Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A050609BA61247Specified() As Boolean
        Get
            Return Me.q05A050609BA61247FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A050609BA61247FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050609B-A6124-8")> _
    Public Property Q05A050609BA61248() As Decimal
        Get
            Return Me.q05A050609BA61248Field
        End Get
        Set(value As Decimal)
            Me.q05A050609BA61248Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A050609BA61248Specified() As Boolean
        Get
            Return Me.q05A050609BA61248FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A050609BA61248FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050609B-A6124-9")> _
    Public Property Q05A050609BA61249() As Decimal
        Get
            Return Me.q05A050609BA61249Field
        End Get
        Set(value As Decimal)
            Me.q05A050609BA61249Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A050609BA61249Specified() As Boolean
        Get
            Return Me.q05A050609BA61249FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A050609BA61249FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This property maps to element -10, one of the middle Decimal cells. Presence depends only on
    ''' its own flag, not on any neighbouring cell.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050609B-A6124-10")> _
    Public Property Q05A050609BA612410() As Decimal
        Get
            Return Me.q05A050609BA612410Field
        End Get
        Set(value As Decimal)
            Me.q05A050609BA612410Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A050609BA612410Specified() As Boolean
        Get
            Return Me.q05A050609BA612410FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A050609BA612410FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050609B-A6124-11")> _
    Public Property Q05A050609BA612411() As Decimal
        Get
            Return Me.q05A050609BA612411Field
        End Get
        Set(value As Decimal)
            Me.q05A050609BA612411Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A050609BA612411Specified() As Boolean
        Get
            Return Me.q05A050609BA612411FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A050609BA612411FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050609B-A6124-12")> _
    Public Property Q05A050609BA612412() As Decimal
        Get
            Return Me.q05A050609BA612412Field
        End Get
        Set(value As Decimal)
            Me.q05A050609BA612412Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A050609BA612412Specified() As Boolean
        Get
            Return Me.q05A050609BA612412FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A050609BA612412FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-050609B-A6124-13")> _
    Public Property Q05A050609BA612413() As Decimal
        Get
            Return Me.q05A050609BA612413Field
        End Get
        Set(value As Decimal)
            Me.q05A050609BA612413Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A050609BA612413Specified() As Boolean
        Get
            Return Me.q05A050609BA612413FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A050609BA612413FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The last element of this row. When none of the Specified flags is True and all three strings
    ''' are Nothing, the row is written as an empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050609B-A6124-14")> _
    Public Property Q05A050609BA612414() As Decimal
        Get
            Return Me.q05A050609BA612414Field
        End Get
        Set(value As Decimal)
            Me.q05A050609BA612414Field = value
        End Set
    End Property

    ''' <summary>
    ''' Resetting this to False drops element -14 from the next serialization but leaves the stored
    ''' Decimal value in place.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A050609BA612414Specified() As Boolean
        Get
            Return Me.q05A050609BA612414FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A050609BA612414FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' This row's element names end in item codes rather than positions, for example A5775. Output
''' order therefore follows the declaration order below, not numeric order.
''' </summary>
<Serializable(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")> _
Public Class AnexoASNCTypeQ05A05151Alinha

    Private q05A05151AA5775Field As String

    Private q05A05151AA5776Field As String

    ''' <summary>
    ''' The field for element A6135 is declared third, so that element is written between A5776 and
    ''' A5777 even though its code is higher than theirs.
    ''' </summary>
    Private q05A05151AA6135Field As String

    ''' <summary>
    ''' This date cell keeps DateTime.MinValue and a False flag when element A5777 is absent on
    ''' read.
    ''' </summary>
    Private q05A05151AA5777Field As Date

    Private q05A05151AA5777FieldSpecified As Boolean

    ''' <summary>
    ''' The first of five Decimal cells, A5778 to A5782. Each has its own flag and each defaults to
    ''' 0 when absent.
    ''' </summary>
    Private q05A05151AA5778Field As Decimal

    Private q05A05151AA5778FieldSpecified As Boolean

    Private q05A05151AA5779Field As Decimal

    Private q05A05151AA5779FieldSpecified As Boolean

    Private q05A05151AA5780Field As Decimal

    Private q05A05151AA5780FieldSpecified As Boolean

    Private q05A05151AA5781Field As Decimal

    Private q05A05151AA5781FieldSpecified As Boolean

    Private q05A05151AA5782Field As Decimal

    Private q05A05151AA5782FieldSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05151A-A5775")> _
    Public Property Q05A05151AA5775() As String
        Get
            Return Me.q05A05151AA5775Field
        End Get
        Set(value As String)
            Me.q05A05151AA5775Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05151A-A5776")> _
    Public Property Q05A05151AA5776() As String
        Get
            Return Me.q05A05151AA5776Field
        End Get
        Set(value As String)
            Me.q05A05151AA5776Field = value
        End Set
    End Property

    ''' <summary>
    ''' Only the element name string ties this property to element A6135. Moving the property
    ''' declaration changes where the element appears in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05151A-A6135")> _
    Public Property Q05A05151AA6135() As String
        Get
            Return Me.q05A05151AA6135Field
        End Get
        Set(value As String)
            Me.q05A05151AA6135Field = value
        End Set
    End Property

    ''' <summary>
    ''' Written as yyyy-MM-dd. A value of 2014-12-31 23:59 is written as 2014-12-31, so any time
    ''' component is discarded.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05151A-A5777", DataType:="date")> _
    Public Property Q05A05151AA5777() As Date
        Get
            Return Me.q05A05151AA5777Field
        End Get
        Set(value As Date)
            Me.q05A05151AA5777Field = value
        End Set
    End Property

    ''' <summary>
    ''' If this flag is True when the date was never assigned, the output contains 0001-01-01 for
    ''' element A5777.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05151AA5777Specified() As Boolean
        Get
            Return Me.q05A05151AA5777FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05151AA5777FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer writes this cell with invariant formatting and keeps the Decimal's scale. For
    ''' example, 12.500D is written as 12.500.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05151A-A5778")> _
    Public Property Q05A05151AA5778() As Decimal
        Get
            Return Me.q05A05151AA5778Field
        End Get
        Set(value As Decimal)
            Me.q05A05151AA5778Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05151AA5778Specified() As Boolean
        Get
            Return Me.q05A05151AA5778FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05151AA5778FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05151A-A5779")> _
    Public Property Q05A05151AA5779() As Decimal
        Get
            Return Me.q05A05151AA5779Field
        End Get
        Set(value As Decimal)
            Me.q05A05151AA5779Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05151AA5779Specified() As Boolean
        Get
            Return Me.q05A05151AA5779FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05151AA5779FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05151A-A5780")> _
    Public Property Q05A05151AA5780() As Decimal
        Get
            Return Me.q05A05151AA5780Field
        End Get
        Set(value As Decimal)
            Me.q05A05151AA5780Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05151AA5780Specified() As Boolean
        Get
            Return Me.q05A05151AA5780FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05151AA5780FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05151A-A5781")> _
    Public Property Q05A05151AA5781() As Decimal
        Get
            Return Me.q05A05151AA5781Field
        End Get
        Set(value As Decimal)
            Me.q05A05151AA5781Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05151AA5781Specified() As Boolean
        Get
            Return Me.q05A05151AA5781FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05151AA5781FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The last element in this row, written only when the flag below is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05151A-A5782")> _
    Public Property Q05A05151AA5782() As Decimal
        Get
            Return Me.q05A05151AA5782Field
        End Get
        Set(value As Decimal)
            Me.q05A05151AA5782Field = value
        End Set
    End Property

    ''' <summary>
    ''' After a read, this flag is True exactly when element A5782 was present. Check it before
    ''' treating a 0 value in the Decimal property as an entered amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05151AA5782Specified() As Boolean
        Get
            Return Me.q05A05151AA5782FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05151AA5782FieldSpecified = value
        End Set
    End Property
End Class
