' Holds form data that System.Xml.Serialization.XmlSerializer reads from and writes to XML. Each
' public property maps to the element or attribute named in its attribute, and the private field
' behind it is the storage. Value-typed elements are paired with an XmlIgnore Boolean property
' named after them plus "Specified". The serializer writes such an element only when that flag is
' True, and sets the flag when the element is present on read, so callers must set both the value
' and the flag. Repeating rows are arrays of the row classes below, wrapped in list elements;
' nothing here validates, computes or cross-checks values.
Option Strict Off
Option Explicit On

Partial Public Class AnexoASNCType
    Inherits System.Object

    ''' <summary>
    ''' Storage for the Q09-A0914 amount. Decimal starts at 0, so an unset amount and a real zero
    ''' look the same; only the matching flag tells them apart.
    ''' </summary>
    Private q09A0914Field As Decimal

    ''' <summary>
    ''' False on a new instance, so Q09-A0914 is left out of the output until a caller sets it.
    ''' After a read, True means the element was present in the input.
    ''' </summary>
    Private q09A0914FieldSpecified As Boolean

    ''' <summary>
    ''' Like the other Q09 amount fields, this pairs with the flag on the next field; the two are
    ''' never kept in step automatically.
    ''' </summary>
    Private q09A0915Field As Decimal

    Private q09A0915FieldSpecified As Boolean

    Private q09A0916Field As Decimal

    Private q09A0916FieldSpecified As Boolean

    Private q09A0917Field As Decimal

    Private q09A0917FieldSpecified As Boolean

    ''' <summary>
    ''' Declared between A0917 and A0918 rather than in numeric order; its property below is placed
    ''' the same way, and that placement decides where the element appears in the output.
    ''' </summary>
    Private q09A0927Field As Decimal

    Private q09A0927FieldSpecified As Boolean

    Private q09A0918Field As Decimal

    Private q09A0918FieldSpecified As Boolean

    Private q09A0919Field As Decimal

    Private q09A0919FieldSpecified As Boolean

    Private q09A0920Field As Decimal

    Private q09A0920FieldSpecified As Boolean

    ''' <summary>
    ''' Amount and flag for Q09-A0907; the flag is independent of every other Q09 flag, so one
    ''' amount can be emitted while its neighbours are omitted.
    ''' </summary>
    Private q09A0907Field As Decimal

    Private q09A0907FieldSpecified As Boolean

    Private q09A0928Field As Decimal

    Private q09A0928FieldSpecified As Boolean

    Private q09A0921Field As Decimal

    Private q09A0921FieldSpecified As Boolean

    Private q09A0922Field As Decimal

    Private q09A0922FieldSpecified As Boolean

    Private q09A0923Field As Decimal

    Private q09A0923FieldSpecified As Boolean

    Private q09A0908Field As Decimal

    Private q09A0908FieldSpecified As Boolean

    ''' <summary>
    ''' Holds the value for the "-soma" element. Nothing in this class adds up the other Q09 amounts
    ''' into it, so the stored value is written exactly as assigned. For example, with A0914 = 100
    ''' and A0915 = 50, this still serializes whatever was put here.
    ''' </summary>
    Private q09A0924somaField As Decimal

    ''' <summary>
    ''' Flag for the sum. It is needed even when the sum is 0: without it the sum element is not
    ''' written at all.
    ''' </summary>
    Private q09A0924somaFieldSpecified As Boolean

    ''' <summary>
    ''' Array of Q10 rows with no flag of its own. Nothing (the default) leaves the whole list
    ''' element out, while an empty array writes an empty list element.
    ''' </summary>
    Private q10A20012listaField() As AnexoASNCTypeQ10A20012linha

    ''' <summary>
    ''' SByte limits the option to -128..127. With Option Strict Off, an implicit narrowing
    ''' assignment such as 200 compiles but raises OverflowException when it runs.
    ''' </summary>
    Private q10123opcaoField As SByte

    Private q10123opcaoFieldSpecified As Boolean

    ''' <summary>
    ''' Boolean element value; False by default. As with the amounts, an absent element and a False
    ''' one differ only through the flag that follows.
    ''' </summary>
    Private q1112Field As Boolean

    Private q1112FieldSpecified As Boolean

    ''' <summary>
    ''' Q11 amounts follow the same value-plus-flag rule as the Q09 ones; neither is derived from
    ''' the Q11-1-2 Boolean above.
    ''' </summary>
    Private q11A2101Field As Decimal

    Private q11A2101FieldSpecified As Boolean

    Private q11A2102Field As Decimal

    Private q11A2102FieldSpecified As Boolean

    ''' <summary>
    ''' Q12 Boolean, stored independently of the Q12 row list declared next; setting one does not
    ''' fill or clear the other.
    ''' </summary>
    Private q1212Field As Boolean

    Private q1212FieldSpecified As Boolean

    ''' <summary>
    ''' Array of Q12 rows. It behaves like the Q10 list: Nothing omits the wrapper element, and an
    ''' empty array writes it empty.
    ''' </summary>
    Private q12A2120listaField() As AnexoASNCTypeQ12A2120linha

    ''' <summary>
    ''' Reference type, so it needs no flag: when it is Nothing the id attribute is simply not
    ''' written.
    ''' </summary>
    Private idField As String

    ''' <summary>
    ''' The element name in the attribute contains hyphens that the property name drops; the XML
    ''' uses only the attribute string. Decimals are written in invariant culture, so 1500.25
    ''' becomes 1500.25 whatever the thread's culture is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-A0914")> _
    Public Property Q09A0914() As Decimal
        Get
            Return Me.q09A0914Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0914Field = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer pairs this with Q09A0914 purely by the "Specified" name suffix. Renaming
    ''' either property breaks the link, and the amount would then always be written. XmlIgnore
    ''' keeps the flag itself out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0914Specified() As Boolean
        Get
            Return Me.q09A0914FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0914FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: Q09A0915 = 20 with Q09A0915Specified = False produces no Q09-A0915 element.
    ''' Setting the flag to True produces one element containing 20.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-A0915")> _
    Public Property Q09A0915() As Decimal
        Get
            Return Me.q09A0915Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0915Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q09-A0915. It can be set True while the value is still 0, which writes an explicit
    ''' zero element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0915Specified() As Boolean
        Get
            Return Me.q09A0915FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0915FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-A0916")> _
    Public Property Q09A0916() As Decimal
        Get
            Return Me.q09A0916Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0916Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0916Specified() As Boolean
        Get
            Return Me.q09A0916FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0916FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-A0917")> _
    Public Property Q09A0917() As Decimal
        Get
            Return Me.q09A0917Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0917Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0917Specified() As Boolean
        Get
            Return Me.q09A0917FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0917FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Elements are written in the order the properties are declared, so this one comes out between
    ''' Q09-A0917 and Q09-A0918. Moving the property moves the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-A0927")> _
    Public Property Q09A0927() As Decimal
        Get
            Return Me.q09A0927Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0927Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q09-A0927. On read it becomes True only if that element appears in the input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0927Specified() As Boolean
        Get
            Return Me.q09A0927FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0927FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-A0918")> _
    Public Property Q09A0918() As Decimal
        Get
            Return Me.q09A0918Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0918Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0918Specified() As Boolean
        Get
            Return Me.q09A0918FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0918FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-A0919")> _
    Public Property Q09A0919() As Decimal
        Get
            Return Me.q09A0919Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0919Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0919Specified() As Boolean
        Get
            Return Me.q09A0919FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0919FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-A0920")> _
    Public Property Q09A0920() As Decimal
        Get
            Return Me.q09A0920Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0920Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0920Specified() As Boolean
        Get
            Return Me.q09A0920FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0920FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-A0907")> _
    Public Property Q09A0907() As Decimal
        Get
            Return Me.q09A0907Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0907Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0907Specified() As Boolean
        Get
            Return Me.q09A0907FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0907FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Also placed out of numeric order, after Q09-A0907 and before Q09-A0921, which fixes its
    ''' position in the output sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-A0928")> _
    Public Property Q09A0928() As Decimal
        Get
            Return Me.q09A0928Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0928Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0928Specified() As Boolean
        Get
            Return Me.q09A0928FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0928FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-A0921")> _
    Public Property Q09A0921() As Decimal
        Get
            Return Me.q09A0921Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0921Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0921Specified() As Boolean
        Get
            Return Me.q09A0921FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0921FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-A0922")> _
    Public Property Q09A0922() As Decimal
        Get
            Return Me.q09A0922Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0922Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0922Specified() As Boolean
        Get
            Return Me.q09A0922FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0922FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-A0923")> _
    Public Property Q09A0923() As Decimal
        Get
            Return Me.q09A0923Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0923Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0923Specified() As Boolean
        Get
            Return Me.q09A0923FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0923FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q09-A0908 is the last plain amount before the sum element; its position determines the
    ''' element order ahead of the sum.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-A0908")> _
    Public Property Q09A0908() As Decimal
        Get
            Return Me.q09A0908Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0908Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0908Specified() As Boolean
        Get
            Return Me.q09A0908FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0908FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element for the sum, written after all the Q09 amounts because of its declaration position.
    ''' Its value comes only from the setter.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-A0924-soma")> _
    Public Property Q09A0924soma() As Decimal
        Get
            Return Me.q09A0924somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0924somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0924somaSpecified() As Boolean
        Get
            Return Me.q09A0924somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0924somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Produces one Q10-A2001-2-lista wrapper containing one Q10-A2001-2-linha element per array
    ''' entry. With IsNullable False, an entry of Nothing is not written as a nil element. On read,
    ''' a missing wrapper leaves the property Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Q10-A2001-2-linha", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("Q10-A2001-2-lista")> _
    Public Property Q10A20012lista() As AnexoASNCTypeQ10A20012linha()
        Get
            ' Returns the stored array reference itself, so changing an entry of the returned
            ' array changes this object's data.
            Return Me.q10A20012listaField
        End Get
        Set(ByVal value As AnexoASNCTypeQ10A20012linha())
            ' Keeps the caller's array reference without copying it, so later edits the caller
            ' makes to that array show up when this object is serialized.
            Me.q10A20012listaField = value
        End Set
    End Property

    ''' <summary>
    ''' Written as an integer in text, for example 2 becomes "2". No check here restricts the option
    ''' to any particular set of numbers.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-1-2-3-opcao")> _
    Public Property Q10123opcao() As SByte
        Get
            Return Me.q10123opcaoField
        End Get
        Set(ByVal value As SByte)
            Me.q10123opcaoField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the option. Without it the element is left out even when the option holds a nonzero
    ''' value such as 3.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q10123opcaoSpecified() As Boolean
        Get
            Return Me.q10123opcaoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q10123opcaoFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean elements are written as "true" or "false". On read, "1" and "0" are also accepted,
    ''' as the XML Schema boolean type allows.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q11-1-2")> _
    Public Property Q1112() As Boolean
        Get
            Return Me.q1112Field
        End Get
        Set(ByVal value As Boolean)
            Me.q1112Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q11-1-2. Because False is the default value, this flag is the only way to tell an
    ''' explicit "false" from an absent element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q1112Specified() As Boolean
        Get
            Return Me.q1112FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q1112FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First Q11 amount; set its flag on the next property for the element to be emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q11-A2101")> _
    Public Property Q11A2101() As Decimal
        Get
            Return Me.q11A2101Field
        End Get
        Set(ByVal value As Decimal)
            Me.q11A2101Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q11A2101Specified() As Boolean
        Get
            Return Me.q11A2101FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q11A2101FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second Q11 amount, stored and flagged independently of the first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q11-A2102")> _
    Public Property Q11A2102() As Decimal
        Get
            Return Me.q11A2102Field
        End Get
        Set(ByVal value As Decimal)
            Me.q11A2102Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q11A2102Specified() As Boolean
        Get
            Return Me.q11A2102FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q11A2102FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q12 Boolean element, written as "true"/"false" when its flag is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q12-1-2")> _
    Public Property Q1212() As Boolean
        Get
            Return Me.q1212Field
        End Get
        Set(ByVal value As Boolean)
            Me.q1212Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q12-1-2. Leaving it False omits the element regardless of the Boolean's value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q1212Specified() As Boolean
        Get
            Return Me.q1212FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q1212FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same wrapper-and-row layout as the Q10 list, using the Q12-A2120 element names. Row order in
    ''' the XML follows array order.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Q12-A2120-linha", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("Q12-A2120-lista")> _
    Public Property Q12A2120lista() As AnexoASNCTypeQ12A2120linha()
        Get
            ' Returns the live array reference, just like the Q10 getter.
            Return Me.q12A2120listaField
        End Get
        Set(ByVal value As AnexoASNCTypeQ12A2120linha())
            Me.q12A2120listaField = value
        End Set
    End Property

    ''' <summary>
    ''' Serialized as an XML attribute rather than an element. With no name given, the attribute is
    ''' named after the property, so renaming the property renames the attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property id() As String
        Get
            Return Me.idField
        End Get
        Set(ByVal value As String)
            Me.idField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")> _
Partial Public Class AnexoASNCTypeQ05A0505AA5427linha
    Inherits System.Object

    ''' <summary>
    ''' One row of the A5427 list. The serializer builds rows through the implicit parameterless
    ''' constructor, so adding a constructor with parameters would also require declaring a
    ''' parameterless one. This text column has no flag; Nothing omits it.
    ''' </summary>
    Private q05A0505AA54271Field As String

    ''' <summary>
    ''' Decimal columns 2 to 4 of the row each carry their own flag, so a row can carry any mix of
    ''' filled and empty columns.
    ''' </summary>
    Private q05A0505AA54272Field As Decimal

    Private q05A0505AA54272FieldSpecified As Boolean

    Private q05A0505AA54273Field As Decimal

    Private q05A0505AA54273FieldSpecified As Boolean

    Private q05A0505AA54274Field As Decimal

    Private q05A0505AA54274FieldSpecified As Boolean

    ''' <summary>
    ''' Text column 1 of the row. Within a row, columns are written in declaration order: 1, then 2,
    ''' 3 and 4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0505A-A5427-1")> _
    Public Property Q05A0505AA54271() As String
        Get
            Return Me.q05A0505AA54271Field
        End Get
        Set(ByVal value As String)
            Me.q05A0505AA54271Field = value
        End Set
    End Property

    ''' <summary>
    ''' Column 2 amount. If its flag below is False, the amount is dropped from the row's XML even
    ''' when nonzero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0505A-A5427-2")> _
    Public Property Q05A0505AA54272() As Decimal
        Get
            Return Me.q05A0505AA54272Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0505AA54272Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0505AA54272Specified() As Boolean
        Get
            Return Me.q05A0505AA54272FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0505AA54272FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Column 3 amount, independent of columns 2 and 4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0505A-A5427-3")> _
    Public Property Q05A0505AA54273() As Decimal
        Get
            Return Me.q05A0505AA54273Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0505AA54273Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0505AA54273Specified() As Boolean
        Get
            Return Me.q05A0505AA54273FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0505AA54273FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Column 4 amount, the last element in each A5427 row.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0505A-A5427-4")> _
    Public Property Q05A0505AA54274() As Decimal
        Get
            Return Me.q05A0505AA54274Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0505AA54274Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0505AA54274Specified() As Boolean
        Get
            Return Me.q05A0505AA54274FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0505AA54274FieldSpecified = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")> _
