''' <summary>
''' Maps the root tax-declaration XML document for XmlSerializer. An IESDA instance holds a cover
''' section (Rosto), a run of optional annexes and five attributes on the root element, all in one
''' target namespace. Data flows in one direction at a time: a caller fills the object graph and
''' serializes it, or deserialization builds the graph from XML. RostoType, RostoTypeQ101linha and
''' AnexoTType supply the nested parts. Every property only wraps a private field and checks
''' nothing, so validity against the schema is left to callers. In RostoType, value-type elements
''' are paired with Specified flags that the serializer reads to decide whether to write them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015"),  _
 System.Xml.Serialization.XmlRootAttribute("IES-DA", [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015", IsNullable:=false)>  _
Public Class IESDA
    
    ''' <summary>
    ''' Backing store for the Rosto element; while it is Nothing the serializer writes no Rosto
    ''' element at all.
    ''' </summary>
    Private rostoField As RostoType
    
    ''' <summary>
    ''' Holds an AnexoAType or an AnexoASNCType, or Nothing; the object's runtime type, not a flag,
    ''' decides which element name the Item property produces.
    ''' </summary>
    Private itemField As Object
    
    ''' <summary>
    ''' Each array entry becomes its own AnexoB element directly under the root, with no wrapper
    ''' element; Nothing or an empty array writes no AnexoB element.
    ''' </summary>
    Private anexoBField() As AnexoBType
    
    Private anexoA1Field As AnexoA1Type
    
    Private anexoB1Field As AnexoB1Type
    
    ''' <summary>
    ''' Second single-slot choice field, holding an AnexoCPCES2008Type or an AnexoCType; because one
    ''' field holds the choice, at most one of those two elements can be written.
    ''' </summary>
    Private item1Field As Object
    
    Private anexoC1Field As AnexoC1Type
    
    Private anexoDField As AnexoDType
    
    Private anexoEField As AnexoEType
    
    Private anexoFField As AnexoFType
    
    Private anexoGField As AnexoGType
    
    Private anexoIField As AnexoIType
    
    Private anexoLField As AnexoLType
    
    ''' <summary>
    ''' Repeated-element array, same flattening as anexoBField: three entries give three sibling
    ''' AnexoM elements.
    ''' </summary>
    Private anexoMField() As AnexoMType
    
    Private anexoNField As AnexoNType
    
    Private anexoOField As AnexoOType
    
    Private anexoPField As AnexoPType
    
    Private anexoQField() As AnexoQType
    
    ''' <summary>
    ''' Third choice field, holding an AnexoRSNCType or an AnexoRType.
    ''' </summary>
    Private item2Field As Object
    
    Private anexoSField() As AnexoSType
    
    Private anexoTField As AnexoTType
    
    ''' <summary>
    ''' A Short with no Specified companion, so the versao attribute is written even when never
    ''' assigned, as 0 in that case.
    ''' </summary>
    Private versaoField As Short
    
    ''' <summary>
    ''' The serializer handles this as text, although the attribute is declared positiveInteger; the
    ''' setter stores any string, so keeping it to digits of a positive number is up to the caller.
    ''' </summary>
    Private nifField As String
    
    ''' <summary>
    ''' The year attribute is held as a String rather than a number or Date, so its exact text is
    ''' what gets written.
    ''' </summary>
    Private anoField As String
    
    Private niftocField As String
    
    Private nifrepresentanteField As String
    
    ''' <summary>
    ''' With no XmlElement attribute the element name is the property name, Rosto, in the class
    ''' namespace. Elements are written in property declaration order, so this one comes first under
    ''' the root.
    ''' </summary>
    Public Property Rosto() As RostoType
        Get
            Return Me.rostoField
        End Get
        Set
            Me.rostoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The two XmlElement attributes make a choice. On write, an AnexoAType value is emitted as
    ''' AnexoA and an AnexoASNCType value as AnexoASNC. On read, whichever of those names appears
    ''' decides the type created. Because the property is typed Object, assigning any other type
    ''' compiles, but Serialize then throws InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AnexoA", GetType(AnexoAType)),  _
     System.Xml.Serialization.XmlElementAttribute("AnexoASNC", GetType(AnexoASNCType))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Since the elements are repeated rather than wrapped, a document with two consecutive AnexoB
    ''' elements reads back as a two-entry array in document order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AnexoB")>  _
    Public Property AnexoB() As AnexoBType()
        Get
            Return Me.anexoBField
        End Get
        Set
            Me.anexoBField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Placed after the AnexoB run and before the Item1 choice. Moving this property in the class
    ''' moves its element in the output, and that can break the schema's element sequence.
    ''' </summary>
    Public Property AnexoA1() As AnexoA1Type
        Get
            Return Me.anexoA1Field
        End Get
        Set
            Me.anexoA1Field = value
        End Set
    End Property
    
    Public Property AnexoB1() As AnexoB1Type
        Get
            Return Me.anexoB1Field
        End Get
        Set
            Me.anexoB1Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same choice pattern as Item: AnexoCPCES2008Type maps to AnexoCPCES2008 and AnexoCType to
    ''' AnexoC. A value of any other type fails at serialization, not at assignment.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AnexoCPCES2008", GetType(AnexoCPCES2008Type)),  _
     System.Xml.Serialization.XmlElementAttribute("AnexoC", GetType(AnexoCType))>  _
    Public Property Item1() As Object
        Get
            Return Me.item1Field
        End Get
        Set
            Me.item1Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A single optional annex; Nothing omits it, and an empty instance still writes an element
    ''' with whatever its own members produce.
    ''' </summary>
    Public Property AnexoC1() As AnexoC1Type
        Get
            Return Me.anexoC1Field
        End Get
        Set
            Me.anexoC1Field = value
        End Set
    End Property
    
    Public Property AnexoD() As AnexoDType
        Get
            Return Me.anexoDField
        End Get
        Set
            Me.anexoDField = value
        End Set
    End Property
    
    Public Property AnexoE() As AnexoEType
        Get
            Return Me.anexoEField
        End Get
        Set
            Me.anexoEField = value
        End Set
    End Property
    
    Public Property AnexoF() As AnexoFType
        Get
            Return Me.anexoFField
        End Get
        Set
            Me.anexoFField = value
        End Set
    End Property
    
    Public Property AnexoG() As AnexoGType
        Get
            Return Me.anexoGField
        End Get
        Set
            Me.anexoGField = value
        End Set
    End Property
    
    Public Property AnexoI() As AnexoIType
        Get
            Return Me.anexoIField
        End Get
        Set
            Me.anexoIField = value
        End Set
    End Property
    
    Public Property AnexoL() As AnexoLType
        Get
            Return Me.anexoLField
        End Get
        Set
            Me.anexoLField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The explicit XmlElement name makes the array flatten into repeated AnexoM elements; without
    ''' it the array would be wrapped in a container element with default item names.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AnexoM")>  _
    Public Property AnexoM() As AnexoMType()
        Get
            Return Me.anexoMField
        End Get
        Set
            Me.anexoMField = value
        End Set
    End Property
    
    Public Property AnexoN() As AnexoNType
        Get
            Return Me.anexoNField
        End Get
        Set
            Me.anexoNField = value
        End Set
    End Property
    
    Public Property AnexoO() As AnexoOType
        Get
            Return Me.anexoOField
        End Get
        Set
            Me.anexoOField = value
        End Set
    End Property
    
    Public Property AnexoP() As AnexoPType
        Get
            Return Me.anexoPField
        End Get
        Set
            Me.anexoPField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Repeated AnexoQ elements, written in array order right after AnexoP.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AnexoQ")>  _
    Public Property AnexoQ() As AnexoQType()
        Get
            Return Me.anexoQField
        End Get
        Set
            Me.anexoQField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Choice between AnexoRSNC and AnexoR, resolved by the runtime type exactly as Item and Item1
    ''' are; it is written between AnexoQ and the AnexoS run.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AnexoRSNC", GetType(AnexoRSNCType)),  _
     System.Xml.Serialization.XmlElementAttribute("AnexoR", GetType(AnexoRType))>  _
    Public Property Item2() As Object
        Get
            Return Me.item2Field
        End Get
        Set
            Me.item2Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Repeated AnexoS elements; a Nothing entry inside the array is skipped rather than written as
    ''' an empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AnexoS")>  _
    Public Property AnexoS() As AnexoSType()
        Get
            Return Me.anexoSField
        End Get
        Set
            Me.anexoSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The last child element of the root; its content is the AnexoTType list.
    ''' </summary>
    Public Property AnexoT() As AnexoTType
        Get
            Return Me.anexoTField
        End Get
        Set
            Me.anexoTField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an attribute of the root element rather than as a child element. With no
    ''' Specified flag, it cannot be left out.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property versao() As Short
        Get
            Return Me.versaoField
        End Get
        Set
            Me.versaoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType marks the schema type the value must satisfy; the String setter accepts anything,
    ''' including Nothing, which leaves the attribute out.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
    Public Property nif() As String
        Get
            Return Me.nifField
        End Get
        Set
            Me.nifField = value
        End Set
    End Property
    
    ''' <summary>
    ''' gYear carried as a String, so the attribute text is written exactly as assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="gYear")>  _
    Public Property ano() As String
        Get
            Return Me.anoField
        End Get
        Set
            Me.anoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The XML attribute name has a hyphen, nif-toc, which a VB identifier cannot hold, so it is
    ''' named explicitly; renaming this property leaves the XML unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute("nif-toc", DataType:="positiveInteger")>  _
    Public Property niftoc() As String
        Get
            Return Me.niftocField
        End Get
        Set
            Me.niftocField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Explicit hyphenated attribute name nif-representante, independent of the property name;
    ''' Nothing omits the attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute("nif-representante", DataType:="positiveInteger")>  _
    Public Property nifrepresentante() As String
        Get
            Return Me.nifrepresentanteField
        End Get
        Set
            Me.nifrepresentanteField = value
        End Set
    End Property
End Class

''' <summary>
''' Cover section of the declaration. It is a named schema type, unlike the anonymous root and line
''' types. Most members are optional scalars. Each Date, Short, UShort, SByte or Boolean value is
''' paired with a Specified flag, because a value type cannot be Nothing. Section 10 repeats one
''' pattern: a Boolean answer, optionally a list of line records, and for four of them a
''' regimeEspecial code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class RostoType
    
    ''' <summary>
    ''' Pairs with q011inicioFieldSpecified: the date is written only while that flag is True, so a
    ''' default Date is never emitted by accident.
    ''' </summary>
    Private q011inicioField As Date
    
    ''' <summary>
    ''' Defaults to False, so a freshly created RostoType writes no Q01-1-inicio element until a
    ''' caller sets this flag.
    ''' </summary>
    Private q011inicioFieldSpecified As Boolean
    
    Private q011fimField As Date
    
    Private q011fimFieldSpecified As Boolean
    
    ''' <summary>
    ''' Reference types such as this String need no Specified flag; Nothing is enough to omit the
    ''' element.
    ''' </summary>
    Private q01anoField As String
    
    ''' <summary>
    ''' A Short element gated by q02codSFFieldSpecified; 0 with the flag set writes a 0 element,
    ''' while 0 with the flag clear writes nothing.
    ''' </summary>
    Private q02codSFField As Short
    
    Private q02codSFFieldSpecified As Boolean
    
    Private q03nifField As String
    
    Private q041Field As String
    
    Private q042Field As Short
    
    Private q042FieldSpecified As Boolean
    
    Private q043Field As String
    
    ''' <summary>
    ''' Unsigned 16-bit, range 0 to 65535; negative numbers cannot be stored here.
    ''' </summary>
    Private q044Field As UShort
    
    Private q044FieldSpecified As Boolean
    
    ''' <summary>
    ''' The Booleans in question 6 each carry their own flag, so False and absent are distinct
    ''' states.
    ''' </summary>
    Private q061Field As Boolean
    
    Private q061FieldSpecified As Boolean
    
    Private q062Field As Boolean
    
    Private q062FieldSpecified As Boolean
    
    Private q063Field As Boolean
    
    Private q063FieldSpecified As Boolean
    
    Private q064Field As Boolean
    
    Private q064FieldSpecified As Boolean
    
    Private q065Field As Boolean
    
    Private q065FieldSpecified As Boolean
    
    ''' <summary>
    ''' SByte range is -128 to 127; assigning, for example, 200 fails in the conversion to SByte
    ''' with OverflowException before the setter runs.
    ''' </summary>
    Private q07opcaoField As SByte
    
    Private q07opcaoFieldSpecified As Boolean
    
    Private q081Field As String
    
    Private q082Field As Date
    
    Private q082FieldSpecified As Boolean
    
    Private q09nifrepresentantelegalField As String
    
    Private q09niftocField As String
    
    Private q101Field As Boolean
    
    Private q101FieldSpecified As Boolean
    
    ''' <summary>
    ''' Line records for question 10-1, serialized inside a Q10-1-lista wrapper; see the Q101lista
    ''' property.
    ''' </summary>
    Private q101listaField() As RostoTypeQ101linha
    
    ''' <summary>
    ''' Small signed code for the special regime of question 10-1, optional through its own flag.
    ''' </summary>
    Private q101regimeEspecialField As SByte
    
    Private q101regimeEspecialFieldSpecified As Boolean
    
    Private q102Field As Boolean
    
    Private q102FieldSpecified As Boolean
    
    Private q102listaField() As RostoTypeQ102linha
    
    Private q102regimeEspecialField As SByte
    
    Private q102regimeEspecialFieldSpecified As Boolean
    
    Private q1011Field As Boolean
    
    Private q1011FieldSpecified As Boolean
    
    Private q1011listaField() As RostoTypeQ1011linha
    
    Private q1011regimeEspecialField As SByte
    
    Private q1011regimeEspecialFieldSpecified As Boolean
    
    Private q1014Field As Boolean
    
    Private q1014FieldSpecified As Boolean
    
    Private q1014listaField() As RostoTypeQ1014linha
    
    Private q1014regimeEspecialField As SByte
    
    Private q1014regimeEspecialFieldSpecified As Boolean
    
    Private q103Field As Boolean
    
    Private q103FieldSpecified As Boolean
    
    ''' <summary>
    ''' Unlike its neighbours in section 10, question 10-4 is an SByte code, not a Boolean.
    ''' </summary>
    Private q104Field As SByte
    
    Private q104FieldSpecified As Boolean
    
    ''' <summary>
    ''' Questions 10-5-01 to 10-5-10 pair a Boolean answer with a line list but have no
    ''' regimeEspecial code.
    ''' </summary>
    Private q10501Field As Boolean
    
    Private q10501FieldSpecified As Boolean
    
    Private q10501listaField() As RostoTypeQ10501linha
    
    Private q10502Field As Boolean
    
    Private q10502FieldSpecified As Boolean
    
    Private q10502listaField() As RostoTypeQ10502linha
    
    Private q10503Field As Boolean
    
    Private q10503FieldSpecified As Boolean
    
    Private q10503listaField() As RostoTypeQ10503linha
    
    Private q10504Field As Boolean
    
    Private q10504FieldSpecified As Boolean
    
    Private q10504listaField() As RostoTypeQ10504linha
    
    Private q10505Field As Boolean
    
    Private q10505FieldSpecified As Boolean
    
    Private q10505listaField() As RostoTypeQ10505linha
    
    Private q10506Field As Boolean
    
    Private q10506FieldSpecified As Boolean
    
    Private q10506listaField() As RostoTypeQ10506linha
    
    Private q10507Field As Boolean
    
    Private q10507FieldSpecified As Boolean
    
    Private q10507listaField() As RostoTypeQ10507linha
    
    Private q10508Field As Boolean
    
    Private q10508FieldSpecified As Boolean
    
    Private q10508listaField() As RostoTypeQ10508linha
    
    Private q10509Field As Boolean
    
    Private q10509FieldSpecified As Boolean
    
    Private q10509listaField() As RostoTypeQ10509linha
    
    Private q10510Field As Boolean
    
    Private q10510FieldSpecified As Boolean
    
    Private q10510listaField() As RostoTypeQ10510linha
    
    ''' <summary>
    ''' DataType date writes only the calendar date, in yyyy-MM-dd form, so any time of day on the
    ''' Date is dropped; on read the time part comes back as midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q01-1-inicio", DataType:="date")>  _
    Public Property Q011inicio() As Date
        Get
            Return Me.q011inicioField
        End Get
        Set
            Me.q011inicioField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer finds it by the name
    ''' Q011inicio plus Specified, skips the element while it is False, and sets it True on read
    ''' when the element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q011inicioSpecified() As Boolean
        Get
            Return Me.q011inicioFieldSpecified
        End Get
        Set
            Me.q011inicioFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The end date of the period. It has its own flag, so a start date can be written without an
    ''' end date and the reverse.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q01-1-fim", DataType:="date")>  _
    Public Property Q011fim() As Date
        Get
            Return Me.q011fimField
        End Get
        Set
            Me.q011fimField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set True alongside Q011fim, or the end date silently vanishes from the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q011fimSpecified() As Boolean
        Get
            Return Me.q011fimFieldSpecified
        End Get
        Set
            Me.q011fimFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Year element kept as text; Nothing omits it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q01-ano", DataType:="gYear")>  _
    Public Property Q01ano() As String
        Get
            Return Me.q01anoField
        End Get
        Set
            Me.q01anoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name contains a hyphen, so it is named explicitly; the value is written in plain
    ''' decimal form.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q02-codSF")>  _
    Public Property Q02codSF() As Short
        Get
            Return Me.q02codSFField
        End Get
        Set
            Me.q02codSFField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gate for Q02-codSF. Left False, the element is omitted whatever Q02codSF holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q02codSFSpecified() As Boolean
        Get
            Return Me.q02codSFFieldSpecified
        End Get
        Set
            Me.q02codSFFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Digits of a positive integer expected by the schema, stored as a String and not checked
    ''' here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-nif", DataType:="positiveInteger")>  _
    Public Property Q03nif() As String
        Get
            Return Me.q03nifField
        End Get
        Set
            Me.q03nifField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Free-text element; an empty string writes an empty element, while Nothing writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-1")>  _
    Public Property Q041() As String
        Get
            Return Me.q041Field
        End Get
        Set
            Me.q041Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Short paired with Q042Specified, following the same gating as Q02codSF.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-2")>  _
    Public Property Q042() As Short
        Get
            Return Me.q042Field
        End Get
        Set
            Me.q042Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q042Specified() As Boolean
        Get
            Return Me.q042FieldSpecified
        End Get
        Set
            Me.q042FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-3")>  _
    Public Property Q043() As String
        Get
            Return Me.q043Field
        End Get
        Set
            Me.q043Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' UShort element written in decimal form; reading a negative or larger value fails because it
    ''' cannot be parsed as UShort.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-4")>  _
    Public Property Q044() As UShort
        Get
            Return Me.q044Field
        End Get
        Set
            Me.q044Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q044Specified() As Boolean
        Get
            Return Me.q044FieldSpecified
        End Get
        Set
            Me.q044FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as true or false. For example, Q061 = False with Q061Specified = True writes a false
    ''' element, while Q061Specified = False writes nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-1")>  _
    Public Property Q061() As Boolean
        Get
            Return Me.q061Field
        End Get
        Set
            Me.q061Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q061Specified() As Boolean
        Get
            Return Me.q061FieldSpecified
        End Get
        Set
            Me.q061FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Independent Boolean with its own flag; questions 6-1 to 6-5 need not all be present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-2")>  _
    Public Property Q062() As Boolean
        Get
            Return Me.q062Field
        End Get
        Set
            Me.q062Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062Specified() As Boolean
        Get
            Return Me.q062FieldSpecified
        End Get
        Set
            Me.q062FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-3")>  _
    Public Property Q063() As Boolean
        Get
            Return Me.q063Field
        End Get
        Set
            Me.q063Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063Specified() As Boolean
        Get
            Return Me.q063FieldSpecified
        End Get
        Set
            Me.q063FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-4")>  _
    Public Property Q064() As Boolean
        Get
            Return Me.q064Field
        End Get
        Set
            Me.q064Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064Specified() As Boolean
        Get
            Return Me.q064FieldSpecified
        End Get
        Set
            Me.q064FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-5")>  _
    Public Property Q065() As Boolean
        Get
            Return Me.q065Field
        End Get
        Set
            Me.q065Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q065Specified() As Boolean
        Get
            Return Me.q065FieldSpecified
        End Get
        Set
            Me.q065FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' SByte choice code; optional through Q07opcaoSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-opcao")>  _
    Public Property Q07opcao() As SByte
        Get
            Return Me.q07opcaoField
        End Get
        Set
            Me.q07opcaoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07opcaoSpecified() As Boolean
        Get
            Return Me.q07opcaoFieldSpecified
        End Get
        Set
            Me.q07opcaoFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Optional text paired with the date in Q082; each is omitted on its own terms, Nothing here
    ''' and the flag there.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-1")>  _
    Public Property Q081() As String
        Get
            Return Me.q081Field
        End Get
        Set
            Me.q081Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same date-only serialization as Q011inicio; the time part is discarded.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-2", DataType:="date")>  _
    Public Property Q082() As Date
        Get
            Return Me.q082Field
        End Get
        Set
            Me.q082Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q082Specified() As Boolean
        Get
            Return Me.q082FieldSpecified
        End Get
        Set
            Me.q082FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Hyphenated element name given explicitly; the String is written as is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-nif-representante-legal", DataType:="positiveInteger")>  _
    Public Property Q09nifrepresentantelegal() As String
        Get
            Return Me.q09nifrepresentantelegalField
        End Get
        Set
            Me.q09nifrepresentantelegalField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-nif-toc", DataType:="positiveInteger")>  _
    Public Property Q09niftoc() As String
        Get
            Return Me.q09niftocField
        End Get
        Set
            Me.q09niftocField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Yes/no answer for question 10-1; its line list and regime code are written after it, in
    ''' declaration order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-1")>  _
    Public Property Q101() As Boolean
        Get
            Return Me.q101Field
        End Get
        Set
            Me.q101Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q101Specified() As Boolean
        Get
            Return Me.q101FieldSpecified
        End Get
        Set
            Me.q101FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray names the wrapper and XmlArrayItem names each child, so two records give one
    ''' Q10-1-lista containing two Q10-1-linha elements. Nothing omits the wrapper, while an empty
    ''' array writes an empty wrapper. The order of these two attributes in the list has no effect.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Q10-1-linha", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("Q10-1-lista")>  _
    Public Property Q101lista() As RostoTypeQ101linha()
        Get
            Return Me.q101listaField
        End Get
        Set
            Me.q101listaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Optional SByte code that follows the list; while Q101regimeEspecialSpecified is False it is
    ''' not written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-1-regimeEspecial")>  _
    Public Property Q101regimeEspecial() As SByte
        Get
            Return Me.q101regimeEspecialField
        End Get
        Set
            Me.q101regimeEspecialField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q101regimeEspecialSpecified() As Boolean
        Get
            Return Me.q101regimeEspecialFieldSpecified
        End Get
        Set
            Me.q101regimeEspecialFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Question 10-2 repeats the 10-1 trio of answer, list and regime code with its own element
    ''' names.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-2")>  _
    Public Property Q102() As Boolean
        Get
            Return Me.q102Field
        End Get
        Set
            Me.q102Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q102Specified() As Boolean
        Get
            Return Me.q102FieldSpecified
        End Get
        Set
            Me.q102FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray is listed before XmlArrayItem here, the reverse of Q101lista, with the same result.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q10-2-lista"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Q10-2-linha", IsNullable:=false)>  _
    Public Property Q102lista() As RostoTypeQ102linha()
        Get
            Return Me.q102listaField
        End Get
        Set
            Me.q102listaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-2-regimeEspecial")>  _
    Public Property Q102regimeEspecial() As SByte
        Get
            Return Me.q102regimeEspecialField
        End Get
        Set
            Me.q102regimeEspecialField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q102regimeEspecialSpecified() As Boolean
        Get
            Return Me.q102regimeEspecialFieldSpecified
        End Get
        Set
            Me.q102regimeEspecialFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Declared before Q103, so questions 10-11 and 10-14 are written ahead of 10-3, matching the
    ''' order the schema expects.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-11")>  _
    Public Property Q1011() As Boolean
        Get
            Return Me.q1011Field
        End Get
        Set
            Me.q1011Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q1011Specified() As Boolean
        Get
            Return Me.q1011FieldSpecified
        End Get
        Set
            Me.q1011FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Wrapper Q10-11-lista holding Q10-11-linha items; with IsNullable set to false, Nothing
    ''' entries are skipped rather than written as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q10-11-lista"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Q10-11-linha", IsNullable:=false)>  _
    Public Property Q1011lista() As RostoTypeQ1011linha()
        Get
            Return Me.q1011listaField
        End Get
        Set
            Me.q1011listaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-11-regimeEspecial")>  _
    Public Property Q1011regimeEspecial() As SByte
        Get
            Return Me.q1011regimeEspecialField
        End Get
        Set
            Me.q1011regimeEspecialField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q1011regimeEspecialSpecified() As Boolean
        Get
            Return Me.q1011regimeEspecialFieldSpecified
        End Get
        Set
            Me.q1011regimeEspecialFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last of the four questions that carry a regimeEspecial code.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-14")>  _
    Public Property Q1014() As Boolean
        Get
            Return Me.q1014Field
        End Get
        Set
            Me.q1014Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q1014Specified() As Boolean
        Get
            Return Me.q1014FieldSpecified
        End Get
        Set
            Me.q1014FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("Q10-14-lista"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Q10-14-linha", IsNullable:=false)>  _
    Public Property Q1014lista() As RostoTypeQ1014linha()
        Get
            Return Me.q1014listaField
        End Get
        Set
            Me.q1014listaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-14-regimeEspecial")>  _
    Public Property Q1014regimeEspecial() As SByte
        Get
            Return Me.q1014regimeEspecialField
        End Get
        Set
            Me.q1014regimeEspecialField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q1014regimeEspecialSpecified() As Boolean
        Get
            Return Me.q1014regimeEspecialFieldSpecified
        End Get
        Set
            Me.q1014regimeEspecialFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Plain optional Boolean with no list attached.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-3")>  _
    Public Property Q103() As Boolean
        Get
            Return Me.q103Field
        End Get
        Set
            Me.q103Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q103Specified() As Boolean
        Get
            Return Me.q103FieldSpecified
        End Get
        Set
            Me.q103FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Numeric SByte code rather than a Boolean, still optional through its flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-4")>  _
    Public Property Q104() As SByte
        Get
            Return Me.q104Field
        End Get
        Set
            Me.q104Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q104Specified() As Boolean
        Get
            Return Me.q104FieldSpecified
        End Get
        Set
            Me.q104FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Start of ten Boolean-plus-list pairs, 10-5-01 to 10-5-10, each written as the answer
    ''' followed by its lista wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-01")>  _
    Public Property Q10501() As Boolean
        Get
            Return Me.q10501Field
        End Get
        Set
            Me.q10501Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10501Specified() As Boolean
        Get
            Return Me.q10501FieldSpecified
        End Get
        Set
            Me.q10501FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each line type is distinct per question, so records from one list cannot be placed in
    ''' another list's array without conversion.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Q10-5-01-linha", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("Q10-5-01-lista")>  _
    Public Property Q10501lista() As RostoTypeQ10501linha()
        Get
            Return Me.q10501listaField
        End Get
        Set
            Me.q10501listaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-02")>  _
    Public Property Q10502() As Boolean
        Get
            Return Me.q10502Field
        End Get
        Set
            Me.q10502Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10502Specified() As Boolean
        Get
            Return Me.q10502FieldSpecified
        End Get
        Set
            Me.q10502FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("Q10-5-02-lista"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Q10-5-02-linha", IsNullable:=false)>  _
    Public Property Q10502lista() As RostoTypeQ10502linha()
        Get
            Return Me.q10502listaField
        End Get
        Set
            Me.q10502listaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Only the element names and line types change from 10-5-01; the flag and wrapper rules are
    ''' the same.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-03")>  _
    Public Property Q10503() As Boolean
        Get
            Return Me.q10503Field
        End Get
        Set
            Me.q10503Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10503Specified() As Boolean
        Get
            Return Me.q10503FieldSpecified
        End Get
        Set
            Me.q10503FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Q10-5-03-linha", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("Q10-5-03-lista")>  _
    Public Property Q10503lista() As RostoTypeQ10503linha()
        Get
            Return Me.q10503listaField
        End Get
        Set
            Me.q10503listaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-04")>  _
    Public Property Q10504() As Boolean
        Get
            Return Me.q10504Field
        End Get
        Set
            Me.q10504Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10504Specified() As Boolean
        Get
            Return Me.q10504FieldSpecified
        End Get
        Set
            Me.q10504FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Q10-5-04-linha", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("Q10-5-04-lista")>  _
    Public Property Q10504lista() As RostoTypeQ10504linha()
        Get
            Return Me.q10504listaField
        End Get
        Set
            Me.q10504listaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-05")>  _
    Public Property Q10505() As Boolean
        Get
            Return Me.q10505Field
        End Get
        Set
            Me.q10505Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10505Specified() As Boolean
        Get
            Return Me.q10505FieldSpecified
        End Get
        Set
            Me.q10505FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The wrapper is omitted only while this property is Nothing; assigning an empty array writes
    ''' an empty Q10-5-05-lista.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q10-5-05-lista"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Q10-5-05-linha", IsNullable:=false)>  _
    Public Property Q10505lista() As RostoTypeQ10505linha()
        Get
            Return Me.q10505listaField
        End Get
        Set
            Me.q10505listaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-06")>  _
    Public Property Q10506() As Boolean
        Get
            Return Me.q10506Field
        End Get
        Set
            Me.q10506Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10506Specified() As Boolean
        Get
            Return Me.q10506FieldSpecified
        End Get
        Set
            Me.q10506FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("Q10-5-06-lista"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Q10-5-06-linha", IsNullable:=false)>  _
    Public Property Q10506lista() As RostoTypeQ10506linha()
        Get
            Return Me.q10506listaField
        End Get
        Set
            Me.q10506listaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-07")>  _
    Public Property Q10507() As Boolean
        Get
            Return Me.q10507Field
        End Get
        Set
            Me.q10507Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10507Specified() As Boolean
        Get
            Return Me.q10507FieldSpecified
        End Get
        Set
            Me.q10507FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("Q10-5-07-lista"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Q10-5-07-linha", IsNullable:=false)>  _
    Public Property Q10507lista() As RostoTypeQ10507linha()
        Get
            Return Me.q10507listaField
        End Get
        Set
            Me.q10507listaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Answer 10-5-08; it is written only while Q10508Specified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-08")>  _
    Public Property Q10508() As Boolean
        Get
            Return Me.q10508Field
        End Get
        Set
            Me.q10508Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10508Specified() As Boolean
        Get
            Return Me.q10508FieldSpecified
        End Get
        Set
            Me.q10508FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Q10-5-08-linha", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("Q10-5-08-lista")>  _
    Public Property Q10508lista() As RostoTypeQ10508linha()
        Get
            Return Me.q10508listaField
        End Get
        Set
            Me.q10508listaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-09")>  _
    Public Property Q10509() As Boolean
        Get
            Return Me.q10509Field
        End Get
        Set
            Me.q10509Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10509Specified() As Boolean
        Get
            Return Me.q10509FieldSpecified
        End Get
        Set
            Me.q10509FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Q10-5-09-linha", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("Q10-5-09-lista")>  _
    Public Property Q10509lista() As RostoTypeQ10509linha()
        Get
            Return Me.q10509listaField
        End Get
        Set
            Me.q10509listaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Final question of the cover section, so its list is the last content written inside Rosto.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-10")>  _
    Public Property Q10510() As Boolean
        Get
            Return Me.q10510Field
        End Get
        Set
            Me.q10510Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10510Specified() As Boolean
        Get
            Return Me.q10510FieldSpecified
        End Get
        Set
            Me.q10510FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q10-5-10-linha records inside a Q10-5-10-lista wrapper, written in array order.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Q10-5-10-linha", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("Q10-5-10-lista")>  _
    Public Property Q10510lista() As RostoTypeQ10510linha()
        Get
            Return Me.q10510listaField
        End Get
        Set
            Me.q10510listaField = value
        End Set
    End Property
End Class

''' <summary>
''' One record of the question 10-1 list. AnonymousType marks it as an inline schema type rather
''' than a named one. It holds six optional text cells, each omitted while Nothing, and it is
''' written only as a Q10-1-linha child of Q10-1-lista.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class RostoTypeQ101linha
    
    ''' <summary>
    ''' All six cells are Strings, so numeric-looking values keep their exact text, including any
    ''' leading zeros.
    ''' </summary>
    Private q101A0001Field As String
    
    Private q101A0021Field As String
    
    Private q101A0022Field As String
    
    Private q101A0003Field As String
    
    Private q101A0023Field As String
    
    Private q101A0024Field As String
    
    ''' <summary>
    ''' The element name is prefixed with Q10-1-, so records from other lists do not share this
    ''' name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-1-A0001")>  _
    Public Property Q101A0001() As String
        Get
            Return Me.q101A0001Field
        End Get
        Set
            Me.q101A0001Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-1-A0021")>  _
    Public Property Q101A0021() As String
        Get
            Return Me.q101A0021Field
        End Get
        Set
            Me.q101A0021Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-1-A0022")>  _
    Public Property Q101A0022() As String
        Get
            Return Me.q101A0022Field
        End Get
        Set
            Me.q101A0022Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Declared between A0022 and A0023, and written in that position whatever its code suggests.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-1-A0003")>  _
    Public Property Q101A0003() As String
        Get
            Return Me.q101A0003Field
        End Get
        Set
            Me.q101A0003Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-1-A0023")>  _
    Public Property Q101A0023() As String
        Get
            Return Me.q101A0023Field
        End Get
        Set
            Me.q101A0023Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The last cell of a record.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-1-A0024")>  _
    Public Property Q101A0024() As String
        Get
            Return Me.q101A0024Field
        End Get
        Set
            Me.q101A0024Field = value
        End Set
    End Property
End Class

''' <summary>
''' A named type for the AnexoT annex that holds a single line list; an instance with Nothing in
''' that list writes an empty AnexoT element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoTType
    
    ''' <summary>
    ''' Line records written inside a Q0304-lista wrapper.
    ''' </summary>
    Private q0304listaField() As AnexoTTypeQ0304linha
    
    ''' <summary>
    ''' Two records produce one Q0304-lista containing two Q0304-linha elements; Nothing entries are
    ''' skipped because IsNullable is false.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q0304-lista"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Q0304-linha", IsNullable:=false)>  _
    Public Property Q0304lista() As AnexoTTypeQ0304linha()
        Get
            Return Me.q0304listaField
        End Get
        Set
            Me.q0304listaField = value
        End Set
    End Property
End Class
