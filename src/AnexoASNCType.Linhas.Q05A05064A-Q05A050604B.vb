
''' <summary>
''' Holds the data of several XML line elements so that XmlSerializer can read and write them. Each
''' class is one line element, and each public property maps to the child element named in its
''' XmlElement attribute. Text values are Strings, and a value of Nothing leaves the element out of
''' the XML. Decimal, Integer and Date values each have a Boolean partner named with a Specified
''' suffix and marked XmlIgnore; that flag decides whether the element is written, and the
''' serializer sets it when the element is read. The 05064A and 05065A rows also carry an array of
''' nested part lines, which is written inside a wrapper list element. The classes only store what
''' their setters receive and run no checks.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoASNCTypeQ05A05064Alinha
    
    ''' <summary>
    ''' Backing store for the first of four text elements. A value of Nothing makes the serializer
    ''' leave the element out rather than write it empty.
    ''' </summary>
    Private q05A05064AA5466Field As String
    
    Private q05A05064AA5467Field As String
    
    Private q05A05064AA5468Field As String
    
    Private q05A05064AA5469Field As String
    
    ''' <summary>
    ''' A Decimal cannot be Nothing, so 0 is both its default and a possible real amount. The
    ''' Boolean declared after it is what tells the two cases apart when the row is written or read.
    ''' </summary>
    Private q05A05064AA5470Field As Decimal
    
    ''' <summary>
    ''' Starts False, so assigning the amount alone is not enough. For example, setting
    ''' Q05A05064AA5470 to 120.5 produces no element until Q05A05064AA5470Specified is also set
    ''' True.
    ''' </summary>
    Private q05A05064AA5470FieldSpecified As Boolean
    
    Private q05A05064AA5471Field As Decimal
    
    Private q05A05064AA5471FieldSpecified As Boolean
    
    Private q05A05064AA5472Field As Decimal
    
    Private q05A05064AA5472FieldSpecified As Boolean
    
    Private q05A05064AA5473Field As Decimal
    
    Private q05A05064AA5473FieldSpecified As Boolean
    
    ''' <summary>
    ''' Nested part lines for this row. The field stays Nothing on a new row, and in that case no
    ''' list wrapper element is written at all.
    ''' </summary>
    Private q05A05064ApartIndlistaField() As AnexoASNCTypeQ05A05064AlinhaQ05A05064ApartIndlinha
    
    ''' <summary>
    ''' XmlSerializer matches this property to the hyphenated element name given here, not to the
    ''' property name. Renaming the property leaves the XML unchanged, while editing the string
    ''' changes which element is read and written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05064A-A5466")>  _
    Public Property Q05A05064AA5466() As String
        Get
            Return Me.q05A05064AA5466Field
        End Get
        Set
            ' The setter stores the reference unchanged, with no length, format or trimming rule.
            ' Any constraint the XML format places on this element is not checked by this class.
            Me.q05A05064AA5466Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05064A-A5467")>  _
    Public Property Q05A05064AA5467() As String
        Get
            Return Me.q05A05064AA5467Field
        End Get
        Set
            Me.q05A05064AA5467Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05064A-A5468")>  _
    Public Property Q05A05064AA5468() As String
        Get
            Return Me.q05A05064AA5468Field
        End Get
        Set
            Me.q05A05064AA5468Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05064A-A5469")>  _
    Public Property Q05A05064AA5469() As String
        Get
            Return Me.q05A05064AA5469Field
        End Get
        Set
            Me.q05A05064AA5469Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' When reading, a missing A5470 element leaves this at 0 and its flag False, so callers should
    ''' check Q05A05064AA5470Specified before treating 0 as an entered amount. Text in the element
    ''' that does not parse as a decimal makes deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05064A-A5470")>  _
    Public Property Q05A05064AA5470() As Decimal
        Get
            Return Me.q05A05064AA5470Field
        End Get
        Set
            Me.q05A05064AA5470Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer finds this flag by its name: the element property's name followed by
    ''' Specified. XmlIgnore keeps the flag itself out of the XML. Renaming either member breaks the
    ''' pairing, and the amount would then be written on every save.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05064AA5470Specified() As Boolean
        Get
            Return Me.q05A05064AA5470FieldSpecified
        End Get
        Set
            Me.q05A05064AA5470FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A5471 through A5473 follow the same value-plus-flag rule as A5470. Each amount is written
    ''' only while its own flag is True, and the flags are independent, so any subset of the four
    ''' amounts can appear.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05064A-A5471")>  _
    Public Property Q05A05064AA5471() As Decimal
        Get
            Return Me.q05A05064AA5471Field
        End Get
        Set
            Me.q05A05064AA5471Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05064AA5471Specified() As Boolean
        Get
            Return Me.q05A05064AA5471FieldSpecified
        End Get
        Set
            Me.q05A05064AA5471FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05064A-A5472")>  _
    Public Property Q05A05064AA5472() As Decimal
        Get
            Return Me.q05A05064AA5472Field
        End Get
        Set
            Me.q05A05064AA5472Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05064AA5472Specified() As Boolean
        Get
            Return Me.q05A05064AA5472FieldSpecified
        End Get
        Set
            Me.q05A05064AA5472FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05064A-A5473")>  _
    Public Property Q05A05064AA5473() As Decimal
        Get
            Return Me.q05A05064AA5473Field
        End Get
        Set
            Me.q05A05064AA5473Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05064AA5473Specified() As Boolean
        Get
            Return Me.q05A05064AA5473FieldSpecified
        End Get
        Set
            Me.q05A05064AA5473FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray names the wrapper element and XmlArrayItem names each entry. Two entries are
    ''' therefore written as one Q05A-05064A-partInd-lista element holding two
    ''' Q05A-05064A-partInd-linha elements. Because IsNullable is False, a Nothing entry in the
    ''' array is skipped rather than written as a nil element, so it is lost on a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q05A-05064A-partInd-lista"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Q05A-05064A-partInd-linha", IsNullable:=false)>  _
    Public Property Q05A05064ApartIndlista() As AnexoASNCTypeQ05A05064AlinhaQ05A05064ApartIndlinha()
        Get
            ' Returns the stored array itself, not a copy, so changing an entry through the
            ' returned array changes this row. Arrays cannot grow in place, so to add entries a
            ' caller must build a larger array and assign it through the setter.
            Return Me.q05A05064ApartIndlistaField
        End Get
        Set
            Me.q05A05064ApartIndlistaField = value
        End Set
    End Property
End Class

''' <summary>
''' One nested part line inside a 05064A row, holding three text elements and no numbers, so each
''' value is optional only by being Nothing. The Serializable attribute also lets runtime formatters
''' copy the private fields, independently of the XML attributes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoASNCTypeQ05A05064AlinhaQ05A05064ApartIndlinha
    
    ''' <summary>
    ''' Each of the three values is left out of the part line while it is Nothing. An entry whose
    ''' three values are all Nothing is still written, as an empty part-line element.
    ''' </summary>
    Private q05A05064AA5474Field As String
    
    Private q05A05064AA5475Field As String
    
    Private q05A05064AA5476Field As String
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05064A-A5474")>  _
    Public Property Q05A05064AA5474() As String
        Get
            Return Me.q05A05064AA5474Field
        End Get
        Set
            Me.q05A05064AA5474Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A5475 and A5476 behave exactly like A5474: a plain String with no flag, written under the
    ''' hyphenated name in its attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05064A-A5475")>  _
    Public Property Q05A05064AA5475() As String
        Get
            Return Me.q05A05064AA5475Field
        End Get
        Set
            Me.q05A05064AA5475Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05064A-A5476")>  _
    Public Property Q05A05064AA5476() As String
        Get
            Return Me.q05A05064AA5476Field
        End Get
        Set
            Me.q05A05064AA5476Field = value
        End Set
    End Property
