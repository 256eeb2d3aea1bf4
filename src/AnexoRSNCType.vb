' Maps three XML element shapes onto plain classes that XmlSerializer can read and write.
' AnexoRSNCType holds two optional integers, a wrapped list and a free-text string, and each list
' entry is an AnexoRSNCTypeQ04Alinha. AnexoSTypeQ0405Alinha is a separate row shape with a similar
' layout. Each property only passes values to and from a private field, with no checks, so the XML
' carries exactly what a caller stores. Each Integer, Decimal or Boolean member has an XmlIgnore'd
' Specified flag, which the serializer reads to decide whether to write the element and sets to
' True when it reads one in.
Imports System.Xml.Serialization
Imports System.Xml.Schema
Imports System.ComponentModel



''' <summary>
''' Maps one row element whose type has no name of its own in the schema (AnonymousType), so the
''' class name never appears in the XML. The element name comes from whichever member holds an
''' instance. Serializable only matters for runtime field-based serializers, not for XmlSerializer.
''' DebuggerStepThrough makes the debugger step over these accessors. DesignerCategory("code") stops
''' Visual Studio from opening the class in a designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoSTypeQ0405Alinha
    
    ''' <summary>
    ''' String fields start as Nothing, so a freshly constructed row writes none of its text
    ''' elements until a caller assigns them.
    ''' </summary>
    Private q0405A12paisField As String
    
    Private q0405A11designacaoField As String
    
    ''' <summary>
    ''' Integer backing values default to 0. A 0 here is indistinguishable from "never set" unless
    ''' the paired Specified field is also consulted.
    ''' </summary>
    Private q0405A2Field As Integer
    
    ''' <summary>
    ''' Defaults to False, so a new instance omits the Q0405A-2 element even if a value was
    ''' assigned. Callers must raise this flag alongside the value.
    ''' </summary>
    Private q0405A2FieldSpecified As Boolean
    
    Private q0405A3Field As String
    
    Private q0405AsedecodpostalField As String
    
    Private q0405AsedeunifuncionalField As String
    
    Private q0405A5Field As String
    
    Private q0405A6Field As String
    
    Private q0405A7Field As String
    
    Private q0405A8Field As String
    
    Private q0405A9Field As Integer
    
    Private q0405A9FieldSpecified As Boolean
    
    Private q0405A10Field As Integer
    
    Private q0405A10FieldSpecified As Boolean
    
    Private q0405A11Field As String
    
    Private q0405A12Field As String
    
    ''' <summary>
    ''' Boolean answer with three observable outcomes: element omitted, written as false, or written
    ''' as true. The outcome depends on this field together with its Specified partner.
    ''' </summary>
    Private q0405A1314Field As Boolean
    
    Private q0405A1314FieldSpecified As Boolean
    
    ''' <summary>
    ''' The only Integer in the S-numbered run; every later S-numbered field is a Decimal.
    ''' </summary>
    Private q0405AS128Field As Integer
    
    Private q0405AS128FieldSpecified As Boolean
    
    ''' <summary>
    ''' The Decimal fields S129 through S151 each default to 0D and stay out of the XML until their
    ''' own Specified flag is set. Setting one flag does not affect the others.
    ''' </summary>
    Private q0405AS129Field As Decimal
    
    Private q0405AS129FieldSpecified As Boolean
    
    Private q0405AS130Field As Decimal
    
    Private q0405AS130FieldSpecified As Boolean
    
    Private q0405AS131Field As Decimal
    
    Private q0405AS131FieldSpecified As Boolean
    
    Private q0405AS132Field As Decimal
    
    Private q0405AS132FieldSpecified As Boolean
    
    Private q0405AS133Field As Decimal
    
    Private q0405AS133FieldSpecified As Boolean
    
    Private q0405AS134Field As Decimal
    
    Private q0405AS134FieldSpecified As Boolean
    
    Private q0405AS135Field As Decimal
    
    Private q0405AS135FieldSpecified As Boolean
    
    Private q0405AS136Field As Decimal
    
    Private q0405AS136FieldSpecified As Boolean
    
    Private q0405AS137Field As Decimal
    
    Private q0405AS137FieldSpecified As Boolean
    
    Private q0405AS138Field As Decimal
    
    Private q0405AS138FieldSpecified As Boolean
    
    Private q0405AS139Field As Decimal
    
    Private q0405AS139FieldSpecified As Boolean
    
    Private q0405AS140Field As Decimal
    
    Private q0405AS140FieldSpecified As Boolean
    
    Private q0405AS141Field As Decimal
    
    Private q0405AS141FieldSpecified As Boolean
    
    Private q0405AS142Field As Decimal
    
    Private q0405AS142FieldSpecified As Boolean
    
    Private q0405AS143Field As Decimal
    
    Private q0405AS143FieldSpecified As Boolean
    
    Private q0405AS144Field As Decimal
    
    Private q0405AS144FieldSpecified As Boolean
    
    Private q0405AS145Field As Decimal
    
    Private q0405AS145FieldSpecified As Boolean
    
    Private q0405AS146Field As Decimal
    
    Private q0405AS146FieldSpecified As Boolean
    
    Private q0405AS147Field As Decimal
    
    Private q0405AS147FieldSpecified As Boolean
    
    Private q0405AS148Field As Decimal
    
    Private q0405AS148FieldSpecified As Boolean
    
    Private q0405AS149Field As Decimal
    
    Private q0405AS149FieldSpecified As Boolean
    
    Private q0405AS150Field As Decimal
    
    Private q0405AS150FieldSpecified As Boolean
    
    Private q0405AS151Field As Decimal
    
    Private q0405AS151FieldSpecified As Boolean
    
    ''' <summary>
    ''' The element name in the attribute, not the property name, is what appears in and is matched
    ''' from XML. Renaming the property is harmless, but editing the string changes the wire format.
    ''' Element names are matched case-sensitively on read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-1-2-pais")>  _
    Public Property Q0405A12pais() As String
        Get
            Return Me.q0405A12paisField
        End Get
        Set
            Me.q0405A12paisField = value
        End Set
    End Property
    
    ''' <summary>
    ''' An empty string is written as an empty element, &lt;Q0405A-1-1-designacao /&gt;, while
    ''' Nothing omits the element entirely. Callers that need "absent" must store Nothing, not "".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-1-1-designacao")>  _
    Public Property Q0405A11designacao() As String
        Get
            Return Me.q0405A11designacaoField
        End Get
        Set
            Me.q0405A11designacaoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Example: setting Q0405A2 = 7 with Q0405A2Specified left False writes nothing. Setting both
    ''' writes &lt;Q0405A-2&gt;7&lt;/Q0405A-2&gt;. On reading, text outside the Int32 range, such as
    ''' 2147483648, makes deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-2")>  _
    Public Property Q0405A2() As Integer
        Get
            Return Me.q0405A2Field
        End Get
        Set
            Me.q0405A2Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer finds this flag purely by the "Specified" suffix on the property name. If
    ''' Q0405A2 is renamed, this property must be renamed to match, or the value will be written
    ''' unconditionally.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405A2Specified() As Boolean
        Get
            Return Me.q0405A2FieldSpecified
        End Get
        Set
            Me.q0405A2FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stored and written verbatim. Characters such as &amp; or &lt; are escaped by the XML writer,
    ''' and no length or pattern rule from the schema is enforced here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-3")>  _
    Public Property Q0405A3() As String
        Get
            Return Me.q0405A3Field
        End Get
        Set
            Me.q0405A3Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Holds the value as text, so leading zeros or separators survive a round trip unchanged. No
    ''' format check happens before it is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-sede-cod-postal")>  _
    Public Property Q0405Asedecodpostal() As String
        Get
            Return Me.q0405AsedecodpostalField
        End Get
        Set
            Me.q0405AsedecodpostalField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of the preceding element. Either may be present without the other, since neither
    ''' setter touches any other field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-sede-uni-funcional")>  _
    Public Property Q0405Asedeunifuncional() As String
        Get
            Return Me.q0405AsedeunifuncionalField
        End Get
        Set
            Me.q0405AsedeunifuncionalField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The string members from Q0405A-5 through Q0405A-8 all behave alike: Nothing omits the
    ''' element, and any other value is written as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-5")>  _
    Public Property Q0405A5() As String
        Get
            Return Me.q0405A5Field
        End Get
        Set
            Me.q0405A5Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-6")>  _
    Public Property Q0405A6() As String
        Get
            Return Me.q0405A6Field
        End Get
        Set
            Me.q0405A6Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-7")>  _
    Public Property Q0405A7() As String
        Get
            Return Me.q0405A7Field
        End Get
        Set
            Me.q0405A7Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-8")>  _
    Public Property Q0405A8() As String
        Get
            Return Me.q0405A8Field
        End Get
        Set
            Me.q0405A8Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written in invariant form with no grouping separators, so 1500 serializes as "1500". An
    ''' element containing "1.500" fails to parse on read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-9")>  _
    Public Property Q0405A9() As Integer
        Get
            Return Me.q0405A9Field
        End Get
        Set
            Me.q0405A9Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' After deserialization this is True only if a Q0405A-9 element was present. A caller can
    ''' therefore tell a supplied 0 from a missing element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405A9Specified() As Boolean
        Get
            Return Me.q0405A9FieldSpecified
        End Get
        Set
            Me.q0405A9FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same Integer/Specified contract as Q0405A-9. The two values and flags are unrelated, so each
    ''' pair must be set on its own.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-10")>  _
    Public Property Q0405A10() As Integer
        Get
            Return Me.q0405A10Field
        End Get
        Set
            Me.q0405A10Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405A10Specified() As Boolean
        Get
            Return Me.q0405A10FieldSpecified
        End Get
        Set
            Me.q0405A10FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q0405A-11 is a separate element from Q0405A-1-1-designacao above, despite the similar
    ''' property names. Each has its own field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-11")>  _
    Public Property Q0405A11() As String
        Get
            Return Me.q0405A11Field
        End Get
        Set
            Me.q0405A11Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Likewise distinct from Q0405A-1-2-pais. Assigning one never updates the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-12")>  _
    Public Property Q0405A12() As String
        Get
            Return Me.q0405A12Field
        End Get
        Set
            Me.q0405A12Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as the lowercase literals "true" or "false". On read, "1" and "0" are also accepted,
    ''' so an input of 1 comes back as True and is then re-serialized as "true".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-13-14")>  _
    Public Property Q0405A1314() As Boolean
        Get
            Return Me.q0405A1314Field
        End Get
        Set
            Me.q0405A1314Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' With this flag True and Q0405A1314 False, the output carries an explicit
    ''' &lt;Q0405A-13-14&gt;false&lt;/Q0405A-13-14&gt; rather than omitting the answer.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405A1314Specified() As Boolean
        Get
            Return Me.q0405A1314FieldSpecified
        End Get
        Set
            Me.q0405A1314FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Being Integer, this element rejects fractional text on read. For example, "12.5" makes
    ''' deserialization fail, whereas the neighbouring Decimal elements would accept it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-S128")>  _
    Public Property Q0405AS128() As Integer
        Get
            Return Me.q0405AS128Field
        End Get
        Set
            Me.q0405AS128Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405AS128Specified() As Boolean
        Get
            Return Me.q0405AS128FieldSpecified
        End Get
        Set
            Me.q0405AS128FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimals are written with invariant culture and keep their scale. 1234.5D serializes as
    ''' "1234.5". On read, a thousands separator as in "1,234.5" or an exponent as in "1E3" is
    ''' rejected.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-S129")>  _
    Public Property Q0405AS129() As Decimal
        Get
            Return Me.q0405AS129Field
        End Get
        Set
            Me.q0405AS129Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because Decimal cannot be Nothing, this flag is the only way to leave Q0405A-S129 out.
    ''' Clearing it drops the element even when the stored amount is non-zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405AS129Specified() As Boolean
        Get
            Return Me.q0405AS129FieldSpecified
        End Get
        Set
            Me.q0405AS129FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Negative amounts are neither blocked nor altered. -250.75D is written as "-250.75".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-S130")>  _
    Public Property Q0405AS130() As Decimal
        Get
            Return Me.q0405AS130Field
        End Get
        Set
            Me.q0405AS130Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405AS130Specified() As Boolean
        Get
            Return Me.q0405AS130FieldSpecified
        End Get
        Set
            Me.q0405AS130FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-S131")>  _
    Public Property Q0405AS131() As Decimal
        Get
            Return Me.q0405AS131Field
        End Get
        Set
            Me.q0405AS131Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405AS131Specified() As Boolean
        Get
            Return Me.q0405AS131FieldSpecified
        End Get
        Set
            Me.q0405AS131FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-S132")>  _
    Public Property Q0405AS132() As Decimal
        Get
            Return Me.q0405AS132Field
        End Get
        Set
            Me.q0405AS132Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405AS132Specified() As Boolean
        Get
            Return Me.q0405AS132FieldSpecified
        End Get
        Set
            Me.q0405AS132FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each S-numbered Decimal is stored independently. Nothing here sums them or cross-checks one
    ''' against another, so any totals relationship is left to the caller.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-S133")>  _
    Public Property Q0405AS133() As Decimal
        Get
            Return Me.q0405AS133Field
        End Get
        Set
            Me.q0405AS133Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405AS133Specified() As Boolean
        Get
            Return Me.q0405AS133FieldSpecified
        End Get
        Set
            Me.q0405AS133FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-S134")>  _
    Public Property Q0405AS134() As Decimal
        Get
            Return Me.q0405AS134Field
        End Get
        Set
            Me.q0405AS134Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405AS134Specified() As Boolean
        Get
            Return Me.q0405AS134FieldSpecified
        End Get
        Set
            Me.q0405AS134FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-S135")>  _
    Public Property Q0405AS135() As Decimal
        Get
            Return Me.q0405AS135Field
        End Get
        Set
            Me.q0405AS135Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405AS135Specified() As Boolean
        Get
            Return Me.q0405AS135FieldSpecified
        End Get
        Set
            Me.q0405AS135FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-S136")>  _
    Public Property Q0405AS136() As Decimal
        Get
            Return Me.q0405AS136Field
        End Get
        Set
            Me.q0405AS136Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405AS136Specified() As Boolean
        Get
            Return Me.q0405AS136FieldSpecified
        End Get
        Set
            Me.q0405AS136FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting the value alone has no visible effect in the output. Q0405AS137Specified must also
    ''' be True for the element to appear.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-S137")>  _
    Public Property Q0405AS137() As Decimal
        Get
            Return Me.q0405AS137Field
        End Get
        Set
            Me.q0405AS137Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405AS137Specified() As Boolean
        Get
            Return Me.q0405AS137FieldSpecified
        End Get
        Set
            Me.q0405AS137FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-S138")>  _
    Public Property Q0405AS138() As Decimal
        Get
            Return Me.q0405AS138Field
        End Get
        Set
            Me.q0405AS138Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405AS138Specified() As Boolean
        Get
            Return Me.q0405AS138FieldSpecified
        End Get
        Set
            Me.q0405AS138FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-S139")>  _
    Public Property Q0405AS139() As Decimal
        Get
            Return Me.q0405AS139Field
        End Get
        Set
            Me.q0405AS139Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405AS139Specified() As Boolean
        Get
            Return Me.q0405AS139FieldSpecified
        End Get
        Set
            Me.q0405AS139FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-S140")>  _
    Public Property Q0405AS140() As Decimal
        Get
            Return Me.q0405AS140Field
        End Get
        Set
            Me.q0405AS140Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405AS140Specified() As Boolean
        Get
            Return Me.q0405AS140FieldSpecified
        End Get
        Set
            Me.q0405AS140FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal keeps trailing zeros it was given, so 10.00D and 10D may serialize differently even
    ''' though they compare equal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-S141")>  _
    Public Property Q0405AS141() As Decimal
        Get
            Return Me.q0405AS141Field
        End Get
        Set
            Me.q0405AS141Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405AS141Specified() As Boolean
        Get
            Return Me.q0405AS141FieldSpecified
        End Get
        Set
            Me.q0405AS141FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-S142")>  _
    Public Property Q0405AS142() As Decimal
        Get
            Return Me.q0405AS142Field
        End Get
        Set
            Me.q0405AS142Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405AS142Specified() As Boolean
        Get
            Return Me.q0405AS142FieldSpecified
        End Get
        Set
            Me.q0405AS142FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-S143")>  _
    Public Property Q0405AS143() As Decimal
        Get
            Return Me.q0405AS143Field
        End Get
        Set
            Me.q0405AS143Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405AS143Specified() As Boolean
        Get
            Return Me.q0405AS143FieldSpecified
        End Get
        Set
            Me.q0405AS143FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-S144")>  _
    Public Property Q0405AS144() As Decimal
        Get
            Return Me.q0405AS144Field
        End Get
        Set
            Me.q0405AS144Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405AS144Specified() As Boolean
        Get
            Return Me.q0405AS144FieldSpecified
        End Get
        Set
            Me.q0405AS144FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Round-trips through XML unchanged within Decimal's 28–29 significant digits. Longer digit
    ''' strings in the input are rounded or rejected by the parser.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-S145")>  _
    Public Property Q0405AS145() As Decimal
        Get
            Return Me.q0405AS145Field
        End Get
        Set
            Me.q0405AS145Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405AS145Specified() As Boolean
        Get
            Return Me.q0405AS145FieldSpecified
        End Get
        Set
            Me.q0405AS145FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-S146")>  _
    Public Property Q0405AS146() As Decimal
        Get
            Return Me.q0405AS146Field
        End Get
        Set
            Me.q0405AS146Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405AS146Specified() As Boolean
        Get
            Return Me.q0405AS146FieldSpecified
        End Get
        Set
            Me.q0405AS146FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-S147")>  _
    Public Property Q0405AS147() As Decimal
        Get
            Return Me.q0405AS147Field
        End Get
        Set
            Me.q0405AS147Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405AS147Specified() As Boolean
        Get
            Return Me.q0405AS147FieldSpecified
        End Get
        Set
            Me.q0405AS147FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-S148")>  _
    Public Property Q0405AS148() As Decimal
        Get
            Return Me.q0405AS148Field
        End Get
        Set
            Me.q0405AS148Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405AS148Specified() As Boolean
        Get
            Return Me.q0405AS148FieldSpecified
        End Get
        Set
            Me.q0405AS148FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' On read, this value and its flag are left at 0 and False when the element is missing. Code
    ''' that tests only the value cannot tell "missing" from "zero".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-S149")>  _
    Public Property Q0405AS149() As Decimal
        Get
            Return Me.q0405AS149Field
        End Get
        Set
            Me.q0405AS149Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405AS149Specified() As Boolean
        Get
            Return Me.q0405AS149FieldSpecified
        End Get
        Set
            Me.q0405AS149FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-S150")>  _
    Public Property Q0405AS150() As Decimal
        Get
            Return Me.q0405AS150Field
        End Get
        Set
            Me.q0405AS150Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405AS150Specified() As Boolean
        Get
            Return Me.q0405AS150FieldSpecified
        End Get
        Set
            Me.q0405AS150FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last element of the row. XmlSerializer writes elements in member order, so moving a property
    ''' changes where its element lands in the output sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q0405A-S151")>  _
    Public Property Q0405AS151() As Decimal
        Get
            Return Me.q0405AS151Field
        End Get
        Set
            Me.q0405AS151Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same naming rule as every other flag: it pairs with Q0405AS151 only through the shared name
    ''' plus "Specified".
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0405AS151Specified() As Boolean
        Get
            Return Me.q0405AS151FieldSpecified
        End Get
        Set
            Me.q0405AS151FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Named complex type for the annex itself (AnonymousType is not set here, unlike the two row
''' classes). Its child elements are written and matched in the namespace given in XmlType. Elements
''' in any other namespace are skipped on read, which leaves these properties at their defaults.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoRSNCType
    
    ''' <summary>
    ''' Holds Q03-1. Defaults to 0 and is omitted until q031FieldSpecified is True.
    ''' </summary>
    Private q031Field As Integer
    
    Private q031FieldSpecified As Boolean
    
    Private q032Field As Integer
    
    Private q032FieldSpecified As Boolean
    
    ''' <summary>
    ''' The array is held by reference. The getter hands out this same array, so changing an entry
    ''' through the getter alters the object's contents directly.
    ''' </summary>
    Private q04AlistaField() As AnexoRSNCTypeQ04Alinha
    
    ''' <summary>
    ''' Free text written as a single element. Nothing keeps it out of the XML, and a non-empty
    ''' value is never truncated.
    ''' </summary>
    Private q04AOutrasInformacoesField As String
    
    ''' <summary>
    ''' Example: Q031 = 3 with Q031Specified = True writes &lt;Q03-1&gt;3&lt;/Q03-1&gt; ahead of the
    ''' Q03-2 element, following member order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-1")>  _
    Public Property Q031() As Integer
        Get
            Return Me.q031Field
        End Get
        Set
            Me.q031Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Set to True by the serializer when Q03-1 is read. A document without that element leaves
    ''' Q031 at 0 and this flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q031Specified() As Boolean
        Get
            Return Me.q031FieldSpecified
        End Get
        Set
            Me.q031FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of Q03-1. Either, both or neither element may be written, depending only on each
    ''' one's own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-2")>  _
    Public Property Q032() As Integer
        Get
            Return Me.q032Field
        End Get
        Set
            Me.q032Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q032Specified() As Boolean
        Get
            Return Me.q032FieldSpecified
        End Get
        Set
            Me.q032FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing writes no Q04A-lista wrapper at all, while an empty array writes an empty
    ''' &lt;Q04A-lista /&gt;. Each entry becomes a Q04A-linha child. Because IsNullable is False,
    ''' Nothing entries inside the array are skipped rather than written as nil. On read, a new
    ''' array is built from the children present.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q04A-lista"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Q04A-linha", IsNullable:=false)>  _
    Public Property Q04Alista() As AnexoRSNCTypeQ04Alinha()
        Get
            Return Me.q04AlistaField
        End Get
        Set
            Me.q04AlistaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written after the list because it is declared after it. Nothing omits the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-Outras-Informacoes")>  _
    Public Property Q04AOutrasInformacoes() As String
        Get
            Return Me.q04AOutrasInformacoesField
        End Get
        Set
            Me.q04AOutrasInformacoesField = value
        End Set
    End Property
