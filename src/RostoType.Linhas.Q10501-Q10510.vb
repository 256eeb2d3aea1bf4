' Ten classes, one for each form line Q10-5-01 to Q10-5-10, each hold six text cells that
' XmlSerializer maps to schema elements in the namespace set on every class. Each cell is a
' private String field behind a public property whose XmlElement attribute gives the element name.
' The serializer reaches the data only through those properties: on writing it reads each one in
' declaration order, and on reading it sets each one whose element it finds. The classes share no
' state, hold no references to each other and need no particular call order. That makes sixty
' properties in all, ten lines by the same six columns, each with its own element name.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Partial Public Class RostoTypeQ10501linha
    
    ''' <summary>
    ''' Each field holds one cell of form line Q10-5-01 as raw text. Nothing here parses or checks
    ''' it, so number and date formats reach the XML exactly as stored. A new instance has every
    ''' field at Nothing, so an untouched line writes no cell elements.
    ''' </summary>
    Private q10501A0009Field As String
    
    ''' <summary>
    ''' The column codes are not in numeric order: A0009, A0037, A0038, A0011, A0039, A0040. The
    ''' properties below follow that order, which is the order the serializer writes the elements
    ''' in, so do not sort them.
    ''' </summary>
    Private q10501A0037Field As String
    
    ''' <summary>
    ''' Field and property names join q, the form digits and the column code, but XmlSerializer
    ''' ignores private fields entirely, so only the property's XmlElement string decides what
    ''' appears in the XML.
    ''' </summary>
    Private q10501A0038Field As String
    
    ''' <summary>
    ''' No constructor or initializer assigns any field, so VB supplies the implicit public
    ''' parameterless constructor that XmlSerializer needs to create the object. Adding a
    ''' constructor with parameters would also require declaring a parameterless one, or creating
    ''' the serializer for this type fails.
    ''' </summary>
    Private q10501A0011Field As String
    
    ''' <summary>
    ''' Attributes placed on these private fields would have no effect on the XML, because
    ''' XmlSerializer works only from public fields and properties.
    ''' </summary>
    Private q10501A0039Field As String
    
    ''' <summary>
    ''' The class is marked Serializable, so binary serialization stores these private fields by
    ''' name. Renaming one means data saved under the old name no longer restores into it.
    ''' </summary>
    Private q10501A0040Field As String
    
    ''' <summary>
    ''' The attribute string, not the property name, is the XML element name, and it must match the
    ''' schema exactly, hyphens included. VB identifiers cannot hold hyphens, so "Q10-5-01-A0009"
    ''' becomes Q10501A0009. Renaming the property leaves the XML unchanged, but editing the string
    ''' stops this cell from being read or written under its schema name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-01-A0009")>  _
    Public Property Q10501A0009() As String
        Get
            ' Returns Nothing when the element was absent from the XML that was read, so callers
            ' must check for it before using the text.
            Return Me.q10501A0009Field
        End Get
        Set
            ' The value is stored as given, with no trimming or length check. Nothing makes the
            ' serializer leave the element out, while an empty string writes an empty element, so
            ' the two produce different XML.
            Me.q10501A0009Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This property sits after A0009 and before A0038. Moving it changes where the element appears
    ''' inside the line.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-01-A0037")>  _
    Public Property Q10501A0037() As String
        Get
            ' The class carries DebuggerStepThrough, so stepping into this getter in the debugger
            ' goes straight past it and back to the caller.
            Return Me.q10501A0037Field
        End Get
        Set
            ' The setter touches only its own field and raises no change notification, so setting
            ' one cell never alters another cell of this line.
            Me.q10501A0037Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element takes its namespace from the class's XmlType attribute. An input element named
    ''' Q10-5-01-A0038 in another namespace, or in none, does not match and leaves this property
    ''' Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-01-A0038")>  _
    Public Property Q10501A0038() As String
        Get
            ' Reading an empty Q10-5-01-A0038 element sets this to an empty string rather than
            ' Nothing, so a round trip keeps the difference between an absent cell and an empty
            ' one.
            Return Me.q10501A0038Field
        End Get
        Set
            ' Characters such as ampersand or less-than in the value are escaped by the serializer
            ' on writing and restored on reading, so the stored text needs no escaping beforehand.
            ' Escaping it here would double it in the XML.
            Me.q10501A0038Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A0011 sits between A0038 and A0039 on every line of this table. Keep it there when editing
    ''' or adding lines.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-01-A0011")>  _
    Public Property Q10501A0011() As String
        Get
            ' The getter hands back the stored reference with no copying or defaulting. Strings
            ' are immutable in .NET, so callers cannot change the cell through the returned value.
            Return Me.q10501A0011Field
        End Get
        Set
            ' Any text is accepted, including values that are not numbers. The property is a
            ' String and the attribute sets no DataType, so XmlSerializer writes the text with no
            ' number or date formatting.
            Me.q10501A0011Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-01-A0039")>  _
    Public Property Q10501A0039() As String
        Get
            ' Reading a line that holds only a Q10-5-01-A0039 element sets this property and
            ' leaves the other five Nothing, because the reader calls a setter only for an element
            ' that is present.
            Return Me.q10501A0039Field
        End Get
        Set
            ' Both accessors must stay Public. XmlSerializer skips a property that lacks a public
            ' getter or setter, so making this setter Private would drop the cell from the XML in
            ' both directions.
            Me.q10501A0039Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A0040 is declared last, so it is written as the final child of the line. Any property
    ''' declared after it would be written after it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-01-A0040")>  _
    Public Property Q10501A0040() As String
        Get
            Return Me.q10501A0040Field
        End Get
        Set
            ' Assigning Nothing clears the cell. Because IsNullable is not set on the attribute,
            ' the next write leaves the element out rather than writing an xsi:nil element.
            Me.q10501A0040Field = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Partial Public Class RostoTypeQ10502linha
    
    Private q10502A0009Field As String
    
    Private q10502A0037Field As String
    
    Private q10502A0038Field As String
    
    Private q10502A0011Field As String
    
    Private q10502A0039Field As String
    
    Private q10502A0040Field As String
    
    ''' <summary>
    ''' Neither this class nor any other line class here declares a base type or interface. Code
    ''' that fills several lines must therefore name each property, and no single loop can run over
    ''' all ten lines without reflection.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-02-A0009")>  _
    Public Property Q10502A0009() As String
        Get
            ' The getters do nothing beyond returning the field, so calling them repeatedly, as
            ' the serializer and callers may, changes no state.
            Return Me.q10502A0009Field
        End Get
        Set
            ' Assigning to one line object never touches another line object, because each
            ' instance owns its six fields and no field is Shared.
            Me.q10502A0009Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-02-A0037")>  _
    Public Property Q10502A0037() As String
        Get
            Return Me.q10502A0037Field
        End Get
        Set
            Me.q10502A0037Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-02-A0038")>  _
    Public Property Q10502A0038() As String
        Get
            Return Me.q10502A0038Field
        End Get
        Set
            Me.q10502A0038Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-02-A0011")>  _
    Public Property Q10502A0011() As String
        Get
            Return Me.q10502A0011Field
        End Get
        Set
            Me.q10502A0011Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-02-A0039")>  _
    Public Property Q10502A0039() As String
        Get
            Return Me.q10502A0039Field
        End Get
        Set
            Me.q10502A0039Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q10-5-02-A0040 is unique across all sixty element names in this file, since each name joins
    ''' a distinct line number with a distinct column code.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-02-A0040")>  _
    Public Property Q10502A0040() As String
        Get
            Return Me.q10502A0040Field
        End Get
        Set
            Me.q10502A0040Field = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Partial Public Class RostoTypeQ10503linha
    
    Private q10503A0009Field As String
    
    Private q10503A0037Field As String
    
    Private q10503A0038Field As String
    
    Private q10503A0011Field As String
    
    Private q10503A0039Field As String
    
    Private q10503A0040Field As String
    
    ''' <summary>
    ''' The element name carries the line number 03, so "Q10-5-03-A0037" below is the A0037 cell of
    ''' this line only.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-03-A0009")>  _
    Public Property Q10503A0009() As String
        Get
            Return Me.q10503A0009Field
        End Get
        Set
            Me.q10503A0009Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' AnonymousType on the class marks its schema type as unnamed, so the line's own element name
    ''' comes from the property that holds the object, not from this class name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-03-A0037")>  _
    Public Property Q10503A0037() As String
        Get
            Return Me.q10503A0037Field
        End Get
        Set
            Me.q10503A0037Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-03-A0038")>  _
    Public Property Q10503A0038() As String
        Get
            Return Me.q10503A0038Field
        End Get
        Set
            ' The fields have no locking, and nothing in this class coordinates concurrent writes
            ' to one instance.
            Me.q10503A0038Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-03-A0011")>  _
    Public Property Q10503A0011() As String
        Get
            Return Me.q10503A0011Field
        End Get
        Set
            Me.q10503A0011Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-03-A0039")>  _
    Public Property Q10503A0039() As String
        Get
            Return Me.q10503A0039Field
        End Get
        Set
            Me.q10503A0039Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-03-A0040")>  _
    Public Property Q10503A0040() As String
        Get
            Return Me.q10503A0040Field
        End Get
        Set
            Me.q10503A0040Field = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Partial Public Class RostoTypeQ10504linha
    
    ''' <summary>
    ''' Binary serialization stores this field together with its five siblings, Nothing values
    ''' included, so a restored object has the same absent cells as the saved one.
    ''' </summary>
    Private q10504A0009Field As String
    
    Private q10504A0037Field As String
    
    Private q10504A0038Field As String
    
    Private q10504A0011Field As String
    
    Private q10504A0039Field As String
    
    Private q10504A0040Field As String
    
    ''' <summary>
    ''' The attribute names use 04, matching the class name; class name and element prefix must
    ''' agree when lines are added.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-04-A0009")>  _
    Public Property Q10504A0009() As String
        Get
            Return Me.q10504A0009Field
        End Get
        Set
            Me.q10504A0009Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-04-A0037")>  _
    Public Property Q10504A0037() As String
        Get
            Return Me.q10504A0037Field
        End Get
        Set
            Me.q10504A0037Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-04-A0038")>  _
    Public Property Q10504A0038() As String
        Get
            Return Me.q10504A0038Field
        End Get
        Set
            Me.q10504A0038Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-04-A0011")>  _
    Public Property Q10504A0011() As String
        Get
            Return Me.q10504A0011Field
        End Get
        Set
            ' The XmlSerializer writer calls this getter and its reader calls this setter. No
            ' other member of the class is involved in either direction.
            Me.q10504A0011Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-04-A0039")>  _
    Public Property Q10504A0039() As String
        Get
            Return Me.q10504A0039Field
        End Get
        Set
            Me.q10504A0039Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-04-A0040")>  _
    Public Property Q10504A0040() As String
        Get
            Return Me.q10504A0040Field
        End Get
        Set
            Me.q10504A0040Field = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Partial Public Class RostoTypeQ10505linha
    
    ''' <summary>
    ''' A String field starts as Nothing, not as an empty string, so code that treats absent and
    ''' empty cells alike needs String.IsNullOrEmpty rather than a comparison with an empty string.
    ''' </summary>
    Private q10505A0009Field As String
    
    Private q10505A0037Field As String
    
    Private q10505A0038Field As String
    
    Private q10505A0011Field As String
    
    Private q10505A0039Field As String
    
    Private q10505A0040Field As String
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-05-A0009")>  _
    Public Property Q10505A0009() As String
        Get
            Return Me.q10505A0009Field
        End Get
        Set
            Me.q10505A0009Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' For example, setting only Q10505A0037 and Q10505A0040 writes two children, Q10-5-05-A0037
    ''' and then Q10-5-05-A0040, with the four unset cells absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-05-A0037")>  _
    Public Property Q10505A0037() As String
        Get
            Return Me.q10505A0037Field
        End Get
        Set
            Me.q10505A0037Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-05-A0038")>  _
    Public Property Q10505A0038() As String
        Get
            Return Me.q10505A0038Field
        End Get
        Set
            Me.q10505A0038Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-05-A0011")>  _
    Public Property Q10505A0011() As String
        Get
            Return Me.q10505A0011Field
        End Get
        Set
            Me.q10505A0011Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-05-A0039")>  _
    Public Property Q10505A0039() As String
        Get
            Return Me.q10505A0039Field
        End Get
        Set
            Me.q10505A0039Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-05-A0040")>  _
    Public Property Q10505A0040() As String
        Get
            Return Me.q10505A0040Field
        End Get
        Set
            Me.q10505A0040Field = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Partial Public Class RostoTypeQ10506linha
    
    ''' <summary>
    ''' The class keeps no total or derived value. Any sum or check across these six cells has to be
    ''' computed from their texts each time.
    ''' </summary>
    Private q10506A0009Field As String
    
    Private q10506A0037Field As String
    
    Private q10506A0038Field As String
    
    Private q10506A0011Field As String
    
    Private q10506A0039Field As String
    
    Private q10506A0040Field As String
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-06-A0009")>  _
    Public Property Q10506A0009() As String
        Get
            Return Me.q10506A0009Field
        End Get
        Set
            Me.q10506A0009Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-06-A0037")>  _
    Public Property Q10506A0037() As String
        Get
            Return Me.q10506A0037Field
        End Get
        Set
            Me.q10506A0037Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' All ten classes carry the same six column codes. A column added to or removed from one line
    ''' leaves the lines with different shapes unless the other nine change too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-06-A0038")>  _
    Public Property Q10506A0038() As String
        Get
            Return Me.q10506A0038Field
        End Get
        Set
            Me.q10506A0038Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-06-A0011")>  _
    Public Property Q10506A0011() As String
        Get
            Return Me.q10506A0011Field
        End Get
        Set
            Me.q10506A0011Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-06-A0039")>  _
    Public Property Q10506A0039() As String
        Get
            Return Me.q10506A0039Field
        End Get
        Set
            Me.q10506A0039Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-06-A0040")>  _
    Public Property Q10506A0040() As String
        Get
            Return Me.q10506A0040Field
        End Get
        Set
            Me.q10506A0040Field = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Partial Public Class RostoTypeQ10507linha
    
    ''' <summary>
    ''' On reading, a Q10-5-07 cell holding the text 12,5 is stored here exactly as 12,5. No culture
    ''' or decimal separator conversion takes place.
    ''' </summary>
    Private q10507A0009Field As String
    
    Private q10507A0037Field As String
    
    Private q10507A0038Field As String
    
    Private q10507A0011Field As String
    
    Private q10507A0039Field As String
    
    Private q10507A0040Field As String
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-07-A0009")>  _
    Public Property Q10507A0009() As String
        Get
            Return Me.q10507A0009Field
        End Get
        Set
            Me.q10507A0009Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-07-A0037")>  _
    Public Property Q10507A0037() As String
        Get
            Return Me.q10507A0037Field
        End Get
        Set
            Me.q10507A0037Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The class has no method that clears every cell. Resetting an instance means setting each of
    ''' its six properties back to Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-07-A0038")>  _
    Public Property Q10507A0038() As String
        Get
            Return Me.q10507A0038Field
        End Get
        Set
            Me.q10507A0038Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-07-A0011")>  _
    Public Property Q10507A0011() As String
        Get
            Return Me.q10507A0011Field
        End Get
        Set
            Me.q10507A0011Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-07-A0039")>  _
    Public Property Q10507A0039() As String
        Get
            Return Me.q10507A0039Field
        End Get
        Set
            Me.q10507A0039Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-07-A0040")>  _
    Public Property Q10507A0040() As String
        Get
            Return Me.q10507A0040Field
        End Get
        Set
            Me.q10507A0040Field = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Partial Public Class RostoTypeQ10508linha
    
    ''' <summary>
    ''' The XmlType namespace on this class decides which namespace these elements belong to.
    ''' Changing that string on one line class alone would make its cells unreadable from XML that
    ''' uses the other lines' namespace.
    ''' </summary>
    Private q10508A0009Field As String
    
    Private q10508A0037Field As String
    
    Private q10508A0038Field As String
    
    Private q10508A0011Field As String
    
    Private q10508A0039Field As String
    
    Private q10508A0040Field As String
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-08-A0009")>  _
    Public Property Q10508A0009() As String
        Get
            Return Me.q10508A0009Field
        End Get
        Set
            Me.q10508A0009Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-08-A0037")>  _
    Public Property Q10508A0037() As String
        Get
            Return Me.q10508A0037Field
        End Get
        Set
            Me.q10508A0037Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-08-A0038")>  _
    Public Property Q10508A0038() As String
        Get
            Return Me.q10508A0038Field
        End Get
        Set
            Me.q10508A0038Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading Q10508A0011 before any XML is loaded or any value is set returns Nothing, so calling
    ''' a string method directly on the result throws a NullReferenceException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-08-A0011")>  _
    Public Property Q10508A0011() As String
        Get
            Return Me.q10508A0011Field
        End Get
        Set
            Me.q10508A0011Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-08-A0039")>  _
    Public Property Q10508A0039() As String
        Get
            Return Me.q10508A0039Field
        End Get
        Set
            Me.q10508A0039Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-08-A0040")>  _
    Public Property Q10508A0040() As String
        Get
            Return Me.q10508A0040Field
        End Get
        Set
            Me.q10508A0040Field = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Partial Public Class RostoTypeQ10509linha
    
    ''' <summary>
    ''' Every value reaches this field through its setter, because the XmlSerializer reader does not
    ''' write private fields directly. Any logic added to a setter would therefore also run while
    ''' XML is being read.
    ''' </summary>
    Private q10509A0009Field As String
    
    Private q10509A0037Field As String
    
    Private q10509A0038Field As String
    
    Private q10509A0011Field As String
    
    Private q10509A0039Field As String
    
    Private q10509A0040Field As String
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-09-A0009")>  _
    Public Property Q10509A0009() As String
        Get
            Return Me.q10509A0009Field
        End Get
        Set
            Me.q10509A0009Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-09-A0037")>  _
    Public Property Q10509A0037() As String
        Get
            Return Me.q10509A0037Field
        End Get
        Set
            Me.q10509A0037Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because reading goes through the setter, a setter that threw on bad text would stop the
    ''' whole deserialization at the first failing cell, with the error wrapped in an
    ''' InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-09-A0038")>  _
    Public Property Q10509A0038() As String
        Get
            Return Me.q10509A0038Field
        End Get
        Set
            Me.q10509A0038Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-09-A0011")>  _
    Public Property Q10509A0011() As String
        Get
            Return Me.q10509A0011Field
        End Get
        Set
            Me.q10509A0011Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-09-A0039")>  _
    Public Property Q10509A0039() As String
        Get
            Return Me.q10509A0039Field
        End Get
        Set
            Me.q10509A0039Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-09-A0040")>  _
    Public Property Q10509A0040() As String
        Get
            Return Me.q10509A0040Field
        End Get
        Set
            Me.q10509A0040Field = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Partial Public Class RostoTypeQ10510linha
    
    Private q10510A0009Field As String
    
    Private q10510A0037Field As String
    
    Private q10510A0038Field As String
    
    Private q10510A0011Field As String
    
    Private q10510A0039Field As String
    
    Private q10510A0040Field As String
    
    ''' <summary>
    ''' Elements inside this line that match none of the six names are skipped on reading and do not
    ''' set any property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-10-A0009")>  _
    Public Property Q10510A0009() As String
        Get
            Return Me.q10510A0009Field
        End Get
        Set
            Me.q10510A0009Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-10-A0037")>  _
    Public Property Q10510A0037() As String
        Get
            Return Me.q10510A0037Field
        End Get
        Set
            Me.q10510A0037Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-10-A0038")>  _
    Public Property Q10510A0038() As String
        Get
            Return Me.q10510A0038Field
        End Get
        Set
            Me.q10510A0038Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-10-A0011")>  _
    Public Property Q10510A0011() As String
        Get
            Return Me.q10510A0011Field
        End Get
        Set
            Me.q10510A0011Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-10-A0039")>  _
    Public Property Q10510A0039() As String
        Get
            Return Me.q10510A0039Field
        End Get
        Set
            Me.q10510A0039Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-10-A0040")>  _
    Public Property Q10510A0040() As String
        Get
            Return Me.q10510A0040Field
        End Get
        Set
            Me.q10510A0040Field = value
        End Set
    End Property
End Class