Partial Public Class AnexoASNCTypeQ05A0505AA5428linha
    Inherits System.Object

    ''' <summary>
    ''' Row type for the A5428 list. It has the same column layout as A5427 and differs only in
    ''' element names.
    ''' </summary>
    Private q05A0505AA54281Field As String

    Private q05A0505AA54282Field As Decimal

    Private q05A0505AA54282FieldSpecified As Boolean

    Private q05A0505AA54283Field As Decimal

    Private q05A0505AA54283FieldSpecified As Boolean

    Private q05A0505AA54284Field As Decimal

    Private q05A0505AA54284FieldSpecified As Boolean

    ''' <summary>
    ''' Text column 1 of an A5428 row; Nothing omits the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0505A-A5428-1")> _
    Public Property Q05A0505AA54281() As String
        Get
            Return Me.q05A0505AA54281Field
        End Get
        Set(ByVal value As String)
            Me.q05A0505AA54281Field = value
        End Set
    End Property

    ''' <summary>
    ''' Column 2 amount; emitted only with its flag set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0505A-A5428-2")> _
    Public Property Q05A0505AA54282() As Decimal
        Get
            Return Me.q05A0505AA54282Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0505AA54282Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0505AA54282Specified() As Boolean
        Get
            Return Me.q05A0505AA54282FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0505AA54282FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0505A-A5428-3")> _
    Public Property Q05A0505AA54283() As Decimal
        Get
            Return Me.q05A0505AA54283Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0505AA54283Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0505AA54283Specified() As Boolean
        Get
            Return Me.q05A0505AA54283FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0505AA54283FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last column of the A5428 row, with the same flag rule.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0505A-A5428-4")> _
    Public Property Q05A0505AA54284() As Decimal
        Get
            Return Me.q05A0505AA54284Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0505AA54284Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0505AA54284Specified() As Boolean
        Get
            Return Me.q05A0505AA54284FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0505AA54284FieldSpecified = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")> _