End Class

''' <summary>
''' One entry of the Q04A-lista array. Like AnexoSTypeQ0405Alinha it has no schema type name of its
''' own, and like that class it is pure storage. A new instance writes an empty Q04A-linha, because
''' every string starts as Nothing and every Specified flag as False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoRSNCTypeQ04Alinha
    
    ''' <summary>
    ''' String fields from Q04A-1 through Q04A-2-12 (except the two Integers) carry text verbatim
    ''' and are omitted while Nothing.
    ''' </summary>
    Private q04A1Field As String
    
    Private q04A21Field As String
    
    Private q04A2sedecodpostalField As String
    
    Private q04A2sedeunifuncionalField As String
    
    Private q04A23Field As String
    
    Private q04A24Field As String
    
    Private q04A25Field As String
    
    Private q04A26Field As String
    
    ''' <summary>
    ''' One of three Integer members in this row (Q04A-2-7, Q04A-2-8 and Q04A-2-13). Each defaults
    ''' to 0 and needs its own flag set before it is written.
    ''' </summary>
    Private q04A27Field As Integer
    
    Private q04A27FieldSpecified As Boolean
    
    Private q04A28Field As Integer
    
    Private q04A28FieldSpecified As Boolean
    
    Private q04A29Field As String
    
    Private q04A210Field As String
    
    Private q04A211Field As String
    
    Private q04A212Field As String
    
    Private q04A213Field As Integer
    
    Private q04A213FieldSpecified As Boolean
    
    ''' <summary>
    ''' Boolean answer that is omitted, written as false, or written as true, depending on this
    ''' value and q04A21415FieldSpecified together.
    ''' </summary>
    Private q04A21415Field As Boolean
    
    Private q04A21415FieldSpecified As Boolean
    
    ''' <summary>
    ''' R201 is the only Integer in the R-numbered run; R202 through R215 are all Decimal.
    ''' </summary>
    Private q04AR201Field As Integer
    
    Private q04AR201FieldSpecified As Boolean
    
    ''' <summary>
    ''' The R-numbered Decimal fields default to 0D. Each one is written only when its own Specified
    ''' field is True.
    ''' </summary>
    Private q04AR202Field As Decimal
    
    Private q04AR202FieldSpecified As Boolean
    
    Private q04AR203Field As Decimal
    
    Private q04AR203FieldSpecified As Boolean
    
    Private q04AR204Field As Decimal
    
    Private q04AR204FieldSpecified As Boolean
    
    Private q04AR205Field As Decimal
    
    Private q04AR205FieldSpecified As Boolean
    
    Private q04AR206Field As Decimal
    
    Private q04AR206FieldSpecified As Boolean
    
    Private q04AR207Field As Decimal
    
    Private q04AR207FieldSpecified As Boolean
    
    Private q04AR208Field As Decimal
    
    Private q04AR208FieldSpecified As Boolean
    
    Private q04AR209Field As Decimal
    
    Private q04AR209FieldSpecified As Boolean
    
    Private q04AR210Field As Decimal
    
    Private q04AR210FieldSpecified As Boolean
    
    Private q04AR211Field As Decimal
    
    Private q04AR211FieldSpecified As Boolean
    
    Private q04AR212Field As Decimal
    
    Private q04AR212FieldSpecified As Boolean
    
    Private q04AR213Field As Decimal
    
    Private q04AR213FieldSpecified As Boolean
    
    Private q04AR214Field As Decimal
    
    Private q04AR214FieldSpecified As Boolean
    
    Private q04AR215Field As Decimal
    
    Private q04AR215FieldSpecified As Boolean
    
    ''' <summary>
    ''' The element name sets the XML tag; the property name does not. Assigning "" writes an empty
    ''' Q04A-1 element, while Nothing leaves it out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-1")>  _
    Public Property Q04A1() As String
        Get
            Return Me.q04A1Field
        End Get
        Set
            Me.q04A1Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04A-2-1")>  _
    Public Property Q04A21() As String
        Get
            Return Me.q04A21Field
        End Get
        Set
            Me.q04A21Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Text stored as given, so a value such as "0000-000" keeps its leading zeros through
    ''' serialization.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-2-sede-cod-postal")>  _
    Public Property Q04A2sedecodpostal() As String
        Get
            Return Me.q04A2sedecodpostalField
        End Get
        Set
            Me.q04A2sedecodpostalField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04A-2-sede-uni-funcional")>  _
    Public Property Q04A2sedeunifuncional() As String
        Get
            Return Me.q04A2sedeunifuncionalField
        End Get
        Set
            Me.q04A2sedeunifuncionalField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04A-2-3")>  _
    Public Property Q04A23() As String
        Get
            Return Me.q04A23Field
        End Get
        Set
            Me.q04A23Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04A-2-4")>  _
    Public Property Q04A24() As String
        Get
            Return Me.q04A24Field
        End Get
        Set
            Me.q04A24Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04A-2-5")>  _
    Public Property Q04A25() As String
        Get
            Return Me.q04A25Field
        End Get
        Set
            Me.q04A25Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04A-2-6")>  _
    Public Property Q04A26() As String
        Get
            Return Me.q04A26Field
        End Get
        Set
            Me.q04A26Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Example: Q04A27 = 12 with Q04A27Specified = True writes &lt;Q04A-2-7&gt;12&lt;/Q04A-2-7&gt;.
    ''' With the flag False nothing is written, whatever the value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-2-7")>  _
    Public Property Q04A27() As Integer
        Get
            Return Me.q04A27Field
        End Get
        Set
            Me.q04A27Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Matched to Q04A27 by the "Specified" suffix alone. Renaming either property without the
    ''' other breaks the pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A27Specified() As Boolean
        Get
            Return Me.q04A27FieldSpecified
        End Get
        Set
            Me.q04A27FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same contract as Q04A-2-7 but fully separate. Setting Q04A27Specified does not make this
    ''' element appear.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-2-8")>  _
    Public Property Q04A28() As Integer
        Get
            Return Me.q04A28Field
        End Get
        Set
            Me.q04A28Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A28Specified() As Boolean
        Get
            Return Me.q04A28FieldSpecified
        End Get
        Set
            Me.q04A28FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04A-2-9")>  _
    Public Property Q04A29() As String
        Get
            Return Me.q04A29Field
        End Get
        Set
            Me.q04A29Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04A-2-10")>  _
    Public Property Q04A210() As String
        Get
            Return Me.q04A210Field
        End Get
        Set
            Me.q04A210Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04A-2-11")>  _
    Public Property Q04A211() As String
        Get
            Return Me.q04A211Field
        End Get
        Set
            Me.q04A211Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04A-2-12")>  _
    Public Property Q04A212() As String
        Get
            Return Me.q04A212Field
        End Get
        Set
            Me.q04A212Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Rejects non-integer text on read. "3.0" fails to parse, even though it equals 3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-2-13")>  _
    Public Property Q04A213() As Integer
        Get
            Return Me.q04A213Field
        End Get
        Set
            Me.q04A213Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A213Specified() As Boolean
        Get
            Return Me.q04A213FieldSpecified
        End Get
        Set
            Me.q04A213FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as "true" or "false". On read, "1" and "0" are also accepted and map to True and
    ''' False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-2-14-15")>  _
    Public Property Q04A21415() As Boolean
        Get
            Return Me.q04A21415Field
        End Get
        Set
            Me.q04A21415Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this True while Q04A21415 is still False emits an explicit false answer rather than
    ''' omitting the element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A21415Specified() As Boolean
        Get
            Return Me.q04A21415FieldSpecified
        End Get
        Set
            Me.q04A21415FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Integer in an otherwise Decimal run, so a fractional value in this element fails
    ''' deserialization while the same text in R202 would load.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-R201")>  _
    Public Property Q04AR201() As Integer
        Get
            Return Me.q04AR201Field
        End Get
        Set
            Me.q04AR201Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AR201Specified() As Boolean
        Get
            Return Me.q04AR201FieldSpecified
        End Get
        Set
            Me.q04AR201FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Invariant-culture Decimal. 980.25D is written as "980.25", and an input like "980,25" is
    ''' rejected.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-R202")>  _
    Public Property Q04AR202() As Decimal
        Get
            Return Me.q04AR202Field
        End Get
        Set
            Me.q04AR202Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The only way to omit Q04A-R202, since a Decimal cannot be Nothing. Clearing the flag drops
    ''' the element even if the amount is non-zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AR202Specified() As Boolean
        Get
            Return Me.q04AR202FieldSpecified
        End Get
        Set
            Me.q04AR202FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04A-R203")>  _
    Public Property Q04AR203() As Decimal
        Get
            Return Me.q04AR203Field
        End Get
        Set
            Me.q04AR203Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AR203Specified() As Boolean
        Get
            Return Me.q04AR203FieldSpecified
        End Get
        Set
            Me.q04AR203FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04A-R204")>  _
    Public Property Q04AR204() As Decimal
        Get
            Return Me.q04AR204Field
        End Get
        Set
            Me.q04AR204Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AR204Specified() As Boolean
        Get
            Return Me.q04AR204FieldSpecified
        End Get
        Set
            Me.q04AR204FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04A-R205")>  _
    Public Property Q04AR205() As Decimal
        Get
            Return Me.q04AR205Field
        End Get
        Set
            Me.q04AR205Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AR205Specified() As Boolean
        Get
            Return Me.q04AR205FieldSpecified
        End Get
        Set
            Me.q04AR205FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04A-R206")>  _
    Public Property Q04AR206() As Decimal
        Get
            Return Me.q04AR206Field
        End Get
        Set
            Me.q04AR206Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AR206Specified() As Boolean
        Get
            Return Me.q04AR206FieldSpecified
        End Get
        Set
            Me.q04AR206FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04A-R207")>  _
    Public Property Q04AR207() As Decimal
        Get
            Return Me.q04AR207Field
        End Get
        Set
            Me.q04AR207Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AR207Specified() As Boolean
        Get
            Return Me.q04AR207FieldSpecified
        End Get
        Set
            Me.q04AR207FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No sum or consistency check ties the R-numbered amounts together. Each is written exactly as
    ''' stored when its flag is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-R208")>  _
    Public Property Q04AR208() As Decimal
        Get
            Return Me.q04AR208Field
        End Get
        Set
            Me.q04AR208Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AR208Specified() As Boolean
        Get
            Return Me.q04AR208FieldSpecified
        End Get
        Set
            Me.q04AR208FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04A-R209")>  _
    Public Property Q04AR209() As Decimal
        Get
            Return Me.q04AR209Field
        End Get
        Set
            Me.q04AR209Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AR209Specified() As Boolean
        Get
            Return Me.q04AR209FieldSpecified
        End Get
        Set
            Me.q04AR209FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04A-R210")>  _
    Public Property Q04AR210() As Decimal
        Get
            Return Me.q04AR210Field
        End Get
        Set
            Me.q04AR210Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AR210Specified() As Boolean
        Get
            Return Me.q04AR210FieldSpecified
        End Get
        Set
            Me.q04AR210FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04A-R211")>  _
    Public Property Q04AR211() As Decimal
        Get
            Return Me.q04AR211Field
        End Get
        Set
            Me.q04AR211Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AR211Specified() As Boolean
        Get
            Return Me.q04AR211FieldSpecified
        End Get
        Set
            Me.q04AR211FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A negative value such as -15D is kept and written as "-15". No sign restriction applies
    ''' here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-R212")>  _
    Public Property Q04AR212() As Decimal
        Get
            Return Me.q04AR212Field
        End Get
        Set
            Me.q04AR212Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AR212Specified() As Boolean
        Get
            Return Me.q04AR212FieldSpecified
        End Get
        Set
            Me.q04AR212FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04A-R213")>  _
    Public Property Q04AR213() As Decimal
        Get
            Return Me.q04AR213Field
        End Get
        Set
            Me.q04AR213Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AR213Specified() As Boolean
        Get
            Return Me.q04AR213FieldSpecified
        End Get
        Set
            Me.q04AR213FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04A-R214")>  _
    Public Property Q04AR214() As Decimal
        Get
            Return Me.q04AR214Field
        End Get
        Set
            Me.q04AR214Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AR214Specified() As Boolean
        Get
            Return Me.q04AR214FieldSpecified
        End Get
        Set
            Me.q04AR214FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last element of the row. Moving a property ahead of it changes the element order
    ''' XmlSerializer produces.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-R215")>  _
    Public Property Q04AR215() As Decimal
        Get
            Return Me.q04AR215Field
        End Get
        Set
            Me.q04AR215Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Left False after reading a row that lacks Q04A-R215, so callers can separate a missing
    ''' amount from a stated 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AR215Specified() As Boolean
        Get
            Return Me.q04AR215FieldSpecified
        End Get
        Set
            Me.q04AR215FieldSpecified = value
        End Set
    End Property
End Class