End Class

''' <summary>
''' Row for 05065A, with the same layout as the 05064A row but three text elements instead of four.
''' A5480 to A5482 are text, A5483 to A5486 are flagged amounts, and the row ends with its own list
''' of part lines.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoASNCTypeQ05A05065Alinha
    
    Private q05A05065AA5480Field As String
    
    Private q05A05065AA5481Field As String
    
    Private q05A05065AA5482Field As String
    
    ''' <summary>
    ''' As in the 05064A row, this Decimal holds 0 until it is assigned and is written only while
    ''' the Boolean declared after it is True.
    ''' </summary>
    Private q05A05065AA5483Field As Decimal
    
    Private q05A05065AA5483FieldSpecified As Boolean
    
    Private q05A05065AA5484Field As Decimal
    
    Private q05A05065AA5484FieldSpecified As Boolean
    
    Private q05A05065AA5485Field As Decimal
    
    Private q05A05065AA5485FieldSpecified As Boolean
    
    Private q05A05065AA5486Field As Decimal
    
    Private q05A05065AA5486FieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds entries of the 05065A part-line class, not the 05064A one. The two are separate types
    ''' even though their shape matches, so entries cannot be moved between the lists without
    ''' copying their values into a new object.
    ''' </summary>
    Private q05A05065ApartIndlistaField() As AnexoASNCTypeQ05A05065AlinhaQ05A05065ApartIndlinha
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05065A-A5480")>  _
    Public Property Q05A05065AA5480() As String
        Get
            Return Me.q05A05065AA5480Field
        End Get
        Set
            Me.q05A05065AA5480Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05065A-A5481")>  _
    Public Property Q05A05065AA5481() As String
        Get
            Return Me.q05A05065AA5481Field
        End Get
        Set
            Me.q05A05065AA5481Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05065A-A5482")>  _
    Public Property Q05A05065AA5482() As String
        Get
            Return Me.q05A05065AA5482Field
        End Get
        Set
            Me.q05A05065AA5482Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05065A-A5483")>  _
    Public Property Q05A05065AA5483() As Decimal
        Get
            Return Me.q05A05065AA5483Field
        End Get
        Set
            Me.q05A05065AA5483Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Set this True along with assigning A5483, or the assigned amount is silently dropped from
    ''' the output. A row read from XML has it True only when the element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05065AA5483Specified() As Boolean
        Get
            Return Me.q05A05065AA5483FieldSpecified
        End Get
        Set
            Me.q05A05065AA5483FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05065A-A5484")>  _
    Public Property Q05A05065AA5484() As Decimal
        Get
            Return Me.q05A05065AA5484Field
        End Get
        Set
            Me.q05A05065AA5484Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05065AA5484Specified() As Boolean
        Get
            Return Me.q05A05065AA5484FieldSpecified
        End Get
        Set
            Me.q05A05065AA5484FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A5485 and A5486 repeat the same pattern, each with its own independent flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05065A-A5485")>  _
    Public Property Q05A05065AA5485() As Decimal
        Get
            Return Me.q05A05065AA5485Field
        End Get
        Set
            Me.q05A05065AA5485Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05065AA5485Specified() As Boolean
        Get
            Return Me.q05A05065AA5485FieldSpecified
        End Get
        Set
            Me.q05A05065AA5485FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05065A-A5486")>  _
    Public Property Q05A05065AA5486() As Decimal
        Get
            Return Me.q05A05065AA5486Field
        End Get
        Set
            Me.q05A05065AA5486Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05065AA5486Specified() As Boolean
        Get
            Return Me.q05A05065AA5486FieldSpecified
        End Get
        Set
            Me.q05A05065AA5486FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a Q05A-05065A-partInd-lista wrapper holding one Q05A-05065A-partInd-linha per
    ''' array entry. Nothing omits the wrapper, while an empty array still writes the wrapper with
    ''' no entries.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q05A-05065A-partInd-lista"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Q05A-05065A-partInd-linha", IsNullable:=false)>  _
    Public Property Q05A05065ApartIndlista() As AnexoASNCTypeQ05A05065AlinhaQ05A05065ApartIndlinha()
        Get
            ' Hands back the stored array reference, so edits made through it are shared with this
            ' row, just as for the 05064A list.
            Return Me.q05A05065ApartIndlistaField
        End Get
        Set
            Me.q05A05065ApartIndlistaField = value
        End Set
    End Property