Partial Public Class AnexoASNCTypeQ05A0505AA5429linha
    Inherits System.Object

    ''' <summary>
    ''' The A5429 row has a text column and then amounts numbered 3 and 4. There is no column 2, so
    ''' code that fills rows generically cannot assume the same columns as the A5427 and A5428 rows.
    ''' </summary>
    Private q05A0505AA54291Field As String

    ''' <summary>
    ''' First amount in this row, numbered 3; its flag follows.
    ''' </summary>
    Private q05A0505AA54293Field As Decimal

    Private q05A0505AA54293FieldSpecified As Boolean

    Private q05A0505AA54294Field As Decimal

    Private q05A0505AA54294FieldSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0505A-A5429-1")> _
    Public Property Q05A0505AA54291() As String
        Get
            Return Me.q05A0505AA54291Field
        End Get
        Set(ByVal value As String)
            Me.q05A0505AA54291Field = value
        End Set
    End Property

    ''' <summary>
    ''' Element A5429-3 directly follows A5429-1 in the output because no column 2 is declared.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0505A-A5429-3")> _
    Public Property Q05A0505AA54293() As Decimal
        Get
            Return Me.q05A0505AA54293Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0505AA54293Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0505AA54293Specified() As Boolean
        Get
            Return Me.q05A0505AA54293FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0505AA54293FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Column 4 amount, last in the row.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0505A-A5429-4")> _
    Public Property Q05A0505AA54294() As Decimal
        Get
            Return Me.q05A0505AA54294Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0505AA54294Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0505AA54294Specified() As Boolean
        Get
            Return Me.q05A0505AA54294FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0505AA54294FieldSpecified = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")> _
Partial Public Class AnexoASNCTypeQ05A0505AA5430linha
    Inherits System.Object

    ''' <summary>
    ''' The A5430 row has a text column and amounts 2 and 3 only, with no fourth column.
    ''' </summary>
    Private q05A0505AA54301Field As String

    Private q05A0505AA54302Field As Decimal

    Private q05A0505AA54302FieldSpecified As Boolean

    Private q05A0505AA54303Field As Decimal

    Private q05A0505AA54303FieldSpecified As Boolean

    ''' <summary>
    ''' Text column 1; written only when not Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0505A-A5430-1")> _
    Public Property Q05A0505AA54301() As String
        Get
            Return Me.q05A0505AA54301Field
        End Get
        Set(ByVal value As String)
            Me.q05A0505AA54301Field = value
        End Set
    End Property

    ''' <summary>
    ''' Column 2 amount with its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0505A-A5430-2")> _
    Public Property Q05A0505AA54302() As Decimal
        Get
            Return Me.q05A0505AA54302Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0505AA54302Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0505AA54302Specified() As Boolean
        Get
            Return Me.q05A0505AA54302FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0505AA54302FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Column 3 amount, the final element of an A5430 row.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0505A-A5430-3")> _
    Public Property Q05A0505AA54303() As Decimal
        Get
            Return Me.q05A0505AA54303Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0505AA54303Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0505AA54303Specified() As Boolean
        Get
            Return Me.q05A0505AA54303FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0505AA54303FieldSpecified = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")> _
