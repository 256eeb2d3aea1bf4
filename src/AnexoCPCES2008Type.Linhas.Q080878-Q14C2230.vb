' Maps rows of an XML return document onto plain objects that
' System.Xml.Serialization.XmlSerializer reads and writes, with one class per kind of repeating
' row element, all in the same schema namespace. Each class is a set of private backing fields
' exposed through get/set properties whose XmlElement attributes fix the exact hyphenated element
' names, so the property names never reach the XML. Text columns are Strings and are simply left
' out of the output when Nothing. Numeric columns are Decimal or Integer, and each is paired with
' an XmlIgnore'd Specified flag that the serializer checks to decide whether the element exists.
' Callers must set a number and its flag together before serializing, and after deserializing they
' must check the flag to tell a missing element from a real zero.
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Partial Public Class AnexoCPCES2008TypeQ080878linha
    
    ''' <summary>
    ''' Text of element Q08-0878-C6091-1. When it is left Nothing the serializer writes no element
    ''' for it, and when the element is absent from the input the field stays Nothing.
    ''' </summary>
    Private q080878C60911Field As String
    
    Private q080878C60912Field As String
    
    Private q080878C60913Field As String
    
    ''' <summary>
    ''' Decimal cannot be Nothing, so it starts at 0 and its absence is tracked by the paired flag
    ''' below rather than by the value itself.
    ''' </summary>
    Private q080878C60914Field As Decimal
    
    ''' <summary>
    ''' Read by XmlSerializer through the public Q080878C60914Specified property. When False, the
    ''' element is not written whatever the Decimal holds; on reading, it becomes True only if the
    ''' element appears.
    ''' </summary>
    Private q080878C60914FieldSpecified As Boolean
    
    ''' <summary>
    ''' Columns 5 to 7 repeat the value-plus-flag pattern of column 4, and each flag governs only
    ''' its own element.
    ''' </summary>
    Private q080878C60915Field As Decimal
    
    Private q080878C60915FieldSpecified As Boolean
    
    Private q080878C60916Field As Decimal
    
    Private q080878C60916FieldSpecified As Boolean
    
    Private q080878C60917Field As Decimal
    
    Private q080878C60917FieldSpecified As Boolean
    
    Private q080878C60918Field As String
    
    ''' <summary>
    ''' The attribute string, not the property name, is what appears in the XML. Renaming the
    ''' property leaves the document unchanged, but editing this text changes which element is read
    ''' and written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0878-C6091-1")>  _
    Public Property Q080878C60911() As String
        Get
            ' Plain pass-through with no trimming or checking: whatever the caller stores is
            ' exactly what the serializer writes.
            Return Me.q080878C60911Field
        End Get
        Set
            Me.q080878C60911Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0878-C6091-2")>  _
    Public Property Q080878C60912() As String
        Get
            Return Me.q080878C60912Field
        End Get
        Set
            Me.q080878C60912Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0878-C6091-3")>  _
    Public Property Q080878C60913() As String
        Get
            Return Me.q080878C60913Field
        End Get
        Set
            Me.q080878C60913Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0878-C6091-4")>  _
    Public Property Q080878C60914() As Decimal
        Get
            ' The serializer formats the Decimal through XmlConvert in invariant form, so 1250.5
            ' is written as 1250.5 with a dot separator whatever the machine's culture.
            Return Me.q080878C60914Field
        End Get
        Set
            Me.q080878C60914Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag out of the document. The serializer finds it only by the name
    ''' pattern value property plus Specified, so renaming either side silently breaks the pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080878C60914Specified() As Boolean
        Get
            Return Me.q080878C60914FieldSpecified
        End Get
        Set
            ' Worked case: setting Q080878C60914 to 1250.5 while this stays False writes no
            ' Q08-0878-C6091-4 element at all. Setting this True while the value is still 0 writes
            ' the element with text 0.
            Me.q080878C60914FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0878-C6091-5")>  _
    Public Property Q080878C60915() As Decimal
        Get
            Return Me.q080878C60915Field
        End Get
        Set
            Me.q080878C60915Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080878C60915Specified() As Boolean
        Get
            Return Me.q080878C60915FieldSpecified
        End Get
        Set
            Me.q080878C60915FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0878-C6091-6")>  _
    Public Property Q080878C60916() As Decimal
        Get
            Return Me.q080878C60916Field
        End Get
        Set
            Me.q080878C60916Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080878C60916Specified() As Boolean
        Get
            Return Me.q080878C60916FieldSpecified
        End Get
        Set
            Me.q080878C60916FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0878-C6091-7")>  _
    Public Property Q080878C60917() As Decimal
        Get
            Return Me.q080878C60917Field
        End Get
        Set
            Me.q080878C60917Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080878C60917Specified() As Boolean
        Get
            Return Me.q080878C60917FieldSpecified
        End Get
        Set
            Me.q080878C60917FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The last element of the row is text again and so has no Specified partner. Moving properties
    ''' within the class changes the order in which elements are written, and a schema sequence may
    ''' then reject the document.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0878-C6091-8")>  _
    Public Property Q080878C60918() As String
        Get
            Return Me.q080878C60918Field
        End Get
        Set
            Me.q080878C60918Field = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Partial Public Class AnexoCPCES2008TypeQ080879linha
    
    ''' <summary>
    ''' Second row type: three text columns followed by eleven numeric columns, two Integer and nine
    ''' Decimal, each numeric column with its own presence flag.
    ''' </summary>
    Private q080879C60931Field As String
    
    Private q080879C60932Field As String
    
    Private q080879C60933Field As String
    
    ''' <summary>
    ''' Integer rather than Decimal, so on reading, element text with a fractional part or a value
    ''' outside the Int32 range makes deserialization throw rather than round or clip.
    ''' </summary>
    Private q080879C60934Field As Integer
    
    ''' <summary>
    ''' Same role as the other flags: False means the element is neither written nor was found,
    ''' leaving the Integer at its default 0.
    ''' </summary>
    Private q080879C60934FieldSpecified As Boolean
    
    Private q080879C60935Field As Integer
    
    Private q080879C60935FieldSpecified As Boolean
    
    ''' <summary>
    ''' Columns 6 to 14 of this row are all Decimal and each has a presence flag, following the same
    ''' rules as the 0878 row.
    ''' </summary>
    Private q080879C60936Field As Decimal
    
    Private q080879C60936FieldSpecified As Boolean
    
    Private q080879C60937Field As Decimal
    
    Private q080879C60937FieldSpecified As Boolean
    
    Private q080879C60938Field As Decimal
    
    Private q080879C60938FieldSpecified As Boolean
    
    Private q080879C60939Field As Decimal
    
    Private q080879C60939FieldSpecified As Boolean
    
    ''' <summary>
    ''' The property name runs the column number onto the group code (C609310). The XmlElement name
    ''' on the property spells it out as Q08-0879-C6093-10, and only that string decides the XML.
    ''' </summary>
    Private q080879C609310Field As Decimal
    
    Private q080879C609310FieldSpecified As Boolean
    
    Private q080879C609311Field As Decimal
    
    Private q080879C609311FieldSpecified As Boolean
    
    Private q080879C609312Field As Decimal
    
    Private q080879C609312FieldSpecified As Boolean
    
    Private q080879C609313Field As Decimal
    
    Private q080879C609313FieldSpecified As Boolean
    
    Private q080879C609314Field As Decimal
    
    Private q080879C609314FieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0879-C6093-1")>  _
    Public Property Q080879C60931() As String
        Get
            Return Me.q080879C60931Field
        End Get
        Set
            Me.q080879C60931Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0879-C6093-2")>  _
    Public Property Q080879C60932() As String
        Get
            Return Me.q080879C60932Field
        End Get
        Set
            Me.q080879C60932Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0879-C6093-3")>  _
    Public Property Q080879C60933() As String
        Get
            Return Me.q080879C60933Field
        End Get
        Set
            Me.q080879C60933Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0879-C6093-4")>  _
    Public Property Q080879C60934() As Integer
        Get
            Return Me.q080879C60934Field
        End Get
        Set
            ' Assigning here does not set Q080879C60934Specified. Code that builds a row must set
            ' both, or the value is dropped when serialized.
            Me.q080879C60934Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080879C60934Specified() As Boolean
        Get
            Return Me.q080879C60934FieldSpecified
        End Get
        Set
            Me.q080879C60934FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0879-C6093-5")>  _
    Public Property Q080879C60935() As Integer
        Get
            Return Me.q080879C60935Field
        End Get
        Set
            Me.q080879C60935Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080879C60935Specified() As Boolean
        Get
            Return Me.q080879C60935FieldSpecified
        End Get
        Set
            Me.q080879C60935FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0879-C6093-6")>  _
    Public Property Q080879C60936() As Decimal
        Get
            Return Me.q080879C60936Field
        End Get
        Set
            Me.q080879C60936Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080879C60936Specified() As Boolean
        Get
            ' After deserialization, False here means the element was absent and the Decimal above
            ' is only the default 0, which otherwise looks the same as an explicit 0.
            Return Me.q080879C60936FieldSpecified
        End Get
        Set
            Me.q080879C60936FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0879-C6093-7")>  _
    Public Property Q080879C60937() As Decimal
        Get
            Return Me.q080879C60937Field
        End Get
        Set
            Me.q080879C60937Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080879C60937Specified() As Boolean
        Get
            Return Me.q080879C60937FieldSpecified
        End Get
        Set
            Me.q080879C60937FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0879-C6093-8")>  _
    Public Property Q080879C60938() As Decimal
        Get
            Return Me.q080879C60938Field
        End Get
        Set
            Me.q080879C60938Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080879C60938Specified() As Boolean
        Get
            Return Me.q080879C60938FieldSpecified
        End Get
        Set
            Me.q080879C60938FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0879-C6093-9")>  _
    Public Property Q080879C60939() As Decimal
        Get
            Return Me.q080879C60939Field
        End Get
        Set
            Me.q080879C60939Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080879C60939Specified() As Boolean
        Get
            Return Me.q080879C60939FieldSpecified
        End Get
        Set
            Me.q080879C60939FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0879-C6093-10")>  _
    Public Property Q080879C609310() As Decimal
        Get
            Return Me.q080879C609310Field
        End Get
        Set
            ' The value is stored even while its flag is False, so a later switch of the flag to
            ' True publishes whatever was assigned earlier.
            Me.q080879C609310Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080879C609310Specified() As Boolean
        Get
            Return Me.q080879C609310FieldSpecified
        End Get
        Set
            Me.q080879C609310FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0879-C6093-11")>  _
    Public Property Q080879C609311() As Decimal
        Get
            Return Me.q080879C609311Field
        End Get
        Set
            Me.q080879C609311Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080879C609311Specified() As Boolean
        Get
            Return Me.q080879C609311FieldSpecified
        End Get
        Set
            Me.q080879C609311FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0879-C6093-12")>  _
    Public Property Q080879C609312() As Decimal
        Get
            Return Me.q080879C609312Field
        End Get
        Set
            Me.q080879C609312Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080879C609312Specified() As Boolean
        Get
            Return Me.q080879C609312FieldSpecified
        End Get
        Set
            Me.q080879C609312FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0879-C6093-13")>  _
    Public Property Q080879C609313() As Decimal
        Get
            Return Me.q080879C609313Field
        End Get
        Set
            Me.q080879C609313Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080879C609313Specified() As Boolean
        Get
            Return Me.q080879C609313FieldSpecified
        End Get
        Set
            Me.q080879C609313FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0879-C6093-14")>  _
    Public Property Q080879C609314() As Decimal
        Get
            Return Me.q080879C609314Field
        End Get
        Set
            Me.q080879C609314Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080879C609314Specified() As Boolean
        Get
            Return Me.q080879C609314FieldSpecified
        End Get
        Set
            Me.q080879C609314FieldSpecified = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Partial Public Class AnexoCPCES2008TypeQ09C0909linha
    
    ''' <summary>
    ''' Kept as a String although the schema type is positiveInteger, so the digits travel exactly
    ''' as written rather than being bound to a .NET integer width.
    ''' </summary>
    Private q09C09091Field As String
    
    ''' <summary>
    ''' The row's only numeric column and therefore its only optional value type; it follows the
    ''' same flag rule as the rows above.
    ''' </summary>
    Private q09C09092Field As Decimal
    
    Private q09C09092FieldSpecified As Boolean
    
    ''' <summary>
    ''' DataType names the XSD type the text stands for. It must stay compatible with the property's
    ''' .NET type, because the serializer checks that pairing when it builds its mapping and fails
    ''' if they disagree.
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
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09C09092Specified() As Boolean
        Get
            Return Me.q09C09092FieldSpecified
        End Get
        Set
            ' With this False a row holding only a Nothing text column serializes as an empty row
            ' element.
            Me.q09C09092FieldSpecified = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Partial Public Class AnexoCPCES2008TypeQ12C21012linha
    
    ''' <summary>
    ''' First column of this row, text that the attribute below marks as positiveInteger, like the
    ''' first column of the Q09 row.
    ''' </summary>
    Private q12C2101Field As String
    
    ''' <summary>
    ''' Free text column with no DataType, so any string is written as-is, escaped by the serializer
    ''' where XML needs it.
    ''' </summary>
    Private q12C2102Field As String
    
    ''' <summary>
    ''' The first of seven Decimal amounts whose element names extend Q12-C2101 with -2-1 to -2-7.
    ''' Each has its own presence flag.
    ''' </summary>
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
    ''' Same positiveInteger mapping as in the Q09 row. Changing this property to a numeric type
    ''' also requires changing the DataType argument.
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
    ''' The element name extends the code Q12-C2101 and not Q12-C2102, even though it follows the
    ''' second text column. Keep the attribute text matched to the schema when editing, since the
    ''' property name only hints at it.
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
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q12C210121Specified() As Boolean
        Get
            Return Me.q12C210121FieldSpecified
        End Get
        Set
            ' Each of the seven flags is independent, so a row may carry any subset of the
            ' amounts, including none of them.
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
    
    <System.Xml.Serialization.XmlElementAttribute("Q12-C2101-2-7")>  _
    Public Property Q12C210127() As Decimal
        Get
            Return Me.q12C210127Field
        End Get
        Set
            ' Written last among the amounts because it is declared last; the order of declaration
            ' here sets the order of the output elements.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Partial Public Class AnexoCPCES2008TypeQ14C2230linha
    
    ''' <summary>
    ''' Smallest row type: one optional text element and nothing numeric. With the field left
    ''' Nothing the row element is still written, but empty.
    ''' </summary>
    Private q14C2230Field As String
    
    ''' <summary>
    ''' The element name differs from the property name only by its hyphen, and the attribute is
    ''' what keeps the XML name exact.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q14-C2230")>  _
    Public Property Q14C2230() As String
        Get
            Return Me.q14C2230Field
        End Get
        Set
            ' No flag accompanies this String, because a Nothing reference alone is enough for the
            ' serializer to omit the element.
            Me.q14C2230Field = value
        End Set
    End Property
End Class