End Class

''' <summary>
''' Part line nested under a 05065A row, made only of the three text elements A5487 to A5489. Each
''' is left out of the XML while it is Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoASNCTypeQ05A05065AlinhaQ05A05065ApartIndlinha
    
    Private q05A05065AA5487Field As String
    
    Private q05A05065AA5488Field As String
    
    Private q05A05065AA5489Field As String
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05065A-A5487")>  _
    Public Property Q05A05065AA5487() As String
        Get
            Return Me.q05A05065AA5487Field
        End Get
        Set
            Me.q05A05065AA5487Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05065A-A5488")>  _
    Public Property Q05A05065AA5488() As String
        Get
            Return Me.q05A05065AA5488Field
        End Get
        Set
            Me.q05A05065AA5488Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05065A-A5489")>  _
    Public Property Q05A05065AA5489() As String
        Get
            Return Me.q05A05065AA5489Field
        End Get
        Set
            Me.q05A05065AA5489Field = value
        End Set
    End Property
End Class

''' <summary>
''' Row for 05066A with three text elements and two flagged amounts, and no nested list. Each amount
''' is written only when its Specified flag is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoASNCTypeQ05A05066Alinha
    
    Private q05A05066AA5493Field As String
    
    Private q05A05066AA5494Field As String
    
    Private q05A05066AA5495Field As String
    
    ''' <summary>
    ''' On reading, the serializer sets this flag True when A5496 is present. A value of 0 with the
    ''' flag True therefore means an explicit zero in the document, while 0 with the flag False
    ''' means the element was absent.
    ''' </summary>
    Private q05A05066AA5496Field As Decimal
    
    Private q05A05066AA5496FieldSpecified As Boolean
    
    Private q05A05066AA5497Field As Decimal
    
    Private q05A05066AA5497FieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05066A-A5493")>  _
    Public Property Q05A05066AA5493() As String
        Get
            Return Me.q05A05066AA5493Field
        End Get
        Set
            Me.q05A05066AA5493Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05066A-A5494")>  _
    Public Property Q05A05066AA5494() As String
        Get
            Return Me.q05A05066AA5494Field
        End Get
        Set
            Me.q05A05066AA5494Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05066A-A5495")>  _
    Public Property Q05A05066AA5495() As String
        Get
            Return Me.q05A05066AA5495Field
        End Get
        Set
            Me.q05A05066AA5495Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05066A-A5496")>  _
    Public Property Q05A05066AA5496() As Decimal
        Get
            Return Me.q05A05066AA5496Field
        End Get
        Set
            Me.q05A05066AA5496Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05066AA5496Specified() As Boolean
        Get
            Return Me.q05A05066AA5496FieldSpecified
        End Get
        Set
            Me.q05A05066AA5496FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A5497 follows the same rule independently of A5496, so a row may carry either amount alone,
    ''' both, or neither.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05066A-A5497")>  _
    Public Property Q05A05066AA5497() As Decimal
        Get
            Return Me.q05A05066AA5497Field
        End Get
        Set
            Me.q05A05066AA5497Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05066AA5497Specified() As Boolean
        Get
            Return Me.q05A05066AA5497FieldSpecified
        End Get
        Set
            Me.q05A05066AA5497FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Row for 05067A, shaped like the 05066A row: the text elements A5498 to A5500 followed by the
