' Defines classes that XmlSerializer maps to and from repeated row elements of several tables in
' an XML document, one instance per row. Each class only holds values: its properties read and
' write private backing fields and do no computing, validation or cross-field checking. Every
' Decimal, Integer, Long or Boolean value is paired with an XmlIgnore'd Specified flag. The
' serializer writes the element only when that flag is True, and sets the flag to True when it
' reads the element. String values have no flag and are left out of the output when Nothing.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

''' <summary>
''' Holds a row of three text values. AnonymousType:=True makes the class stand for an unnamed
''' complex type, so the element name for each row comes from whatever property holds these rows,
''' not from this class. All child elements take the namespace given here. Serializable lets runtime
''' serializers copy the private fields, and DebuggerStepThrough makes the debugger step over these
''' accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoASNCTypeQ05A05242Alinha
    
    ''' <summary>
    ''' Holds the text of element Q05A-05242A-A5951-1 exactly as set. Nothing means the element is
    ''' left out on writing, and the field stays Nothing when a document being read lacks the
    ''' element.
    ''' </summary>
    Private q05A05242AA59511Field As String
    
    ''' <summary>
    ''' Same pattern as the field above. The three text fields are independent, so a row may carry
    ''' any subset of them.
    ''' </summary>
    Private q05A05242AA59512Field As String
    
    Private q05A05242AA59513Field As String
    
    ''' <summary>
    ''' XmlSerializer writes the elements in the order the properties are declared, here -1, -2, -3.
    ''' Moving a property moves its element in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05242A-A5951-1")>  _
    Public Property Q05A05242AA59511() As String
        Get
            ' Returns Nothing until a caller or the deserializer assigns a value.
            Return Me.q05A05242AA59511Field
        End Get
        Set
            ' No trimming, length or format check happens here; the serializer writes whatever
            ' string the caller stores.
            Me.q05A05242AA59511Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05242A-A5951-2")>  _
    Public Property Q05A05242AA59512() As String
        Get
            Return Me.q05A05242AA59512Field
        End Get
        Set
            Me.q05A05242AA59512Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05242A-A5951-3")>  _
    Public Property Q05A05242AA59513() As String
        Get
            Return Me.q05A05242AA59513Field
        End Get
        Set
            Me.q05A05242AA59513Field = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a row of one text value, one Boolean and fifteen Decimal values. Each non-text value has
