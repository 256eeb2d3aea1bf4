' Maps rows and annexes of one XML document format onto plain objects that XmlSerializer reads and
' writes, each serialized property bound to an element or attribute name in a single XML
' namespace. Callers create or receive instances, set or read properties, and the serializer does
' every conversion; no member does more than store a value. Optional Decimal, Integer, SByte and
' Boolean values come in pairs, a value property plus a matching Specified flag: the serializer
' writes the element only while the flag is True, and sets the flag True when it reads the
' element. String and byte array members need no flag because Nothing already leaves their element
' out.
Imports System.Xml.Serialization

''' <summary>
''' One row of a repeating group. AnonymousType means the schema declares this type inline, so it
''' has no XML type name and appears only inside its parent element. Reading matches elements by the
''' names in the XmlElement attributes, not by property names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoCTypeQ070706Nota6linha
    
    ''' <summary>
    ''' Text is stored as given. Nothing leaves the element out, while an empty string still writes
    ''' an empty element.
    ''' </summary>
    Private q070706Nota6C0617nifField As String
    
    Private q070706Nota6C0617nomeField As String
    
    ''' <summary>
    ''' SByte limits the value to -128..127. A larger number in the XML makes deserialization fail
    ''' instead of wrapping.
    ''' </summary>
    Private q070706Nota6C0618Field As SByte
    
    ''' <summary>
    ''' Starts False, so a new row omits C0618 until the caller sets its Specified property.
    ''' </summary>
    Private q070706Nota6C0618FieldSpecified As Boolean
    
    Private q070706Nota6C0619Field As String
    
    ''' <summary>
    ''' Holds only the value. Whether it reaches the XML depends on q070706Nota6C0620FieldSpecified,
    ''' not on whether it is True or False.
    ''' </summary>
    Private q070706Nota6C0620Field As Boolean
    
    Private q070706Nota6C0620FieldSpecified As Boolean
    
    Private q070706Nota6C0621Field As String
    
    ''' <summary>
    ''' Each of C0622..C0626 has its own value field and flag, and setting one flag leaves the
    ''' others unchanged.
    ''' </summary>
    Private q070706Nota6C0622Field As Decimal
    
    Private q070706Nota6C0622FieldSpecified As Boolean
    
    Private q070706Nota6C0623Field As Decimal
    
    Private q070706Nota6C0623FieldSpecified As Boolean
    
    Private q070706Nota6C0624Field As Decimal
    
    Private q070706Nota6C0624FieldSpecified As Boolean
    
    Private q070706Nota6C0625Field As Decimal
    
    Private q070706Nota6C0625FieldSpecified As Boolean
    
    Private q070706Nota6C0626Field As Decimal
    
    Private q070706Nota6C0626FieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0706-Nota6-C0617-nif")>  _
    Public Property Q070706Nota6C0617nif() As String
        Get
            Return Me.q070706Nota6C0617nifField
        End Get
        Set
            Me.q070706Nota6C0617nifField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0706-Nota6-C0617-nome")>  _
    Public Property Q070706Nota6C0617nome() As String
        Get
            Return Me.q070706Nota6C0617nomeField
        End Get
        Set
            Me.q070706Nota6C0617nomeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' When the element is missing on reading, this stays 0 and Q070706Nota6C0618Specified stays
    ''' False. Check the flag before treating 0 as a real value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0706-Nota6-C0618")>  _
    Public Property Q070706Nota6C0618() As SByte
        Get
            Return Me.q070706Nota6C0618Field
        End Get
        Set
            Me.q070706Nota6C0618Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML, and the serializer pairs it with
    ''' Q070706Nota6C0618 by the name suffix Specified. Example: with the value at 5 and this flag
    ''' False, nothing is written for C0618; with the flag True, the element is written with 5.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070706Nota6C0618Specified() As Boolean
        Get
            Return Me.q070706Nota6C0618FieldSpecified
        End Get
        Set
            Me.q070706Nota6C0618FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0706-Nota6-C0619")>  _
    Public Property Q070706Nota6C0619() As String
        Get
            Return Me.q070706Nota6C0619Field
        End Get
        Set
            Me.q070706Nota6C0619Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as true or false. On reading, the xsd boolean forms 1 and 0 are also accepted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0706-Nota6-C0620")>  _
    Public Property Q070706Nota6C0620() As Boolean
        Get
            Return Me.q070706Nota6C0620Field
        End Get
        Set
            Me.q070706Nota6C0620Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Without this flag there would be no way to tell an omitted C0620 from an explicit false,
    ''' since both leave the Boolean at False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070706Nota6C0620Specified() As Boolean
        Get
            Return Me.q070706Nota6C0620FieldSpecified
        End Get
        Set
            Me.q070706Nota6C0620FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0706-Nota6-C0621")>  _
    Public Property Q070706Nota6C0621() As String
        Get
            Return Me.q070706Nota6C0621Field
        End Get
        Set
            Me.q070706Nota6C0621Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal is written with the invariant culture, so 1234.50D becomes 1234.50 with a dot
    ''' whatever the thread culture is. The element still appears only while
    ''' Q070706Nota6C0622Specified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0706-Nota6-C0622")>  _
    Public Property Q070706Nota6C0622() As Decimal
        Get
            Return Me.q070706Nota6C0622Field
        End Get
        Set
            Me.q070706Nota6C0622Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Both this flag and the value must be set to emit C0622, and they can be set in either order.
    ''' Setting only the value leaves the element out without any error.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070706Nota6C0622Specified() As Boolean
        Get
            Return Me.q070706Nota6C0622FieldSpecified
        End Get
        Set
            Me.q070706Nota6C0622FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0706-Nota6-C0623")>  _
    Public Property Q070706Nota6C0623() As Decimal
        Get
            Return Me.q070706Nota6C0623Field
        End Get
        Set
            Me.q070706Nota6C0623Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070706Nota6C0623Specified() As Boolean
        Get
            Return Me.q070706Nota6C0623FieldSpecified
        End Get
        Set
            Me.q070706Nota6C0623FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0706-Nota6-C0624")>  _
    Public Property Q070706Nota6C0624() As Decimal
        Get
            Return Me.q070706Nota6C0624Field
        End Get
        Set
            Me.q070706Nota6C0624Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070706Nota6C0624Specified() As Boolean
        Get
            Return Me.q070706Nota6C0624FieldSpecified
        End Get
        Set
            Me.q070706Nota6C0624FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0706-Nota6-C0625")>  _
    Public Property Q070706Nota6C0625() As Decimal
        Get
            Return Me.q070706Nota6C0625Field
        End Get
        Set
            Me.q070706Nota6C0625Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070706Nota6C0625Specified() As Boolean
        Get
            Return Me.q070706Nota6C0625FieldSpecified
        End Get
        Set
            Me.q070706Nota6C0625FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0706-Nota6-C0626")>  _
    Public Property Q070706Nota6C0626() As Decimal
        Get
            Return Me.q070706Nota6C0626Field
        End Get
        Set
            Me.q070706Nota6C0626Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070706Nota6C0626Specified() As Boolean
        Get
            Return Me.q070706Nota6C0626FieldSpecified
        End Get
        Set
            Me.q070706Nota6C0626FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Row type with one identifying number, one text field and two optional numbers. It follows the
