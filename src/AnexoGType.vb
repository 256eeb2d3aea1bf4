' Holds plain data classes that XmlSerializer maps to and from XML elements in the schema
' namespace named on each type, with one class for each element that has child elements. Each
' public property is bound to one child element by the name in its XmlElement attribute, and its
' private field is its only storage, so a read returns exactly what was last set or deserialized,
' with no conversion or checking. Most value-type properties are paired with an XmlIgnore Boolean
' whose name ends in Specified. The serializer reads that flag to decide whether to write the
' element and sets it when the element is read, so callers must set both. AnexoGType is the only
' named, non-anonymous type here and the only one holding a nested collection.
Imports System.Xml.Serialization

''' <summary>
''' AnonymousType:=true marks this type as having no schema type name of its own, so it is
''' serialized only as the content of whichever element holds it. Serializable lets runtime
''' serialization carry the private fields, Specified flags included.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoHTypeQ030334listaQ030334linha
    
    ''' <summary>
    ''' A Short holds -32768 to 32767, so a document value outside that range makes deserialization
    ''' fail rather than being clipped.
    ''' </summary>
    Private q0303341Field As Short
    
    ''' <summary>
    ''' Defaults to False, so a new instance writes no Q03-03-4-1 element even though the field
    ''' already holds 0.
    ''' </summary>
    Private q0303341FieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-033-4-1")>  _
    Public Property Q0303341() As Short
        Get
            Return Me.q0303341Field
        End Get
        Set
            Me.q0303341Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer pairs this flag with Q0303341 by name. With Q0303341 = 0 and the flag False,
    ''' the element is left out. With the flag True, the output is
    ''' &lt;Q03-03-4-1&gt;0&lt;/Q03-03-4-1&gt;. On read, a missing element leaves both at their
    ''' defaults.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0303341Specified() As Boolean
        Get
            Return Me.q0303341FieldSpecified
        End Get
        Set
            Me.q0303341FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Maps four children. The first is a Short, the second is text, and the last two are Decimal
''' amounts, each value type with its own presence flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoHTypeQ04listaQ04linha
    
    ''' <summary>
    ''' Holds 0 until set or read. Whether 0 is meaningful output depends only on
    ''' q041FieldSpecified.
    ''' </summary>
    Private q041Field As Short
    
    Private q041FieldSpecified As Boolean
    
    ''' <summary>
    ''' A String needs no flag: a Nothing value makes the serializer omit the Q04-2 element, and an
    ''' absent element leaves it Nothing on read.
    ''' </summary>
    Private q042Field As String
    
    ''' <summary>
    ''' Decimal keeps the scale it was given, so 12.50D is written as 12.50 and 12.5D as 12.5. Both
    ''' use the invariant culture, with a dot as the separator.
    ''' </summary>
    Private q043Field As Decimal
    
    Private q043FieldSpecified As Boolean
    
    Private q044Field As Decimal
    
    Private q044FieldSpecified As Boolean
    
    ''' <summary>
    ''' Element names contain hyphens, which are not legal in identifiers. The XmlElement name is
    ''' therefore what ties this property to the document, and renaming the property alone does not
    ''' change the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-1")>  _
    Public Property Q041() As Short
        Get
            Return Me.q041Field
        End Get
        Set
            Me.q041Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q041Specified() As Boolean
        Get
            Return Me.q041FieldSpecified
        End Get
        Set
            Me.q041FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Any string, including an empty one, is written as given. Only Nothing suppresses the
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-2")>  _
    Public Property Q042() As String
        Get
            Return Me.q042Field
        End Get
        Set
            Me.q042Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this without also setting Q043Specified to True leaves the amount out of the output
    ''' entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-3")>  _
    Public Property Q043() As Decimal
        Get
            Return Me.q043Field
        End Get
        Set
            Me.q043Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Set to True by the serializer when a Q04-3 element is present on read, so callers can tell a
    ''' stated zero from an absent one.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q043Specified() As Boolean
        Get
            Return Me.q043FieldSpecified
        End Get
        Set
            Me.q043FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same pairing as Q043. The value and its flag are independent fields, so clearing the flag
    ''' does not reset the amount.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-4")>  _
    Public Property Q044() As Decimal
        Get
            Return Me.q044Field
        End Get
        Set
            Me.q044Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Governs only Q04-4. Each flag in this class affects just its own element, so rows can carry
    ''' any mix of present and absent amounts.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q044Specified() As Boolean
        Get
            Return Me.q044FieldSpecified
        End Get
        Set
            Me.q044FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Not anonymous, so this class carries a schema type name and can be referenced by type from other
