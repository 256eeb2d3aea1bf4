' Maps one annex of an XML return in the IES-DA 2015 namespace onto plain objects that
' XmlSerializer reads and writes, and holds no logic beyond storing values. AnexoEType holds the
' Q03 and Q05 amounts as Decimal properties, plus a repeating Q04 list whose rows are
' AnexoETypeQ04linha objects. AnexoFTypeQ07linha is a separate row type with one text element and
' one amount element, and no member in this file refers to it. Each optional Decimal has a Boolean
' partner ending in Specified, which the serializer reads: an amount is written only while its
' flag is True, and reading a document sets the flag when the element is present. Callers must set
' both the value and its flag, in either order, before serializing.
Imports System.Xml.Serialization

'''<remarks/>
<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class AnexoEType

    Inherits Object

    ''' <summary>
    ''' Backing store for the Q03-E01 element. As a Decimal it starts at 0, so a zero here cannot by
    ''' itself tell an absent element from an explicit zero; the flag below exists for that.
    ''' </summary>
    Private q03E01Field As Decimal

    ''' <summary>
    ''' Not an element itself, because its property is marked XmlIgnore. XmlSerializer pairs it with
    ''' Q03E01 purely through the Specified suffix on the property name.
    ''' </summary>
    Private q03E01FieldSpecified As Boolean

    ''' <summary>
    ''' The Q03 fields from here to Q03-E09 repeat the same value-and-flag pairing; the E101 and
    ''' E102 pairs sit between E01 and E02, matching the declared property order.
    ''' </summary>
    Private q03E101Field As Decimal

    Private q03E101FieldSpecified As Boolean

    Private q03E102Field As Decimal

    Private q03E102FieldSpecified As Boolean

    Private q03E02Field As Decimal

    Private q03E02FieldSpecified As Boolean

    Private q03E03Field As Decimal

    Private q03E03FieldSpecified As Boolean

    Private q03E04Field As Decimal

    Private q03E04FieldSpecified As Boolean

    Private q03E05Field As Decimal

    Private q03E05FieldSpecified As Boolean

    Private q03E06Field As Decimal

    Private q03E06FieldSpecified As Boolean

    Private q03E07Field As Decimal

    Private q03E07FieldSpecified As Boolean

    Private q03E08Field As Decimal

    Private q03E08FieldSpecified As Boolean

    Private q03E09Field As Decimal

    Private q03E09FieldSpecified As Boolean

    ''' <summary>
    ''' Holds the Q04 rows in document order. It is Nothing until assigned, or until a document
    ''' containing Q04-lista is read.
    ''' </summary>
    Private q04listaField() As AnexoETypeQ04linha

    ''' <summary>
    ''' The only Q05 amount in this class; it pairs with the flag below exactly like the Q03 fields.
    ''' </summary>
    Private q05E103Field As Decimal

    Private q05E103FieldSpecified As Boolean

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-E01")> _
    Public Property Q03E01() As Decimal
        Get
            ' Returns the stored amount even when Q03E01Specified is False, so readers should
            ' check the flag first; an element missing from the input reads back as 0.
            Return Me.q03E01Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning a value does not touch Q03E01Specified. For example, setting 1500.00 and
            ' leaving the flag False writes no Q03-E01 element at all, and the amount is silently
            ' dropped from the output.
            Me.q03E01Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03E01Specified() As Boolean
        Get
            ' Deserializing sets this to True whenever Q03-E01 is present, even with value 0. So
            ' <Q03-E01>0</Q03-E01> yields 0 and True, while a missing element yields 0 and False.
            Return Me.q03E01FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting True without ever assigning an amount writes <Q03-E01>0</Q03-E01>, because
            ' the backing Decimal defaults to zero.
            Me.q03E01FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-E101")> _
    Public Property Q03E101() As Decimal
        Get
            Return Me.q03E101Field
        End Get
        Set(ByVal value As Decimal)
            ' Same rule as Q03E01: the amount reaches the output only while Q03E101Specified is
            ' also True.
            Me.q03E101Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03E101Specified() As Boolean
        Get
            Return Me.q03E101FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03E101FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-E102")> _
    Public Property Q03E102() As Decimal
        Get
            Return Me.q03E102Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03E102Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03E102Specified() As Boolean
        Get
            Return Me.q03E102FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03E102FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-E02")> _
    Public Property Q03E02() As Decimal
        Get
            Return Me.q03E02Field
        End Get
        Set(ByVal value As Decimal)
            ' A Decimal keeps its scale, so 250.50 is written with the trailing zero, as 250.50,
            ' in invariant-culture format whatever the thread culture.
            Me.q03E02Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03E02Specified() As Boolean
        Get
            Return Me.q03E02FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Clearing this flag is how a caller removes Q03-E02 from the output without changing
            ' the stored amount.
            Me.q03E02FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-E03")> _
    Public Property Q03E03() As Decimal
        Get
            Return Me.q03E03Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03E03Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03E03Specified() As Boolean
        Get
            Return Me.q03E03FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03E03FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-E04")> _
    Public Property Q03E04() As Decimal
        Get
            Return Me.q03E04Field
        End Get
        Set(ByVal value As Decimal)
            ' No range or sign check happens here; negative or very large amounts are stored and
            ' written unchanged.
            Me.q03E04Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03E04Specified() As Boolean
        Get
            Return Me.q03E04FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03E04FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-E05")> _
    Public Property Q03E05() As Decimal
        Get
            Return Me.q03E05Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03E05Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03E05Specified() As Boolean
        Get
            Return Me.q03E05FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03E05FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-E06")> _
    Public Property Q03E06() As Decimal
        Get
            Return Me.q03E06Field
        End Get
        Set(ByVal value As Decimal)
            ' Each Q03 setter only stores its value; no property recomputes or validates another,
            ' so any totals across these fields must be kept consistent by the caller.
            Me.q03E06Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03E06Specified() As Boolean
        Get
            Return Me.q03E06FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03E06FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-E07")> _
    Public Property Q03E07() As Decimal
        Get
            Return Me.q03E07Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03E07Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03E07Specified() As Boolean
        Get
            Return Me.q03E07FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03E07FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-E08")> _
    Public Property Q03E08() As Decimal
        Get
            Return Me.q03E08Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03E08Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03E08Specified() As Boolean
        Get
            Return Me.q03E08FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03E08FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-E09")> _
    Public Property Q03E09() As Decimal
        Get
            Return Me.q03E09Field
        End Get
        Set(ByVal value As Decimal)
            ' The last Q03 amount; like the others, it is emitted only together with
            ' Q03E09Specified.
            Me.q03E09Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03E09Specified() As Boolean
        Get
            Return Me.q03E09FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03E09FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Q04-linha", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("Q04-lista")> _
    Public Property Q04lista() As AnexoETypeQ04linha()
        Get
            ' Returns the stored array reference itself, so changing a row through the result
            ' changes this object's data.
            Return Me.q04listaField
        End Get
        Set(ByVal value As AnexoETypeQ04linha())
            ' On write, Nothing produces no Q04-lista element, and an empty array produces an
            ' empty Q04-lista wrapper. Each non-null row becomes one Q04-linha child; IsNullable
            ' False means a null entry is left out rather than written as a nil element.
            Me.q04listaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-E103")> _
    Public Property Q05E103() As Decimal
        Get
            Return Me.q05E103Field
        End Get
        Set(ByVal value As Decimal)
            ' As with the Q03 amounts, Q05E103Specified must also be True for this value to be
            ' serialized.
            Me.q05E103Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05E103Specified() As Boolean
        Get
            Return Me.q05E103FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Read back as True only when the input carried a Q05-E103 element.
            Me.q05E103FieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class AnexoETypeQ04linha

    Inherits Object

    ''' <summary>
    ''' Rows follow the same value-and-flag pattern as AnexoEType, one pair per Q04 column, except
    ''' the E12 year, which is text.
    ''' </summary>
    Private q04E10Field As Decimal

    Private q04E10FieldSpecified As Boolean

    Private q04E11Field As Decimal

    Private q04E11FieldSpecified As Boolean

    ''' <summary>
    ''' Year text for Q04-E12. Being a String it needs no flag: Nothing omits the element on write,
    ''' and a missing element leaves it Nothing on read.
    ''' </summary>
    Private q04E12Field As String

    Private q04E13Field As Decimal

    Private q04E13FieldSpecified As Boolean

    Private q04E14Field As Decimal

    Private q04E14FieldSpecified As Boolean

    Private q04E15Field As Decimal

    Private q04E15FieldSpecified As Boolean

    Private q04E16Field As Decimal

    Private q04E16FieldSpecified As Boolean

    Private q04E17Field As Decimal

    Private q04E17FieldSpecified As Boolean

    Private q04E18Field As Decimal

    Private q04E18FieldSpecified As Boolean

    Private q04E19Field As Decimal

    Private q04E19FieldSpecified As Boolean

    Private q04E20Field As Decimal

    Private q04E20FieldSpecified As Boolean

    Private q04E21Field As Decimal

    Private q04E21FieldSpecified As Boolean

    Private q04E22Field As Decimal

    Private q04E22FieldSpecified As Boolean

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-E10")> _
    Public Property Q04E10() As Decimal
        Get
            ' Within one row, the flags are independent; a row may carry any subset of its
            ' amounts, including none, and still be written as an empty Q04-linha element.
            Return Me.q04E10Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04E10Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04E10Specified() As Boolean
        Get
            Return Me.q04E10FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04E10FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-E11")> _
    Public Property Q04E11() As Decimal
        Get
            Return Me.q04E11Field
        End Get
        Set(ByVal value As Decimal)
            ' Setting Q04E11 without Q04E11Specified drops it from this row only; other rows in
            ' the list keep their own flags.
            Me.q04E11Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04E11Specified() As Boolean
        Get
            Return Me.q04E11FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04E11FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-E12", DataType:="gYear")> _
    Public Property Q04E12() As String
        Get
            ' Declared with the xsd gYear data type but stored as a String rather than a date
            ' type, so callers supply the year text themselves, for example a four-digit year.
            Return Me.q04E12Field
        End Get
        Set(ByVal value As String)
            Me.q04E12Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-E13")> _
    Public Property Q04E13() As Decimal
        Get
            Return Me.q04E13Field
        End Get
        Set(ByVal value As Decimal)
            ' From E13 onward, the amounts again need their Specified partner set to appear in the
            ' row.
            Me.q04E13Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04E13Specified() As Boolean
        Get
            Return Me.q04E13FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04E13FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-E14")> _
    Public Property Q04E14() As Decimal
        Get
            Return Me.q04E14Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04E14Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04E14Specified() As Boolean
        Get
            Return Me.q04E14FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04E14FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-E15")> _
    Public Property Q04E15() As Decimal
        Get
            Return Me.q04E15Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04E15Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04E15Specified() As Boolean
        Get
            Return Me.q04E15FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04E15FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-E16")> _
    Public Property Q04E16() As Decimal
        Get
            Return Me.q04E16Field
        End Get
        Set(ByVal value As Decimal)
            ' Each Q04 column lives on the row object, so the same column can carry different
            ' values and presence flags on each Q04-linha.
            Me.q04E16Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04E16Specified() As Boolean
        Get
            Return Me.q04E16FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04E16FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-E17")> _
    Public Property Q04E17() As Decimal
        Get
            Return Me.q04E17Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04E17Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04E17Specified() As Boolean
        Get
            Return Me.q04E17FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04E17FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-E18")> _
    Public Property Q04E18() As Decimal
        Get
            Return Me.q04E18Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04E18Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04E18Specified() As Boolean
        Get
            Return Me.q04E18FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04E18FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-E19")> _
    Public Property Q04E19() As Decimal
        Get
            Return Me.q04E19Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04E19Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04E19Specified() As Boolean
        Get
            Return Me.q04E19FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04E19FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-E20")> _
    Public Property Q04E20() As Decimal
        Get
            Return Me.q04E20Field
        End Get
        Set(ByVal value As Decimal)
            ' Stored as given; no relation to the other row amounts is enforced here.
            Me.q04E20Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04E20Specified() As Boolean
        Get
            Return Me.q04E20FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04E20FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-E21")> _
    Public Property Q04E21() As Decimal
        Get
            Return Me.q04E21Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04E21Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04E21Specified() As Boolean
        Get
            Return Me.q04E21FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04E21FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-E22")> _
    Public Property Q04E22() As Decimal
        Get
            ' Final column of the row; it follows the same rule of being written only while
            ' Q04E22Specified is True.
            Return Me.q04E22Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04E22Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04E22Specified() As Boolean
        Get
            ' Deserialization sets this only for rows whose Q04-E22 element is present; rows
            ' without it keep False and 0.
            Return Me.q04E22FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04E22FieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015"), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class AnexoFTypeQ07linha

    Inherits Object

    ''' <summary>
    ''' Text of Q07-F432. Nothing omits the element on write, while an empty string writes an empty
    ''' element.
    ''' </summary>
    Private q07F432Field As String

    ''' <summary>
    ''' The only amount in this row type, paired with the flag below.
    ''' </summary>
    Private q07F433Field As Decimal

    Private q07F433FieldSpecified As Boolean

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-F432")> _
    Public Property Q07F432() As String
        Get
            Return Me.q07F432Field
        End Get
        Set(ByVal value As String)
            Me.q07F432Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-F433")> _
    Public Property Q07F433() As Decimal
        Get
            ' Unlike Q07F432, this value is written only when Q07F433Specified is True, so a row
            ' can carry its text without an amount.
            Return Me.q07F433Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07F433Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07F433Specified() As Boolean
        Get
            Return Me.q07F433FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting True with no amount assigned writes <Q07-F433>0</Q07-F433>.
            Me.q07F433FieldSpecified = value
        End Set
    End Property
End Class
