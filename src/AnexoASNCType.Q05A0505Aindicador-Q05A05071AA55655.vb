' Maps one block of an XML annex onto typed properties so that XmlSerializer from
' System.Xml.Serialization can read and write it. Each public property stores into, and returns
' from, a private backing field, and its attribute names the XML element or list it binds to.
' Value-type scalars are paired with an XmlIgnore'd Specified flag: the serializer checks that
' flag before writing the value and sets it after reading one, so whether an element is present is
' tracked separately from its value. Repeating rows are arrays of separate row classes, each
' wrapped in a list element by XmlArray and XmlArrayItem. No property validates, computes or
' cross-checks anything, so totals, indicators and text hold whatever callers assign.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType
    
    '''<comentários>
    '''    
    '''    ==========================
    '''    SUBQUADRO 05-A IMOBILIZADO
    '''    ==========================   
    '''    
    ''' </comentários>

    <XmlElement("Q05A-0505A-indicador")>
    Public Property Q05A0505Aindicador As Boolean
        Get
            ' The getter returns the stored flag as it is; after reading a document that lacked
            ' this element, a False here is not an answer until Q05A0505AindicadorSpecified has
            ' been checked.
            Return q05A0505AindicadorField
        End Get
        Set(value As Boolean)
            ' Setting the value alone does not put it in the output; the serializer writes this
            ' element only while the matching Specified property is True.
            q05A0505AindicadorField = value
        End Set
    End Property
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML; the serializer finds it by name, the bound
    ''' property's name plus "Specified", and uses it as the include switch for Q05A0505Aindicador.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q05A0505AindicadorSpecified As Boolean
        Get
            ' After deserialization this reads True only if the Q05A-0505A-indicador element was
            ' in the input, which lets callers tell an explicit false from a missing answer.
            Return q05A0505AindicadorFieldSpecified
        End Get
        Set(value As Boolean)
            ' Code that builds a document must set this to True itself, for example right after
            ' assigning Q05A0505Aindicador, or the serialized output has no Q05A-0505A-indicador
            ' element at all.
            q05A0505AindicadorFieldSpecified = value
        End Set
    End Property

    '''<comentários>
    ''' <para>
    ''' Quadro 05-A - Ativo fixo tangível - 
    ''' Quadro 05-A - Metodos e taxas de depreciação e de amortização
    ''' Quadro 05-A - Metodos e taxas de depreciação e de amortização - Lista
    ''' </para>
    '''</comentários>
    <XmlArray("Q05A-0505A-A5427-lista")> _
    <XmlArrayItem("Q05A-0505A-A5427-linha", IsNullable:=False)> _
    Public Property Q05A0505AA5427lista As AnexoASNCTypeQ05A0505AA5427linha()
        Get
            ' Returns the stored array reference, so changing its elements changes this object's
            ' data directly, with no copy in between.
            Return q05A0505AA5427listaField
        End Get
        Set(value As AnexoASNCTypeQ05A0505AA5427linha())
            ' Assigning Nothing drops the whole Q05A-0505A-A5427-lista element from the output,
            ' while an empty array still writes the list element with no rows inside it.
            q05A0505AA5427listaField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlArray names the wrapping element and XmlArrayItem names each row element inside it;
    ''' swapping the order of these two attributes changes nothing. IsNullable:=False means a
    ''' Nothing entry in the array gets no xsi:nil row written for it.
    ''' </summary>
    <XmlArrayItem("Q05A-0505A-A5428-linha", IsNullable:=False)> _
    <XmlArray("Q05A-0505A-A5428-lista")> _
    Public Property Q05A0505AA5428lista As AnexoASNCTypeQ05A0505AA5428linha()
        Get
            ' As with the A5427 list, this returns the live stored instance; each row is an
            ' AnexoASNCTypeQ05A0505AA5428linha object, serialized through that class's own
            ' mapping.
            Return q05A0505AA5428listaField
        End Get
        Set(value As AnexoASNCTypeQ05A0505AA5428linha())
            ' No length or content check is made here; any row count, including zero, is accepted
            ' and written as given.
            q05A0505AA5428listaField = value
        End Set
    End Property

    ''' <summary>
    ''' Same list pattern for A5429: one wrapper element with one row element per array entry,
    ''' written in array order.
    ''' </summary>
    <XmlArrayItem("Q05A-0505A-A5429-linha", IsNullable:=False)> _
    <XmlArray("Q05A-0505A-A5429-lista")> _
    Public Property Q05A0505AA5429lista As AnexoASNCTypeQ05A0505AA5429linha()
        Get
            Return q05A0505AA5429listaField
        End Get
        Set(value As AnexoASNCTypeQ05A0505AA5429linha())
            q05A0505AA5429listaField = value
        End Set
    End Property

    ''' <summary>
    ''' The A5430 list uses the same wrapper-plus-row mapping; if the wrapper element is missing
    ''' from the input, the serializer never calls this setter.
    ''' </summary>
    <XmlArrayItem("Q05A-0505A-A5430-linha", IsNullable:=False)> _
    <XmlArray("Q05A-0505A-A5430-lista")> _
    Public Property Q05A0505AA5430lista As AnexoASNCTypeQ05A0505AA5430linha()
        Get
            Return q05A0505AA5430listaField
        End Get
        Set(value As AnexoASNCTypeQ05A0505AA5430linha())
            q05A0505AA5430listaField = value
        End Set
    End Property

    ''' <summary>
    ''' This soma value is stored, not computed: nothing here adds up the preceding lists, so a
    ''' caller that changes rows must also update this total and its Specified flag.
    ''' </summary>
    <XmlElement("Q05A-0505A-A5431-2-soma")> _
    Public Property Q05A0505AA54312soma As Decimal
        Get
            Return q05A0505AA54312somaField
        End Get
        Set(value As Decimal)
            q05A0505AA54312somaField = value
        End Set
    End Property
    ''' <summary>
    ''' A Decimal has no empty value, so this flag is the only way to leave the element out. For
    ''' example, a value of 1250.5 with the flag False writes nothing, and with the flag True it
    ''' writes the element with content 1250.5.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q05A0505AA54312somaSpecified As Boolean
        Get
            Return q05A0505AA54312somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Deserialization sets this True whenever the element is read, even when its content
            ' is 0, so a zero and a missing total stay distinguishable.
            q05A0505AA54312somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The second stored total of the A5431 group, written as xs:decimal in invariant culture, so
    ''' the output uses a dot as the decimal separator whatever the machine's locale.
    ''' </summary>
    <XmlElement("Q05A-0505A-A5431-3-soma")> _
    Public Property Q05A0505AA54313soma As Decimal
        Get
            Return q05A0505AA54313somaField
        End Get
        Set(value As Decimal)
            q05A0505AA54313somaField = value
        End Set
    End Property
    ''' <summary>
    ''' This flag is independent of the other soma flags; each total in the group is included or
    ''' left out on its own, so including A5431-2 does not bring A5431-3 along.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q05A0505AA54313somaSpecified As Boolean
        Get
            Return q05A0505AA54313somaFieldSpecified
        End Get
        Set(value As Boolean)
            q05A0505AA54313somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The third stored total; like the others it accepts any Decimal, negatives included, because
    ''' the setter enforces no range.
    ''' </summary>
    <XmlElement("Q05A-0505A-A5431-4-soma")> _
    Public Property Q05A0505AA54314soma As Decimal
        Get
            Return q05A0505AA54314somaField
        End Get
        Set(value As Decimal)
            q05A0505AA54314somaField = value
        End Set
    End Property
    ''' <summary>
    ''' Must be True for Q05A-0505A-A5431-4-soma to be emitted; setting the value while leaving this
    ''' False silently drops that value from the output.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q05A0505AA54314somaSpecified As Boolean
        Get
            Return q05A0505AA54314somaFieldSpecified
        End Get
        Set(value As Boolean)
            q05A0505AA54314somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A String needs no Specified flag: the serializer leaves the element out when the value is
    ''' Nothing and writes an empty element for an empty string.
    ''' </summary>
    <XmlElement("Q05A-0505A-divulgacao")>
    Public Property Q05A0505Adivulgacao As String
        Get
            ' Returns the free text exactly as stored; no length, trimming or character check
            ' happens in this property.
            Return q05A0505AdivulgacaoField
        End Get
        Set(value As String)
            q05A0505AdivulgacaoField = value
        End Set
    End Property

    '''<comentários>
    '''    
    '''    ==========================
    '''    SUBQUADRO 05-A PROPRIEDADES DE INVESTIMENTO
    '''    ==========================   
    '''    
    ''' </comentários>

    <XmlElement("Q05A-0506A-indicador")>
    Public Property Q05A0506Aindicador As Boolean
        Get
            ' Indicator for the next subquadro, with the same value-plus-Specified pairing, so a
            ' False here means either an explicit false or no element until
            ' Q05A0506AindicadorSpecified is checked.
            Return q05A0506AindicadorField
        End Get
        Set(value As Boolean)
            q05A0506AindicadorField = value
        End Set
    End Property
    ''' <summary>
    ''' Each indicator has its own flag; setting Q05A0505AindicadorSpecified has no effect on
    ''' whether Q05A-0506A-indicador is written.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q05A0506AindicadorSpecified As Boolean
        Get
            Return q05A0506AindicadorFieldSpecified
        End Get
        Set(value As Boolean)
            q05A0506AindicadorFieldSpecified = value
        End Set
    End Property

    '''<comentários>
    ''' <para>
    ''' Quadro 05-A - Metodos para determinação do justo valor das propriedades de investimento - 
    ''' </para>
    '''</comentários>
    <XmlElement("Q05A-05061A-A5432-1-2")> _
    Public Property Q05A05061AA543212 As Boolean
        Get
            ' Reads and writes as xs:boolean, so input of "1" or "true" yields True, and the
            ' output is always "true" or "false".
            Return q05A05061AA543212Field
        End Get
        Set(value As Boolean)
            q05A05061AA543212Field = value
        End Set
    End Property
    ''' <summary>
    ''' Paired flag for Q05A05061AA543212: the serializer sets it on read and requires it to be True
    ''' on write.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q05A05061AA543212Specified As Boolean
        Get
            Return q05A05061AA543212FieldSpecified
        End Get
        Set(value As Boolean)
            q05A05061AA543212FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Another Boolean choice in the 05061A group; each choice is stored separately, so nothing in
    ''' these properties stops two of them from being True at once.
    ''' </summary>
    <XmlElement("Q05A-05061A-A5433-1-2")> _
    Public Property Q05A05061AA543312 As Boolean
        Get
            Return q05A05061AA543312Field
        End Get
        Set(value As Boolean)
            q05A05061AA543312Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A05061AA543312Specified As Boolean
        Get
            Return q05A05061AA543312FieldSpecified
        End Get
        Set(value As Boolean)
            q05A05061AA543312FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Follows the same Boolean-with-flag pattern as A5432 and A5433, and its presence is tracked
    ''' independently of theirs.
    ''' </summary>
    <XmlElement("Q05A-05061A-A5434-1-2")> _
    Public Property Q05A05061AA543412 As Boolean
        Get
            Return q05A05061AA543412Field
        End Get
        Set(value As Boolean)
            q05A05061AA543412Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A05061AA543412Specified As Boolean
        Get
            Return q05A05061AA543412FieldSpecified
        End Get
        Set(value As Boolean)
            q05A05061AA543412FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The text fields in this group have no Specified pair; whether they appear in the output
    ''' depends only on whether the String is Nothing.
    ''' </summary>
    <XmlElement("Q05A-05061A-A5435")> _
    Public Property Q05A05061AA5435 As String
        Get
            Return q05A05061AA5435Field
        End Get
        Set(value As String)
            q05A05061AA5435Field = value
        End Set
    End Property

    ''' <summary>
    ''' Stored and returned unchanged, with no trimming or validation, so surrounding whitespace
    ''' reaches the XML as it was given.
    ''' </summary>
    <XmlElement("Q05A-05061A-A5436")> _
    Public Property Q05A05061AA5436 As String
        Get
            Return q05A05061AA5436Field
        End Get
        Set(value As String)
            q05A05061AA5436Field = value
        End Set
    End Property

    <XmlElement("Q05A-05061A-A5437")> _
    Public Property Q05A05061AA5437 As String
        Get
            Return q05A05061AA5437Field
        End Get
        Set(value As String)
            q05A05061AA5437Field = value
        End Set
    End Property

    ''' <summary>
    ''' A Boolean again split into a value and an include flag, so a caller that answers only this
    ''' choice must set both properties.
    ''' </summary>
    <XmlElement("Q05A-05061A-A5438-1-2")> _
    Public Property Q05A05061AA543812 As Boolean
        Get
            Return q05A05061AA543812Field
        End Get
        Set(value As Boolean)
            q05A05061AA543812Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A05061AA543812Specified As Boolean
        Get
            Return q05A05061AA543812FieldSpecified
        End Get
        Set(value As Boolean)
            q05A05061AA543812FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning Nothing here later removes the element from the next serialization, even if it was
    ''' present when the document was read.
    ''' </summary>
    <XmlElement("Q05A-05061A-A5439")> _
    Public Property Q05A05061AA5439 As String
        Get
            Return q05A05061AA5439Field
        End Get
        Set(value As String)
            q05A05061AA5439Field = value
        End Set
    End Property

    <XmlElement("Q05A-05061A-A5440")> _
    Public Property Q05A05061AA5440 As String
        Get
            Return q05A05061AA5440Field
        End Get
        Set(value As String)
            q05A05061AA5440Field = value
        End Set
    End Property

    <XmlElement("Q05A-05061A-A5441")> _
    Public Property Q05A05061AA5441 As String
        Get
            Return q05A05061AA5441Field
        End Get
        Set(value As String)
            q05A05061AA5441Field = value
        End Set
    End Property

    ''' <summary>
    ''' A Boolean with its own include flag below; it does not clear or change the text fields A5443
    ''' to A5445 that follow.
    ''' </summary>
    <XmlElement("Q05A-05061A-A5442-1-2")> _
    Public Property Q05A05061AA544212 As Boolean
        Get
            Return q05A05061AA544212Field
        End Get
        Set(value As Boolean)
            q05A05061AA544212Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A05061AA544212Specified As Boolean
        Get
            Return q05A05061AA544212FieldSpecified
        End Get
        Set(value As Boolean)
            q05A05061AA544212FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same rule as the other strings: the element is omitted when the value is Nothing.
    ''' </summary>
    <XmlElement("Q05A-05061A-A5443")> _
    Public Property Q05A05061AA5443 As String
        Get
            Return q05A05061AA5443Field
        End Get
        Set(value As String)
            q05A05061AA5443Field = value
        End Set
    End Property

    <XmlElement("Q05A-05061A-A5444")> _
    Public Property Q05A05061AA5444 As String
        Get
            Return q05A05061AA5444Field
        End Get
        Set(value As String)
            q05A05061AA5444Field = value
        End Set
    End Property

    <XmlElement("Q05A-05061A-A5445")> _
    Public Property Q05A05061AA5445 As String
        Get
            Return q05A05061AA5445Field
        End Get
        Set(value As String)
            q05A05061AA5445Field = value
        End Set
    End Property

    ''' <summary>
    ''' Row list for block 05062A; unlike the 0505A lists, the wrapper and row element names carry
    ''' no extra code segment.
    ''' </summary>
    <XmlArray("Q05A-05062A-lista")> _
    <XmlArrayItem("Q05A-05062A-linha", IsNullable:=False)> _
    Public Property Q05A05062Alista As AnexoASNCTypeQ05A05062Alinha()
        Get
            Return q05A05062AlistaField
        End Get
        Set(value As AnexoASNCTypeQ05A05062Alinha())
            q05A05062AlistaField = value
        End Set
    End Property

    ''' <summary>
    ''' Rows for block 05063A; the setter accepts an array that contains Nothing entries and stores
    ''' it unchanged.
    ''' </summary>
    <XmlArrayItem("Q05A-05063A-linha", IsNullable:=False)> _
    <XmlArray("Q05A-05063A-lista")> _
    Public Property Q05A05063Alista As AnexoASNCTypeQ05A05063Alinha()
        Get
            Return q05A05063AlistaField
        End Get
        Set(value As AnexoASNCTypeQ05A05063Alinha())
            q05A05063AlistaField = value
        End Set
    End Property

    <XmlArrayItem("Q05A-05064A-linha", IsNullable:=False)> _
    <XmlArray("Q05A-05064A-lista")> _
    Public Property Q05A05064Alista As AnexoASNCTypeQ05A05064Alinha()
        Get
            Return q05A05064AlistaField
        End Get
        Set(value As AnexoASNCTypeQ05A05064Alinha())
            q05A05064AlistaField = value
        End Set
    End Property

    <XmlArrayItem("Q05A-05065A-linha", IsNullable:=False)> _
    <XmlArray("Q05A-05065A-lista")> _
    Public Property Q05A05065Alista As AnexoASNCTypeQ05A05065Alinha()
        Get
            Return q05A05065AlistaField
        End Get
        Set(value As AnexoASNCTypeQ05A05065Alinha())
            q05A05065AlistaField = value
        End Set
    End Property

    ''' <summary>
    ''' The declared array type fixes which row class the serializer creates for each
    ''' Q05A-05066A-linha element it reads.
    ''' </summary>
    <XmlArray("Q05A-05066A-lista")> _
    <XmlArrayItem("Q05A-05066A-linha", IsNullable:=False)> _
    Public Property Q05A05066Alista As AnexoASNCTypeQ05A05066Alinha()
        Get
            Return q05A05066AlistaField
        End Get
        Set(value As AnexoASNCTypeQ05A05066Alinha())
            q05A05066AlistaField = value
        End Set
    End Property

    <XmlArray("Q05A-05067A-lista")> _
    <XmlArrayItem("Q05A-05067A-linha", IsNullable:=False)> _
    Public Property Q05A05067Alista As AnexoASNCTypeQ05A05067Alinha()
        Get
            Return q05A05067AlistaField
        End Get
        Set(value As AnexoASNCTypeQ05A05067Alinha())
            q05A05067AlistaField = value
        End Set
    End Property

    ''' <summary>
    ''' Text field that opens the 05068A group; the Long and the two Decimal values beside it are
    ''' independent properties, and nothing here checks any link between them.
    ''' </summary>
    <XmlElement("Q05A-05068A-A5560")> _
    Public Property Q05A05068AA5560 As String
        Get
            Return q05A05068AA5560Field
        End Get
        Set(value As String)
            q05A05068AA5560Field = value
        End Set
    End Property

    ''' <summary>
    ''' A Long maps to xs:long, so on read a value outside the 64-bit signed range, or one with a
    ''' fraction, makes deserialization fail rather than being truncated.
    ''' </summary>
    <XmlElement("Q05A-05068A-A5561")> _
    Public Property Q05A05068AA5561 As Long
        Get
            Return q05A05068AA5561Field
        End Get
        Set(value As Long)
            q05A05068AA5561Field = value
        End Set
    End Property
    ''' <summary>
    ''' Include flag for the Long; as with the Decimal flags, it is the only way to omit this
    ''' value-type element.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q05A05068AA5561Specified As Boolean
        Get
            Return q05A05068AA5561FieldSpecified
        End Get
        Set(value As Boolean)
            q05A05068AA5561FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' xs:decimal text such as "1234.56" reads back into exactly the same Decimal, with no binary
    ''' rounding.
    ''' </summary>
    <XmlElement("Q05A-05068A-A5562")> _
    Public Property Q05A05068AA5562 As Decimal
        Get
            Return q05A05068AA5562Field
        End Get
        Set(value As Decimal)
            q05A05068AA5562Field = value
        End Set
    End Property
    ''' <summary>
    ''' Flag for Q05A05068AA5562, independent of the Q05A05068AA5563 flag that follows.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q05A05068AA5562Specified As Boolean
        Get
            Return q05A05068AA5562FieldSpecified
        End Get
        Set(value As Boolean)
            q05A05068AA5562FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The second Decimal of the 05068A group, with the same value-plus-flag rule.
    ''' </summary>
    <XmlElement("Q05A-05068A-A5563")> _
    Public Property Q05A05068AA5563 As Decimal
        Get
            Return q05A05068AA5563Field
        End Get
        Set(value As Decimal)
            q05A05068AA5563Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A05068AA5563Specified As Boolean
        Get
            Return q05A05068AA5563FieldSpecified
        End Get
        Set(value As Boolean)
            q05A05068AA5563FieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' Free-text disclosure that closes the 0506A block; it is omitted when Nothing, just like
    ''' Q05A0505Adivulgacao.
    ''' </summary>
    <XmlElement("Q05A-0506A-divulgacao")>
    Public Property Q05A0506Adivulgacao As String
        Get
            Return q05A0506AdivulgacaoField
        End Get
        Set(value As String)
            q05A0506AdivulgacaoField = value
        End Set
    End Property

    '''<comentários>
    '''    
    '''    ==========================
    '''    SUBQUADRO 05-B  - ATIVOS FIXOS TANGÍVEIS EM CURSO E ADIANTAMENTOS POR CONTA DE ATIVOS FIXOS TANGÍVEIS 
    '''    ==========================   
    '''    
    ''' </comentários>

    <XmlElement("Q05A-0506B-indicador")>
    Public Property Q05A0506Bindicador As Boolean
        Get
            ' Returns the raw stored field; for a document that lacked Q05A-0506B-indicador, only
            ' Q05A0506BindicadorSpecified being False reveals the absence.
            Return q05A0506BindicadorField
        End Get
        Set(value As Boolean)
            q05A0506BindicadorField = value
        End Set
    End Property
    ''' <summary>
    ''' Include flag for Q05A-0506B-indicador, kept out of the XML by XmlIgnore.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q05A0506BindicadorSpecified As Boolean
        Get
            Return q05A0506BindicadorFieldSpecified
        End Get
        Set(value As Boolean)
            q05A0506BindicadorFieldSpecified = value
        End Set
    End Property

    '''<comentários>
    ''' <para>
    ''' Quadro 05-A - Ativos fixos tangíveis em curso e adiantamentos por conta de ativos fixos tangíveis - Ativos fixos tangíveis em curso - 
    ''' </para>
    '''</comentários>
    <XmlElement("Q05A-050601B-A6103")> _
    Public Property Q05A050601BA6103 As Decimal
        Get
            ' The first of the 050601B Decimals A6103 to A6107 that come before the A6108-soma
            ' element; the getter returns the stored amount unchanged.
            Return q05A050601BA6103Field
        End Get
        Set(value As Decimal)
            q05A050601BA6103Field = value
        End Set
    End Property
    ''' <summary>
    ''' Each of A6103 to A6107 has its own flag, so a document can carry any subset of these
    ''' amounts.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q05A050601BA6103Specified As Boolean
        Get
            Return q05A050601BA6103FieldSpecified
        End Get
        Set(value As Boolean)
            q05A050601BA6103FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this amount without setting its flag leaves it out of the output.
    ''' </summary>
    <XmlElement("Q05A-050601B-A6104")> _
    Public Property Q05A050601BA6104 As Decimal
        Get
            Return q05A050601BA6104Field
        End Get
        Set(value As Decimal)
            q05A050601BA6104Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A050601BA6104Specified As Boolean
        Get
            Return q05A050601BA6104FieldSpecified
        End Get
        Set(value As Boolean)
            q05A050601BA6104FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-050601B-A6105")> _
    Public Property Q05A050601BA6105 As Decimal
        Get
            Return q05A050601BA6105Field
        End Get
        Set(value As Decimal)
            q05A050601BA6105Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A050601BA6105Specified As Boolean
        Get
            Return q05A050601BA6105FieldSpecified
        End Get
        Set(value As Boolean)
            q05A050601BA6105FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Accepts any Decimal; no sign or scale rule is applied.
    ''' </summary>
    <XmlElement("Q05A-050601B-A6106")> _
    Public Property Q05A050601BA6106 As Decimal
        Get
            Return q05A050601BA6106Field
        End Get
        Set(value As Decimal)
            q05A050601BA6106Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A050601BA6106Specified As Boolean
        Get
            Return q05A050601BA6106FieldSpecified
        End Get
        Set(value As Boolean)
            q05A050601BA6106FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-050601B-A6107")> _
    Public Property Q05A050601BA6107 As Decimal
        Get
            Return q05A050601BA6107Field
        End Get
        Set(value As Decimal)
            q05A050601BA6107Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A050601BA6107Specified As Boolean
        Get
            Return q05A050601BA6107FieldSpecified
        End Get
        Set(value As Boolean)
            q05A050601BA6107FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The stored total for 050601B is not derived from A6103 to A6107. With amounts of 100, 200
    ''' and 50, for example, the caller must assign 350 here itself if that total is wanted.
    ''' </summary>
    <XmlElement("Q05A-050601B-A6108-soma")> _
    Public Property Q05A050601BA6108soma As Decimal
        Get
            Return q05A050601BA6108somaField
        End Get
        Set(value As Decimal)
            q05A050601BA6108somaField = value
        End Set
    End Property
    ''' <summary>
    ''' Even a total of 0 needs this flag set True to be written.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q05A050601BA6108somaSpecified As Boolean
        Get
            Return q05A050601BA6108somaFieldSpecified
        End Get
        Set(value As Boolean)
            q05A050601BA6108somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A Boolean whose include flag follows; as with every value-type element here, the value and
    ''' its presence are set separately.
    ''' </summary>
    <XmlElement("Q05A-050602B-A6109-1-2")> _
    Public Property Q05A050602BA610912 As Boolean
        Get
            Return q05A050602BA610912Field
        End Get
        Set(value As Boolean)
            q05A050602BA610912Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A050602BA610912Specified As Boolean
        Get
            Return q05A050602BA610912FieldSpecified
        End Get
        Set(value As Boolean)
            q05A050602BA610912FieldSpecified = value
        End Set
    End Property

    '''<comentários>
    ''' <para>
    ''' Quadro 05-B - Ativos fixos tangíveis em curso - Informação complementar sobre a rúbrica "Ativos fixos tangíveis em curso" -
    ''' </para>
    '''</comentários>

    <XmlArray("Q05A-050603B-lista")> _
    <XmlArrayItem("Q05A-050603B-linha", IsNullable:=False)> _
    Public Property Q05A050603Blista As AnexoASNCTypeQ05A050603Blinha()
        Get
            ' Returns the stored array reference for the 050603B rows, so edits to its elements
            ' apply directly to this object.
            Return q05A050603BlistaField
        End Get
        Set(value As AnexoASNCTypeQ05A050603Blinha())
            q05A050603BlistaField = value
        End Set
    End Property

    ''' <summary>
    ''' Uses the same wrapper and row mapping, with IsNullable:=False on the items.
    ''' </summary>
    <XmlArray("Q05A-050604B-lista")> _
    <XmlArrayItem("Q05A-050604B-linha", IsNullable:=False)> _
    Public Property Q05A050604Blista As AnexoASNCTypeQ05A050604Blinha()
        Get
            Return q05A050604BlistaField
        End Get
        Set(value As AnexoASNCTypeQ05A050604Blinha())
            q05A050604BlistaField = value
        End Set
    End Property

    ''' <summary>
    ''' The A6115 text parts that follow are independent and are not cleared when this Boolean
    ''' changes.
    ''' </summary>
    <XmlElement("Q05A-050605B-A6114-1-2")> _
    Public Property Q05A050605BA611412 As Boolean
        Get
            Return q05A050605BA611412Field
        End Get
        Set(value As Boolean)
            q05A050605BA611412Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A050605BA611412Specified As Boolean
        Get
            Return q05A050605BA611412FieldSpecified
        End Get
        Set(value As Boolean)
            q05A050605BA611412FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The first of six text parts, A6115-1 to A6115-6; each is its own element, written only when
    ''' it is not Nothing.
    ''' </summary>
    <XmlElement("Q05A-050605B-A6115-1")> _
    Public Property Q05A050605BA61151 As String
        Get
            Return q05A050605BA61151Field
        End Get
        Set(value As String)
            q05A050605BA61151Field = value
        End Set
    End Property

    <XmlElement("Q05A-050605B-A6115-2")> _
    Public Property Q05A050605BA61152 As String
        Get
            Return q05A050605BA61152Field
        End Get
        Set(value As String)
            q05A050605BA61152Field = value
        End Set
    End Property

    <XmlElement("Q05A-050605B-A6115-3")> _
    Public Property Q05A050605BA61153 As String
        Get
            Return q05A050605BA61153Field
        End Get
        Set(value As String)
            q05A050605BA61153Field = value
        End Set
    End Property

    <XmlElement("Q05A-050605B-A6115-4")> _
    Public Property Q05A050605BA61154 As String
        Get
            Return q05A050605BA61154Field
        End Get
        Set(value As String)
            q05A050605BA61154Field = value
        End Set
    End Property

    ''' <summary>
    ''' DataType positiveInteger makes the serializer treat this text as xs:positiveInteger, but the
    ''' property still holds a String, so callers supply digits such as "12" rather than a number.
    ''' </summary>
    <XmlElement("Q05A-050605B-A6115-5", DataType:="positiveInteger")> _
    Public Property Q05A050605BA61155 As String
        Get
            ' No parsing happens here; the stored string is returned exactly as it was set.
            Return q05A050605BA61155Field
        End Get
        Set(value As String)
            q05A050605BA61155Field = value
        End Set
    End Property

    <XmlElement("Q05A-050605B-A6115-6")> _
    Public Property Q05A050605BA61156 As String
        Get
            Return q05A050605BA61156Field
        End Get
        Set(value As String)
            q05A050605BA61156Field = value
        End Set
    End Property

    ''' <summary>
    ''' A Boolean with its own include flag; it has no tie to the A6115 text parts above it.
    ''' </summary>
    <XmlElement("Q05A-050605B-A6116-1-2")> _
    Public Property Q05A050605BA611612 As Boolean
        Get
            Return q05A050605BA611612Field
        End Get
        Set(value As Boolean)
            q05A050605BA611612Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A050605BA611612Specified As Boolean
        Get
            Return q05A050605BA611612FieldSpecified
        End Get
        Set(value As Boolean)
            q05A050605BA611612FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' As elsewhere, the value and whether it is present are set separately through this property
    ''' and its Specified pair.
    ''' </summary>
    <XmlElement("Q05A-050605B-A6117-1-2")> _
    Public Property Q05A050605BA611712 As Boolean
        Get
            Return q05A050605BA611712Field
        End Get
        Set(value As Boolean)
            q05A050605BA611712Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A050605BA611712Specified As Boolean
        Get
            Return q05A050605BA611712FieldSpecified
        End Get
        Set(value As Boolean)
            q05A050605BA611712FieldSpecified = value
        End Set
    End Property

    '''<comentários>
    ''' <para>
    ''' Quadro 05-B - Adiantamentos por conta de ativos fixos tangíveis -
    ''' </para>
    '''</comentários>
    <XmlArray("Q05A-050606B-lista")> _
    <XmlArrayItem("Q05A-050606B-linha", IsNullable:=False)> _
    Public Property Q05A050606Blista As AnexoASNCTypeQ05A050606Blinha()
        Get
            ' Each array entry becomes one Q05A-050606B-linha element inside Q05A-050606B-lista,
            ' in array order.
            Return q05A050606BlistaField
        End Get
        Set(value As AnexoASNCTypeQ05A050606Blinha())
            q05A050606BlistaField = value
        End Set
    End Property

    '''<comentários>
    ''' <para>
    ''' Quadro 05-B - Adiantamentos por conta de ativos fixos tangíveis - Total dos valores no início do período e no fim do período -
    ''' </para>
    '''</comentários>
    <XmlArrayItem("Q05A-050607B-linha", IsNullable:=False)> _
    <XmlArray("Q05A-050607B-lista")> _
    Public Property Q05A050607Blista As AnexoASNCTypeQ05A050607Blinha()
        Get
            ' The attribute order here differs from the 050606B list, with no effect on the
            ' output.
            Return q05A050607BlistaField
        End Get
        Set(value As AnexoASNCTypeQ05A050607Blinha())
            q05A050607BlistaField = value
        End Set
    End Property

    <XmlArrayItem("Q05A-050608B-linha", IsNullable:=False)> _
    <XmlArray("Q05A-050608B-lista")> _
    Public Property Q05A050608Blista As AnexoASNCTypeQ05A050608Blinha()
        Get
            Return q05A050608BlistaField
        End Get
        Set(value As AnexoASNCTypeQ05A050608Blinha())
            q05A050608BlistaField = value
        End Set
    End Property

    <XmlArrayItem("Q05A-050609B-linha", IsNullable:=False)> _
    <XmlArray("Q05A-050609B-lista")> _
    Public Property Q05A050609Blista As AnexoASNCTypeQ05A050609Blinha()
        Get
            Return q05A050609BlistaField
        End Get
        Set(value As AnexoASNCTypeQ05A050609Blinha())
            q05A050609BlistaField = value
        End Set
    End Property

    ''' <summary>
    ''' An Integer maps to xs:int, so on read a value above 2147483647 or below -2147483648 makes
    ''' deserialization fail rather than wrapping around.
    ''' </summary>
    <XmlElement("Q05A-050610B-A6126")> _
    Public Property Q05A050610BA6126 As Integer
        Get
            Return q05A050610BA6126Field
        End Get
        Set(value As Integer)
            q05A050610BA6126Field = value
        End Set
    End Property
    ''' <summary>
    ''' Include flag for the Integer; unless it is True the value is never written, even when it is
    ''' nonzero.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q05A050610BA6126Specified As Boolean
        Get
            Return q05A050610BA6126FieldSpecified
        End Get
        Set(value As Boolean)
            q05A050610BA6126FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A Decimal with the usual value-plus-flag pairing, independent of the Integer above it.
    ''' </summary>
    <XmlElement("Q05A-050610B-A6127")> _
    Public Property Q05A050610BA6127 As Decimal
        Get
            Return q05A050610BA6127Field
        End Get
        Set(value As Decimal)
            q05A050610BA6127Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A050610BA6127Specified As Boolean
        Get
            Return q05A050610BA6127FieldSpecified
        End Get
        Set(value As Boolean)
            q05A050610BA6127FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-050610B-A6128")> _
    Public Property Q05A050610BA6128 As Decimal
        Get
            Return q05A050610BA6128Field
        End Get
        Set(value As Decimal)
            q05A050610BA6128Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A050610BA6128Specified As Boolean
        Get
            Return q05A050610BA6128FieldSpecified
        End Get
        Set(value As Boolean)
            q05A050610BA6128FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The text fields A6129 to A6132 start here; each one is made optional only by being Nothing.
    ''' </summary>
    <XmlElement("Q05A-050610B-A6129")> _
    Public Property Q05A050610BA6129 As String
        Get
            Return q05A050610BA6129Field
        End Get
        Set(value As String)
            q05A050610BA6129Field = value
        End Set
    End Property

    <XmlElement("Q05A-050610B-A6130")> _
    Public Property Q05A050610BA6130 As String
        Get
            Return q05A050610BA6130Field
        End Get
        Set(value As String)
            q05A050610BA6130Field = value
        End Set
    End Property

    <XmlElement("Q05A-050610B-A6131")> _
    Public Property Q05A050610BA6131 As String
        Get
            Return q05A050610BA6131Field
        End Get
        Set(value As String)
            q05A050610BA6131Field = value
        End Set
    End Property

    <XmlElement("Q05A-050610B-A6132")> _
    Public Property Q05A050610BA6132 As String
        Get
            Return q05A050610BA6132Field
        End Get
        Set(value As String)
            q05A050610BA6132Field = value
        End Set
    End Property

    ''' <summary>
    ''' Free-text disclosure for 0506B, omitted when Nothing.
    ''' </summary>
    <XmlElement("Q05A-0506B-divulgacao")>
    Public Property Q05A0506Bdivulgacao As String
        Get
            Return q05A0506BdivulgacaoField
        End Get
        Set(value As String)
            q05A0506BdivulgacaoField = value
        End Set
    End Property

    ''' <summary>
    ''' Indicator for 0507A, with the same Boolean-plus-Specified pairing as the other indicators.
    ''' </summary>
    <XmlElement("Q05A-0507A-indicador")>
    Public Property Q05A0507Aindicador As Boolean
        Get
            Return q05A0507AindicadorField
        End Get
        Set(value As Boolean)
            q05A0507AindicadorField = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A0507AindicadorSpecified As Boolean
        Get
            Return q05A0507AindicadorFieldSpecified
        End Get
        Set(value As Boolean)
            q05A0507AindicadorFieldSpecified = value
        End Set
    End Property

    '''<comentários>
    ''' <para>
    ''' Quadro 05-A ATIVOS BIOLÓGICOS - Ativos biológicos com exceção de cultivos agrícolas -
    ''' </para>
    '''</comentários>
    <XmlElement("Q05A-05071A-A5564-1")> _
    Public Property Q05A05071AA55641 As Decimal
        Get
            ' The first of the A5564-1 to A5564-7 amounts that come before the A5564-8-soma
            ' element; it is returned as stored.
            Return q05A05071AA55641Field
        End Get
        Set(value As Decimal)
            q05A05071AA55641Field = value
        End Set
    End Property
    ''' <summary>
    ''' Flag for A5564-1; each amount in this row is included on its own.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q05A05071AA55641Specified As Boolean
        Get
            Return q05A05071AA55641FieldSpecified
        End Get
        Set(value As Boolean)
            q05A05071AA55641FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Its flag below is independent of the A5564-1 flag, so a row may carry -2 without -1.
    ''' </summary>
    <XmlElement("Q05A-05071A-A5564-2")> _
    Public Property Q05A05071AA55642 As Decimal
        Get
            Return q05A05071AA55642Field
        End Get
        Set(value As Decimal)
            q05A05071AA55642Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A05071AA55642Specified As Boolean
        Get
            Return q05A05071AA55642FieldSpecified
        End Get
        Set(value As Boolean)
            q05A05071AA55642FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-05071A-A5564-3")> _
    Public Property Q05A05071AA55643 As Decimal
        Get
            Return q05A05071AA55643Field
        End Get
        Set(value As Decimal)
            q05A05071AA55643Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A05071AA55643Specified As Boolean
        Get
            Return q05A05071AA55643FieldSpecified
        End Get
        Set(value As Boolean)
            q05A05071AA55643FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-05071A-A5564-4")> _
    Public Property Q05A05071AA55644 As Decimal
        Get
            Return q05A05071AA55644Field
        End Get
        Set(value As Decimal)
            q05A05071AA55644Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A05071AA55644Specified As Boolean
        Get
            Return q05A05071AA55644FieldSpecified
        End Get
        Set(value As Boolean)
            q05A05071AA55644FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Accepts any Decimal value; no check compares it with its neighbours in the row.
    ''' </summary>
    <XmlElement("Q05A-05071A-A5564-5")> _
    Public Property Q05A05071AA55645 As Decimal
        Get
            Return q05A05071AA55645Field
        End Get
        Set(value As Decimal)
            q05A05071AA55645Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A05071AA55645Specified As Boolean
        Get
            Return q05A05071AA55645FieldSpecified
        End Get
        Set(value As Boolean)
            q05A05071AA55645FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-05071A-A5564-6")> _
    Public Property Q05A05071AA55646 As Decimal
        Get
            Return q05A05071AA55646Field
        End Get
        Set(value As Decimal)
            q05A05071AA55646Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A05071AA55646Specified As Boolean
        Get
            Return q05A05071AA55646FieldSpecified
        End Get
        Set(value As Boolean)
            q05A05071AA55646FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-05071A-A5564-7")> _
    Public Property Q05A05071AA55647 As Decimal
        Get
            Return q05A05071AA55647Field
        End Get
        Set(value As Decimal)
            q05A05071AA55647Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A05071AA55647Specified As Boolean
        Get
            Return q05A05071AA55647FieldSpecified
        End Get
        Set(value As Boolean)
            q05A05071AA55647FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The stored total for the A5564 row; with amounts of 10, 20 and 30 in A5564-1 to A5564-3 and
    ''' the rest unset, the caller sets 60 here, because nothing sums them.
    ''' </summary>
    <XmlElement("Q05A-05071A-A5564-8-soma")> _
    Public Property Q05A05071AA55648soma As Decimal
        Get
            Return q05A05071AA55648somaField
        End Get
        Set(value As Decimal)
            q05A05071AA55648somaField = value
        End Set
    End Property
    ''' <summary>
    ''' The total needs its own flag set True to appear, whatever the seven amount flags say.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q05A05071AA55648somaSpecified As Boolean
        Get
            Return q05A05071AA55648somaFieldSpecified
        End Get
        Set(value As Boolean)
            q05A05071AA55648somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Starts the A5565 row, which follows the same value-plus-flag pattern as A5564.
    ''' </summary>
    <XmlElement("Q05A-05071A-A5565-1")> _
    Public Property Q05A05071AA55651 As Decimal
        Get
            Return q05A05071AA55651Field
        End Get
        Set(value As Decimal)
            q05A05071AA55651Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A05071AA55651Specified As Boolean
        Get
            Return q05A05071AA55651FieldSpecified
        End Get
        Set(value As Boolean)
            q05A05071AA55651FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-05071A-A5565-2")> _
    Public Property Q05A05071AA55652 As Decimal
        Get
            Return q05A05071AA55652Field
        End Get
        Set(value As Decimal)
            q05A05071AA55652Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A05071AA55652Specified As Boolean
        Get
            Return q05A05071AA55652FieldSpecified
        End Get
        Set(value As Boolean)
            q05A05071AA55652FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-05071A-A5565-3")> _
    Public Property Q05A05071AA55653 As Decimal
        Get
            Return q05A05071AA55653Field
        End Get
        Set(value As Decimal)
            q05A05071AA55653Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A05071AA55653Specified As Boolean
        Get
            Return q05A05071AA55653FieldSpecified
        End Get
        Set(value As Boolean)
            q05A05071AA55653FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other A5565 amounts, its presence depends only on its own Specified flag.
    ''' </summary>
    <XmlElement("Q05A-05071A-A5565-4")> _
    Public Property Q05A05071AA55654 As Decimal
        Get
            Return q05A05071AA55654Field
        End Get
        Set(value As Decimal)
            q05A05071AA55654Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q05A05071AA55654Specified As Boolean
        Get
            Return q05A05071AA55654FieldSpecified
        End Get
        Set(value As Boolean)
            q05A05071AA55654FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A Decimal bound to the fifth A5565 element and stored in the same way as the amounts before
    ''' it.
    ''' </summary>
    <XmlElement("Q05A-05071A-A5565-5")> _
    Public Property Q05A05071AA55655 As Decimal
        Get
            ' Returns the stored amount unchanged.
            Return q05A05071AA55655Field
        End Get
        Set(value As Decimal)
            ' The setter only stores the value; no rounding or total update follows.
            q05A05071AA55655Field = value
        End Set
    End Property

End Class