''' flagged amounts A5501 and A5502.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoASNCTypeQ05A05067Alinha
    
    Private q05A05067AA5498Field As String
    
    Private q05A05067AA5499Field As String
    
    Private q05A05067AA5500Field As String
    
    Private q05A05067AA5501Field As Decimal
    
    Private q05A05067AA5501FieldSpecified As Boolean
    
    Private q05A05067AA5502Field As Decimal
    
    Private q05A05067AA5502FieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05067A-A5498")>  _
    Public Property Q05A05067AA5498() As String
        Get
            Return Me.q05A05067AA5498Field
        End Get
        Set
            Me.q05A05067AA5498Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05067A-A5499")>  _
    Public Property Q05A05067AA5499() As String
        Get
            Return Me.q05A05067AA5499Field
        End Get
        Set
            Me.q05A05067AA5499Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05067A-A5500")>  _
    Public Property Q05A05067AA5500() As String
        Get
            Return Me.q05A05067AA5500Field
        End Get
        Set
            Me.q05A05067AA5500Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A changed amount still needs Q05A05067AA5501Specified set True before it is written. Setting
    ''' the flag False later removes the element from the output without clearing the stored value,
    ''' so the old number reappears if the flag is set again.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05067A-A5501")>  _
    Public Property Q05A05067AA5501() As Decimal
        Get
            Return Me.q05A05067AA5501Field
        End Get
        Set
            Me.q05A05067AA5501Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05067AA5501Specified() As Boolean
        Get
            Return Me.q05A05067AA5501FieldSpecified
        End Get
        Set
            Me.q05A05067AA5501FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A5502 is independent of A5501. Its flag must be managed separately, even when both amounts
    ''' are filled in together.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05067A-A5502")>  _
    Public Property Q05A05067AA5502() As Decimal
        Get
            Return Me.q05A05067AA5502Field
        End Get
        Set
            Me.q05A05067AA5502Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05067AA5502Specified() As Boolean
        Get
            Return Me.q05A05067AA5502FieldSpecified
        End Get
        Set
            Me.q05A05067AA5502FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Row for 050603B with five text elements, two flagged amounts and two flagged dates. The element