Partial Public Class AnexoASNCTypeQ05A05062Alinha
    Inherits System.Object

    ''' <summary>
    ''' The 05062A row starts with three text columns that need no flags, followed by three amounts,
    ''' a date and a Boolean, each with a flag.
    ''' </summary>
    Private q05A05062AA5446Field As String

    Private q05A05062AA5447Field As String

    Private q05A05062AA5448Field As String

    ''' <summary>
    ''' First of the three flagged amount columns.
    ''' </summary>
    Private q05A05062AA5449Field As Decimal

    Private q05A05062AA5449FieldSpecified As Boolean

    Private q05A05062AA5450Field As Decimal

    Private q05A05062AA5450FieldSpecified As Boolean

    Private q05A05062AA5451Field As Decimal

    Private q05A05062AA5451FieldSpecified As Boolean

    ''' <summary>
    ''' Date defaults to DateTime.MinValue. Without the flag that follows, that default would be
    ''' indistinguishable from a real date.
    ''' </summary>
    Private q05A05062AA5452Field As Date

    Private q05A05062AA5452FieldSpecified As Boolean

    ''' <summary>
    ''' Boolean column; False by default, so its flag separates an explicit false from an absent
    ''' element.
    ''' </summary>
    Private q05A05062AA545312Field As Boolean

    Private q05A05062AA545312FieldSpecified As Boolean

    ''' <summary>
    ''' First text column of the 05062A row.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05062A-A5446")> _
    Public Property Q05A05062AA5446() As String
        Get
            Return Me.q05A05062AA5446Field
        End Get
        Set(ByVal value As String)
            Me.q05A05062AA5446Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05062A-A5447")> _
    Public Property Q05A05062AA5447() As String
        Get
            Return Me.q05A05062AA5447Field
        End Get
        Set(ByVal value As String)
            Me.q05A05062AA5447Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05062A-A5448")> _
    Public Property Q05A05062AA5448() As String
        Get
            Return Me.q05A05062AA5448Field
        End Get
        Set(ByVal value As String)
            Me.q05A05062AA5448Field = value
        End Set
    End Property

    ''' <summary>
    ''' Amount A5449; written only when its flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05062A-A5449")> _
    Public Property Q05A05062AA5449() As Decimal
        Get
            Return Me.q05A05062AA5449Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05062AA5449Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05062AA5449Specified() As Boolean
        Get
            Return Me.q05A05062AA5449FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05062AA5449FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05062A-A5450")> _
    Public Property Q05A05062AA5450() As Decimal
        Get
            Return Me.q05A05062AA5450Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05062AA5450Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05062AA5450Specified() As Boolean
        Get
            Return Me.q05A05062AA5450FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05062AA5450FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05062A-A5451")> _
    Public Property Q05A05062AA5451() As Decimal
        Get
            Return Me.q05A05062AA5451Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05062AA5451Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05062AA5451Specified() As Boolean
        Get
            Return Me.q05A05062AA5451FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05062AA5451FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' DataType "date" writes only the year-month-day part in the form yyyy-MM-dd. A value holding
    ''' a time of 14:30 loses that time in the XML and reads back at midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05062A-A5452", DataType:="date")> _
    Public Property Q05A05062AA5452() As Date
        Get
            Return Me.q05A05062AA5452Field
        End Get
        Set(ByVal value As Date)
            Me.q05A05062AA5452Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the date. The date element is left out unless this is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05062AA5452Specified() As Boolean
        Get
            Return Me.q05A05062AA5452FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05062AA5452FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean column of the row, written as "true"/"false". It is the row's final element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05062A-A5453-1-2")> _
    Public Property Q05A05062AA545312() As Boolean
        Get
            Return Me.q05A05062AA545312Field
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05062AA545312Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05062AA545312Specified() As Boolean
        Get
            Return Me.q05A05062AA545312FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05062AA545312FieldSpecified = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")> _