''' elements. It combines an SByte option, eight Decimal amounts and one repeating list.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoGType
    
    ''' <summary>
    ''' SByte limits the option to -128 through 127, and the serializer rejects a document value
    ''' beyond that range.
    ''' </summary>
    Private q03031opcaoField As SByte
    
    ''' <summary>
    ''' Like every flag here, this starts False, so a freshly built instance serializes with no
    ''' Q03-031-opcao element.
    ''' </summary>
    Private q03031opcaoFieldSpecified As Boolean
    
    ''' <summary>
    ''' The amounts stored here are value types that start at 0 and are written only when their
    ''' matching flag is True.
    ''' </summary>
    Private q03G01Field As Decimal
    
    Private q03G01FieldSpecified As Boolean
    
    Private q03G02Field As Decimal
    
    Private q03G02FieldSpecified As Boolean
    
    Private q03G03Field As Decimal
    
    Private q03G03FieldSpecified As Boolean
    
    Private q03G04Field As Decimal
    
    Private q03G04FieldSpecified As Boolean
    
    Private q03G05Field As Decimal
    
    Private q03G05FieldSpecified As Boolean
    
    Private q03G06Field As Decimal
    
    Private q03G06FieldSpecified As Boolean
    
    ''' <summary>
    ''' Q03-G79 and Q03-G80 follow the same value-plus-flag pattern as Q03-G01 through Q03-G06.
    ''' </summary>
    Private q03G79Field As Decimal
    
    Private q03G79FieldSpecified As Boolean
    
    Private q03G80Field As Decimal
    
    Private q03G80FieldSpecified As Boolean
    
    ''' <summary>
    ''' Nothing by default. With Nothing, the Q03-034-lista wrapper is not written at all, which
    ''' differs from an empty array.
    ''' </summary>
    Private q03034listaField() As AnexoGTypeQ03034linha
    
    ''' <summary>
    ''' The option travels as a plain integer element. Its allowed values are not checked by this
    ''' class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-031-opcao")>  _
    Public Property Q03031opcao() As SByte
        Get
            Return Me.q03031opcaoField
        End Get
        Set
            Me.q03031opcaoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for Q03-031-opcao to appear, even when a non-zero option has been assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03031opcaoSpecified() As Boolean
        Get
            Return Me.q03031opcaoFieldSpecified
        End Get
        Set
            Me.q03031opcaoFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Amounts G01 through G80 share one pattern, so adding another means adding a Decimal field, a
    ''' Boolean field and both properties with matching names.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-G01")>  _
    Public Property Q03G01() As Decimal
        Get
            Return Me.q03G01Field
        End Get
        Set
            Me.q03G01Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer finds this flag by the property name Q03G01 plus Specified, so renaming
    ''' either half breaks the link silently.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03G01Specified() As Boolean
        Get
            Return Me.q03G01FieldSpecified
        End Get
        Set
            Me.q03G01FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-G02")>  _
    Public Property Q03G02() As Decimal
        Get
            Return Me.q03G02Field
        End Get
        Set
            Me.q03G02Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03G02Specified() As Boolean
        Get
            Return Me.q03G02FieldSpecified
        End Get
        Set
            Me.q03G02FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-G03")>  _
    Public Property Q03G03() As Decimal
        Get
            Return Me.q03G03Field
        End Get
        Set
            Me.q03G03Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03G03Specified() As Boolean
        Get
            Return Me.q03G03FieldSpecified
        End Get
        Set
            Me.q03G03FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-G04")>  _
    Public Property Q03G04() As Decimal
        Get
            Return Me.q03G04Field
        End Get
        Set
            Me.q03G04Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03G04Specified() As Boolean
        Get
            Return Me.q03G04FieldSpecified
        End Get
        Set
            Me.q03G04FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-G05")>  _
    Public Property Q03G05() As Decimal
        Get
            Return Me.q03G05Field
        End Get
        Set
            Me.q03G05Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03G05Specified() As Boolean
        Get
            Return Me.q03G05FieldSpecified
        End Get
        Set
            Me.q03G05FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-G06")>  _
    Public Property Q03G06() As Decimal
        Get
            Return Me.q03G06Field
        End Get
        Set
            Me.q03G06Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03G06Specified() As Boolean
        Get
            Return Me.q03G06FieldSpecified
        End Get
        Set
            Me.q03G06FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized after G06 in the output the serializer produces for this type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-G79")>  _
    Public Property Q03G79() As Decimal
        Get
            Return Me.q03G79Field
        End Get
        Set
            Me.q03G79Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03G79Specified() As Boolean
        Get
            Return Me.q03G79FieldSpecified
        End Get
        Set
            Me.q03G79FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other amounts, this is stored exactly as assigned, with no rounding applied here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-G80")>  _
    Public Property Q03G80() As Decimal
        Get
            Return Me.q03G80Field
        End Get
        Set
            Me.q03G80Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03G80Specified() As Boolean
        Get
            Return Me.q03G80FieldSpecified
        End Get
        Set
            Me.q03G80FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray names the wrapper element and XmlArrayItem names each child. An array of two rows
    ''' writes one Q03-034-lista containing two Q03-034-linha elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q03-034-lista"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Q03-034-linha", IsNullable:=false)>  _
    Public Property Q03034lista() As AnexoGTypeQ03034linha()
        Get
            ' Returns the stored array reference itself, so changing its elements changes what
            ' this object will serialize.
            Return Me.q03034listaField
        End Get
        Set
            ' Replacing the array drops the previous rows. Assigning Nothing removes the wrapper
            ' element from the output.
            Me.q03034listaField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps one entry of the Q03-034 list: a text identifier plus five Decimal amounts, each amount
