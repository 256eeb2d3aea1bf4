' Plain data classes that the .NET XmlSerializer maps to and from rows of a table in an XML
' document, one class per row kind, all in the namespace given on each XmlType attribute. Each
' class pairs private backing fields with public properties, and XmlElement attributes map each
' property to a hyphenated element name. Strings are written only when they are not Nothing. Each
' Decimal, Date and Integer value is paired with a Boolean Specified property that decides whether
' its element is written at all, and the serializer sets that flag when it reads the element.
' Option Strict Off allows implicit narrowing conversions elsewhere in the file, while Option
' Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

''' <summary>
''' Row type for the Q0690693 rows, with five text columns, two Decimal columns and two date
''' columns. AnonymousType:=true marks it as a nested schema type with no name of its own, so it
''' only appears inside its parent element. Serializable lets runtime serialization copy every
''' private field, including the Specified flags. DebuggerStepThrough makes the debugger step over
''' the property bodies, and DesignerCategory("code") makes the file open in the code editor instead
''' of a designer.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoBTypeQ0690693linha
    
    ''' <summary>
    ''' String backing fields start as Nothing, so an untouched text column produces no element; an
    ''' empty string instead produces an empty element.
    ''' </summary>
    Private q0690693B21081Field As String
    
    Private q0690693B21082Field As String
    
    Private q0690693B21083Field As String
    
    Private q0690693B21084Field As String
    
    Private q0690693B21085Field As String
    
    ''' <summary>
    ''' Value-type fields cannot be Nothing, so this one starts at 0 and relies on its companion
    ''' flag to tell an absent value from a real zero.
    ''' </summary>
    Private q0690693B21086Field As Decimal
    
    ''' <summary>
    ''' Starts False, so the Decimal beside it is left out of the output until a caller sets this
    ''' flag to True.
    ''' </summary>
    Private q0690693B21086FieldSpecified As Boolean
    
    Private q0690693B21087Field As Decimal
    
    Private q0690693B21087FieldSpecified As Boolean
    
    ''' <summary>
    ''' Starts at Date.MinValue; the flag below keeps that placeholder out of the output.
    ''' </summary>
    Private q0690693B21088Field As Date
    
    Private q0690693B21088FieldSpecified As Boolean
    
    Private q0690693B21089Field As Date
    
    Private q0690693B21089FieldSpecified As Boolean
    
    ''' <summary>
    ''' The XmlElement name differs from the property name because VB identifiers cannot contain
    ''' hyphens. Renaming the property leaves the XML unchanged, but editing this string breaks both
    ''' reading and writing of the element. The serializer writes elements in the order the
    ''' properties are declared, so moving a property moves its element in the output.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0693-B2108-1")>  _
    Public Property Q0690693B21081() As String
        Get
            Return Me.q0690693B21081Field
        End Get
        Set
            ' No length, pattern or content check happens here; any string, including Nothing, is
            ' stored as given, and schema rules are not enforced by this class.
            Me.q0690693B21081Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0693-B2108-2")>  _
    Public Property Q0690693B21082() As String
        Get
            Return Me.q0690693B21082Field
        End Get
        Set
            Me.q0690693B21082Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0693-B2108-3")>  _
    Public Property Q0690693B21083() As String
        Get
            Return Me.q0690693B21083Field
        End Get
        Set
            Me.q0690693B21083Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0693-B2108-4")>  _
    Public Property Q0690693B21084() As String
        Get
            Return Me.q0690693B21084Field
        End Get
        Set
            Me.q0690693B21084Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0693-B2108-5")>  _
    Public Property Q0690693B21085() As String
        Get
            Return Me.q0690693B21085Field
        End Get
        Set
            Me.q0690693B21085Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal values are written in invariant culture with a period as decimal separator. For
    ''' example, setting this to 1500.25D alone writes nothing; setting Q0690693B21086Specified to
    ''' True as well writes the element with the text 1500.25.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0693-B2108-6")>  _
    Public Property Q0690693B21086() As Decimal
        Get
            Return Me.q0690693B21086Field
        End Get
        Set
            ' Assigning the value does not touch the Specified flag, so callers must set both, in
            ' either order, before serializing.
            Me.q0690693B21086Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer recognises a Boolean property named after another member plus "Specified" as
    ''' that member's presence flag. XmlIgnore keeps the flag itself out of the XML. On read, the
    ''' flag becomes True only when the element is present; on write, False suppresses the element
    ''' whatever the value holds.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690693B21086Specified() As Boolean
        Get
            Return Me.q0690693B21086FieldSpecified
        End Get
        Set
            Me.q0690693B21086FieldSpecified = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0693-B2108-7")>  _
    Public Property Q0690693B21087() As Decimal
        Get
            Return Me.q0690693B21087Field
        End Get
        Set
            Me.q0690693B21087Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690693B21087Specified() As Boolean
        Get
            Return Me.q0690693B21087FieldSpecified
        End Get
        Set
            Me.q0690693B21087FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType:="date" makes the serializer write only the year-month-day part in xs:date form, so
    ''' any time of day on the Date value is dropped on write and comes back as midnight on read.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0693-B2108-8", DataType:="date")>  _
    Public Property Q0690693B21088() As Date
        Get
            Return Me.q0690693B21088Field
        End Get
        Set
            Me.q0690693B21088Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Without this flag set to True, an unset date would otherwise be written as the Date.MinValue
    ''' placeholder; leaving it False omits the element instead.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690693B21088Specified() As Boolean
        Get
            Return Me.q0690693B21088FieldSpecified
        End Get
        Set
            Me.q0690693B21088FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Second date column of this row, handled the same way as the one above, including loss of the
    ''' time of day.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0693-B2108-9", DataType:="date")>  _
    Public Property Q0690693B21089() As Date
        Get
            Return Me.q0690693B21089Field
        End Get
        Set
            ' Stores the Date as given, whatever its Kind; only the date part ever reaches the
            ' XML.
            Me.q0690693B21089Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690693B21089Specified() As Boolean
        Get
            Return Me.q0690693B21089FieldSpecified
        End Get
        Set
            Me.q0690693B21089FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Row type for the Q0690694 rows. It mixes text, Decimal, Integer and date columns, and its
''' elements must follow the declared order: five strings, a Decimal, a string, an Integer, a
''' string, another Integer, two Decimals, then two dates.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoBTypeQ0690694linha
    
    ''' <summary>
    ''' Text columns map directly to elements; absent elements read back as Nothing.
    ''' </summary>
    Private q0690694B21101Field As String
    
    Private q0690694B21102Field As String
    
    Private q0690694B21103Field As String
    
    Private q0690694B21104Field As String
    
    Private q0690694B21105Field As String
    
    Private q0690694B21106Field As Decimal
    
    Private q0690694B21106FieldSpecified As Boolean
    
    Private q0690694B21107Field As String
    
    ''' <summary>
    ''' Integer column that starts at 0. Like the Decimals, it uses a Specified flag so that 0 is
    ''' only written when the caller asks for it.
    ''' </summary>
    Private q0690694B2110812Field As Integer
    
    Private q0690694B2110812FieldSpecified As Boolean
    
    Private q0690694B21109Field As String
    
    ''' <summary>
    ''' Second Integer column; it has its own independent presence flag below.
    ''' </summary>
    Private q0690694B21101012Field As Integer
    
    Private q0690694B21101012FieldSpecified As Boolean
    
    Private q0690694B211011Field As Decimal
    
    Private q0690694B211011FieldSpecified As Boolean
    
    Private q0690694B211012Field As Decimal
    
    Private q0690694B211012FieldSpecified As Boolean
    
    Private q0690694B211013Field As Date
    
    Private q0690694B211013FieldSpecified As Boolean
    
    Private q0690694B211014Field As Date
    
    Private q0690694B211014FieldSpecified As Boolean
    
    ''' <summary>
    ''' First element of the row in declaration order; the property order in this class is the
    ''' element order that the serializer reads and writes.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0694-B2110-1")>  _
    Public Property Q0690694B21101() As String
        Get
            Return Me.q0690694B21101Field
        End Get
        Set
            Me.q0690694B21101Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0694-B2110-2")>  _
    Public Property Q0690694B21102() As String
        Get
            Return Me.q0690694B21102Field
        End Get
        Set
            Me.q0690694B21102Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0694-B2110-3")>  _
    Public Property Q0690694B21103() As String
        Get
            Return Me.q0690694B21103Field
        End Get
        Set
            Me.q0690694B21103Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0694-B2110-4")>  _
    Public Property Q0690694B21104() As String
        Get
            Return Me.q0690694B21104Field
        End Get
        Set
            Me.q0690694B21104Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0694-B2110-5")>  _
    Public Property Q0690694B21105() As String
        Get
            Return Me.q0690694B21105Field
        End Get
        Set
            Me.q0690694B21105Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0694-B2110-6")>  _
    Public Property Q0690694B21106() As Decimal
        Get
            Return Me.q0690694B21106Field
        End Get
        Set
            ' Setting this Decimal leaves Q0690694B21106Specified unchanged, so a row filled in
            ' code and serialized without setting the flag silently loses this column.
            Me.q0690694B21106Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690694B21106Specified() As Boolean
        Get
            Return Me.q0690694B21106FieldSpecified
        End Get
        Set
            Me.q0690694B21106FieldSpecified = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0694-B2110-7")>  _
    Public Property Q0690694B21107() As String
        Get
            Return Me.q0690694B21107Field
        End Get
        Set
            Me.q0690694B21107Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name ends in "-8-1-2" while the property name drops the hyphens; only the
    ''' attribute string must match the XML. The value is written as a plain integer, for example 12
    ''' becomes the text 12.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0694-B2110-8-1-2")>  _
    Public Property Q0690694B2110812() As Integer
        Get
            Return Me.q0690694B2110812Field
        End Get
        Set
            Me.q0690694B2110812Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for the Integer above. On read, a missing element leaves the Integer at 0 and
    ''' this flag False, which is how callers can tell "absent" from an explicit 0.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690694B2110812Specified() As Boolean
        Get
            Return Me.q0690694B2110812FieldSpecified
        End Get
        Set
            Me.q0690694B2110812FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Text column placed between the two Integer columns, which fixes its position in the
    ''' serialized sequence.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0694-B2110-9")>  _
    Public Property Q0690694B21109() As String
        Get
            Return Me.q0690694B21109Field
        End Get
        Set
            Me.q0690694B21109Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Second Integer element; its name follows the same "-1-2" suffix pattern, and it is gated by
    ''' its own flag rather than by the first one.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0694-B2110-10-1-2")>  _
    Public Property Q0690694B21101012() As Integer
        Get
            Return Me.q0690694B21101012Field
        End Get
        Set
            Me.q0690694B21101012Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690694B21101012Specified() As Boolean
        Get
            Return Me.q0690694B21101012FieldSpecified
        End Get
        Set
            Me.q0690694B21101012FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Text that cannot be parsed as a Decimal makes deserialization of the whole document fail,
    ''' surfacing as an InvalidOperationException from the serializer.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0694-B2110-11")>  _
    Public Property Q0690694B211011() As Decimal
        Get
            Return Me.q0690694B211011Field
        End Get
        Set
            Me.q0690694B211011Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690694B211011Specified() As Boolean
        Get
            Return Me.q0690694B211011FieldSpecified
        End Get
        Set
            Me.q0690694B211011FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written only when Q0690694B211012Specified is True; a value left at 0 with the flag False
    ''' produces no element.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0694-B2110-12")>  _
    Public Property Q0690694B211012() As Decimal
        Get
            Return Me.q0690694B211012Field
        End Get
        Set
            Me.q0690694B211012Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690694B211012Specified() As Boolean
        Get
            Return Me.q0690694B211012FieldSpecified
        End Get
        Set
            Me.q0690694B211012FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Date-only element; as with the other date columns, the time part of the stored Date is
    ''' discarded on write.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0694-B2110-13", DataType:="date")>  _
    Public Property Q0690694B211013() As Date
        Get
            Return Me.q0690694B211013Field
        End Get
        Set
            Me.q0690694B211013Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690694B211013Specified() As Boolean
        Get
            Return Me.q0690694B211013FieldSpecified
        End Get
        Set
            Me.q0690694B211013FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last element of this row; both dates are controlled independently by their own flags.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0694-B2110-14", DataType:="date")>  _
    Public Property Q0690694B211014() As Date
        Get
            Return Me.q0690694B211014Field
        End Get
        Set
            Me.q0690694B211014Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690694B211014Specified() As Boolean
        Get
            Return Me.q0690694B211014FieldSpecified
        End Get
        Set
            ' Resetting this flag to False before saving removes the date element from the output
            ' without clearing the stored Date.
            Me.q0690694B211014FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Row type for the Q0690696 rows: ten text columns followed by two Decimal and two date columns.