''' same value-plus-Specified pattern as the rows above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoCTypeQ08082linha
    
    ''' <summary>
    ''' Stored as String because the serializer maps the schema type positiveInteger only to text.
    ''' The caller supplies the digits, for example "3", and the text is written as given.
    ''' </summary>
    Private q08C0835Field As String
    
    Private q08C0832Field As Decimal
    
    Private q08C0832FieldSpecified As Boolean
    
    ''' <summary>
    ''' Integer covers -2147483648..2147483647. An out-of-range value in the XML makes
    ''' deserialization fail.
    ''' </summary>
    Private q08C0836Field As Integer
    
    Private q08C0836FieldSpecified As Boolean
    
    Private q08C0837Field As String
    
    ''' <summary>
    ''' DataType tells the serializer which schema type this text stands for, while the value stays
    ''' a .NET String.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0835", DataType:="positiveInteger")>  _
    Public Property Q08C0835() As String
        Get
            Return Me.q08C0835Field
        End Get
        Set
            Me.q08C0835Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0832")>  _
    Public Property Q08C0832() As Decimal
        Get
            Return Me.q08C0832Field
        End Get
        Set
            Me.q08C0832Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0832Specified() As Boolean
        Get
            Return Me.q08C0832FieldSpecified
        End Get
        Set
            Me.q08C0832FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' On reading, a missing Q08-C0836 leaves this at 0 with Q08C0836Specified False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0836")>  _
    Public Property Q08C0836() As Integer
        Get
            Return Me.q08C0836Field
        End Get
        Set
            Me.q08C0836Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for Q08-C0836 to be written. For example, Q08C0836 = 0 with this flag True
    ''' writes an element containing 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0836Specified() As Boolean
        Get
            Return Me.q08C0836FieldSpecified
        End Get
        Set
            Me.q08C0836FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike the Decimal and Integer members, a Nothing here simply omits the element, so no flag
    ''' is needed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0837")>  _
    Public Property Q08C0837() As String
        Get
            Return Me.q08C0837Field
        End Get
        Set
            Me.q08C0837Field = value
        End Set
    End Property
