' Maps a block of AnexoAType values, the Q05-0513 through Q05-0519 groups, to XML elements for
' XmlSerializer. Each Decimal or Boolean value property names its hyphenated element through
' XmlElement and is paired with a ...Specified Boolean marked XmlIgnore. The serializer reads that
' flag to decide whether to write the element, and sets it to True when it reads one. The String
' comentario properties and the three lista arrays have no flag and are left out when they hold
' Nothing. Every accessor only passes a value to or from its own backing field, so nothing here is
' checked, rounded or derived from another value, and callers must keep each value and its flag in
' step.
Imports System.Xml.Serialization

Partial Public Class AnexoAType

    ''' <summary>
    ''' Flag for the Q050513Nota13A04364 value. XmlIgnore keeps this Boolean out of the XML. Its
    ''' name, the value's name plus Specified, is what XmlSerializer looks for: False means the
    ''' value's element is not written, and reading that element sets this to True.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q050513Nota13A04364Specified() As Boolean
        Get
            ' Returns the stored flag as is. It is not worked out from the value, so a nonzero
            ' amount with this flag False is still left out of the output.
            Return q050513Nota13A04364FieldSpecified
        End Get
        Set(value As Boolean)
            ' Only the flag changes here. The paired value keeps whatever it held, so setting True
            ' before any value is assigned writes that value's default.
            q050513Nota13A04364FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The attribute gives the element name because hyphens cannot appear in a VB identifier. This
    ''' property reads and writes Q05-0513-Nota13-A0437-1, whose name is the property name with the
    ''' hyphens put back. A Decimal cannot be Nothing, so without the flag below an absent element
    ''' and a 0 would look alike.
    ''' </summary>
    <XmlElement("Q05-0513-Nota13-A0437-1")>
    Public Property Q050513Nota13A04371() As Decimal
        Get
            ' Returns the field even when Q050513Nota13A04371Specified is False. After reading a
            ' document without this element it gives 0, the Decimal default, which callers should
            ' not take as a value that was present.
            Return q050513Nota13A04371Field
        End Get
        Set(value As Decimal)
            ' Assigning here does not raise the flag. Setting 250.75 alone leaves
            ' Q050513Nota13A04371Specified False and no element is written, so callers set both
            ' properties, in either order.
            q050513Nota13A04371Field = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: reading &lt;Q05-0513-Nota13-A0437-1&gt;100.5&lt;/Q05-0513-Nota13-A0437-1&gt;
    ''' puts 100.5 in the value and True here. A document without that element leaves 0 and False.
    ''' Text that is not a valid decimal makes Deserialize throw InvalidOperationException.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q050513Nota13A04371Specified() As Boolean
        Get
            Return q050513Nota13A04371FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this False after a value was read drops the element on the next write
            ' without clearing the value, so setting True again later brings the old number back.
            q050513Nota13A04371FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second of the four A0437 suffixes, mapping to Q05-0513-Nota13-A0437-2. Each suffix has its
    ''' own value and flag, so any of the four can be present while the others are absent.
    ''' </summary>
    <XmlElement("Q05-0513-Nota13-A0437-2")>
    Public Property Q050513Nota13A04372() As Decimal
        Get
            Return q050513Nota13A04372Field
        End Get
        Set(value As Decimal)
            q050513Nota13A04372Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the -2 value. It is independent of the -1 flag above, so reading a document that
    ''' has only the -2 element sets this True and leaves the -1 flag False.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q050513Nota13A04372Specified() As Boolean
        Get
            Return q050513Nota13A04372FieldSpecified
        End Get
        Set(value As Boolean)
            q050513Nota13A04372FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third suffix, -3. The value is written through XmlConvert in invariant form, so 1234.5
    ''' appears as 1234.5 whatever the current culture. Input using a comma as the decimal separator
    ''' is not accepted.
    ''' </summary>
    <XmlElement("Q05-0513-Nota13-A0437-3")>
    Public Property Q050513Nota13A04373() As Decimal
        Get
            Return q050513Nota13A04373Field
        End Get
        Set(value As Decimal)
            q050513Nota13A04373Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050513Nota13A04373Specified() As Boolean
        Get
            Return q050513Nota13A04373FieldSpecified
        End Get
        Set(value As Boolean)
            q050513Nota13A04373FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth and last A0437 suffix. The A0438 and A0439 groups that follow repeat the same -1 to
    ''' -4 layout of value and flag pairs.
    ''' </summary>
    <XmlElement("Q05-0513-Nota13-A0437-4")>
    Public Property Q050513Nota13A04374() As Decimal
        Get
            Return q050513Nota13A04374Field
        End Get
        Set(value As Decimal)
            q050513Nota13A04374Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050513Nota13A04374Specified() As Boolean
        Get
            Return q050513Nota13A04374FieldSpecified
        End Get
        Set(value As Boolean)
            q050513Nota13A04374FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Start of the A0438 group: Q050513Nota13A04381 maps to Q05-0513-Nota13-A0438-1, and its flag
    ''' is the property right after it.
    ''' </summary>
    <XmlElement("Q05-0513-Nota13-A0438-1")>
    Public Property Q050513Nota13A04381() As Decimal
        Get
            Return q050513Nota13A04381Field
        End Get
        Set(value As Decimal)
            q050513Nota13A04381Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050513Nota13A04381Specified() As Boolean
        Get
            Return q050513Nota13A04381FieldSpecified
        End Get
        Set(value As Boolean)
            q050513Nota13A04381FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A0438 suffixes are stored in separate fields. No accessor here copies or totals one into
    ''' another, so each must be set on its own.
    ''' </summary>
    <XmlElement("Q05-0513-Nota13-A0438-2")>
    Public Property Q050513Nota13A04382() As Decimal
        Get
            Return q050513Nota13A04382Field
        End Get
        Set(value As Decimal)
            q050513Nota13A04382Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050513Nota13A04382Specified() As Boolean
        Get
            Return q050513Nota13A04382FieldSpecified
        End Get
        Set(value As Boolean)
            q050513Nota13A04382FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0513-Nota13-A0438-3")>
    Public Property Q050513Nota13A04383() As Decimal
        Get
            Return q050513Nota13A04383Field
        End Get
        Set(value As Decimal)
            q050513Nota13A04383Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050513Nota13A04383Specified() As Boolean
        Get
            Return q050513Nota13A04383FieldSpecified
        End Get
        Set(value As Boolean)
            q050513Nota13A04383FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0513-Nota13-A0438-4")>
    Public Property Q050513Nota13A04384() As Decimal
        Get
            Return q050513Nota13A04384Field
        End Get
        Set(value As Decimal)
            q050513Nota13A04384Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050513Nota13A04384Specified() As Boolean
        Get
            Return q050513Nota13A04384FieldSpecified
        End Get
        Set(value As Boolean)
            q050513Nota13A04384FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Start of the A0439 group, mapping Q050513Nota13A04391 to Q05-0513-Nota13-A0439-1. As with
    ''' the other groups, none of the four suffixes is derived from another.
    ''' </summary>
    <XmlElement("Q05-0513-Nota13-A0439-1")>
    Public Property Q050513Nota13A04391() As Decimal
        Get
            Return q050513Nota13A04391Field
        End Get
        Set(value As Decimal)
            q050513Nota13A04391Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050513Nota13A04391Specified() As Boolean
        Get
            Return q050513Nota13A04391FieldSpecified
        End Get
        Set(value As Boolean)
            q050513Nota13A04391FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0513-Nota13-A0439-2")>
    Public Property Q050513Nota13A04392() As Decimal
        Get
            Return q050513Nota13A04392Field
        End Get
        Set(value As Decimal)
            q050513Nota13A04392Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050513Nota13A04392Specified() As Boolean
        Get
            Return q050513Nota13A04392FieldSpecified
        End Get
        Set(value As Boolean)
            q050513Nota13A04392FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0513-Nota13-A0439-3")>
    Public Property Q050513Nota13A04393() As Decimal
        Get
            Return q050513Nota13A04393Field
        End Get
        Set(value As Decimal)
            q050513Nota13A04393Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050513Nota13A04393Specified() As Boolean
        Get
            Return q050513Nota13A04393FieldSpecified
        End Get
        Set(value As Boolean)
            q050513Nota13A04393FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last numeric value of the Q05-0513 block, Q05-0513-Nota13-A0439-4. After its flag, the block
    ''' ends with the comentario text.
    ''' </summary>
    <XmlElement("Q05-0513-Nota13-A0439-4")>
    Public Property Q050513Nota13A04394() As Decimal
        Get
            Return q050513Nota13A04394Field
        End Get
        Set(value As Decimal)
            q050513Nota13A04394Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050513Nota13A04394Specified() As Boolean
        Get
            Return q050513Nota13A04394FieldSpecified
        End Get
        Set(value As Boolean)
            q050513Nota13A04394FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the numeric values, this String has no Specified partner. XmlSerializer writes the
    ''' element whenever the string is not Nothing and leaves it out when it is Nothing.
    ''' </summary>
    <XmlElement("Q05-0513-Nota13-comentario")>
    Public Property Q050513Nota13comentario() As String
        Get
            Return q050513Nota13comentarioField
        End Get
        Set(value As String)
            ' No length or content check is made. The text is stored as given, and XmlSerializer
            ' escapes characters such as < and & when writing.
            q050513Nota13comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean indicator for the Q05-0514 block. XmlSerializer writes it as true or false and, when
    ''' reading, also accepts 1 and 0. Because False is the Boolean default, only the flag that
    ''' follows tells an explicit false from an absent element.
    ''' </summary>
    <XmlElement("Q05-0514-Nota14-indicador")>
    Public Property Q050514Nota14indicador() As Boolean
        Get
            Return q050514Nota14indicadorField
        End Get
        Set(value As Boolean)
            q050514Nota14indicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' Must be True for Q05-0514-Nota14-indicador to be written at all, even when the indicator is
    ''' True. Setting Q050514Nota14indicador alone does not change it.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q050514Nota14indicadorSpecified() As Boolean
        Get
            Return q050514Nota14indicadorFieldSpecified
        End Get
        Set(value As Boolean)
            q050514Nota14indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlArray names the wrapper and XmlArrayItem names each row, so a two-row array is written as
    ''' one Q05-0514-Nota14-lista element holding two Q05-0514-Nota14-linha children. When the
    ''' property is Nothing the wrapper is left out. IsNullable:=False means a Nothing entry in the
    ''' array is not written with xsi:nil.
    ''' </summary>
    <XmlArray("Q05-0514-Nota14-lista"), XmlArrayItem("Q05-0514-Nota14-linha", IsNullable:=False)>
    Public Property Q050514Nota14lista() As AnexoATypeQ050514Nota14linha()
        Get
            ' Returns the stored array itself rather than a copy, so changing a row through the
            ' result changes what this object serializes.
            Return q050514Nota14listaField
        End Get
        Set(value As AnexoATypeQ050514Nota14linha())
            ' Stores the caller's array reference as given. Nothing is accepted and removes the
            ' whole list from the output.
            q050514Nota14listaField = value
        End Set
    End Property

    ''' <summary>
    ''' Held apart from the lista: neither accessor here adds up the Q05-0514-Nota14-linha rows. A
    ''' caller that changes the rows must set this value, and its flag, itself.
    ''' </summary>
    <XmlElement("Q05-0514-Nota14-A0442-soma")>
    Public Property Q050514Nota14A0442soma() As Decimal
        Get
            Return q050514Nota14A0442somaField
        End Get
        Set(value As Decimal)
            q050514Nota14A0442somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050514Nota14A0442somaSpecified() As Boolean
        Get
            Return q050514Nota14A0442somaFieldSpecified
        End Get
        Set(value As Boolean)
            q050514Nota14A0442somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A second soma value that behaves like A0442-soma. Each soma element is independent, so
    ''' setting one does not fill or flag the others.
    ''' </summary>
    <XmlElement("Q05-0514-Nota14-A0452-soma")>
    Public Property Q050514Nota14A0452soma() As Decimal
        Get
            Return q050514Nota14A0452somaField
        End Get
        Set(value As Decimal)
            q050514Nota14A0452somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050514Nota14A0452somaSpecified() As Boolean
        Get
            Return q050514Nota14A0452somaFieldSpecified
        End Get
        Set(value As Boolean)
            q050514Nota14A0452somaFieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0514-Nota14-A0455-soma")>
    Public Property Q050514Nota14A0455soma() As Decimal
        Get
            Return q050514Nota14A0455somaField
        End Get
        Set(value As Decimal)
            q050514Nota14A0455somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050514Nota14A0455somaSpecified() As Boolean
        Get
            Return q050514Nota14A0455somaFieldSpecified
        End Get
        Set(value As Boolean)
            q050514Nota14A0455somaFieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0514-Nota14-A0458-soma")>
    Public Property Q050514Nota14A0458soma() As Decimal
        Get
            Return q050514Nota14A0458somaField
        End Get
        Set(value As Decimal)
            q050514Nota14A0458somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050514Nota14A0458somaSpecified() As Boolean
        Get
            Return q050514Nota14A0458somaFieldSpecified
        End Get
        Set(value As Boolean)
            q050514Nota14A0458somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' From here the Q05-0514 block holds single values without a numeric suffix, such as
    ''' Q05-0514-Nota14-A0443, each again paired with its own flag.
    ''' </summary>
    <XmlElement("Q05-0514-Nota14-A0443")>
    Public Property Q050514Nota14A0443() As Decimal
        Get
            Return q050514Nota14A0443Field
        End Get
        Set(value As Decimal)
            q050514Nota14A0443Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050514Nota14A0443Specified() As Boolean
        Get
            Return q050514Nota14A0443FieldSpecified
        End Get
        Set(value As Boolean)
            q050514Nota14A0443FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0514-Nota14-A0444")>
    Public Property Q050514Nota14A0444() As Decimal
        Get
            Return q050514Nota14A0444Field
        End Get
        Set(value As Decimal)
            q050514Nota14A0444Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050514Nota14A0444Specified() As Boolean
        Get
            Return q050514Nota14A0444FieldSpecified
        End Get
        Set(value As Boolean)
            q050514Nota14A0444FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0514-Nota14-A0445")>
    Public Property Q050514Nota14A0445() As Decimal
        Get
            Return q050514Nota14A0445Field
        End Get
        Set(value As Decimal)
            q050514Nota14A0445Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050514Nota14A0445Specified() As Boolean
        Get
            Return q050514Nota14A0445FieldSpecified
        End Get
        Set(value As Boolean)
            q050514Nota14A0445FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0514-Nota14-A0446")>
    Public Property Q050514Nota14A0446() As Decimal
        Get
            Return q050514Nota14A0446Field
        End Get
        Set(value As Decimal)
            q050514Nota14A0446Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050514Nota14A0446Specified() As Boolean
        Get
            Return q050514Nota14A0446FieldSpecified
        End Get
        Set(value As Boolean)
            q050514Nota14A0446FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A soma value placed among the single values. Like the others it is stored only as set, with
    ''' no link to the rows or to the neighbouring values.
    ''' </summary>
    <XmlElement("Q05-0514-Nota14-A0447-soma")>
    Public Property Q050514Nota14A0447soma() As Decimal
        Get
            Return q050514Nota14A0447somaField
        End Get
        Set(value As Decimal)
            q050514Nota14A0447somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050514Nota14A0447somaSpecified() As Boolean
        Get
            Return q050514Nota14A0447somaFieldSpecified
        End Get
        Set(value As Boolean)
            q050514Nota14A0447somaFieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0514-Nota14-A0448")>
    Public Property Q050514Nota14A0448() As Decimal
        Get
            Return q050514Nota14A0448Field
        End Get
        Set(value As Decimal)
            q050514Nota14A0448Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050514Nota14A0448Specified() As Boolean
        Get
            Return q050514Nota14A0448FieldSpecified
        End Get
        Set(value As Boolean)
            q050514Nota14A0448FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0514-Nota14-A0449")>
    Public Property Q050514Nota14A0449() As Decimal
        Get
            Return q050514Nota14A0449Field
        End Get
        Set(value As Decimal)
            q050514Nota14A0449Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050514Nota14A0449Specified() As Boolean
        Get
            Return q050514Nota14A0449FieldSpecified
        End Get
        Set(value As Boolean)
            q050514Nota14A0449FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q05-0514-Nota14-A0459. When it is written depends only on its own flag, not on the
    ''' indicator at the top of the block.
    ''' </summary>
    <XmlElement("Q05-0514-Nota14-A0459")>
    Public Property Q050514Nota14A0459() As Decimal
        Get
            Return q050514Nota14A0459Field
        End Get
        Set(value As Decimal)
            q050514Nota14A0459Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050514Nota14A0459Specified() As Boolean
        Get
            Return q050514Nota14A0459FieldSpecified
        End Get
        Set(value As Boolean)
            q050514Nota14A0459FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0514-Nota14-A0460")>
    Public Property Q050514Nota14A0460() As Decimal
        Get
            Return q050514Nota14A0460Field
        End Get
        Set(value As Decimal)
            q050514Nota14A0460Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050514Nota14A0460Specified() As Boolean
        Get
            Return q050514Nota14A0460FieldSpecified
        End Get
        Set(value As Boolean)
            q050514Nota14A0460FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0514-Nota14-A0461")>
    Public Property Q050514Nota14A0461() As Decimal
        Get
            Return q050514Nota14A0461Field
        End Get
        Set(value As Decimal)
            q050514Nota14A0461Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050514Nota14A0461Specified() As Boolean
        Get
            Return q050514Nota14A0461FieldSpecified
        End Get
        Set(value As Boolean)
            q050514Nota14A0461FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0514-Nota14-A0462")>
    Public Property Q050514Nota14A0462() As Decimal
        Get
            Return q050514Nota14A0462Field
        End Get
        Set(value As Decimal)
            q050514Nota14A0462Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050514Nota14A0462Specified() As Boolean
        Get
            Return q050514Nota14A0462FieldSpecified
        End Get
        Set(value As Boolean)
            q050514Nota14A0462FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last soma in the Q05-0514 block, mapping to Q05-0514-Nota14-A0463-soma. The two single
    ''' values after it close the numeric part of the block.
    ''' </summary>
    <XmlElement("Q05-0514-Nota14-A0463-soma")>
    Public Property Q050514Nota14A0463soma() As Decimal
        Get
            Return q050514Nota14A0463somaField
        End Get
        Set(value As Decimal)
            q050514Nota14A0463somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050514Nota14A0463somaSpecified() As Boolean
        Get
            Return q050514Nota14A0463somaFieldSpecified
        End Get
        Set(value As Boolean)
            q050514Nota14A0463somaFieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0514-Nota14-A0464")>
    Public Property Q050514Nota14A0464() As Decimal
        Get
            Return q050514Nota14A0464Field
        End Get
        Set(value As Decimal)
            q050514Nota14A0464Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050514Nota14A0464Specified() As Boolean
        Get
            Return q050514Nota14A0464FieldSpecified
        End Get
        Set(value As Boolean)
            q050514Nota14A0464FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0514-Nota14-A0465")>
    Public Property Q050514Nota14A0465() As Decimal
        Get
            Return q050514Nota14A0465Field
        End Get
        Set(value As Decimal)
            q050514Nota14A0465Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050514Nota14A0465Specified() As Boolean
        Get
            Return q050514Nota14A0465FieldSpecified
        End Get
        Set(value As Boolean)
            q050514Nota14A0465FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Text for the Q05-0514 block. It is written only when not Nothing and has no flag.
    ''' </summary>
    <XmlElement("Q05-0514-Nota14-comentario")>
    Public Property Q050514Nota14comentario() As String
        Get
            Return q050514Nota14comentarioField
        End Get
        Set(value As String)
            q050514Nota14comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' The Q05-0515 block follows the same order as Q05-0514: the indicator with its flag, then the
    ''' row list, then the soma values, then comentario.
    ''' </summary>
    <XmlElement("Q05-0515-Nota15-indicador")>
    Public Property Q050515Nota15indicador() As Boolean
        Get
            Return q050515Nota15indicadorField
        End Get
        Set(value As Boolean)
            q050515Nota15indicadorField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050515Nota15indicadorSpecified() As Boolean
        Get
            Return q050515Nota15indicadorFieldSpecified
        End Get
        Set(value As Boolean)
            q050515Nota15indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Rows of type AnexoATypeQ050515Nota15linha, wrapped in Q05-0515-Nota15-lista with one
    ''' Q05-0515-Nota15-linha per element. An empty array gives an empty wrapper, while Nothing
    ''' gives none.
    ''' </summary>
    <XmlArray("Q05-0515-Nota15-lista"), XmlArrayItem("Q05-0515-Nota15-linha", IsNullable:=False)>
    Public Property Q050515Nota15lista() As AnexoATypeQ050515Nota15linha()
        Get
            Return q050515Nota15listaField
        End Get
        Set(value As AnexoATypeQ050515Nota15linha())
            q050515Nota15listaField = value
        End Set
    End Property

    ''' <summary>
    ''' Worked name mapping: the element Q05-0515-Nota15-A0468-2-soma becomes the property
    ''' Q050515Nota15A04682soma, with the suffix -2 sitting between the code and soma. The -3 and -4
    ''' soma values that follow use the same form.
    ''' </summary>
    <XmlElement("Q05-0515-Nota15-A0468-2-soma")>
    Public Property Q050515Nota15A04682soma() As Decimal
        Get
            Return q050515Nota15A04682somaField
        End Get
        Set(value As Decimal)
            q050515Nota15A04682somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050515Nota15A04682somaSpecified() As Boolean
        Get
            Return q050515Nota15A04682somaFieldSpecified
        End Get
        Set(value As Boolean)
            q050515Nota15A04682somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like the -2 soma, this value is stored as set and is not derived from the
    ''' Q05-0515-Nota15-linha rows above.
    ''' </summary>
    <XmlElement("Q05-0515-Nota15-A0468-3-soma")>
    Public Property Q050515Nota15A04683soma() As Decimal
        Get
            Return q050515Nota15A04683somaField
        End Get
        Set(value As Decimal)
            q050515Nota15A04683somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050515Nota15A04683somaSpecified() As Boolean
        Get
            Return q050515Nota15A04683somaFieldSpecified
        End Get
        Set(value As Boolean)
            q050515Nota15A04683somaFieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0515-Nota15-A0468-4-soma")>
    Public Property Q050515Nota15A04684soma() As Decimal
        Get
            Return q050515Nota15A04684somaField
        End Get
        Set(value As Decimal)
            q050515Nota15A04684somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050515Nota15A04684somaSpecified() As Boolean
        Get
            Return q050515Nota15A04684somaFieldSpecified
        End Get
        Set(value As Boolean)
            q050515Nota15A04684somaFieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0515-Nota15-comentario")>
    Public Property Q050515Nota15comentario() As String
        Get
            Return q050515Nota15comentarioField
        End Get
        Set(value As String)
            q050515Nota15comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' The Q05-0516 block carries only an indicator, a row list and a comentario, with no Decimal
    ''' values among these properties.
    ''' </summary>
    <XmlElement("Q05-0516-Nota16-indicador")>
    Public Property Q050516Nota16indicador() As Boolean
        Get
            Return q050516Nota16indicadorField
        End Get
        Set(value As Boolean)
            q050516Nota16indicadorField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050516Nota16indicadorSpecified() As Boolean
        Get
            Return q050516Nota16indicadorFieldSpecified
        End Get
        Set(value As Boolean)
            q050516Nota16indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same array mapping as the other lists, with the wrapper Q05-0516-Nota16-lista and rows
    ''' Q05-0516-Nota16-linha of type AnexoATypeQ050516Nota16linha.
    ''' </summary>
    <XmlArray("Q05-0516-Nota16-lista"), XmlArrayItem("Q05-0516-Nota16-linha", IsNullable:=False)>
    Public Property Q050516Nota16lista() As AnexoATypeQ050516Nota16linha()
        Get
            Return q050516Nota16listaField
        End Get
        Set(value As AnexoATypeQ050516Nota16linha())
            q050516Nota16listaField = value
        End Set
    End Property

    <XmlElement("Q05-0516-Nota16-comentario")>
    Public Property Q050516Nota16comentario() As String
        Get
            Return q050516Nota16comentarioField
        End Get
        Set(value As String)
            q050516Nota16comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' The Q05-0517 block has the same three-part shape as Q05-0516: indicator with flag, row list,
    ''' and comentario.
    ''' </summary>
    <XmlElement("Q05-0517-Nota17-indicador")>
    Public Property Q050517Nota17indicador() As Boolean
        Get
            Return q050517Nota17indicadorField
        End Get
        Set(value As Boolean)
            q050517Nota17indicadorField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050517Nota17indicadorSpecified() As Boolean
        Get
            Return q050517Nota17indicadorFieldSpecified
        End Get
        Set(value As Boolean)
            q050517Nota17indicadorFieldSpecified = value
        End Set
    End Property

    <XmlArray("Q05-0517-Nota17-lista"), XmlArrayItem("Q05-0517-Nota17-linha", IsNullable:=False)>
    Public Property Q050517Nota17lista() As AnexoATypeQ050517Nota17linha()
        Get
            Return q050517Nota17listaField
        End Get
        Set(value As AnexoATypeQ050517Nota17linha())
            q050517Nota17listaField = value
        End Set
    End Property

    <XmlElement("Q05-0517-Nota17-comentario")>
    Public Property Q050517Nota17comentario() As String
        Get
            Return q050517Nota17comentarioField
        End Get
        Set(value As String)
            q050517Nota17comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' The Q05-0518 block has no row list. It holds an indicator followed by four separate values,
    ''' A0498 to A0501, each with a flag, then comentario.
    ''' </summary>
    <XmlElement("Q05-0518-Nota18-indicador")>
    Public Property Q050518Nota18indicador() As Boolean
        Get
            Return q050518Nota18indicadorField
        End Get
        Set(value As Boolean)
            q050518Nota18indicadorField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050518Nota18indicadorSpecified() As Boolean
        Get
            Return q050518Nota18indicadorFieldSpecified
        End Get
        Set(value As Boolean)
            q050518Nota18indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q05-0518-Nota18-A0498. For example, setting 75 with its flag True writes
    ''' &lt;Q05-0518-Nota18-A0498&gt;75&lt;/Q05-0518-Nota18-A0498&gt;.
    ''' </summary>
    <XmlElement("Q05-0518-Nota18-A0498")>
    Public Property Q050518Nota18A0498() As Decimal
        Get
            Return q050518Nota18A0498Field
        End Get
        Set(value As Decimal)
            q050518Nota18A0498Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050518Nota18A0498Specified() As Boolean
        Get
            Return q050518Nota18A0498FieldSpecified
        End Get
        Set(value As Boolean)
            q050518Nota18A0498FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0518-Nota18-A0499")>
    Public Property Q050518Nota18A0499() As Decimal
        Get
            Return q050518Nota18A0499Field
        End Get
        Set(value As Decimal)
            q050518Nota18A0499Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050518Nota18A0499Specified() As Boolean
        Get
            Return q050518Nota18A0499FieldSpecified
        End Get
        Set(value As Boolean)
            q050518Nota18A0499FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0518-Nota18-A0500")>
    Public Property Q050518Nota18A0500() As Decimal
        Get
            Return q050518Nota18A0500Field
        End Get
        Set(value As Decimal)
            q050518Nota18A0500Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050518Nota18A0500Specified() As Boolean
        Get
            Return q050518Nota18A0500FieldSpecified
        End Get
        Set(value As Boolean)
            q050518Nota18A0500FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0518-Nota18-A0501")>
    Public Property Q050518Nota18A0501() As Decimal
        Get
            Return q050518Nota18A0501Field
        End Get
        Set(value As Decimal)
            q050518Nota18A0501Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050518Nota18A0501Specified() As Boolean
        Get
            Return q050518Nota18A0501FieldSpecified
        End Get
        Set(value As Boolean)
            q050518Nota18A0501FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Text for the Q05-0518 block, written only when not Nothing.
    ''' </summary>
    <XmlElement("Q05-0518-Nota18-comentario")>
    Public Property Q050518Nota18comentario() As String
        Get
            Return q050518Nota18comentarioField
        End Get
        Set(value As String)
            q050518Nota18comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' The Q05-0519 block uses a three-suffix layout: codes A0502 to A0506, each with -1, -2 and -3
    ''' values, and every one stored in its own field.
    ''' </summary>
    <XmlElement("Q05-0519-Nota19-indicador")>
    Public Property Q050519Nota19indicador() As Boolean
        Get
            Return q050519Nota19indicadorField
        End Get
        Set(value As Boolean)
            q050519Nota19indicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the Q05-0519 indicator. As in the other blocks, it must be True for the indicator
    ''' to appear in the output.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q050519Nota19indicadorSpecified() As Boolean
        Get
            Return q050519Nota19indicadorFieldSpecified
        End Get
        Set(value As Boolean)
            q050519Nota19indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First Q05-0519 value, element Q05-0519-Nota19-A0502-1. The A0503, A0504 and A0505 groups
    ''' after it repeat the -1 to -3 pattern.
    ''' </summary>
    <XmlElement("Q05-0519-Nota19-A0502-1")>
    Public Property Q050519Nota19A05021() As Decimal
        Get
            Return q050519Nota19A05021Field
        End Get
        Set(value As Decimal)
            q050519Nota19A05021Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050519Nota19A05021Specified() As Boolean
        Get
            Return q050519Nota19A05021FieldSpecified
        End Get
        Set(value As Boolean)
            q050519Nota19A05021FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0519-Nota19-A0502-2")>
    Public Property Q050519Nota19A05022() As Decimal
        Get
            Return q050519Nota19A05022Field
        End Get
        Set(value As Decimal)
            q050519Nota19A05022Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the -2 value. Values read from input that lacks this element keep it False, so a
    ''' later write leaves that element out too.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q050519Nota19A05022Specified() As Boolean
        Get
            Return q050519Nota19A05022FieldSpecified
        End Get
        Set(value As Boolean)
            q050519Nota19A05022FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0519-Nota19-A0502-3")>
    Public Property Q050519Nota19A05023() As Decimal
        Get
            Return q050519Nota19A05023Field
        End Get
        Set(value As Decimal)
            q050519Nota19A05023Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050519Nota19A05023Specified() As Boolean
        Get
            Return q050519Nota19A05023FieldSpecified
        End Get
        Set(value As Boolean)
            q050519Nota19A05023FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Start of A0503. As in every group here, its three values are not checked against one
    ''' another.
    ''' </summary>
    <XmlElement("Q05-0519-Nota19-A0503-1")>
    Public Property Q050519Nota19A05031() As Decimal
        Get
            Return q050519Nota19A05031Field
        End Get
        Set(value As Decimal)
            q050519Nota19A05031Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050519Nota19A05031Specified() As Boolean
        Get
            Return q050519Nota19A05031FieldSpecified
        End Get
        Set(value As Boolean)
            q050519Nota19A05031FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0519-Nota19-A0503-2")>
    Public Property Q050519Nota19A05032() As Decimal
        Get
            Return q050519Nota19A05032Field
        End Get
        Set(value As Decimal)
            q050519Nota19A05032Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050519Nota19A05032Specified() As Boolean
        Get
            Return q050519Nota19A05032FieldSpecified
        End Get
        Set(value As Boolean)
            q050519Nota19A05032FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0519-Nota19-A0503-3")>
    Public Property Q050519Nota19A05033() As Decimal
        Get
            Return q050519Nota19A05033Field
        End Get
        Set(value As Decimal)
            q050519Nota19A05033Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050519Nota19A05033Specified() As Boolean
        Get
            Return q050519Nota19A05033FieldSpecified
        End Get
        Set(value As Boolean)
            q050519Nota19A05033FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0519-Nota19-A0504-1")>
    Public Property Q050519Nota19A05041() As Decimal
        Get
            Return q050519Nota19A05041Field
        End Get
        Set(value As Decimal)
            q050519Nota19A05041Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050519Nota19A05041Specified() As Boolean
        Get
            Return q050519Nota19A05041FieldSpecified
        End Get
        Set(value As Boolean)
            q050519Nota19A05041FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0519-Nota19-A0504-2")>
    Public Property Q050519Nota19A05042() As Decimal
        Get
            Return q050519Nota19A05042Field
        End Get
        Set(value As Decimal)
            q050519Nota19A05042Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050519Nota19A05042Specified() As Boolean
        Get
            Return q050519Nota19A05042FieldSpecified
        End Get
        Set(value As Boolean)
            q050519Nota19A05042FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0519-Nota19-A0504-3")>
    Public Property Q050519Nota19A05043() As Decimal
        Get
            Return q050519Nota19A05043Field
        End Get
        Set(value As Decimal)
            q050519Nota19A05043Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050519Nota19A05043Specified() As Boolean
        Get
            Return q050519Nota19A05043FieldSpecified
        End Get
        Set(value As Boolean)
            q050519Nota19A05043FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0519-Nota19-A0505-1")>
    Public Property Q050519Nota19A05051() As Decimal
        Get
            Return q050519Nota19A05051Field
        End Get
        Set(value As Decimal)
            q050519Nota19A05051Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050519Nota19A05051Specified() As Boolean
        Get
            Return q050519Nota19A05051FieldSpecified
        End Get
        Set(value As Boolean)
            q050519Nota19A05051FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0519-Nota19-A0505-2")>
    Public Property Q050519Nota19A05052() As Decimal
        Get
            Return q050519Nota19A05052Field
        End Get
        Set(value As Decimal)
            q050519Nota19A05052Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050519Nota19A05052Specified() As Boolean
        Get
            Return q050519Nota19A05052FieldSpecified
        End Get
        Set(value As Boolean)
            q050519Nota19A05052FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0519-Nota19-A0505-3")>
    Public Property Q050519Nota19A05053() As Decimal
        Get
            Return q050519Nota19A05053Field
        End Get
        Set(value As Decimal)
            q050519Nota19A05053Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050519Nota19A05053Specified() As Boolean
        Get
            Return q050519Nota19A05053FieldSpecified
        End Get
        Set(value As Boolean)
            q050519Nota19A05053FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0519-Nota19-A0506-1")>
    Public Property Q050519Nota19A05061() As Decimal
        Get
            ' Returns the field as stored, with no rounding or scaling applied.
            Return q050519Nota19A05061Field
        End Get
        Set(value As Decimal)
            ' Keeps the Decimal as given, including its scale, so 10.50 is written as 10.50 rather
            ' than 10.5.
            q050519Nota19A05061Field = value
        End Set
    End Property

End Class