''' Only the last four use Specified flags, so the text columns rely on Nothing to be left out.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoBTypeQ0690696linha
    
    ''' <summary>
    ''' The ten String fields that follow need no flags; leaving any of them as Nothing omits its
    ''' element.
    ''' </summary>
    Private q0690696B21161Field As String
    
    Private q0690696B21162Field As String
    
    Private q0690696B21163Field As String
    
    Private q0690696B21164Field As String
    
    Private q0690696B21165Field As String
    
    Private q0690696B21166Field As String
    
    Private q0690696B21167Field As String
    
    Private q0690696B21168Field As String
    
    Private q0690696B21169Field As String
    
    Private q0690696B211610Field As String
    
    ''' <summary>
    ''' First value-type field of this row; starts at 0 and is only written when its flag is True.
    ''' </summary>
    Private q0690696B211611Field As Decimal
    
    Private q0690696B211611FieldSpecified As Boolean
    
    Private q0690696B211612Field As Decimal
    
    Private q0690696B211612FieldSpecified As Boolean
    
    Private q0690696B211613Field As Date
    
    Private q0690696B211613FieldSpecified As Boolean
    
    Private q0690696B211614Field As Date
    
    Private q0690696B211614FieldSpecified As Boolean
    
    ''' <summary>
    ''' Element names number 1 through 14 in declaration order, which matches the order the
    ''' serializer writes them.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0696-B2116-1")>  _
    Public Property Q0690696B21161() As String
        Get
            Return Me.q0690696B21161Field
        End Get
        Set
            Me.q0690696B21161Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0696-B2116-2")>  _
    Public Property Q0690696B21162() As String
        Get
            Return Me.q0690696B21162Field
        End Get
        Set
            Me.q0690696B21162Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0696-B2116-3")>  _
    Public Property Q0690696B21163() As String
        Get
            Return Me.q0690696B21163Field
        End Get
        Set
            Me.q0690696B21163Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0696-B2116-4")>  _
    Public Property Q0690696B21164() As String
        Get
            Return Me.q0690696B21164Field
        End Get
        Set
            Me.q0690696B21164Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0696-B2116-5")>  _
    Public Property Q0690696B21165() As String
        Get
            Return Me.q0690696B21165Field
        End Get
        Set
            Me.q0690696B21165Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0696-B2116-6")>  _
    Public Property Q0690696B21166() As String
        Get
            Return Me.q0690696B21166Field
        End Get
        Set
            Me.q0690696B21166Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0696-B2116-7")>  _
    Public Property Q0690696B21167() As String
        Get
            Return Me.q0690696B21167Field
        End Get
        Set
            Me.q0690696B21167Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0696-B2116-8")>  _
    Public Property Q0690696B21168() As String
        Get
            Return Me.q0690696B21168Field
        End Get
        Set
            Me.q0690696B21168Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0696-B2116-9")>  _
    Public Property Q0690696B21169() As String
        Get
            Return Me.q0690696B21169Field
        End Get
        Set
            Me.q0690696B21169Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The tenth text element; its property name concatenates the row code and 10, so names grow by
    ''' a digit here but still map through the attribute string.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0696-B2116-10")>  _
    Public Property Q0690696B211610() As String
        Get
            Return Me.q0690696B211610Field
        End Get
        Set
            Me.q0690696B211610Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal column gated by Q0690696B211611Specified; a value of 0 with the flag True is written
    ''' as 0, while the flag False omits it.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0696-B2116-11")>  _
    Public Property Q0690696B211611() As Decimal
        Get
            Return Me.q0690696B211611Field
        End Get
        Set
            Me.q0690696B211611Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer pairs this flag with Q0690696B211611 only by exact name match, so renaming
    ''' either property alone breaks the pairing and the value would then always be written.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690696B211611Specified() As Boolean
        Get
            Return Me.q0690696B211611FieldSpecified
        End Get
        Set
            Me.q0690696B211611FieldSpecified = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0696-B2116-12")>  _
    Public Property Q0690696B211612() As Decimal
        Get
            Return Me.q0690696B211612Field
        End Get
        Set
            Me.q0690696B211612Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690696B211612Specified() As Boolean
        Get
            Return Me.q0690696B211612FieldSpecified
        End Get
        Set
            Me.q0690696B211612FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Date-only column; the stored Date keeps any time of day in memory, but only the date
    ''' survives a round trip through XML.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0696-B2116-13", DataType:="date")>  _
    Public Property Q0690696B211613() As Date
        Get
            Return Me.q0690696B211613Field
        End Get
        Set
            Me.q0690696B211613Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690696B211613Specified() As Boolean
        Get
            Return Me.q0690696B211613FieldSpecified
        End Get
        Set
            Me.q0690696B211613FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Final element of the row; its flag below decides whether it is emitted.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0696-B2116-14", DataType:="date")>  _
    Public Property Q0690696B211614() As Date
        Get
            Return Me.q0690696B211614Field
        End Get
        Set
            Me.q0690696B211614Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690696B211614Specified() As Boolean
        Get
            Return Me.q0690696B211614FieldSpecified
        End Get
        Set
            Me.q0690696B211614FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Row type for the Q0690697 rows: eleven text columns, then an Integer, a string, a second
''' Integer, two Decimals and two dates. This interleaving is the element order the serializer reads
''' and writes.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoBTypeQ0690697linha
    
    ''' <summary>
    ''' Text columns default to Nothing and are omitted until assigned.
    ''' </summary>
    Private q0690697B21181Field As String
    
    Private q0690697B21182Field As String
    
    Private q0690697B21183Field As String
    
    Private q0690697B21184Field As String
    
    Private q0690697B21185Field As String
    
    Private q0690697B21186Field As String
    
    Private q0690697B21187Field As String
    
    Private q0690697B21188Field As String
    
    Private q0690697B21189Field As String
    
    Private q0690697B211810Field As String
    
    Private q0690697B211811Field As String
    
    ''' <summary>
    ''' Integer that starts at 0 and is written only when its flag is True; it sits between two text
    ''' columns in the element order.
    ''' </summary>
    Private q0690697B21181212Field As Integer
    
    Private q0690697B21181212FieldSpecified As Boolean
    
    ''' <summary>
    ''' String field declared between the two Integers; its property keeps the same position, so the
    ''' element sits between theirs.
    ''' </summary>
    Private q0690697B211813Field As String
    
    ''' <summary>
    ''' Second Integer column, with a separate flag, so either Integer may be present without the
    ''' other.
    ''' </summary>
    Private q0690697B21181412Field As Integer
    
    Private q0690697B21181412FieldSpecified As Boolean
    
    Private q0690697B211815Field As Decimal
    
    Private q0690697B211815FieldSpecified As Boolean
    
    Private q0690697B211816Field As Decimal
    
    Private q0690697B211816FieldSpecified As Boolean
    
    Private q0690697B211817Field As Date
    
    Private q0690697B211817FieldSpecified As Boolean
    
    Private q0690697B211818Field As Date
    
    Private q0690697B211818FieldSpecified As Boolean
    
    ''' <summary>
    ''' First of the eighteen elements of this row; property order decides element order in the
    ''' output.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0697-B2118-1")>  _
    Public Property Q0690697B21181() As String
        Get
            Return Me.q0690697B21181Field
        End Get
        Set
            Me.q0690697B21181Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0697-B2118-2")>  _
    Public Property Q0690697B21182() As String
        Get
            Return Me.q0690697B21182Field
        End Get
        Set
            Me.q0690697B21182Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0697-B2118-3")>  _
    Public Property Q0690697B21183() As String
        Get
            Return Me.q0690697B21183Field
        End Get
        Set
            Me.q0690697B21183Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0697-B2118-4")>  _
    Public Property Q0690697B21184() As String
        Get
            Return Me.q0690697B21184Field
        End Get
        Set
            Me.q0690697B21184Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0697-B2118-5")>  _
    Public Property Q0690697B21185() As String
        Get
            Return Me.q0690697B21185Field
        End Get
        Set
            Me.q0690697B21185Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0697-B2118-6")>  _
    Public Property Q0690697B21186() As String
        Get
            Return Me.q0690697B21186Field
        End Get
        Set
            Me.q0690697B21186Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0697-B2118-7")>  _
    Public Property Q0690697B21187() As String
        Get
            Return Me.q0690697B21187Field
        End Get
        Set
            Me.q0690697B21187Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0697-B2118-8")>  _
    Public Property Q0690697B21188() As String
        Get
            Return Me.q0690697B21188Field
        End Get
        Set
            Me.q0690697B21188Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0697-B2118-9")>  _
    Public Property Q0690697B21189() As String
        Get
            Return Me.q0690697B21189Field
        End Get
        Set
            Me.q0690697B21189Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0697-B2118-10")>  _
    Public Property Q0690697B211810() As String
        Get
            Return Me.q0690697B211810Field
        End Get
        Set
            Me.q0690697B211810Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0697-B2118-11")>  _
    Public Property Q0690697B211811() As String
        Get
            Return Me.q0690697B211811Field
        End Get
        Set
            Me.q0690697B211811Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element name carries the "-1-2" suffix like the Integer columns of the other rows; the
    ''' property name is the same text without hyphens.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0697-B2118-12-1-2")>  _
    Public Property Q0690697B21181212() As Integer
        Get
            Return Me.q0690697B21181212Field
        End Get
        Set
            Me.q0690697B21181212Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for the first Integer; reading an element sets it True, and a missing element
    ''' leaves it False with the Integer at 0.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690697B21181212Specified() As Boolean
        Get
            Return Me.q0690697B21181212FieldSpecified
        End Get
        Set
            Me.q0690697B21181212FieldSpecified = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0697-B2118-13")>  _
    Public Property Q0690697B211813() As String
        Get
            Return Me.q0690697B211813Field
        End Get
        Set
            Me.q0690697B211813Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Second Integer element; setting its value alone writes nothing until
    ''' Q0690697B21181412Specified is also True.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0697-B2118-14-1-2")>  _
    Public Property Q0690697B21181412() As Integer
        Get
            Return Me.q0690697B21181412Field
        End Get
        Set
            Me.q0690697B21181412Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690697B21181412Specified() As Boolean
        Get
            Return Me.q0690697B21181412FieldSpecified
        End Get
        Set
            Me.q0690697B21181412FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal column; for example 0.5D with its flag True is written as 0.5.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0697-B2118-15")>  _
    Public Property Q0690697B211815() As Decimal
        Get
            Return Me.q0690697B211815Field
        End Get
        Set
            Me.q0690697B211815Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690697B211815Specified() As Boolean
        Get
            Return Me.q0690697B211815FieldSpecified
        End Get
        Set
            Me.q0690697B211815FieldSpecified = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0697-B2118-16")>  _
    Public Property Q0690697B211816() As Decimal
        Get
            Return Me.q0690697B211816Field
        End Get
        Set
            Me.q0690697B211816Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690697B211816Specified() As Boolean
        Get
            Return Me.q0690697B211816FieldSpecified
        End Get
        Set
            Me.q0690697B211816FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Date-only column, written in xs:date form with no time part.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0697-B2118-17", DataType:="date")>  _
    Public Property Q0690697B211817() As Date
        Get
            Return Me.q0690697B211817Field
        End Get
        Set
            Me.q0690697B211817Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690697B211817Specified() As Boolean
        Get
            Return Me.q0690697B211817FieldSpecified
        End Get
        Set
            Me.q0690697B211817FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last element of this row, controlled by the flag that follows.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0697-B2118-18", DataType:="date")>  _
    Public Property Q0690697B211818() As Date
        Get
            Return Me.q0690697B211818Field
        End Get
        Set
            Me.q0690697B211818Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690697B211818Specified() As Boolean
        Get
            Return Me.q0690697B211818FieldSpecified
        End Get
        Set
            Me.q0690697B211818FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Row type for the Q0690698 rows: three text columns, four Decimal columns with presence flags,