''' with its own presence flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoGTypeQ03034linha
    
    ''' <summary>
    ''' Held as text rather than a numeric type, so its length is not bounded by Short or Integer.
    ''' </summary>
    Private q030341Field As String
    
    Private q030342Field As Decimal
    
    Private q030342FieldSpecified As Boolean
    
    Private q030343Field As Decimal
    
    Private q030343FieldSpecified As Boolean
    
    Private q030344Field As Decimal
    
    Private q030344FieldSpecified As Boolean
    
    Private q030345Field As Decimal
    
    Private q030345FieldSpecified As Boolean
    
    Private q030346Field As Decimal
    
    Private q030346FieldSpecified As Boolean
    
    ''' <summary>
    ''' DataType positiveInteger declares the XML type for the text. The property itself performs no
    ''' digit or sign check when assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-034-1", DataType:="positiveInteger")>  _
    Public Property Q030341() As String
        Get
            Return Me.q030341Field
        End Get
        Set
            Me.q030341Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each of the five amounts in the row is independent. A row can omit any subset by leaving the
    ''' matching flags False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-034-2")>  _
    Public Property Q030342() As Decimal
        Get
            Return Me.q030342Field
        End Get
        Set
            Me.q030342Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Checked by the serializer before writing Q03-034-2. Set it alongside Q030342 whenever the
    ''' amount should appear.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q030342Specified() As Boolean
        Get
            Return Me.q030342FieldSpecified
        End Get
        Set
            Me.q030342FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-034-3")>  _
    Public Property Q030343() As Decimal
        Get
            Return Me.q030343Field
        End Get
        Set
            Me.q030343Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q030343Specified() As Boolean
        Get
            Return Me.q030343FieldSpecified
        End Get
        Set
            Me.q030343FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-034-4")>  _
    Public Property Q030344() As Decimal
        Get
            Return Me.q030344Field
        End Get
        Set
            Me.q030344Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q030344Specified() As Boolean
        Get
            Return Me.q030344FieldSpecified
        End Get
        Set
            Me.q030344FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-034-5")>  _
    Public Property Q030345() As Decimal
        Get
            Return Me.q030345Field
        End Get
        Set
            Me.q030345Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q030345Specified() As Boolean
        Get
            Return Me.q030345FieldSpecified
        End Get
        Set
            Me.q030345FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The last amount in the row, under the same value-plus-flag rule.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-034-6")>  _
    Public Property Q030346() As Decimal
        Get
            Return Me.q030346Field
        End Get
        Set
            Me.q030346Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q030346Specified() As Boolean
        Get
            Return Me.q030346FieldSpecified
        End Get
        Set
            Me.q030346FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Maps an element with a single optional Short child, Q09-2-1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoITypeQ092linha
    
    ''' <summary>
    ''' Limited to the Short range, and written only when q0921FieldSpecified is True.
    ''' </summary>
    Private q0921Field As Short
    
    Private q0921FieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-2-1")>  _
    Public Property Q0921() As Short
        Get
            Return Me.q0921Field
        End Get
        Set
            Me.q0921Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Without this flag set, an instance of this class serializes as an element with no children.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0921Specified() As Boolean
        Get
            Return Me.q0921FieldSpecified
        End Get
        Set
            Me.q0921FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Maps one Q09 entry: two text fields first, then seven optional Decimal amounts.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoITypeQ09linha
    
    ''' <summary>
    ''' Kept as text under the positiveInteger data type, so leading digits and length pass through
    ''' unchanged.
    ''' </summary>
    Private q09nifField As String
    
    ''' <summary>
    ''' A plain string with no flag. Nothing omits Q09-natureza, and any other value is written
    ''' verbatim.
    ''' </summary>
    Private q09naturezaField As String
    
    Private q091Field As Decimal
    
    Private q091FieldSpecified As Boolean
    
    Private q092Field As Decimal
    
    Private q092FieldSpecified As Boolean
    
    Private q093Field As Decimal
    
    Private q093FieldSpecified As Boolean
    
    Private q094Field As Decimal
    
    Private q094FieldSpecified As Boolean
    
    Private q095Field As Decimal
    
    Private q095FieldSpecified As Boolean
    
    Private q096Field As Decimal
    
    Private q096FieldSpecified As Boolean
    
    Private q097Field As Decimal
    
    Private q097FieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-nif", DataType:="positiveInteger")>  _
    Public Property Q09nif() As String
        Get
            Return Me.q09nifField
        End Get
        Set
            Me.q09nifField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-natureza")>  _
    Public Property Q09natureza() As String
        Get
            Return Me.q09naturezaField
        End Get
        Set
            Me.q09naturezaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The seven amounts Q09-1 to Q09-7 each need their Specified flag set to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-1")>  _
    Public Property Q091() As Decimal
        Get
            Return Me.q091Field
        End Get
        Set
            Me.q091Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Default False. Deserialization sets it True only when a Q09-1 element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q091Specified() As Boolean
        Get
            Return Me.q091FieldSpecified
        End Get
        Set
            Me.q091FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-2")>  _
    Public Property Q092() As Decimal
        Get
            Return Me.q092Field
        End Get
        Set
            Me.q092Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q092Specified() As Boolean
        Get
            Return Me.q092FieldSpecified
        End Get
        Set
            Me.q092FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-3")>  _
    Public Property Q093() As Decimal
        Get
            Return Me.q093Field
        End Get
        Set
            Me.q093Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q093Specified() As Boolean
        Get
            Return Me.q093FieldSpecified
        End Get
        Set
            Me.q093FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-4")>  _
    Public Property Q094() As Decimal
        Get
            Return Me.q094Field
        End Get
        Set
            Me.q094Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q094Specified() As Boolean
        Get
            Return Me.q094FieldSpecified
        End Get
        Set
            Me.q094FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-5")>  _
    Public Property Q095() As Decimal
        Get
            Return Me.q095Field
        End Get
        Set
            Me.q095Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q095Specified() As Boolean
        Get
            Return Me.q095FieldSpecified
        End Get
        Set
            Me.q095FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-6")>  _
    Public Property Q096() As Decimal
        Get
            Return Me.q096Field
        End Get
        Set
            Me.q096Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q096Specified() As Boolean
        Get
            Return Me.q096FieldSpecified
        End Get
        Set
            Me.q096FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-7")>  _
    Public Property Q097() As Decimal
        Get
            Return Me.q097Field
        End Get
        Set
            Me.q097Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q097Specified() As Boolean
        Get
            Return Me.q097FieldSpecified
        End Get
        Set
            Me.q097FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Maps one Q12 entry: a positiveInteger text value, a Decimal, an Integer and a trailing text
