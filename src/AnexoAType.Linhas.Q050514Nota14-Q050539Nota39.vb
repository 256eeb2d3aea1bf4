' Maps rows of several tables to XML through System.Xml.Serialization.XmlSerializer. Each class
' holds one row, and each public property becomes a child element named by its
' XmlElementAttribute. Every type sits in the one target namespace set on XmlTypeAttribute. Every
' numeric or Boolean property is paired with an XmlIgnore'd Specified flag: the serializer reads
' the flag to decide whether to write the element, and sets it to True when the element appears in
' input. String properties have no flag, because Nothing already omits the element, so code that
' fills a row must set both a value and its flag before serializing.
Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' Row with one String code and four Decimal amounts. AnonymousType:=True emits no named
''' complexType for it, so the XML carries only the element names from the properties. Serializable
''' allows runtime serialization, and DebuggerStepThrough makes the debugger step over these
''' accessors instead of into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoATypeQ050514Nota14linha
    
    ''' <summary>
    ''' Backing store for the CAE element. While it is Nothing the serializer omits the element, and
    ''' any assigned value is written, which is why this member needs no Specified flag.
    ''' </summary>
    Private q050514Nota14CAEField As String
    
    ''' <summary>
    ''' Decimal is 0 on a new instance, so without the companion flag an unset amount and a real
    ''' zero would serialize identically.
    ''' </summary>
    Private q050514Nota14CAE1Field As Decimal
    
    ''' <summary>
    ''' False on a new instance, and the CAE-1 element is written only while this is True, whatever
    ''' the amount holds.
    ''' </summary>
    Private q050514Nota14CAE1FieldSpecified As Boolean
    
    Private q050514Nota14CAE2Field As Decimal
    
    Private q050514Nota14CAE2FieldSpecified As Boolean
    
    Private q050514Nota14CAE3Field As Decimal
    
    Private q050514Nota14CAE3FieldSpecified As Boolean
    
    Private q050514Nota14CAE4Field As Decimal
    
    Private q050514Nota14CAE4FieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0514-Nota14-CAE")>  _
    Public Property Q050514Nota14CAE() As String
        Get
            Return Me.q050514Nota14CAEField
        End Get
        Set
            ' Stored as given, with no trimming or length check. XmlSerializer does not validate
            ' against the schema, so any rule on the code's format must be enforced by the caller.
            Me.q050514Nota14CAEField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0514-Nota14-CAE-1")>  _
    Public Property Q050514Nota14CAE1() As Decimal
        Get
            Return Me.q050514Nota14CAE1Field
        End Get
        Set
            ' Assigning the amount does not touch Q050514Nota14CAE1Specified. If 1500.50 is set
            ' here while the flag is still False, no CAE-1 element is written at all.
            Me.q050514Nota14CAE1Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050514Nota14CAE1Specified() As Boolean
        Get
            ' Consulted by XmlSerializer while writing. If this is True and the amount is 1500.50,
            ' the element is emitted with text 1500.50, using a dot separator whatever the current
            ' culture.
            Return Me.q050514Nota14CAE1FieldSpecified
        End Get
        Set
            ' Set to True by the deserializer when it reads a CAE-1 element, so after reading,
            ' False means the element was absent, not that it was zero.
            Me.q050514Nota14CAE1FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0514-Nota14-CAE-2")>  _
    Public Property Q050514Nota14CAE2() As Decimal
        Get
            Return Me.q050514Nota14CAE2Field
        End Get
        Set
            ' Works the same way as CAE-1: Q050514Nota14CAE2Specified must also be set, or this
            ' amount is dropped on output.
            Me.q050514Nota14CAE2Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050514Nota14CAE2Specified() As Boolean
        Get
            Return Me.q050514Nota14CAE2FieldSpecified
        End Get
        Set
            Me.q050514Nota14CAE2FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0514-Nota14-CAE-3")>  _
    Public Property Q050514Nota14CAE3() As Decimal
        Get
            Return Me.q050514Nota14CAE3Field
        End Get
        Set
            Me.q050514Nota14CAE3Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050514Nota14CAE3Specified() As Boolean
        Get
            Return Me.q050514Nota14CAE3FieldSpecified
        End Get
        Set
            Me.q050514Nota14CAE3FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0514-Nota14-CAE-4")>  _
    Public Property Q050514Nota14CAE4() As Decimal
        Get
            Return Me.q050514Nota14CAE4Field
        End Get
        Set
            Me.q050514Nota14CAE4Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050514Nota14CAE4Specified() As Boolean
        Get
            Return Me.q050514Nota14CAE4FieldSpecified
        End Get
        Set
            ' Last pair of the row. The four amounts are independent of each other, so any subset
            ' of CAE-1 to CAE-4 may appear in one serialized row.
            Me.q050514Nota14CAE4FieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoATypeQ050515Nota15linha
    
    ''' <summary>
    ''' Row with one Integer and three Decimal values, each with its own Specified flag. Since it
    ''' has no String member, a row whose flags are all False serializes with no child elements.
    ''' </summary>
    Private q050515Nota151Field As Integer
    
    ''' <summary>
    ''' Pairs with the Integer above exactly as the Decimal flags do: it starts False, so a default
    ''' 0 is not written.
    ''' </summary>
    Private q050515Nota151FieldSpecified As Boolean
    
    Private q050515Nota152Field As Decimal
    
    Private q050515Nota152FieldSpecified As Boolean
    
    Private q050515Nota153Field As Decimal
    
    Private q050515Nota153FieldSpecified As Boolean
    
    Private q050515Nota154liquidoField As Decimal
    
    Private q050515Nota154liquidoFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0515-Nota15-1")>  _
    Public Property Q050515Nota151() As Integer
        Get
            Return Me.q050515Nota151Field
        End Get
        Set
            ' Integer is 32-bit, so XML text outside -2147483648 to 2147483647, or with a fraction
            ' such as 3.5, makes deserialization throw rather than truncate.
            Me.q050515Nota151Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050515Nota151Specified() As Boolean
        Get
            Return Me.q050515Nota151FieldSpecified
        End Get
        Set
            Me.q050515Nota151FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0515-Nota15-2")>  _
    Public Property Q050515Nota152() As Decimal
        Get
            Return Me.q050515Nota152Field
        End Get
        Set
            ' Element text is parsed with invariant rules on input, so 12.5 reads as twelve and a
            ' half, while 12,5 with a comma fails.
            Me.q050515Nota152Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050515Nota152Specified() As Boolean
        Get
            Return Me.q050515Nota152FieldSpecified
        End Get
        Set
            Me.q050515Nota152FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0515-Nota15-3")>  _
    Public Property Q050515Nota153() As Decimal
        Get
            Return Me.q050515Nota153Field
        End Get
        Set
            Me.q050515Nota153Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050515Nota153Specified() As Boolean
        Get
            Return Me.q050515Nota153FieldSpecified
        End Get
        Set
            Me.q050515Nota153FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0515-Nota15-4-liquido")>  _
    Public Property Q050515Nota154liquido() As Decimal
        Get
            Return Me.q050515Nota154liquidoField
        End Get
        Set
            ' Stored as given, and the type allows any sign. For example, -250.00 keeps its scale
            ' and is written as -250.00 when its flag is True.
            Me.q050515Nota154liquidoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050515Nota154liquidoSpecified() As Boolean
        Get
            Return Me.q050515Nota154liquidoFieldSpecified
        End Get
        Set
            ' Default False, so this value is left out of the output until a caller sets the flag
            ' or the deserializer finds the element.
            Me.q050515Nota154liquidoFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoATypeQ050516Nota16linha
    
    ''' <summary>
    ''' Row mixing identification strings, a signed-byte code, a Boolean and five Decimal amounts.
    ''' The nif and nome strings get no format check, so their content reaches the XML exactly as
    ''' assigned.
    ''' </summary>
    Private q050516Nota16A0469nifField As String
    
    Private q050516Nota16A0469nomeField As String
    
    ''' <summary>
    ''' SByte holds -128 to 127. XML text such as 200 makes deserialization throw.
    ''' </summary>
    Private q050516Nota16A0470Field As SByte
    
    ''' <summary>
    ''' Flag for the signed-byte code. Without it, 0 and an absent element could not be told apart.
    ''' </summary>
    Private q050516Nota16A0470FieldSpecified As Boolean
    
    ''' <summary>
    ''' Unflagged String placed between two flagged members. Being Nothing omits only this element,
    ''' so A0470 and A0472 can still be present around it.
    ''' </summary>
    Private q050516Nota16A0471Field As String
    
    ''' <summary>
    ''' Boolean defaults to False, which is why it has its own flag: without
    ''' Q050516Nota16A0472Specified, an unset value and an explicit false would serialize
    ''' identically.
    ''' </summary>
    Private q050516Nota16A0472Field As Boolean
    
    Private q050516Nota16A0472FieldSpecified As Boolean
    
    Private q050516Nota16A0473Field As String
    
    Private q050516Nota16A0474Field As Decimal
    
    Private q050516Nota16A0474FieldSpecified As Boolean
    
    Private q050516Nota16A0475Field As Decimal
    
    Private q050516Nota16A0475FieldSpecified As Boolean
    
    Private q050516Nota16A0476Field As Decimal
    
    Private q050516Nota16A0476FieldSpecified As Boolean
    
    Private q050516Nota16A0477Field As Decimal
    
    Private q050516Nota16A0477FieldSpecified As Boolean
    
    ''' <summary>
    ''' Last of the five Decimal amounts A0474 to A0478, each flagged separately. The class stores
    ''' them without relating them, so any total among them is the caller's to compute and set.
    ''' </summary>
    Private q050516Nota16A0478Field As Decimal
    
    Private q050516Nota16A0478FieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0516-Nota16-A0469-nif")>  _
    Public Property Q050516Nota16A0469nif() As String
        Get
            Return Me.q050516Nota16A0469nifField
        End Get
        Set
            Me.q050516Nota16A0469nifField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0516-Nota16-A0469-nome")>  _
    Public Property Q050516Nota16A0469nome() As String
        Get
            Return Me.q050516Nota16A0469nomeField
        End Get
        Set
            Me.q050516Nota16A0469nomeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0516-Nota16-A0470")>  _
    Public Property Q050516Nota16A0470() As SByte
        Get
            Return Me.q050516Nota16A0470Field
        End Get
        Set
            ' The setter does no range handling itself. A caller converting an Integer with CSByte
            ' gets an OverflowException for values above 127 before this assignment runs.
            Me.q050516Nota16A0470Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050516Nota16A0470Specified() As Boolean
        Get
            Return Me.q050516Nota16A0470FieldSpecified
        End Get
        Set
            Me.q050516Nota16A0470FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0516-Nota16-A0471")>  _
    Public Property Q050516Nota16A0471() As String
        Get
            Return Me.q050516Nota16A0471Field
        End Get
        Set
            Me.q050516Nota16A0471Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0516-Nota16-A0472")>  _
    Public Property Q050516Nota16A0472() As Boolean
        Get
            Return Me.q050516Nota16A0472Field
        End Get
        Set
            ' On output the value is written as true or false. On input the serializer also
            ' accepts 1 and 0 for the same values.
            Me.q050516Nota16A0472Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050516Nota16A0472Specified() As Boolean
        Get
            Return Me.q050516Nota16A0472FieldSpecified
        End Get
        Set
            ' Set by the deserializer only when the A0472 element is present. A False flag after
            ' reading means the Boolean value above carries no information.
            Me.q050516Nota16A0472FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0516-Nota16-A0473")>  _
    Public Property Q050516Nota16A0473() As String
        Get
            Return Me.q050516Nota16A0473Field
        End Get
        Set
            Me.q050516Nota16A0473Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0516-Nota16-A0474")>  _
    Public Property Q050516Nota16A0474() As Decimal
        Get
            Return Me.q050516Nota16A0474Field
        End Get
        Set
            Me.q050516Nota16A0474Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050516Nota16A0474Specified() As Boolean
        Get
            Return Me.q050516Nota16A0474FieldSpecified
        End Get
        Set
            Me.q050516Nota16A0474FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0516-Nota16-A0475")>  _
    Public Property Q050516Nota16A0475() As Decimal
        Get
            Return Me.q050516Nota16A0475Field
        End Get
        Set
            Me.q050516Nota16A0475Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050516Nota16A0475Specified() As Boolean
        Get
            Return Me.q050516Nota16A0475FieldSpecified
        End Get
        Set
            Me.q050516Nota16A0475FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0516-Nota16-A0476")>  _
    Public Property Q050516Nota16A0476() As Decimal
        Get
            Return Me.q050516Nota16A0476Field
        End Get
        Set
            Me.q050516Nota16A0476Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050516Nota16A0476Specified() As Boolean
        Get
            Return Me.q050516Nota16A0476FieldSpecified
        End Get
        Set
            Me.q050516Nota16A0476FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0516-Nota16-A0477")>  _
    Public Property Q050516Nota16A0477() As Decimal
        Get
            Return Me.q050516Nota16A0477Field
        End Get
        Set
            Me.q050516Nota16A0477Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050516Nota16A0477Specified() As Boolean
        Get
            Return Me.q050516Nota16A0477FieldSpecified
        End Get
        Set
            Me.q050516Nota16A0477FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0516-Nota16-A0478")>  _
    Public Property Q050516Nota16A0478() As Decimal
        Get
            Return Me.q050516Nota16A0478Field
        End Get
        Set
            ' Same value and flag pairing as the other amounts: setting 0 with the flag True
            ' writes an element with text 0, while leaving the flag False omits it.
            Me.q050516Nota16A0478Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050516Nota16A0478Specified() As Boolean
        Get
            Return Me.q050516Nota16A0478FieldSpecified
        End Get
        Set
            Me.q050516Nota16A0478FieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoATypeQ050517Nota17linha
    
    ''' <summary>
    ''' Row with nif and nome strings, a signed-byte code, a text member, a Long and two Decimal
    ''' amounts. The element names jump from A0491 to A0495, and the serializer writes only the
    ''' members declared here.
    ''' </summary>
    Private q050517Nota17A0489nifField As String
    
    Private q050517Nota17A0489nomeField As String
    
    Private q050517Nota17A0490Field As SByte
    
    Private q050517Nota17A0490FieldSpecified As Boolean
    
    Private q050517Nota17A0491Field As String
    
    ''' <summary>
    ''' Long is 64-bit, so whole numbers up to 9223372036854775807 round-trip. A value with a
    ''' decimal point in the XML fails to read.
    ''' </summary>
    Private q050517Nota17A0495Field As Long
    
    Private q050517Nota17A0495FieldSpecified As Boolean
    
    Private q050517Nota17A0496Field As Decimal
    
    Private q050517Nota17A0496FieldSpecified As Boolean
    
    Private q050517Nota17A0497Field As Decimal
    
    Private q050517Nota17A0497FieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0517-Nota17-A0489-nif")>  _
    Public Property Q050517Nota17A0489nif() As String
        Get
            Return Me.q050517Nota17A0489nifField
        End Get
        Set
            Me.q050517Nota17A0489nifField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0517-Nota17-A0489-nome")>  _
    Public Property Q050517Nota17A0489nome() As String
        Get
            Return Me.q050517Nota17A0489nomeField
        End Get
        Set
            Me.q050517Nota17A0489nomeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0517-Nota17-A0490")>  _
    Public Property Q050517Nota17A0490() As SByte
        Get
            Return Me.q050517Nota17A0490Field
        End Get
        Set
            ' The same -128 to 127 range applies as for the signed-byte code in the previous row.
            Me.q050517Nota17A0490Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050517Nota17A0490Specified() As Boolean
        Get
            Return Me.q050517Nota17A0490FieldSpecified
        End Get
        Set
            Me.q050517Nota17A0490FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0517-Nota17-A0491")>  _
    Public Property Q050517Nota17A0491() As String
        Get
            Return Me.q050517Nota17A0491Field
        End Get
        Set
            Me.q050517Nota17A0491Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0517-Nota17-A0495")>  _
    Public Property Q050517Nota17A0495() As Long
        Get
            Return Me.q050517Nota17A0495Field
        End Get
        Set
            ' Assigning here leaves Q050517Nota17A0495Specified untouched. Setting both, for
            ' example 42 and True, emits the element with text 42.
            Me.q050517Nota17A0495Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050517Nota17A0495Specified() As Boolean
        Get
            Return Me.q050517Nota17A0495FieldSpecified
        End Get
        Set
            Me.q050517Nota17A0495FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0517-Nota17-A0496")>  _
    Public Property Q050517Nota17A0496() As Decimal
        Get
            Return Me.q050517Nota17A0496Field
        End Get
        Set
            Me.q050517Nota17A0496Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050517Nota17A0496Specified() As Boolean
        Get
            Return Me.q050517Nota17A0496FieldSpecified
        End Get
        Set
            Me.q050517Nota17A0496FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0517-Nota17-A0497")>  _
    Public Property Q050517Nota17A0497() As Decimal
        Get
            Return Me.q050517Nota17A0497Field
        End Get
        Set
            ' Last amount of the row. When its flag is False it is skipped, even if both earlier
            ' amounts are written.
            Me.q050517Nota17A0497Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050517Nota17A0497Specified() As Boolean
        Get
            Return Me.q050517Nota17A0497FieldSpecified
        End Get
        Set
            Me.q050517Nota17A0497FieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoATypeQ050537Nota37linha
    
    ''' <summary>
    ''' Row with three String members followed by three flagged Decimal amounts. The serializer
    ''' writes the present elements in the declared order, A0563-1 through A0563-6, skipping any
    ''' that are Nothing or unflagged.
    ''' </summary>
    Private q050537Nota37A05631Field As String
    
    Private q050537Nota37A05632Field As String
    
    ''' <summary>
    ''' Third unflagged String. Any of the three can be Nothing on its own without affecting the
    ''' others.
    ''' </summary>
    Private q050537Nota37A05633Field As String
    
    Private q050537Nota37A05634Field As Decimal
    
    Private q050537Nota37A05634FieldSpecified As Boolean
    
    Private q050537Nota37A05635Field As Decimal
    
    Private q050537Nota37A05635FieldSpecified As Boolean
    
    Private q050537Nota37A05636Field As Decimal
    
    Private q050537Nota37A05636FieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0537-Nota37-A0563-1")>  _
    Public Property Q050537Nota37A05631() As String
        Get
            Return Me.q050537Nota37A05631Field
        End Get
        Set
            Me.q050537Nota37A05631Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0537-Nota37-A0563-2")>  _
    Public Property Q050537Nota37A05632() As String
        Get
            Return Me.q050537Nota37A05632Field
        End Get
        Set
            Me.q050537Nota37A05632Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0537-Nota37-A0563-3")>  _
    Public Property Q050537Nota37A05633() As String
        Get
            Return Me.q050537Nota37A05633Field
        End Get
        Set
            Me.q050537Nota37A05633Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0537-Nota37-A0563-4")>  _
    Public Property Q050537Nota37A05634() As Decimal
        Get
            Return Me.q050537Nota37A05634Field
        End Get
        Set
            ' With the flag True, 0 is written as an element with text 0, which differs from
            ' leaving the flag False and omitting the element.
            Me.q050537Nota37A05634Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050537Nota37A05634Specified() As Boolean
        Get
            Return Me.q050537Nota37A05634FieldSpecified
        End Get
        Set
            Me.q050537Nota37A05634FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0537-Nota37-A0563-5")>  _
    Public Property Q050537Nota37A05635() As Decimal
        Get
            Return Me.q050537Nota37A05635Field
        End Get
        Set
            Me.q050537Nota37A05635Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050537Nota37A05635Specified() As Boolean
        Get
            Return Me.q050537Nota37A05635FieldSpecified
        End Get
        Set
            Me.q050537Nota37A05635FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0537-Nota37-A0563-6")>  _
    Public Property Q050537Nota37A05636() As Decimal
        Get
            Return Me.q050537Nota37A05636Field
        End Get
        Set
            Me.q050537Nota37A05636Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050537Nota37A05636Specified() As Boolean
        Get
            Return Me.q050537Nota37A05636FieldSpecified
        End Get
        Set
            ' Default False. After deserialization it is True only if the A0563-6 element was
            ' present in the input.
            Me.q050537Nota37A05636FieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoATypeQ050539Nota39linha
    
    ''' <summary>
    ''' Row with one String member and five Decimal amounts, A0565-1 to A0565-5. As in the other
    ''' rows, the String needs no flag, while every amount does.
    ''' </summary>
    Private q050539Nota39A05650Field As String
    
    Private q050539Nota39A05651Field As Decimal
    
    Private q050539Nota39A05651FieldSpecified As Boolean
    
    Private q050539Nota39A05652Field As Decimal
    
    Private q050539Nota39A05652FieldSpecified As Boolean
    
    Private q050539Nota39A05653Field As Decimal
    
    Private q050539Nota39A05653FieldSpecified As Boolean
    
    Private q050539Nota39A05654Field As Decimal
    
    Private q050539Nota39A05654FieldSpecified As Boolean
    
    Private q050539Nota39A05655Field As Decimal
    
    Private q050539Nota39A05655FieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0539-Nota39-A0565-0")>  _
    Public Property Q050539Nota39A05650() As String
        Get
            Return Me.q050539Nota39A05650Field
        End Get
        Set
            ' Nothing omits the A0565-0 element, and the amounts that follow are written or
            ' skipped independently of it.
            Me.q050539Nota39A05650Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0539-Nota39-A0565-1")>  _
    Public Property Q050539Nota39A05651() As Decimal
        Get
            Return Me.q050539Nota39A05651Field
        End Get
        Set
            Me.q050539Nota39A05651Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050539Nota39A05651Specified() As Boolean
        Get
            Return Me.q050539Nota39A05651FieldSpecified
        End Get
        Set
            Me.q050539Nota39A05651FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0539-Nota39-A0565-2")>  _
    Public Property Q050539Nota39A05652() As Decimal
        Get
            Return Me.q050539Nota39A05652Field
        End Get
        Set
            ' Amount 2 reads and writes like the others. For example, 99.9 with its flag True
            ' appears as 99.9 in the XML, and with the flag False it is absent.
            Me.q050539Nota39A05652Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050539Nota39A05652Specified() As Boolean
        Get
            Return Me.q050539Nota39A05652FieldSpecified
        End Get
        Set
            Me.q050539Nota39A05652FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0539-Nota39-A0565-3")>  _
    Public Property Q050539Nota39A05653() As Decimal
        Get
            Return Me.q050539Nota39A05653Field
        End Get
        Set
            Me.q050539Nota39A05653Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050539Nota39A05653Specified() As Boolean
        Get
            Return Me.q050539Nota39A05653FieldSpecified
        End Get
        Set
            Me.q050539Nota39A05653FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0539-Nota39-A0565-4")>  _
    Public Property Q050539Nota39A05654() As Decimal
        Get
            Return Me.q050539Nota39A05654Field
        End Get
        Set
            Me.q050539Nota39A05654Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050539Nota39A05654Specified() As Boolean
        Get
            Return Me.q050539Nota39A05654FieldSpecified
        End Get
        Set
            Me.q050539Nota39A05654FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0539-Nota39-A0565-5")>  _
    Public Property Q050539Nota39A05655() As Decimal
        Get
            Return Me.q050539Nota39A05655Field
        End Get
        Set
            Me.q050539Nota39A05655Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050539Nota39A05655Specified() As Boolean
        Get
            Return Me.q050539Nota39A05655FieldSpecified
        End Get
        Set
            ' Final flag of the last row. Each row class here stands alone, so changing one
            ' class's members affects only the elements of that row type.
            Me.q050539Nota39A05655FieldSpecified = value
        End Set
    End Property
End Class