Partial Public Class AnexoASNCTypeQ05A05063Alinha
    Inherits System.Object

    ''' <summary>
    ''' The 05063A row begins with four text columns; the fifth column is a Boolean, and a text
    ''' column follows it.
    ''' </summary>
    Private q05A05063AA5454Field As String

    Private q05A05063AA5455Field As String

    Private q05A05063AA5456Field As String

    Private q05A05063AA5457Field As String

    ''' <summary>
    ''' A Boolean between text columns. Its position among the properties fixes where it appears in
    ''' the output, between A5457 and A5459.
    ''' </summary>
    Private q05A05063AA545812Field As Boolean

    Private q05A05063AA545812FieldSpecified As Boolean

    ''' <summary>
    ''' Text column after the Boolean. Like the other strings, Nothing omits it.
    ''' </summary>
    Private q05A05063AA5459Field As String

    ''' <summary>
    ''' Start of five consecutive flagged amount columns, A5460 through A5464.
    ''' </summary>
    Private q05A05063AA5460Field As Decimal

    Private q05A05063AA5460FieldSpecified As Boolean

    Private q05A05063AA5461Field As Decimal

    Private q05A05063AA5461FieldSpecified As Boolean

    Private q05A05063AA5462Field As Decimal

    Private q05A05063AA5462FieldSpecified As Boolean

    Private q05A05063AA5463Field As Decimal

    Private q05A05063AA5463FieldSpecified As Boolean

    Private q05A05063AA5464Field As Decimal

    Private q05A05063AA5464FieldSpecified As Boolean

    ''' <summary>
    ''' Date column holding only a day, with the same default and flag rules as the 05062A date.
    ''' </summary>
    Private q05A05063AA5465Field As Date

    Private q05A05063AA5465FieldSpecified As Boolean

    ''' <summary>
    ''' First text column of the 05063A row.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05063A-A5454")> _
    Public Property Q05A05063AA5454() As String
        Get
            Return Me.q05A05063AA5454Field
        End Get
        Set(ByVal value As String)
            Me.q05A05063AA5454Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05063A-A5455")> _
    Public Property Q05A05063AA5455() As String
        Get
            Return Me.q05A05063AA5455Field
        End Get
        Set(ByVal value As String)
            Me.q05A05063AA5455Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05063A-A5456")> _
    Public Property Q05A05063AA5456() As String
        Get
            Return Me.q05A05063AA5456Field
        End Get
        Set(ByVal value As String)
            Me.q05A05063AA5456Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05063A-A5457")> _
    Public Property Q05A05063AA5457() As String
        Get
            Return Me.q05A05063AA5457Field
        End Get
        Set(ByVal value As String)
            Me.q05A05063AA5457Field = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean element; on read, "1"/"0" as well as "true"/"false" are accepted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05063A-A5458-1-2")> _
    Public Property Q05A05063AA545812() As Boolean
        Get
            Return Me.q05A05063AA545812Field
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05063AA545812Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05063AA545812Specified() As Boolean
        Get
            Return Me.q05A05063AA545812FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05063AA545812FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05063A-A5459")> _
    Public Property Q05A05063AA5459() As String
        Get
            Return Me.q05A05063AA5459Field
        End Get
        Set(ByVal value As String)
            Me.q05A05063AA5459Field = value
        End Set
    End Property

    ''' <summary>
    ''' First amount, A5460; it needs its flag below set to appear in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05063A-A5460")> _
    Public Property Q05A05063AA5460() As Decimal
        Get
            Return Me.q05A05063AA5460Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05063AA5460Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05063AA5460Specified() As Boolean
        Get
            Return Me.q05A05063AA5460FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05063AA5460FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05063A-A5461")> _
    Public Property Q05A05063AA5461() As Decimal
        Get
            Return Me.q05A05063AA5461Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05063AA5461Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05063AA5461Specified() As Boolean
        Get
            Return Me.q05A05063AA5461FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05063AA5461FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05063A-A5462")> _
    Public Property Q05A05063AA5462() As Decimal
        Get
            Return Me.q05A05063AA5462Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05063AA5462Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05063AA5462Specified() As Boolean
        Get
            Return Me.q05A05063AA5462FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05063AA5462FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05063A-A5463")> _
    Public Property Q05A05063AA5463() As Decimal
        Get
            Return Me.q05A05063AA5463Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05063AA5463Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05063AA5463Specified() As Boolean
        Get
            Return Me.q05A05063AA5463FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05063AA5463FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last amount before the date, A5464.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05063A-A5464")> _
    Public Property Q05A05063AA5464() As Decimal
        Get
            Return Me.q05A05063AA5464Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05063AA5464Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05063AA5464Specified() As Boolean
        Get
            Return Me.q05A05063AA5464FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05063AA5464FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Written as yyyy-MM-dd, so any time of day is dropped. It is the final element of each 05063A
    ''' row.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05063A-A5465", DataType:="date")> _
    Public Property Q05A05063AA5465() As Date
        Get
            Return Me.q05A05063AA5465Field
        End Get
        Set(ByVal value As Date)
            Me.q05A05063AA5465Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the date. Leaving it False omits the row's last element even when a date was
    ''' assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05063AA5465Specified() As Boolean
        Get
            Return Me.q05A05063AA5465FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05063AA5465FieldSpecified = value
        End Set
    End Property
End Class