''' value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoITypeQ12linha
    
    ''' <summary>
    ''' Text under the positiveInteger data type, like the other identifier fields in this file.
    ''' </summary>
    Private q12I419Field As String
    
    Private q12I401Field As Decimal
    
    Private q12I401FieldSpecified As Boolean
    
    ''' <summary>
    ''' Integer allows values up to 2147483647. Larger document values fail deserialization.
    ''' </summary>
    Private q12I420Field As Integer
    
    Private q12I420FieldSpecified As Boolean
    
    Private q12I421Field As String
    
    ''' <summary>
    ''' Only Q12-I419 and Q12-I421 lack flags, because strings signal absence through Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q12-I419", DataType:="positiveInteger")>  _
    Public Property Q12I419() As String
        Get
            Return Me.q12I419Field
        End Get
        Set
            Me.q12I419Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q12-I401")>  _
    Public Property Q12I401() As Decimal
        Get
            Return Me.q12I401Field
        End Get
        Set
            Me.q12I401Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q12I401Specified() As Boolean
        Get
            Return Me.q12I401FieldSpecified
        End Get
        Set
            Me.q12I401FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written only when Q12I420Specified is True, even when the value is non-zero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q12-I420")>  _
    Public Property Q12I420() As Integer
        Get
            Return Me.q12I420Field
        End Get
        Set
            Me.q12I420Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q12I420Specified() As Boolean
        Get
            Return Me.q12I420FieldSpecified
        End Get
        Set
            Me.q12I420FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Free text with no flag and no data type. Nothing omits it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q12-I421")>  _
    Public Property Q12I421() As String
        Get
            Return Me.q12I421Field
        End Get
        Set
            Me.q12I421Field = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps a single text child, so each instance carries one Q17-I520 value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoITypeQ17I520linha
    
    ''' <summary>
    ''' Starts as Nothing, so an untouched instance writes an empty element.
    ''' </summary>
    Private q17I520Field As String
    
    ''' <summary>
    ''' Any string is written as given. Only Nothing removes the child element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q17-I520")>  _
    Public Property Q17I520() As String
        Get
            Return Me.q17I520Field
        End Get
        Set
            Me.q17I520Field = value
        End Set
    End Property
End Class