''' its own Specified flag, so any one of them can be left out of the row on its own. Every class
''' below follows this same field, property and flag pattern.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoASNCTypeQ05A0520Alinha
    
    ''' <summary>
    ''' Text for element Q05A-0520A-A5898-pais. It is not checked against any list, and Nothing
    ''' omits the element.
    ''' </summary>
    Private q05A0520AA5898paisField As String
    
    ''' <summary>
    ''' Boolean defaults to False, so this value alone cannot tell "false" from "not given"; the
    ''' flag below makes that distinction. For example, leaving both at their defaults writes no
    ''' element, while setting this to False and the flag to True writes the element with false.
    ''' </summary>
    Private q05A0520AA589812Field As Boolean
    
    ''' <summary>
    ''' Backing store for the flag that decides whether the Boolean above is written. Being a
    ''' private field, it is also copied by runtime serialization.
    ''' </summary>
    Private q05A0520AA589812FieldSpecified As Boolean
    
    ''' <summary>
    ''' A Decimal starts at 0, so a row that never sets it looks the same as one set to 0 unless the
    ''' Specified flag is checked. With the flag True, a 0 is written as an element holding 0.
    ''' </summary>
    Private q05A0520AA5899Field As Decimal
    
    Private q05A0520AA5899FieldSpecified As Boolean
    
    Private q05A0520AA5900Field As Decimal
    
    Private q05A0520AA5900FieldSpecified As Boolean
    
    Private q05A0520AA5901Field As Decimal
    
    Private q05A0520AA5901FieldSpecified As Boolean
    
    ''' <summary>
    ''' This value is stored as given, like every other one. Nothing in this class computes it or
    ''' checks it against the other fields, so it is written exactly as set.
    ''' </summary>
    Private q05A0520AA5902somaField As Decimal
    
    Private q05A0520AA5902somaFieldSpecified As Boolean
    
    Private q05A0520AA5903Field As Decimal
    
    Private q05A0520AA5903FieldSpecified As Boolean
    
    Private q05A0520AA5904Field As Decimal
    
    Private q05A0520AA5904FieldSpecified As Boolean
    
    Private q05A0520AA5905Field As Decimal
    
    Private q05A0520AA5905FieldSpecified As Boolean
    
    ''' <summary>
    ''' Same as the field above: it is never derived here, and a caller that changes related values
    ''' must update it itself.
    ''' </summary>
    Private q05A0520AA5906somaField As Decimal
    
    Private q05A0520AA5906somaFieldSpecified As Boolean
    
    Private q05A0520AA5907Field As Decimal
    
    Private q05A0520AA5907FieldSpecified As Boolean
    
    Private q05A0520AA5908Field As Decimal
    
    Private q05A0520AA5908FieldSpecified As Boolean
    
    Private q05A0520AA5909Field As Decimal
    
    Private q05A0520AA5909FieldSpecified As Boolean
    
    Private q05A0520AA5910Field As Decimal
    
    Private q05A0520AA5910FieldSpecified As Boolean
    
    Private q05A0520AA5911Field As Decimal
    
    Private q05A0520AA5911FieldSpecified As Boolean
    
    Private q05A0520AA5912Field As Decimal
    
    Private q05A0520AA5912FieldSpecified As Boolean
    
    Private q05A0520AA5913Field As Decimal
    
    Private q05A0520AA5913FieldSpecified As Boolean
    
    ''' <summary>
    ''' Element names contain hyphens that are not allowed in VB identifiers, so the attribute
    ''' supplies the exact XML name and the property name drops them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0520A-A5898-pais")>  _
    Public Property Q05A0520AA5898pais() As String
        Get
            ' Returns Nothing unless set. There is no flag for this value; Nothing alone decides
            ' whether the element appears.
            Return Me.q05A0520AA5898paisField
        End Get
        Set
            Me.q05A0520AA5898paisField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer writes this Boolean as the text true or false, and on reading accepts the
    ''' xs:boolean forms.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0520A-A5898-1-2")>  _
    Public Property Q05A0520AA589812() As Boolean
        Get
            Return Me.q05A0520AA589812Field
        End Get
        Set
            ' Assigning the value does not set the flag. A caller that assigns this must also set
            ' Q05A0520AA589812Specified to True, or the element is missing from the output.
            Me.q05A0520AA589812Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer finds it by name, the value
    ''' property's name plus Specified, and consults it before writing the element. Renaming either
    ''' property breaks the pairing, after which the element is always written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0520AA589812Specified() As Boolean
        Get
            Return Me.q05A0520AA589812FieldSpecified
        End Get
        Set
            ' When reading, the serializer sets this to True if the element is present. A False
            ' after deserializing means the document lacked the element, not that its value was
            ' False.
            Me.q05A0520AA589812FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer formats a Decimal with invariant culture, using a period as the decimal
    ''' separator regardless of the thread culture. For example, 1234.5 set here is written as
    ''' 1234.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0520A-A5899")>  _
    Public Property Q05A0520AA5899() As Decimal
        Get
            Return Me.q05A0520AA5899Field
        End Get
        Set
            ' As with every flagged value, this setter leaves the Specified flag alone. Set
            ' Q05A0520AA5899Specified to True as well, or the value is not written.
            Me.q05A0520AA5899Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0520AA5899Specified() As Boolean
        Get
            Return Me.q05A0520AA5899FieldSpecified
        End Get
        Set
            ' When false, the serializer skips the element even if the value above is not 0.
            Me.q05A0520AA5899FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0520A-A5900")>  _
    Public Property Q05A0520AA5900() As Decimal
        Get
            Return Me.q05A0520AA5900Field
        End Get
        Set
            Me.q05A0520AA5900Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0520AA5900Specified() As Boolean
        Get
            Return Me.q05A0520AA5900FieldSpecified
        End Get
        Set
            Me.q05A0520AA5900FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0520A-A5901")>  _
    Public Property Q05A0520AA5901() As Decimal
        Get
            Return Me.q05A0520AA5901Field
        End Get
        Set
            Me.q05A0520AA5901Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0520AA5901Specified() As Boolean
        Get
            Return Me.q05A0520AA5901FieldSpecified
        End Get
        Set
            Me.q05A0520AA5901FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written like any other Decimal. The serializer treats this element no differently from its
    ''' neighbours.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0520A-A5902-soma")>  _
    Public Property Q05A0520AA5902soma() As Decimal
        Get
            Return Me.q05A0520AA5902somaField
        End Get
        Set
            ' Nothing recalculates this when other values in the row change.
            Me.q05A0520AA5902somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0520AA5902somaSpecified() As Boolean
        Get
            Return Me.q05A0520AA5902somaFieldSpecified
        End Get
        Set
            Me.q05A0520AA5902somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0520A-A5903")>  _
    Public Property Q05A0520AA5903() As Decimal
        Get
            Return Me.q05A0520AA5903Field
        End Get
        Set
            Me.q05A0520AA5903Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0520AA5903Specified() As Boolean
        Get
            Return Me.q05A0520AA5903FieldSpecified
        End Get
        Set
            Me.q05A0520AA5903FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0520A-A5904")>  _
    Public Property Q05A0520AA5904() As Decimal
        Get
            Return Me.q05A0520AA5904Field
        End Get
        Set
            Me.q05A0520AA5904Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0520AA5904Specified() As Boolean
        Get
            Return Me.q05A0520AA5904FieldSpecified
        End Get
        Set
            Me.q05A0520AA5904FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0520A-A5905")>  _
    Public Property Q05A0520AA5905() As Decimal
        Get
            Return Me.q05A0520AA5905Field
        End Get
        Set
            Me.q05A0520AA5905Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0520AA5905Specified() As Boolean
        Get
            Return Me.q05A0520AA5905FieldSpecified
        End Get
        Set
            Me.q05A0520AA5905FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Second value here written as given; the class keeps no link between it and the values before
    ''' it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0520A-A5906-soma")>  _
    Public Property Q05A0520AA5906soma() As Decimal
        Get
            Return Me.q05A0520AA5906somaField
        End Get
        Set
            Me.q05A0520AA5906somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0520AA5906somaSpecified() As Boolean
        Get
            Return Me.q05A0520AA5906somaFieldSpecified
        End Get
        Set
            Me.q05A0520AA5906somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0520A-A5907")>  _
    Public Property Q05A0520AA5907() As Decimal
        Get
            Return Me.q05A0520AA5907Field
        End Get
        Set
            Me.q05A0520AA5907Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0520AA5907Specified() As Boolean
        Get
            Return Me.q05A0520AA5907FieldSpecified
        End Get
        Set
            Me.q05A0520AA5907FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0520A-A5908")>  _
    Public Property Q05A0520AA5908() As Decimal
        Get
            Return Me.q05A0520AA5908Field
        End Get
        Set
            Me.q05A0520AA5908Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0520AA5908Specified() As Boolean
        Get
            Return Me.q05A0520AA5908FieldSpecified
        End Get
        Set
            Me.q05A0520AA5908FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0520A-A5909")>  _
    Public Property Q05A0520AA5909() As Decimal
        Get
            Return Me.q05A0520AA5909Field
        End Get
        Set
            Me.q05A0520AA5909Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0520AA5909Specified() As Boolean
        Get
            Return Me.q05A0520AA5909FieldSpecified
        End Get
        Set
            Me.q05A0520AA5909FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0520A-A5910")>  _
    Public Property Q05A0520AA5910() As Decimal
        Get
            Return Me.q05A0520AA5910Field
        End Get
        Set
            Me.q05A0520AA5910Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0520AA5910Specified() As Boolean
        Get
            Return Me.q05A0520AA5910FieldSpecified
        End Get
        Set
            Me.q05A0520AA5910FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0520A-A5911")>  _
    Public Property Q05A0520AA5911() As Decimal
        Get
            Return Me.q05A0520AA5911Field
        End Get
        Set
            Me.q05A0520AA5911Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0520AA5911Specified() As Boolean
        Get
            Return Me.q05A0520AA5911FieldSpecified
        End Get
        Set
            Me.q05A0520AA5911FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0520A-A5912")>  _
    Public Property Q05A0520AA5912() As Decimal
        Get
            Return Me.q05A0520AA5912Field
        End Get
        Set
            Me.q05A0520AA5912Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0520AA5912Specified() As Boolean
        Get
            Return Me.q05A0520AA5912FieldSpecified
        End Get
        Set
            Me.q05A0520AA5912FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last element of the row. Appending a new property after it adds the new element at the end
    ''' of the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0520A-A5913")>  _
    Public Property Q05A0520AA5913() As Decimal
        Get
            Return Me.q05A0520AA5913Field
        End Get
        Set
            Me.q05A0520AA5913Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0520AA5913Specified() As Boolean
        Get
            Return Me.q05A0520AA5913FieldSpecified
        End Get
        Set
            ' Clearing this flag omits the element on the next write but leaves the stored Decimal
            ' untouched, so setting it to True again restores the old value.
            Me.q05A0520AA5913FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a row of one text value followed by twenty-four numeric values. Twenty-three of them are