End Class

''' <summary>
''' Row type with a positiveInteger key, one text column and seven optional Decimal columns. Each
''' Decimal column carries its own presence flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoCTypeQ12C21012linha
    
    ''' <summary>
    ''' Text holding a positiveInteger. Values beyond Long range still round-trip because the value
    ''' is never converted to a number.
    ''' </summary>
    Private q12C2101Field As String
    
    Private q12C2102Field As String
    
    Private q12C210121Field As Decimal
    
    Private q12C210121FieldSpecified As Boolean
    
    Private q12C210122Field As Decimal
    
    Private q12C210122FieldSpecified As Boolean
    
    Private q12C210123Field As Decimal
    
    Private q12C210123FieldSpecified As Boolean
    
    Private q12C210124Field As Decimal
    
    Private q12C210124FieldSpecified As Boolean
    
    Private q12C210125Field As Decimal
    
    Private q12C210125FieldSpecified As Boolean
    
    Private q12C210126Field As Decimal
    
    Private q12C210126FieldSpecified As Boolean
    
    Private q12C210127Field As Decimal
    
    Private q12C210127FieldSpecified As Boolean
    
    ''' <summary>
    ''' The element name uses dashes, which a property name cannot contain. The attribute therefore
    ''' carries the exact XML name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q12-C2101", DataType:="positiveInteger")>  _
    Public Property Q12C2101() As String
        Get
            Return Me.q12C2101Field
        End Get
        Set
            Me.q12C2101Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q12-C2102")>  _
    Public Property Q12C2102() As String
        Get
            Return Me.q12C2102Field
        End Get
        Set
            Me.q12C2102Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element names like Q12-C2101-2-1 map to property names with the dashes removed, for example
    ''' Q12C210121. Keep this mapping when adding columns.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q12-C2101-2-1")>  _
    Public Property Q12C210121() As Decimal
        Get
            Return Me.q12C210121Field
        End Get
        Set
            Me.q12C210121Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Set this to True together with Q12C210121. A row where only some of the seven flags are True
    ''' writes only those columns.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q12C210121Specified() As Boolean
        Get
            Return Me.q12C210121FieldSpecified
        End Get
        Set
            Me.q12C210121FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q12-C2101-2-2")>  _
    Public Property Q12C210122() As Decimal
        Get
            Return Me.q12C210122Field
        End Get
        Set
            Me.q12C210122Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q12C210122Specified() As Boolean
        Get
            Return Me.q12C210122FieldSpecified
        End Get
        Set
            Me.q12C210122FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q12-C2101-2-3")>  _
    Public Property Q12C210123() As Decimal
        Get
            Return Me.q12C210123Field
        End Get
        Set
            Me.q12C210123Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q12C210123Specified() As Boolean
        Get
            Return Me.q12C210123FieldSpecified
        End Get
        Set
            Me.q12C210123FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q12-C2101-2-4")>  _
    Public Property Q12C210124() As Decimal
        Get
            Return Me.q12C210124Field
        End Get
        Set
            Me.q12C210124Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q12C210124Specified() As Boolean
        Get
            Return Me.q12C210124FieldSpecified
        End Get
        Set
            Me.q12C210124FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal keeps the scale it was given, so 10.5D and 10.50D produce different element text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q12-C2101-2-5")>  _
    Public Property Q12C210125() As Decimal
        Get
            Return Me.q12C210125Field
        End Get
        Set
            Me.q12C210125Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q12C210125Specified() As Boolean
        Get
            Return Me.q12C210125FieldSpecified
        End Get
        Set
            Me.q12C210125FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q12-C2101-2-6")>  _
    Public Property Q12C210126() As Decimal
        Get
            Return Me.q12C210126Field
        End Get
        Set
            Me.q12C210126Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q12C210126Specified() As Boolean
        Get
            Return Me.q12C210126FieldSpecified
        End Get
        Set
            Me.q12C210126FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last column of the row. Its flag below works the same way as the six before it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q12-C2101-2-7")>  _
    Public Property Q12C210127() As Decimal
        Get
            Return Me.q12C210127Field
        End Get
        Set
            Me.q12C210127Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q12C210127Specified() As Boolean
        Get
            Return Me.q12C210127FieldSpecified
        End Get
        Set
            Me.q12C210127FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Two-column row made of a positiveInteger key kept as text and one optional Decimal amount.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoCTypeQ09C0909linha
    
    Private q09C09091Field As String
    
    Private q09C09092Field As Decimal
    
    Private q09C09092FieldSpecified As Boolean
    
    ''' <summary>
    ''' Nothing omits the key element entirely. Any digits placed here are written unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0909-1", DataType:="positiveInteger")>  _
    Public Property Q09C09091() As String
        Get
            Return Me.q09C09091Field
        End Get
        Set
            Me.q09C09091Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0909-2")>  _
    Public Property Q09C09092() As Decimal
        Get
            Return Me.q09C09092Field
        End Get
        Set
            Me.q09C09092Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Defaults to False. A deserialized row without Q09-C0909-2 therefore reports no amount rather
    ''' than an amount of 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09C09092Specified() As Boolean
        Get
            Return Me.q09C09092FieldSpecified
        End Get
        Set
            Me.q09C09092FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Named, non-anonymous type holding a single embedded binary payload. Unlike the row types above,
''' it can be referenced by its XML type name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoB1Type
    
    ''' <summary>
    ''' The property returns and stores this same array without copying it. Changing its bytes after
    ''' assignment changes what a later serialization writes.
    ''' </summary>
    Private q01pdfField() As Byte
    
    ''' <summary>
    ''' base64Binary makes the serializer write the bytes as Base64 text and decode them on reading.
    ''' A Nothing array leaves the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q01-pdf", DataType:="base64Binary")>  _
    Public Property Q01pdf() As Byte()
        Get
            Return Me.q01pdfField
        End Get
        Set
            Me.q01pdfField = value
        End Set
    End Property
End Class

''' <summary>
''' Named type with an optional small-number option, an embedded binary payload and an id attribute
''' on the element itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoA1Type
    
    ''' <summary>
    ''' SByte value that is written only while Q01opcaoSpecified is True.
    ''' </summary>
    Private q01opcaoField As SByte
    
    Private q01opcaoFieldSpecified As Boolean
    
    Private q02pdfField() As Byte
    
    Private idField As String
    
    ''' <summary>
    ''' A missing Q01-opcao on reading leaves this at 0 and Q01opcaoSpecified False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q01-opcao")>  _
    Public Property Q01opcao() As SByte
        Get
            Return Me.q01opcaoField
        End Get
        Set
            Me.q01opcaoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q01opcaoSpecified() As Boolean
        Get
            Return Me.q01opcaoFieldSpecified
        End Get
        Set
            Me.q01opcaoFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Bytes travel as Base64 text in Q02-pdf. Empty or Nothing input behaves as for
    ''' AnexoB1Type.Q01pdf.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q02-pdf", DataType:="base64Binary")>  _
    Public Property Q02pdf() As Byte()
        Get
            Return Me.q02pdfField
        End Get
        Set
            Me.q02pdfField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlAttribute writes id as an attribute of this type's element instead of as a child element.
    ''' A Nothing value leaves the attribute out.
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