''' then a final text column. Unlike the other rows it has no dates or Integers.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoBTypeQ0690698linha
    
    ''' <summary>
    ''' Three leading text fields; each is omitted while Nothing.
    ''' </summary>
    Private q0690698B21201Field As String
    
    Private q0690698B21202Field As String
    
    Private q0690698B21203Field As String
    
    ''' <summary>
    ''' Each of the four Decimal fields starts at 0 and is paired with its own flag, so any subset
    ''' of them can be written.
    ''' </summary>
    Private q0690698B21204Field As Decimal
    
    Private q0690698B21204FieldSpecified As Boolean
    
    Private q0690698B21205Field As Decimal
    
    Private q0690698B21205FieldSpecified As Boolean
    
    Private q0690698B21206Field As Decimal
    
    Private q0690698B21206FieldSpecified As Boolean
    
    Private q0690698B21207Field As Decimal
    
    Private q0690698B21207FieldSpecified As Boolean
    
    ''' <summary>
    ''' The trailing text field needs no flag; it is written after the four Decimals whenever it is
    ''' not Nothing.
    ''' </summary>
    Private q0690698B21208Field As String
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0698-B2120-1")>  _
    Public Property Q0690698B21201() As String
        Get
            Return Me.q0690698B21201Field
        End Get
        Set
            Me.q0690698B21201Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0698-B2120-2")>  _
    Public Property Q0690698B21202() As String
        Get
            Return Me.q0690698B21202Field
        End Get
        Set
            Me.q0690698B21202Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0698-B2120-3")>  _
    Public Property Q0690698B21203() As String
        Get
            Return Me.q0690698B21203Field
        End Get
        Set
            Me.q0690698B21203Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' First Decimal element of this row; like every Decimal here, it is written only when its flag
    ''' is True.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0698-B2120-4")>  _
    Public Property Q0690698B21204() As Decimal
        Get
            Return Me.q0690698B21204Field
        End Get
        Set
            Me.q0690698B21204Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this Boolean out of the XML; the serializer only reads and writes it to
    ''' decide about the element above.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690698B21204Specified() As Boolean
        Get
            Return Me.q0690698B21204FieldSpecified
        End Get
        Set
            Me.q0690698B21204FieldSpecified = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0698-B2120-5")>  _
    Public Property Q0690698B21205() As Decimal
        Get
            Return Me.q0690698B21205Field
        End Get
        Set
            Me.q0690698B21205Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690698B21205Specified() As Boolean
        Get
            Return Me.q0690698B21205FieldSpecified
        End Get
        Set
            Me.q0690698B21205FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Third Decimal column, with its own independent flag.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0698-B2120-6")>  _
    Public Property Q0690698B21206() As Decimal
        Get
            Return Me.q0690698B21206Field
        End Get
        Set
            Me.q0690698B21206Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690698B21206Specified() As Boolean
        Get
            Return Me.q0690698B21206FieldSpecified
        End Get
        Set
            Me.q0690698B21206FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Fourth Decimal column; a row where all four flags stay False writes only the text elements.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0698-B2120-7")>  _
    Public Property Q0690698B21207() As Decimal
        Get
            Return Me.q0690698B21207Field
        End Get
        Set
            Me.q0690698B21207Field = value
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0690698B21207Specified() As Boolean
        Get
            Return Me.q0690698B21207FieldSpecified
        End Get
        Set
            Me.q0690698B21207FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last element of the row and of this file's types; being a String, it is present exactly when
    ''' the property is not Nothing.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q069-0698-B2120-8")>  _
    Public Property Q0690698B21208() As String
        Get
            Return Me.q0690698B21208Field
        End Get
        Set
            Me.q0690698B21208Field = value
        End Set
    End Property
End Class