''' Decimal and one is Long, and each has its own Specified flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoASNCTypeQ05A05301Alinha
    
    ''' <summary>
    ''' Text for element Q05A-05301A-CAE-1, held as given with no format check. Nothing omits the
    ''' element.
    ''' </summary>
    Private q05A05301ACAE1Field As String
    
    ''' <summary>
    ''' Stored as set. No member here computes it from, or checks it against, the values that
    ''' follow.
    ''' </summary>
    Private q05A05301AA60411somaField As Decimal
    
    Private q05A05301AA60411somaFieldSpecified As Boolean
    
    Private q05A05301AA60421Field As Decimal
    
    Private q05A05301AA60421FieldSpecified As Boolean
    
    Private q05A05301AA60431Field As Decimal
    
    Private q05A05301AA60431FieldSpecified As Boolean
    
    Private q05A05301AA60441Field As Decimal
    
    Private q05A05301AA60441FieldSpecified As Boolean
    
    Private q05A05301AA60451Field As Decimal
    
    Private q05A05301AA60451FieldSpecified As Boolean
    
    Private q05A05301AA60461Field As Decimal
    
    Private q05A05301AA60461FieldSpecified As Boolean
    
    Private q05A05301AA60471Field As Decimal
    
    Private q05A05301AA60471FieldSpecified As Boolean
    
    ''' <summary>
    ''' Another value stored as given and never derived inside this class.
    ''' </summary>
    Private q05A05301AA60481somaField As Decimal
    
    Private q05A05301AA60481somaFieldSpecified As Boolean
    
    Private q05A05301AA60491Field As Decimal
    
    Private q05A05301AA60491FieldSpecified As Boolean
    
    Private q05A05301AA60501Field As Decimal
    
    Private q05A05301AA60501FieldSpecified As Boolean
    
    Private q05A05301AA60511Field As Decimal
    
    Private q05A05301AA60511FieldSpecified As Boolean
    
    Private q05A05301AA60521Field As Decimal
    
    Private q05A05301AA60521FieldSpecified As Boolean
    
    ''' <summary>
    ''' Unlike its neighbours, this value is a Long, so it holds whole numbers only. Reading an
    ''' element with a fractional part, or one beyond the Int64 range, makes Deserialize throw an
    ''' InvalidOperationException instead of rounding.
    ''' </summary>
    Private q05A05301AA60531Field As Long
    
    ''' <summary>
    ''' Flags whether the Long above is written. A Long of 0 with this flag False produces no
    ''' element.
    ''' </summary>
    Private q05A05301AA60531FieldSpecified As Boolean
    
    ''' <summary>
    ''' Stored as set, like the other values in this row.
    ''' </summary>
    Private q05A05301AA60541somaField As Decimal
    
    Private q05A05301AA60541somaFieldSpecified As Boolean
    
    Private q05A05301AA60551Field As Decimal
    
    Private q05A05301AA60551FieldSpecified As Boolean
    
    Private q05A05301AA60561Field As Decimal
    
    Private q05A05301AA60561FieldSpecified As Boolean
    
    Private q05A05301AA60571Field As Decimal
    
    Private q05A05301AA60571FieldSpecified As Boolean
    
    Private q05A05301AA60581Field As Decimal
    
    Private q05A05301AA60581FieldSpecified As Boolean
    
    Private q05A05301AA60591Field As Decimal
    
    Private q05A05301AA60591FieldSpecified As Boolean
    
    Private q05A05301AA60601Field As Decimal
    
    Private q05A05301AA60601FieldSpecified As Boolean
    
    Private q05A05301AA60611Field As Decimal
    
    Private q05A05301AA60611FieldSpecified As Boolean
    
    Private q05A05301AA60621Field As Decimal
    
    Private q05A05301AA60621FieldSpecified As Boolean
    
    Private q05A05301AA60631Field As Decimal
    
    Private q05A05301AA60631FieldSpecified As Boolean
    
    Private q05A05301AA60641Field As Decimal
    
    Private q05A05301AA60641FieldSpecified As Boolean
    
    ''' <summary>
    ''' The text element comes first in the declared order, so it is written before all numeric
    ''' elements of the row.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-CAE-1")>  _
    Public Property Q05A05301ACAE1() As String
        Get
            Return Me.q05A05301ACAE1Field
        End Get
        Set
            Me.q05A05301ACAE1Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written with invariant formatting whenever its Specified flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6041-1-soma")>  _
    Public Property Q05A05301AA60411soma() As Decimal
        Get
            Return Me.q05A05301AA60411somaField
        End Get
        Set
            ' Setting this value leaves Q05A05301AA60411somaSpecified unchanged, so both must be
            ' set for the element to appear.
            Me.q05A05301AA60411somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05301AA60411somaSpecified() As Boolean
        Get
            Return Me.q05A05301AA60411somaFieldSpecified
        End Get
        Set
            Me.q05A05301AA60411somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6042-1")>  _
    Public Property Q05A05301AA60421() As Decimal
        Get
            Return Me.q05A05301AA60421Field
        End Get
        Set
            Me.q05A05301AA60421Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05301AA60421Specified() As Boolean
        Get
            Return Me.q05A05301AA60421FieldSpecified
        End Get
        Set
            Me.q05A05301AA60421FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6043-1")>  _
    Public Property Q05A05301AA60431() As Decimal
        Get
            Return Me.q05A05301AA60431Field
        End Get
        Set
            Me.q05A05301AA60431Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05301AA60431Specified() As Boolean
        Get
            Return Me.q05A05301AA60431FieldSpecified
        End Get
        Set
            Me.q05A05301AA60431FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6044-1")>  _
    Public Property Q05A05301AA60441() As Decimal
        Get
            Return Me.q05A05301AA60441Field
        End Get
        Set
            Me.q05A05301AA60441Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05301AA60441Specified() As Boolean
        Get
            Return Me.q05A05301AA60441FieldSpecified
        End Get
        Set
            Me.q05A05301AA60441FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6045-1")>  _
    Public Property Q05A05301AA60451() As Decimal
        Get
            Return Me.q05A05301AA60451Field
        End Get
        Set
            Me.q05A05301AA60451Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05301AA60451Specified() As Boolean
        Get
            Return Me.q05A05301AA60451FieldSpecified
        End Get
        Set
            Me.q05A05301AA60451FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6046-1")>  _
    Public Property Q05A05301AA60461() As Decimal
        Get
            Return Me.q05A05301AA60461Field
        End Get
        Set
            Me.q05A05301AA60461Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05301AA60461Specified() As Boolean
        Get
            Return Me.q05A05301AA60461FieldSpecified
        End Get
        Set
            Me.q05A05301AA60461FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6047-1")>  _
    Public Property Q05A05301AA60471() As Decimal
        Get
            Return Me.q05A05301AA60471Field
        End Get
        Set
            Me.q05A05301AA60471Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05301AA60471Specified() As Boolean
        Get
            Return Me.q05A05301AA60471FieldSpecified
        End Get
        Set
            Me.q05A05301AA60471FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6048-1-soma")>  _
    Public Property Q05A05301AA60481soma() As Decimal
        Get
            Return Me.q05A05301AA60481somaField
        End Get
        Set
            Me.q05A05301AA60481somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05301AA60481somaSpecified() As Boolean
        Get
            Return Me.q05A05301AA60481somaFieldSpecified
        End Get
        Set
            Me.q05A05301AA60481somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6049-1")>  _
    Public Property Q05A05301AA60491() As Decimal
        Get
            Return Me.q05A05301AA60491Field
        End Get
        Set
            Me.q05A05301AA60491Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05301AA60491Specified() As Boolean
        Get
            Return Me.q05A05301AA60491FieldSpecified
        End Get
        Set
            Me.q05A05301AA60491FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6050-1")>  _
    Public Property Q05A05301AA60501() As Decimal
        Get
            Return Me.q05A05301AA60501Field
        End Get
        Set
            Me.q05A05301AA60501Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05301AA60501Specified() As Boolean
        Get
            Return Me.q05A05301AA60501FieldSpecified
        End Get
        Set
            Me.q05A05301AA60501FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6051-1")>  _
    Public Property Q05A05301AA60511() As Decimal
        Get
            Return Me.q05A05301AA60511Field
        End Get
        Set
            Me.q05A05301AA60511Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05301AA60511Specified() As Boolean
        Get
            Return Me.q05A05301AA60511FieldSpecified
        End Get
        Set
            Me.q05A05301AA60511FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6052-1")>  _
    Public Property Q05A05301AA60521() As Decimal
        Get
            Return Me.q05A05301AA60521Field
        End Get
        Set
            Me.q05A05301AA60521Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05301AA60521Specified() As Boolean
        Get
            Return Me.q05A05301AA60521FieldSpecified
        End Get
        Set
            Me.q05A05301AA60521FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an integer with no decimal point; for example, 42 set here comes out as 42.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6053-1")>  _
    Public Property Q05A05301AA60531() As Long
        Get
            Return Me.q05A05301AA60531Field
        End Get
        Set
            ' With Option Strict Off, a Decimal can be assigned here without an explicit cast. VB
            ' then rounds to the nearest whole number with ties to even, so 2.5 becomes 2 and 3.5
            ' becomes 4. A value outside the Int64 range throws an OverflowException.
            Me.q05A05301AA60531Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05301AA60531Specified() As Boolean
        Get
            Return Me.q05A05301AA60531FieldSpecified
        End Get
        Set
            ' Must be True for the Long above to reach the XML.
            Me.q05A05301AA60531FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Third value in this row stored exactly as given, with no derivation here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6054-1-soma")>  _
    Public Property Q05A05301AA60541soma() As Decimal
        Get
            Return Me.q05A05301AA60541somaField
        End Get
        Set
            Me.q05A05301AA60541somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05301AA60541somaSpecified() As Boolean
        Get
            Return Me.q05A05301AA60541somaFieldSpecified
        End Get
        Set
            Me.q05A05301AA60541somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6055-1")>  _
    Public Property Q05A05301AA60551() As Decimal
        Get
            Return Me.q05A05301AA60551Field
        End Get
        Set
            Me.q05A05301AA60551Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05301AA60551Specified() As Boolean
        Get
            Return Me.q05A05301AA60551FieldSpecified
        End Get
        Set
            Me.q05A05301AA60551FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6056-1")>  _
    Public Property Q05A05301AA60561() As Decimal
        Get
            Return Me.q05A05301AA60561Field
        End Get
        Set
            Me.q05A05301AA60561Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05301AA60561Specified() As Boolean
        Get
            Return Me.q05A05301AA60561FieldSpecified
        End Get
        Set
            Me.q05A05301AA60561FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6057-1")>  _
    Public Property Q05A05301AA60571() As Decimal
        Get
            Return Me.q05A05301AA60571Field
        End Get
        Set
            Me.q05A05301AA60571Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05301AA60571Specified() As Boolean
        Get
            Return Me.q05A05301AA60571FieldSpecified
        End Get
        Set
            Me.q05A05301AA60571FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6058-1")>  _
    Public Property Q05A05301AA60581() As Decimal
        Get
            Return Me.q05A05301AA60581Field
        End Get
        Set
            Me.q05A05301AA60581Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05301AA60581Specified() As Boolean
        Get
            Return Me.q05A05301AA60581FieldSpecified
        End Get
        Set
            Me.q05A05301AA60581FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6059-1")>  _
    Public Property Q05A05301AA60591() As Decimal
        Get
            Return Me.q05A05301AA60591Field
        End Get
        Set
            Me.q05A05301AA60591Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05301AA60591Specified() As Boolean
        Get
            Return Me.q05A05301AA60591FieldSpecified
        End Get
        Set
            Me.q05A05301AA60591FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6060-1")>  _
    Public Property Q05A05301AA60601() As Decimal
        Get
            Return Me.q05A05301AA60601Field
        End Get
        Set
            Me.q05A05301AA60601Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05301AA60601Specified() As Boolean
        Get
            Return Me.q05A05301AA60601FieldSpecified
        End Get
        Set
            Me.q05A05301AA60601FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6061-1")>  _
    Public Property Q05A05301AA60611() As Decimal
        Get
            Return Me.q05A05301AA60611Field
        End Get
        Set
            Me.q05A05301AA60611Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05301AA60611Specified() As Boolean
        Get
            Return Me.q05A05301AA60611FieldSpecified
        End Get
        Set
            Me.q05A05301AA60611FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6062-1")>  _
    Public Property Q05A05301AA60621() As Decimal
        Get
            Return Me.q05A05301AA60621Field
        End Get
        Set
            Me.q05A05301AA60621Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05301AA60621Specified() As Boolean
        Get
            Return Me.q05A05301AA60621FieldSpecified
        End Get
        Set
            Me.q05A05301AA60621FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6063-1")>  _
    Public Property Q05A05301AA60631() As Decimal
        Get
            Return Me.q05A05301AA60631Field
        End Get
        Set
            Me.q05A05301AA60631Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05301AA60631Specified() As Boolean
        Get
            Return Me.q05A05301AA60631FieldSpecified
        End Get
        Set
            Me.q05A05301AA60631FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6064-1")>  _
    Public Property Q05A05301AA60641() As Decimal
        Get
            Return Me.q05A05301AA60641Field
        End Get
        Set
            Me.q05A05301AA60641Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' After deserializing, True here means element Q05A-05301A-A6064-1 was present in the source
    ''' row.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05301AA60641Specified() As Boolean
        Get
            Return Me.q05A05301AA60641FieldSpecified
        End Get
        Set
            Me.q05A05301AA60641FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a row pairing a positive-integer text value with one flagged Decimal.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoASNCTypeQ06A0674linha
    
    ''' <summary>
    ''' Stored as a String rather than a numeric type, so the value carries digits of any length
    ''' without a numeric range limit.
    ''' </summary>
    Private q06A06741Field As String
    
    Private q06A06742Field As Decimal
    
    Private q06A06742FieldSpecified As Boolean
    
    ''' <summary>
    ''' DataType positiveInteger only names the schema type for the element. The property still
    ''' holds a String and does no parsing or range checking of its own.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0674-1", DataType:="positiveInteger")>  _
    Public Property Q06A06741() As String
        Get
            Return Me.q06A06741Field
        End Get
        Set
            ' Whatever text the caller stores is kept as is. A value that is not a positive
            ' integer is not caught by this setter.
            Me.q06A06741Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written only when Q06A06742Specified is True, using invariant decimal formatting.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0674-2")>  _
    Public Property Q06A06742() As Decimal
        Get
            Return Me.q06A06742Field
        End Get
        Set
            Me.q06A06742Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06A06742Specified() As Boolean
        Get
            Return Me.q06A06742FieldSpecified
        End Get
        Set
            ' Set to True by the serializer when element Q06-A0674-2 is read, and must be set to
            ' True by a caller that wants the value written.
            Me.q06A06742FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a row of a positive-integer text value, a flagged Decimal, a flagged Integer and a
''' trailing text value, written in that order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoASNCTypeQ06A0679linha
    
    ''' <summary>
    ''' Kept as text under the positiveInteger schema type, with no numeric range limit and no
    ''' checking in this class.
    ''' </summary>
    Private q06A0679Field As String
    
    ''' <summary>
    ''' Defaults to 0 and is written only when its flag is True.
    ''' </summary>
    Private q06A0673Field As Decimal
    
    Private q06A0673FieldSpecified As Boolean
    
    ''' <summary>
    ''' An Int32 value, so it is limited to whole numbers from -2147483648 to 2147483647. On
    ''' reading, text outside that range or with a fraction makes Deserialize throw an
    ''' InvalidOperationException.
    ''' </summary>
    Private q06A0680Field As Integer
    
    ''' <summary>
    ''' Flags whether the Integer above is written; 0 with this flag False produces no element.
    ''' </summary>
    Private q06A0680FieldSpecified As Boolean
    
    ''' <summary>
    ''' Text with no Specified flag: Nothing omits the element, and any other value is written as
    ''' given.
    ''' </summary>
    Private q06A0681Field As String
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0679", DataType:="positiveInteger")>  _
    Public Property Q06A0679() As String
        Get
            Return Me.q06A0679Field
        End Get
        Set
            Me.q06A0679Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0673")>  _
    Public Property Q06A0673() As Decimal
        Get
            Return Me.q06A0673Field
        End Get
        Set
            Me.q06A0673Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06A0673Specified() As Boolean
        Get
            Return Me.q06A0673FieldSpecified
        End Get
        Set
            Me.q06A0673FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0680")>  _
    Public Property Q06A0680() As Integer
        Get
            Return Me.q06A0680Field
        End Get
        Set
            ' Under Option Strict Off, a Long or Decimal can be assigned here without a cast. A
            ' Decimal is rounded with ties to even, so 6.5 becomes 6, and a value outside the
            ' Int32 range throws an OverflowException.
            Me.q06A0680Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06A0680Specified() As Boolean
        Get
            Return Me.q06A0680FieldSpecified
        End Get
        Set
            ' Not changed by assigning Q06A0680, so it has to be set separately for the Integer to
            ' appear.
            Me.q06A0680FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last element in the declared order, so it is written after the numeric values of the row.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-A0681")>  _
    Public Property Q06A0681() As String
        Get
            Return Me.q06A0681Field
        End Get
        Set
            Me.q06A0681Field = value
        End Set
    End Property
End Class

''' <summary>
''' Same shape as the Q06-A0674 row class: a positive-integer text value followed by one flagged
''' Decimal.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoASNCTypeQ07A0809linha
    
    Private q07A08091Field As String
    
    Private q07A08092Field As Decimal
    
    Private q07A08092FieldSpecified As Boolean
    
    ''' <summary>
    ''' As with the other positiveInteger elements, this is held as a String, and nothing here
    ''' checks that it is a positive integer.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-A0809-1", DataType:="positiveInteger")>  _
    Public Property Q07A08091() As String
        Get
            Return Me.q07A08091Field
        End Get
        Set
            Me.q07A08091Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-A0809-2")>  _
    Public Property Q07A08092() As Decimal
        Get
            Return Me.q07A08092Field
        End Get
        Set
            ' Assigning the value does not set Q07A08092Specified; both must be set for the
            ' element to be written.
            Me.q07A08092Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A08092Specified() As Boolean
        Get
            Return Me.q07A08092FieldSpecified
        End Get
        Set
            ' Written to True by the serializer when it reads element Q07-A0809-2, so a False
            ' after reading means the element was absent.
            Me.q07A08092FieldSpecified = value
        End Set
    End Property
End Class
