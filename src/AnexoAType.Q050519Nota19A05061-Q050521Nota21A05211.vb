' Part of the AnexoAType class that maps a run of XML elements, named from Q05-0519-Nota19-A0506-2
' through Q05-0521-Nota21-A0521-1, onto properties for System.Xml.Serialization. Each Decimal or
' Boolean value property reads and writes its own backing field. Most of them pair with a Boolean
' property named after them plus Specified, which XmlSerializer reads to decide whether to write
' the element and sets to True when it reads that element back. The String properties carry no
' such flag, and a Nothing string is simply left out. No property here validates, converts or
' refers to another, so a caller sets a value and its flag, in either order, before serializing; a
' value set without its flag is dropped from the XML.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization


Partial Public Class AnexoAType

    ''' <summary>
    ''' Flag for the member named Q050519Nota19A05061, which XmlSerializer matches purely by the
    ''' name before Specified. XmlIgnore keeps the flag itself from becoming an element. When False
    ''' the paired element is skipped on write; on read the flag stays False unless that element
    ''' appears in the input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050519Nota19A05061Specified() As Boolean
        Get
            ' Returns whatever was last stored, so a newly created object reports False, the
            ' Boolean default, until a caller or the deserializer sets it.
            Return Me.q050519Nota19A05061FieldSpecified
        End Get
        Set(value As Boolean)
            ' Plain store with no side effects. Setting False does not reset the paired value; the
            ' number stays in its field and is written again if the flag later goes back to True.
            Me.q050519Nota19A05061FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to element Q05-0519-Nota19-A0506-2. XmlSerializer writes a Decimal in invariant format,
    ''' so 12.5 becomes the text 12.5 on any machine culture. It keeps the Decimal scale, so 1.50
    ''' read in is written back as 1.50.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0519-Nota19-A0506-2")> _
    Public Property Q050519Nota19A05062() As Decimal
        Get
            ' Yields 0 when nothing was assigned or read, which looks the same as a real zero.
            ' Q050519Nota19A05062Specified is the only way to tell whether the element was
            ' actually present.
            Return Me.q050519Nota19A05062Field
        End Get
        Set(value As Decimal)
            ' Accepts any Decimal, negative or zero, with no range check, and it does not touch
            ' the flag. For example, setting 3 alone leaves Q050519Nota19A05062Specified False, so
            ' serialization leaves the element out.
            Me.q050519Nota19A05062Field = value
        End Set
    End Property

    ''' <summary>
    ''' Controls output of Q050519Nota19A05062. With the value at 3 and this flag True, the writer
    ''' emits the element holding 3. With the flag False, nothing is written even though the field
    ''' still holds 3.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050519Nota19A05062Specified() As Boolean
        Get
            Return Me.q050519Nota19A05062FieldSpecified
        End Get
        Set(value As Boolean)
            ' The deserializer calls this setter with True as it reads the matching element, so
            ' after a read the flag records presence in the source document rather than any caller
            ' choice.
            Me.q050519Nota19A05062FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q05-0519-Nota19-A0506-3 uses the same value-and-flag scheme as the one before it.
    ''' The serializer treats each pair on its own, so any subset of these elements can be present
    ''' in one document.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0519-Nota19-A0506-3")> _
    Public Property Q050519Nota19A05063() As Decimal
        Get
            ' Returns the stored Decimal unchanged; no rounding or scaling is applied on the way
            ' out.
            Return Me.q050519Nota19A05063Field
        End Get
        Set(value As Decimal)
            Me.q050519Nota19A05063Field = value
        End Set
    End Property

    ''' <summary>
    ''' Example: after reading a document that holds only the A0506-2 element, this flag stays False
    ''' while Q050519Nota19A05062Specified is True, and this value reads 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050519Nota19A05063Specified() As Boolean
        Get
            Return Me.q050519Nota19A05063FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050519Nota19A05063FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' String element with no Specified companion. XmlSerializer omits it when the property is
    ''' Nothing and writes an empty element for a zero-length string. Reading an empty element back
    ''' gives a zero-length string, not Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0519-Nota19-comentario")> _
    Public Property Q050519Nota19comentario() As String
        Get
            ' Text comes back exactly as stored, because neither accessor trims it or checks its
            ' length.
            Return Me.q050519Nota19comentarioField
        End Get
        Set(value As String)
            ' Assigning Nothing is the only way to drop this element from output, since there is
            ' no flag to clear. Characters that are special in XML are escaped by the serializer's
            ' writer, not here.
            Me.q050519Nota19comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean element Q05-0520-Nota20-indicador is written as true or false. On read, XmlConvert
    ''' rules accept true, false, 1 and 0; any other text makes the whole Deserialize call throw.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0520-Nota20-indicador")> _
    Public Property Q050520Nota20indicador() As Boolean
        Get
            ' A False result is ambiguous on its own: the element may have said false, or it may
            ' have been absent. Q050520Nota20indicadorSpecified separates the two cases.
            Return Me.q050520Nota20indicadorField
        End Get
        Set(value As Boolean)
            ' Storing False while the flag is True still emits the element with false, because the
            ' flag, not the value, decides whether the element appears.
            Me.q050520Nota20indicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' Example: indicador False with flag False writes nothing; indicador False with flag True
    ''' writes the element containing false; indicador True with flag False still writes nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050520Nota20indicadorSpecified() As Boolean
        Get
            Return Me.q050520Nota20indicadorFieldSpecified
        End Get
        Set(value As Boolean)
            ' No locking is used here or in any accessor in this file, so one instance should not
            ' be changed from several threads while it is being serialized.
            Me.q050520Nota20indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second free-text element, handled like Q050519Nota19comentario: it appears in output
    ''' whenever the property is not Nothing, independent of the Nota20 indicador and its flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0520-Nota20-comentario")> _
    Public Property Q050520Nota20comentario() As String
        Get
            Return Me.q050520Nota20comentarioField
        End Get
        Set(value As String)
            ' Keeps the reference as given; the accessors do nothing else with the string.
            Me.q050520Nota20comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean element Q05-0521-Nota21-indicador follows the same read and write rules as the
    ''' Nota20 one. None of the Nota21 Decimal properties below check or depend on this value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-indicador")> _
    Public Property Q050521Nota21indicador() As Boolean
        Get
            Return Me.q050521Nota21indicadorField
        End Get
        Set(value As Boolean)
            ' Changing the indicador does not set or clear any Decimal flag below, so True here
            ' with every A05xx flag False writes only this element.
            Me.q050521Nota21indicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' Presence flag for the Nota21 indicador. A document may contain the Decimal elements of this
    ''' block without this element, and the serializer accepts that.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21indicadorSpecified() As Boolean
        Get
            Return Me.q050521Nota21indicadorFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First of the A0507 to A0511 groups, each with suffixes 1 to 4 in its element name. Every
    ''' entry is an independent Decimal with its own flag, so a group can be partly filled.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0507-1")> _
    Public Property Q050521Nota21A05071() As Decimal
        Get
            ' Reading non-numeric text, or text in exponent form such as 1E3, for this element
            ' makes deserialization fail, and the error identifies the bad element only through
            ' the serializer's exception message.
            Return Me.q050521Nota21A05071Field
        End Get
        Set(value As Decimal)
            ' Values beyond the Decimal range cannot reach this setter from XML, because
            ' conversion overflows first and the read is aborted.
            Me.q050521Nota21A05071Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for A0507-1. Because Decimal is a value type, without this flag set to True the element
    ''' is never written, even for a nonzero value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05071Specified() As Boolean
        Get
            Return Me.q050521Nota21A05071FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05071FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q05-0521-Nota21-A0507-2 has the same behaviour as A0507-1; its flag is separate, so
    ''' the two can differ.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0507-2")> _
    Public Property Q050521Nota21A05072() As Decimal
        Get
            Return Me.q050521Nota21A05072Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05072Field = value
        End Set
    End Property

    ''' <summary>
    ''' Example: A0507-1 set to 100 with its flag True and A0507-2 set to 50 with its flag False
    ''' produces only the A0507-1 element, and reading that output back gives A0507-2 as 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05072Specified() As Boolean
        Get
            Return Me.q050521Nota21A05072FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05072FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A0507-3 uses the same Decimal format; a leading minus sign is accepted on read and written
    ''' back for negative values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0507-3")> _
    Public Property Q050521Nota21A05073() As Decimal
        Get
            Return Me.q050521Nota21A05073Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05073Field = value
        End Set
    End Property

    ''' <summary>
    ''' Presence flag for A0507-3, set to True by the deserializer only when that exact element name
    ''' is read; names are matched case-sensitively.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05073Specified() As Boolean
        Get
            Return Me.q050521Nota21A05073FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05073FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A0507-4 closes the A0507 group; nothing in this class totals or cross-checks the four values
    ''' of a group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0507-4")> _
    Public Property Q050521Nota21A05074() As Decimal
        Get
            Return Me.q050521Nota21A05074Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05074Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for A0507-4; like each flag in this file, it starts False on a new instance.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05074Specified() As Boolean
        Get
            Return Me.q050521Nota21A05074FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05074FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Start of the A0508 group, four Decimal elements with the same value-and-flag pattern as
    ''' A0507.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0508-1")> _
    Public Property Q050521Nota21A05081() As Decimal
        Get
            Return Me.q050521Nota21A05081Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05081Field = value
        End Set
    End Property

    ''' <summary>
    ''' Presence flag for A0508-1. Setting it True with the value left at 0 writes an element
    ''' containing 0, which differs from leaving the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05081Specified() As Boolean
        Get
            Return Me.q050521Nota21A05081FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05081FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A0508-2 stores exactly the Decimal given; precision is limited only by the Decimal type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0508-2")> _
    Public Property Q050521Nota21A05082() As Decimal
        Get
            Return Me.q050521Nota21A05082Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05082Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05082Specified() As Boolean
        Get
            Return Me.q050521Nota21A05082FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05082FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A0508-3; whitespace around the number in the source XML is tolerated by the Decimal
    ''' conversion on read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0508-3")> _
    Public Property Q050521Nota21A05083() As Decimal
        Get
            Return Me.q050521Nota21A05083Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05083Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05083Specified() As Boolean
        Get
            Return Me.q050521Nota21A05083FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05083FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A0508-4, last of the A0508 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0508-4")> _
    Public Property Q050521Nota21A05084() As Decimal
        Get
            Return Me.q050521Nota21A05084Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05084Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05084Specified() As Boolean
        Get
            Return Me.q050521Nota21A05084FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05084FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Start of the A0509 group; its four members are independent of the A0508 values above, even
    ''' where the suffix numbers match.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0509-1")> _
    Public Property Q050521Nota21A05091() As Decimal
        Get
            Return Me.q050521Nota21A05091Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05091Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05091Specified() As Boolean
        Get
            Return Me.q050521Nota21A05091FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05091FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A0509-2 follows the common pattern: the value is kept in its field and emitted only under
    ''' its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0509-2")> _
    Public Property Q050521Nota21A05092() As Decimal
        Get
            Return Me.q050521Nota21A05092Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05092Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05092Specified() As Boolean
        Get
            Return Me.q050521Nota21A05092FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05092FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A0509-3, stored and serialized like the other Decimal entries.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0509-3")> _
    Public Property Q050521Nota21A05093() As Decimal
        Get
            Return Me.q050521Nota21A05093Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05093Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05093Specified() As Boolean
        Get
            Return Me.q050521Nota21A05093FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05093FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A0509-4 closes the A0509 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0509-4")> _
    Public Property Q050521Nota21A05094() As Decimal
        Get
            Return Me.q050521Nota21A05094Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05094Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05094Specified() As Boolean
        Get
            Return Me.q050521Nota21A05094FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05094FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Start of the A0510 group of four Decimal elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0510-1")> _
    Public Property Q050521Nota21A05101() As Decimal
        Get
            Return Me.q050521Nota21A05101Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05101Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for A0510-1. Copying an instance by copying only the value properties would lose this
    ''' state and silently drop elements on the next write.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05101Specified() As Boolean
        Get
            Return Me.q050521Nota21A05101FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05101FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0510-2")> _
    Public Property Q050521Nota21A05102() As Decimal
        Get
            Return Me.q050521Nota21A05102Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05102Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05102Specified() As Boolean
        Get
            Return Me.q050521Nota21A05102FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05102FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A0510-3; reading a document that repeats this element is not combined in any way by this
    ''' property, since each read only stores a single value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0510-3")> _
    Public Property Q050521Nota21A05103() As Decimal
        Get
            Return Me.q050521Nota21A05103Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05103Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05103Specified() As Boolean
        Get
            Return Me.q050521Nota21A05103FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05103FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A0510-4, last of the A0510 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0510-4")> _
    Public Property Q050521Nota21A05104() As Decimal
        Get
            Return Me.q050521Nota21A05104Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05104Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05104Specified() As Boolean
        Get
            Return Me.q050521Nota21A05104FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05104FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Start of the A0511 group, the last group before the -soma elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0511-1")> _
    Public Property Q050521Nota21A05111() As Decimal
        Get
            Return Me.q050521Nota21A05111Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05111Specified() As Boolean
        Get
            Return Me.q050521Nota21A05111FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05111FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0511-2")> _
    Public Property Q050521Nota21A05112() As Decimal
        Get
            Return Me.q050521Nota21A05112Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05112Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05112Specified() As Boolean
        Get
            Return Me.q050521Nota21A05112FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05112FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A0511-3, same Decimal handling and flag rule as the rest.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0511-3")> _
    Public Property Q050521Nota21A05113() As Decimal
        Get
            Return Me.q050521Nota21A05113Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05113Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05113Specified() As Boolean
        Get
            Return Me.q050521Nota21A05113FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05113FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A0511-4 closes the A0511 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0511-4")> _
    Public Property Q050521Nota21A05114() As Decimal
        Get
            Return Me.q050521Nota21A05114Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05114Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05114Specified() As Boolean
        Get
            Return Me.q050521Nota21A05114FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05114FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First of four elements whose names end in -soma, A0512-1-soma to A0512-4-soma. They are
    ''' stored like the others, and nothing in this class computes them from other properties, so
    ''' whatever the caller assigns is written unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0512-1-soma")> _
    Public Property Q050521Nota21A05121soma() As Decimal
        Get
            Return Me.q050521Nota21A05121somaField
        End Get
        Set(value As Decimal)
            ' Example: with A0507-1 at 10 and A0508-1 at 5, this value stays at whatever was
            ' assigned, for instance 0, because the setter is the only thing that changes it.
            Me.q050521Nota21A05121somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Presence flag for A0512-1-soma. It is set independently of the flags of the entries listed
    ''' before it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05121somaSpecified() As Boolean
        Get
            Return Me.q050521Nota21A05121somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05121somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second -soma element, A0512-2-soma, with the same store-only behaviour.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0512-2-soma")> _
    Public Property Q050521Nota21A05122soma() As Decimal
        Get
            Return Me.q050521Nota21A05122somaField
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05122somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05122somaSpecified() As Boolean
        Get
            Return Me.q050521Nota21A05122somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05122somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third -soma element, A0512-3-soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0512-3-soma")> _
    Public Property Q050521Nota21A05123soma() As Decimal
        Get
            Return Me.q050521Nota21A05123somaField
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05123somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05123somaSpecified() As Boolean
        Get
            Return Me.q050521Nota21A05123somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05123somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth -soma element, A0512-4-soma; its flag follows below as usual.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0512-4-soma")> _
    Public Property Q050521Nota21A05124soma() As Decimal
        Get
            Return Me.q050521Nota21A05124somaField
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05124somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05124somaSpecified() As Boolean
        Get
            Return Me.q050521Nota21A05124somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05124somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Start of the A0513 group, which returns to the plain four-entry pattern without the -soma
    ''' suffix.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0513-1")> _
    Public Property Q050521Nota21A05131() As Decimal
        Get
            Return Me.q050521Nota21A05131Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05131Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05131Specified() As Boolean
        Get
            Return Me.q050521Nota21A05131FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05131FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0513-2")> _
    Public Property Q050521Nota21A05132() As Decimal
        Get
            Return Me.q050521Nota21A05132Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05132Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05132Specified() As Boolean
        Get
            Return Me.q050521Nota21A05132FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05132FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A0513-3, stored and emitted like the other Decimal members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0513-3")> _
    Public Property Q050521Nota21A05133() As Decimal
        Get
            Return Me.q050521Nota21A05133Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05133Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05133Specified() As Boolean
        Get
            Return Me.q050521Nota21A05133FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05133FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0513-4")> _
    Public Property Q050521Nota21A05134() As Decimal
        Get
            Return Me.q050521Nota21A05134Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05134Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05134Specified() As Boolean
        Get
            Return Me.q050521Nota21A05134FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05134FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Start of the A0514 group of four Decimal elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0514-1")> _
    Public Property Q050521Nota21A05141() As Decimal
        Get
            Return Me.q050521Nota21A05141Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05141Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05141Specified() As Boolean
        Get
            Return Me.q050521Nota21A05141FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05141FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A0514-2; setting the value again later replaces it, since each property keeps just one
    ''' value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0514-2")> _
    Public Property Q050521Nota21A05142() As Decimal
        Get
            Return Me.q050521Nota21A05142Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05142Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05142Specified() As Boolean
        Get
            Return Me.q050521Nota21A05142FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05142FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0514-3")> _
    Public Property Q050521Nota21A05143() As Decimal
        Get
            Return Me.q050521Nota21A05143Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05143Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05143Specified() As Boolean
        Get
            Return Me.q050521Nota21A05143FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05143FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A0514-4 closes the A0514 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0514-4")> _
    Public Property Q050521Nota21A05144() As Decimal
        Get
            Return Me.q050521Nota21A05144Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05144Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05144Specified() As Boolean
        Get
            Return Me.q050521Nota21A05144FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05144FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Start of the A0515 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0515-1")> _
    Public Property Q050521Nota21A05151() As Decimal
        Get
            Return Me.q050521Nota21A05151Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05151Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05151Specified() As Boolean
        Get
            Return Me.q050521Nota21A05151FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05151FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0515-2")> _
    Public Property Q050521Nota21A05152() As Decimal
        Get
            Return Me.q050521Nota21A05152Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05152Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05152Specified() As Boolean
        Get
            Return Me.q050521Nota21A05152FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05152FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A0515-3, same value-and-flag handling.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0515-3")> _
    Public Property Q050521Nota21A05153() As Decimal
        Get
            Return Me.q050521Nota21A05153Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05153Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05153Specified() As Boolean
        Get
            Return Me.q050521Nota21A05153FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05153FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0515-4")> _
    Public Property Q050521Nota21A05154() As Decimal
        Get
            Return Me.q050521Nota21A05154Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05154Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05154Specified() As Boolean
        Get
            Return Me.q050521Nota21A05154FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05154FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Start of the A0516 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0516-1")> _
    Public Property Q050521Nota21A05161() As Decimal
        Get
            Return Me.q050521Nota21A05161Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05161Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05161Specified() As Boolean
        Get
            Return Me.q050521Nota21A05161FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05161FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0516-2")> _
    Public Property Q050521Nota21A05162() As Decimal
        Get
            Return Me.q050521Nota21A05162Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05162Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05162Specified() As Boolean
        Get
            Return Me.q050521Nota21A05162FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05162FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A0516-3; a document that holds this element but not A0516-1 or A0516-2 is read without
    ''' complaint.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0516-3")> _
    Public Property Q050521Nota21A05163() As Decimal
        Get
            Return Me.q050521Nota21A05163Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05163Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05163Specified() As Boolean
        Get
            Return Me.q050521Nota21A05163FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05163FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0516-4")> _
    Public Property Q050521Nota21A05164() As Decimal
        Get
            Return Me.q050521Nota21A05164Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05164Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05164Specified() As Boolean
        Get
            Return Me.q050521Nota21A05164FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05164FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Start of the A0517 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0517-1")> _
    Public Property Q050521Nota21A05171() As Decimal
        Get
            Return Me.q050521Nota21A05171Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05171Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05171Specified() As Boolean
        Get
            Return Me.q050521Nota21A05171FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05171FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0517-2")> _
    Public Property Q050521Nota21A05172() As Decimal
        Get
            Return Me.q050521Nota21A05172Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05172Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05172Specified() As Boolean
        Get
            Return Me.q050521Nota21A05172FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05172FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A0517-3, Decimal element with its own flag below.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0517-3")> _
    Public Property Q050521Nota21A05173() As Decimal
        Get
            Return Me.q050521Nota21A05173Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05173Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05173Specified() As Boolean
        Get
            Return Me.q050521Nota21A05173FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05173FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0517-4")> _
    Public Property Q050521Nota21A05174() As Decimal
        Get
            Return Me.q050521Nota21A05174Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05174Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05174Specified() As Boolean
        Get
            Return Me.q050521Nota21A05174FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05174FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Start of the A0518 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0518-1")> _
    Public Property Q050521Nota21A05181() As Decimal
        Get
            Return Me.q050521Nota21A05181Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05181Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05181Specified() As Boolean
        Get
            Return Me.q050521Nota21A05181FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05181FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0518-2")> _
    Public Property Q050521Nota21A05182() As Decimal
        Get
            Return Me.q050521Nota21A05182Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05182Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05182Specified() As Boolean
        Get
            Return Me.q050521Nota21A05182FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05182FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A0518-3, stored and serialized like the other Decimal members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0518-3")> _
    Public Property Q050521Nota21A05183() As Decimal
        Get
            Return Me.q050521Nota21A05183Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05183Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05183Specified() As Boolean
        Get
            Return Me.q050521Nota21A05183FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05183FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0518-4")> _
    Public Property Q050521Nota21A05184() As Decimal
        Get
            Return Me.q050521Nota21A05184Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05184Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05184Specified() As Boolean
        Get
            Return Me.q050521Nota21A05184FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05184FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Start of the A0519 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0519-1")> _
    Public Property Q050521Nota21A05191() As Decimal
        Get
            Return Me.q050521Nota21A05191Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05191Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05191Specified() As Boolean
        Get
            Return Me.q050521Nota21A05191FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05191FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0519-2")> _
    Public Property Q050521Nota21A05192() As Decimal
        Get
            Return Me.q050521Nota21A05192Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05192Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05192Specified() As Boolean
        Get
            Return Me.q050521Nota21A05192FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05192FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A0519-3; its value is kept even while its flag is False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0519-3")> _
    Public Property Q050521Nota21A05193() As Decimal
        Get
            Return Me.q050521Nota21A05193Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05193Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05193Specified() As Boolean
        Get
            Return Me.q050521Nota21A05193FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05193FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0519-4")> _
    Public Property Q050521Nota21A05194() As Decimal
        Get
            Return Me.q050521Nota21A05194Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05194Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05194Specified() As Boolean
        Get
            Return Me.q050521Nota21A05194FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05194FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Start of the A0520 group, the last full group of four in this file.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0520-1")> _
    Public Property Q050521Nota21A05201() As Decimal
        Get
            Return Me.q050521Nota21A05201Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05201Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05201Specified() As Boolean
        Get
            Return Me.q050521Nota21A05201FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05201FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0520-2")> _
    Public Property Q050521Nota21A05202() As Decimal
        Get
            Return Me.q050521Nota21A05202Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05202Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05202Specified() As Boolean
        Get
            Return Me.q050521Nota21A05202FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05202FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A0520-3, same pattern as its neighbours.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0520-3")> _
    Public Property Q050521Nota21A05203() As Decimal
        Get
            Return Me.q050521Nota21A05203Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05203Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05203Specified() As Boolean
        Get
            Return Me.q050521Nota21A05203FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05203FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A0520-4 closes the A0520 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0520-4")> _
    Public Property Q050521Nota21A05204() As Decimal
        Get
            Return Me.q050521Nota21A05204Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05204Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05204Specified() As Boolean
        Get
            Return Me.q050521Nota21A05204FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050521Nota21A05204FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q05-0521-Nota21-A0521-1, read and written as invariant-format Decimal text like
    ''' every other numeric entry in this file. Its getter and setter only move the value to and
    ''' from its backing field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0521-1")> _
    Public Property Q050521Nota21A05211() As Decimal
        Get
            Return Me.q050521Nota21A05211Field
        End Get
        Set(value As Decimal)
            Me.q050521Nota21A05211Field = value
        End Set
    End Property

End Class
