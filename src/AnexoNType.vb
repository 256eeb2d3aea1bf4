' Holds one annex's figures as plain fields that XmlSerializer turns into XML elements and reads
' back, using the schema namespace set on the class. Each value is paired with a Boolean flag. The
' serializer writes a value's element only when its flag is True, and on reading it sets the flag
' True for each element it finds. Values are Decimal except one Boolean. No accessor checks,
' rounds or derives anything, so callers own both each value and its flag. Element names contain
' hyphens, which VB identifiers cannot, so each property maps to its element name through an
' attribute.
Imports System.Xml.Serialization

''' <summary>
''' The property attributes set no namespace, so child elements take the namespace given in XmlType,
''' and readers of the output must match it exactly. Serializable lets the fields, flags included,
''' also go through runtime serialization.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")> _
Public Class AnexoNType

    ''' <summary>
    ''' Holds the Q03-N01 amount. As a Decimal it starts at 0, which alone cannot tell "zero
    ''' entered" from "nothing entered", hence the flag below.
    ''' </summary>
    Private q03N01Field As Decimal

    ''' <summary>
    ''' Starts False, so a new instance writes no Q03-N01 element until a caller sets this True,
    ''' even after Q03N01 has been assigned.
    ''' </summary>
    Private q03N01FieldSpecified As Boolean

    Private q03N02Field As Decimal

    Private q03N02FieldSpecified As Boolean

    Private q03N03Field As Decimal

    Private q03N03FieldSpecified As Boolean

    Private q03N04Field As Decimal

    Private q03N04FieldSpecified As Boolean

    Private q03N05Field As Decimal

    Private q03N05FieldSpecified As Boolean

    ''' <summary>
    ''' Sits with the Q03 fields although its suffix jumps from N05 to N20. Elements are matched by
    ''' name, so this position only affects output order.
    ''' </summary>
    Private q03N20Field As Decimal

    Private q03N20FieldSpecified As Boolean

    ''' <summary>
    ''' Q04 fields continue the numbering from N06 rather than restarting. Each pair follows the
    ''' same value-plus-flag rule as the Q03 fields.
    ''' </summary>
    Private q04N06Field As Decimal

    Private q04N06FieldSpecified As Boolean

    Private q04N07Field As Decimal

    Private q04N07FieldSpecified As Boolean

    Private q04N08Field As Decimal

    Private q04N08FieldSpecified As Boolean

    Private q04N09Field As Decimal

    Private q04N09FieldSpecified As Boolean

    Private q04N10Field As Decimal

    Private q04N10FieldSpecified As Boolean

    Private q04N11Field As Decimal

    Private q04N11FieldSpecified As Boolean

    Private q04N12Field As Decimal

    Private q04N12FieldSpecified As Boolean

    Private q04N13Field As Decimal

    Private q04N13FieldSpecified As Boolean

    ''' <summary>
    ''' The only Boolean value in the class. Its flag matters more than usual: False is both the
    ''' default and a real answer, so a deliberate False is never written unless q0412FieldSpecified
    ''' is True.
    ''' </summary>
    Private q0412Field As Boolean

    Private q0412FieldSpecified As Boolean

    Private q04N14Field As Decimal

    Private q04N14FieldSpecified As Boolean

    Private q04N15Field As Decimal

    Private q04N15FieldSpecified As Boolean

    Private q04N16Field As Decimal

    Private q04N16FieldSpecified As Boolean

    Private q04N17Field As Decimal

    Private q04N17FieldSpecified As Boolean

    Private q04N18Field As Decimal

    Private q04N18FieldSpecified As Boolean

    Private q04N19Field As Decimal

    Private q04N19FieldSpecified As Boolean

    ''' <summary>
    ''' Example: setting Q03N01 to 1234.5 and Q03N01Specified to True writes
    ''' &lt;Q03-N01&gt;1234.5&lt;/Q03-N01&gt;, with a period separator whatever the current culture.
    ''' Leaving the flag False writes nothing for this field. When reading, a missing element leaves
    ''' this at 0 with the flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-N01")> _
    Public Property Q03N01() As Decimal
        Get
            Return Me.q03N01Field
        End Get
        Set
            ' Assigning a value does not raise the Specified flag. Callers must set both, or the
            ' value is silently left out of the XML.
            Me.q03N01Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer finds it by the name pattern
    ''' "member name plus Specified", so renaming it breaks the pairing and Q03N01 would then be
    ''' written on every serialization.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03N01Specified() As Boolean
        Get
            Return Me.q03N01FieldSpecified
        End Get
        Set
            ' Setting False after a value was read drops that element on the next write, while the
            ' value stays in memory.
            Me.q03N01FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-N02")> _
    Public Property Q03N02() As Decimal
        Get
            Return Me.q03N02Field
        End Get
        Set
            Me.q03N02Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03N02Specified() As Boolean
        Get
            Return Me.q03N02FieldSpecified
        End Get
        Set
            Me.q03N02FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-N03")> _
    Public Property Q03N03() As Decimal
        Get
            Return Me.q03N03Field
        End Get
        Set
            Me.q03N03Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03N03Specified() As Boolean
        Get
            Return Me.q03N03FieldSpecified
        End Get
        Set
            Me.q03N03FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-N04")> _
    Public Property Q03N04() As Decimal
        Get
            Return Me.q03N04Field
        End Get
        Set
            Me.q03N04Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03N04Specified() As Boolean
        Get
            Return Me.q03N04FieldSpecified
        End Get
        Set
            Me.q03N04FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-N05")> _
    Public Property Q03N05() As Decimal
        Get
            Return Me.q03N05Field
        End Get
        Set
            Me.q03N05Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03N05Specified() As Boolean
        Get
            Return Me.q03N05FieldSpecified
        End Get
        Set
            Me.q03N05FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The property name and element name differ only by the removed hyphen. The string in the
    ''' attribute is what the XML uses, so change that string, not the property name, to change the
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-N20")> _
    Public Property Q03N20() As Decimal
        Get
            Return Me.q03N20Field
        End Get
        Set
            Me.q03N20Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03N20Specified() As Boolean
        Get
            Return Me.q03N20FieldSpecified
        End Get
        Set
            Me.q03N20FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' From here the Q04 members use the same pattern. Negative or very large Decimal values pass
    ''' through unchecked, so any range the schema imposes is enforced only by whatever validates
    ''' the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-N06")> _
    Public Property Q04N06() As Decimal
        Get
            Return Me.q04N06Field
        End Get
        Set
            Me.q04N06Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04N06Specified() As Boolean
        Get
            Return Me.q04N06FieldSpecified
        End Get
        Set
            Me.q04N06FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-N07")> _
    Public Property Q04N07() As Decimal
        Get
            Return Me.q04N07Field
        End Get
        Set
            Me.q04N07Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04N07Specified() As Boolean
        Get
            Return Me.q04N07FieldSpecified
        End Get
        Set
            Me.q04N07FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-N08")> _
    Public Property Q04N08() As Decimal
        Get
            Return Me.q04N08Field
        End Get
        Set
            Me.q04N08Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04N08Specified() As Boolean
        Get
            Return Me.q04N08FieldSpecified
        End Get
        Set
            Me.q04N08FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-N09")> _
    Public Property Q04N09() As Decimal
        Get
            Return Me.q04N09Field
        End Get
        Set
            Me.q04N09Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04N09Specified() As Boolean
        Get
            Return Me.q04N09FieldSpecified
        End Get
        Set
            Me.q04N09FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-N10")> _
    Public Property Q04N10() As Decimal
        Get
            Return Me.q04N10Field
        End Get
        Set
            Me.q04N10Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04N10Specified() As Boolean
        Get
            Return Me.q04N10FieldSpecified
        End Get
        Set
            Me.q04N10FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-N11")> _
    Public Property Q04N11() As Decimal
        Get
            Return Me.q04N11Field
        End Get
        Set
            Me.q04N11Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04N11Specified() As Boolean
        Get
            Return Me.q04N11FieldSpecified
        End Get
        Set
            Me.q04N11FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-N12")> _
    Public Property Q04N12() As Decimal
        Get
            Return Me.q04N12Field
        End Get
        Set
            Me.q04N12Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04N12Specified() As Boolean
        Get
            Return Me.q04N12FieldSpecified
        End Get
        Set
            Me.q04N12FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-N13")> _
    Public Property Q04N13() As Decimal
        Get
            Return Me.q04N13Field
        End Get
        Set
            Me.q04N13Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04N13Specified() As Boolean
        Get
            Return Me.q04N13FieldSpecified
        End Get
        Set
            Me.q04N13FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element name Q04-1-2 breaks the Q04-Nxx pattern, and the property name Q0412 drops both
    ''' hyphens, so search by the attribute string rather than the property name. The value is
    ''' written as XML Boolean text, true or false in lower case.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-1-2")> _
    Public Property Q0412() As Boolean
        Get
            Return Me.q0412Field
        End Get
        Set
            Me.q0412Field = value
        End Set
    End Property

    ''' <summary>
    ''' Same pairing rule as the Decimal flags. With this flag True and Q0412 False, the output
    ''' holds &lt;Q04-1-2&gt;false&lt;/Q04-1-2&gt;, which is not the same as leaving the element
    ''' out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0412Specified() As Boolean
        Get
            Return Me.q0412FieldSpecified
        End Get
        Set
            Me.q0412FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-N14")> _
    Public Property Q04N14() As Decimal
        Get
            Return Me.q04N14Field
        End Get
        Set
            Me.q04N14Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04N14Specified() As Boolean
        Get
            Return Me.q04N14FieldSpecified
        End Get
        Set
            Me.q04N14FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-N15")> _
    Public Property Q04N15() As Decimal
        Get
            Return Me.q04N15Field
        End Get
        Set
            Me.q04N15Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04N15Specified() As Boolean
        Get
            Return Me.q04N15FieldSpecified
        End Get
        Set
            Me.q04N15FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-N16")> _
    Public Property Q04N16() As Decimal
        Get
            Return Me.q04N16Field
        End Get
        Set
            Me.q04N16Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04N16Specified() As Boolean
        Get
            Return Me.q04N16FieldSpecified
        End Get
        Set
            Me.q04N16FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-N17")> _
    Public Property Q04N17() As Decimal
        Get
            Return Me.q04N17Field
        End Get
        Set
            Me.q04N17Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04N17Specified() As Boolean
        Get
            Return Me.q04N17FieldSpecified
        End Get
        Set
            Me.q04N17FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-N18")> _
    Public Property Q04N18() As Decimal
        Get
            Return Me.q04N18Field
        End Get
        Set
            Me.q04N18Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04N18Specified() As Boolean
        Get
            Return Me.q04N18FieldSpecified
        End Get
        Set
            Me.q04N18FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last element written. No Order is set in the attributes, so output order follows the
    ''' declaration order of these properties, and moving a property moves its element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-N19")> _
    Public Property Q04N19() As Decimal
        Get
            Return Me.q04N19Field
        End Get
        Set
            Me.q04N19Field = value
        End Set
    End Property

    ''' <summary>
    ''' Like every other flag, this stays False after a read if the element was absent, so check it
    ''' before treating Q04N19 as an entered value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04N19Specified() As Boolean
        Get
            Return Me.q04N19FieldSpecified
        End Get
        Set
            Me.q04N19FieldSpecified = value
        End Set
    End Property
End Class