''' names carry a hyphenated suffix, as in A6110-1, which the property names drop.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoASNCTypeQ05A050603Blinha
    
    ''' <summary>
    ''' The five text values are stored as Strings, so any digits or codes they hold are neither
    ''' parsed nor checked by this class.
    ''' </summary>
    Private q05A050603BA61101Field As String
    
    Private q05A050603BA61102Field As String
    
    Private q05A050603BA61103Field As String
    
    Private q05A050603BA61104Field As String
    
    Private q05A050603BA61105Field As String
    
    ''' <summary>
    ''' The two amounts A6110-6 and A6110-7 use the same Decimal-plus-flag pairing as the other
    ''' rows.
    ''' </summary>
    Private q05A050603BA61106Field As Decimal
    
    Private q05A050603BA61106FieldSpecified As Boolean
    
    Private q05A050603BA61107Field As Decimal
    
    Private q05A050603BA61107FieldSpecified As Boolean
    
    ''' <summary>
    ''' A Date defaults to Date.MinValue rather than Nothing, so like the amounts it relies on its
    ''' Specified flag to be left out of the XML.
    ''' </summary>
    Private q05A050603BA61108Field As Date
    
    Private q05A050603BA61108FieldSpecified As Boolean
    
    Private q05A050603BA61109Field As Date
    
    Private q05A050603BA61109FieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050603B-A6110-1")>  _
    Public Property Q05A050603BA61101() As String
        Get
            Return Me.q05A050603BA61101Field
        End Get
        Set
            Me.q05A050603BA61101Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050603B-A6110-2")>  _
    Public Property Q05A050603BA61102() As String
        Get
            Return Me.q05A050603BA61102Field
        End Get
        Set
            Me.q05A050603BA61102Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050603B-A6110-3")>  _
    Public Property Q05A050603BA61103() As String
        Get
            Return Me.q05A050603BA61103Field
        End Get
        Set
            Me.q05A050603BA61103Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050603B-A6110-4")>  _
    Public Property Q05A050603BA61104() As String
        Get
            Return Me.q05A050603BA61104Field
        End Get
        Set
            Me.q05A050603BA61104Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050603B-A6110-5")>  _
    Public Property Q05A050603BA61105() As String
        Get
            Return Me.q05A050603BA61105Field
        End Get
        Set
            Me.q05A050603BA61105Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050603B-A6110-6")>  _
    Public Property Q05A050603BA61106() As Decimal
        Get
            Return Me.q05A050603BA61106Field
        End Get
        Set
            Me.q05A050603BA61106Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A050603BA61106Specified() As Boolean
        Get
            Return Me.q05A050603BA61106FieldSpecified
        End Get
        Set
            Me.q05A050603BA61106FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050603B-A6110-7")>  _
    Public Property Q05A050603BA61107() As Decimal
        Get
            Return Me.q05A050603BA61107Field
        End Get
        Set
            Me.q05A050603BA61107Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A050603BA61107Specified() As Boolean
        Get
            Return Me.q05A050603BA61107FieldSpecified
        End Get
        Set
            Me.q05A050603BA61107FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' With DataType date, the serializer writes only the calendar part in yyyy-MM-dd form. A value
    ''' that carries a time such as 14:30 reads back as midnight of the same day, so the time of day
    ''' never survives a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050603B-A6110-8", DataType:="date")>  _
    Public Property Q05A050603BA61108() As Date
        Get
            Return Me.q05A050603BA61108Field
        End Get
        Set
            Me.q05A050603BA61108Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for A6110-8 to be written. Reading a document without the element leaves it
    ''' False and the date at Date.MinValue.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A050603BA61108Specified() As Boolean
        Get
            Return Me.q05A050603BA61108FieldSpecified
        End Get
        Set
            Me.q05A050603BA61108FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A6110-9 follows the same date-only rule with its own flag, so either date can be sent
    ''' without the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050603B-A6110-9", DataType:="date")>  _
    Public Property Q05A050603BA61109() As Date
        Get
            Return Me.q05A050603BA61109Field
        End Get
        Set
            Me.q05A050603BA61109Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A050603BA61109Specified() As Boolean
        Get
            Return Me.q05A050603BA61109FieldSpecified
        End Get
        Set
            Me.q05A050603BA61109FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Row for 050604B, mixing text, flagged amounts, two flagged Integer elements and two flagged
''' dates. Its Integer elements use names ending in -1-2, and the property names simply drop the
''' hyphens.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoASNCTypeQ05A050604Blinha
    
    Private q05A050604BA61121Field As String
    
    Private q05A050604BA61122Field As String
    
    Private q05A050604BA61123Field As String
    
    Private q05A050604BA61124Field As String
    
    Private q05A050604BA61125Field As String
    
    ''' <summary>
    ''' This is the only amount in the first part of the row, and it sits between plain text values,
    ''' so it is the one early member that needs its flag set to be written.
    ''' </summary>
    Private q05A050604BA61126Field As Decimal
    
    Private q05A050604BA61126FieldSpecified As Boolean
    
    Private q05A050604BA61127Field As String
    
    ''' <summary>
    ''' Integer backing value. Since 0 is a valid stored number, only the flag declared after it
    ''' decides whether the element appears.
    ''' </summary>
    Private q05A050604BA6112812Field As Integer
    
    Private q05A050604BA6112812FieldSpecified As Boolean
    
    Private q05A050604BA61129Field As String
    
    Private q05A050604BA61121012Field As Integer
    
    Private q05A050604BA61121012FieldSpecified As Boolean
    
    Private q05A050604BA611211Field As Decimal
    
    Private q05A050604BA611211FieldSpecified As Boolean
    
    Private q05A050604BA611212Field As Decimal
    
    Private q05A050604BA611212FieldSpecified As Boolean
    
    Private q05A050604BA611213Field As Date
    
    Private q05A050604BA611213FieldSpecified As Boolean
    
    Private q05A050604BA611214Field As Date
    
    Private q05A050604BA611214FieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050604B-A6112-1")>  _
    Public Property Q05A050604BA61121() As String
        Get
            Return Me.q05A050604BA61121Field
        End Get
        Set
            Me.q05A050604BA61121Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050604B-A6112-2")>  _
    Public Property Q05A050604BA61122() As String
        Get
            Return Me.q05A050604BA61122Field
        End Get
        Set
            Me.q05A050604BA61122Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050604B-A6112-3")>  _
    Public Property Q05A050604BA61123() As String
        Get
            Return Me.q05A050604BA61123Field
        End Get
        Set
            Me.q05A050604BA61123Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050604B-A6112-4")>  _
    Public Property Q05A050604BA61124() As String
        Get
            Return Me.q05A050604BA61124Field
        End Get
        Set
            Me.q05A050604BA61124Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050604B-A6112-5")>  _
    Public Property Q05A050604BA61125() As String
        Get
            Return Me.q05A050604BA61125Field
        End Get
        Set
            Me.q05A050604BA61125Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050604B-A6112-6")>  _
    Public Property Q05A050604BA61126() As Decimal
        Get
            Return Me.q05A050604BA61126Field
        End Get
        Set
            Me.q05A050604BA61126Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A050604BA61126Specified() As Boolean
        Get
            Return Me.q05A050604BA61126FieldSpecified
        End Get
        Set
            Me.q05A050604BA61126FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050604B-A6112-7")>  _
    Public Property Q05A050604BA61127() As String
        Get
            Return Me.q05A050604BA61127Field
        End Get
        Set
            Me.q05A050604BA61127Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name is Q05A-050604B-A6112-8-1-2, while its neighbours are A6112-7 and A6112-9.
    ''' The serializer follows these attribute strings, so the name must be kept exactly as written
    ''' here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050604B-A6112-8-1-2")>  _
    Public Property Q05A050604BA6112812() As Integer
        Get
            Return Me.q05A050604BA6112812Field
        End Get
        Set
            Me.q05A050604BA6112812Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' With this flag True and the value left at 0, the element is written as 0. Set the flag only
    ''' when a number was actually entered.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A050604BA6112812Specified() As Boolean
        Get
            Return Me.q05A050604BA6112812FieldSpecified
        End Get
        Set
            Me.q05A050604BA6112812FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050604B-A6112-9")>  _
    Public Property Q05A050604BA61129() As String
        Get
            Return Me.q05A050604BA61129Field
        End Get
        Set
            Me.q05A050604BA61129Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same Integer rule as A6112-8-1-2. Because the type is Integer, a value read from XML must be
    ''' a whole number that fits in Int32, or deserialization fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050604B-A6112-10-1-2")>  _
    Public Property Q05A050604BA61121012() As Integer
        Get
            Return Me.q05A050604BA61121012Field
        End Get
        Set
            Me.q05A050604BA61121012Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A050604BA61121012Specified() As Boolean
        Get
            Return Me.q05A050604BA61121012FieldSpecified
        End Get
        Set
            Me.q05A050604BA61121012FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A6112-11 and A6112-12 are flagged Decimals, like the amounts in the other rows, and each is
    ''' written only while its own flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050604B-A6112-11")>  _
    Public Property Q05A050604BA611211() As Decimal
        Get
            Return Me.q05A050604BA611211Field
        End Get
        Set
            Me.q05A050604BA611211Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A050604BA611211Specified() As Boolean
        Get
            Return Me.q05A050604BA611211FieldSpecified
        End Get
        Set
            Me.q05A050604BA611211FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050604B-A6112-12")>  _
    Public Property Q05A050604BA611212() As Decimal
        Get
            Return Me.q05A050604BA611212Field
        End Get
        Set
            Me.q05A050604BA611212Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A050604BA611212Specified() As Boolean
        Get
            Return Me.q05A050604BA611212FieldSpecified
        End Get
        Set
            Me.q05A050604BA611212FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written date-only, like the 050603B dates, so any time of day stored here is dropped on
    ''' output and comes back as midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050604B-A6112-13", DataType:="date")>  _
    Public Property Q05A050604BA611213() As Date
        Get
            Return Me.q05A050604BA611213Field
        End Get
        Set
            Me.q05A050604BA611213Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A050604BA611213Specified() As Boolean
        Get
            Return Me.q05A050604BA611213FieldSpecified
        End Get
        Set
            Me.q05A050604BA611213FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-050604B-A6112-14", DataType:="date")>  _
    Public Property Q05A050604BA611214() As Date
        Get
            Return Me.q05A050604BA611214Field
        End Get
        Set
            Me.q05A050604BA611214Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last flag of the row. As with the others, XmlIgnore keeps it out of the XML, and its name is
    ''' what ties it to Q05A050604BA611214.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A050604BA611214Specified() As Boolean
        Get
            Return Me.q05A050604BA611214FieldSpecified
        End Get
        Set
            Me.q05A050604BA611214FieldSpecified = value
        End Set
    End Property
End Class
