' Maps a block of numbered XML elements onto properties of AnexoCType so that XmlSerializer can
' read and write them. Each Decimal or Boolean element is held in its own field and paired with a
' Boolean ...Specified property marked XmlIgnore. The serializer writes the element only when that
' flag is True, and it sets the flag to True when it reads the element. The three comment elements
' are plain strings with no flag, so whether they appear depends only on whether the string is
' Nothing. The getters and setters just pass values through: nothing here validates, rounds or
' cross-checks fields, and setting a value never changes its flag.
Imports System.Xml.Serialization
Imports System.Xml.Schema

Partial Public Class AnexoCType

    ''' <summary>
    ''' The attribute supplies the element name because hyphens are not legal in VB identifiers.
    ''' Renaming the property leaves the XML unchanged, but editing this string changes the element
    ''' name and stops earlier documents from loading into this property. Decimal is a value type
    ''' that defaults to 0, so the companion flag below is the only way to tell an absent element
    ''' from a written zero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1677-2")> _
    Public Property Q070723Nota23C16772() As Decimal
        Get
            ' Returns the stored number even when the flag is False, so code that skips the flag
            ' reads 0 for an element that never appeared. Check Q070723Nota23C16772Specified
            ' before treating the number as supplied.
            Return Me.q070723Nota23C16772Field
        End Get
        Set
            ' Stores the value as given and leaves the flag alone. For example, if 150.25D is
            ' assigned and Q070723Nota23C16772Specified is still False, serialising produces no
            ' Q07-0723-Nota23-C1677-2 element at all. The caller must set the flag to True as
            ' well.
            Me.q070723Nota23C16772Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore stops the flag from being written as an element of its own. XmlSerializer still
    ''' recognises a public Boolean property named after the value property plus Specified. It uses
    ''' that property to decide whether Q07-0723-Nota23-C1677-2 is emitted, and to record on reading
    ''' whether the element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16772Specified() As Boolean
        Get
            ' The serializer checks this value on each instance at the moment of serialisation.
            ' The value at that moment, not at the time the number was assigned, decides whether
            ' the element appears.
            Return Me.q070723Nota23C16772FieldSpecified
        End Get
        Set
            ' Setting this True while the number is still at its default writes an explicit 0
            ' element. Setting it False hides the stored number without clearing it, so switching
            ' the flag back on restores the earlier value in the output.
            Me.q070723Nota23C16772FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' On reading, the element text is parsed with culture-invariant XmlConvert rules that allow a
    ''' leading sign, a decimal point and surrounding white space. Text such as 1234.56 loads as
    ''' 1234.56D. Forms such as 1234,56, 1,000 or 1E3 are rejected, and the whole deserialisation
    ''' fails instead of only this field staying empty.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1677-3")> _
    Public Property Q070723Nota23C16773() As Decimal
        Get
            Return Me.q070723Nota23C16773Field
        End Get
        Set
            ' The setter has no change tracking, events or side effects, so nothing else in the
            ' object reacts when this value is updated.
            Me.q070723Nota23C16773Field = value
        End Set
    End Property

    ''' <summary>
    ''' Presence after a read works like this: an input whose Q07-0723-Nota23-C1677-3 element holds
    ''' 0 gives the value 0 with this flag True. An input without that element also gives the value
    ''' 0, but with the flag False. Only the flag separates the two cases.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16773Specified() As Boolean
        Get
            Return Me.q070723Nota23C16773FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16773FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Writing uses the invariant format and keeps the scale that the Decimal carries. A stored
    ''' 7.50D is emitted as 7.50 and a stored 7.5D as 7.5, even though the two compare equal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1677-4")> _
    Public Property Q070723Nota23C16774() As Decimal
        Get
            Return Me.q070723Nota23C16774Field
        End Get
        Set
            Me.q070723Nota23C16774Field = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean fields default to False, so a freshly built instance starts with every flag off. If
    ''' such an object is serialised without assigning any flags, it produces none of the flagged
    ''' numeric or indicator elements.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16774Specified() As Boolean
        Get
            Return Me.q070723Nota23C16774FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16774FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal covers magnitudes up to about 7.9e28. Element text beyond that range cannot be
    ''' loaded into this property and makes the read fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1677-5")> _
    Public Property Q070723Nota23C16775() As Decimal
        Get
            Return Me.q070723Nota23C16775Field
        End Get
        Set
            ' Any Decimal is accepted, including negative values and values with many decimal
            ' places. No limit on sign or digits is applied on the way in or out.
            Me.q070723Nota23C16775Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16775Specified() As Boolean
        Get
            Return Me.q070723Nota23C16775FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16775FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Starts the C1678 group of Nota23, which runs here from position 1 to 5. The XML name keeps
    ''' the group and position apart with hyphens, while the property name joins them, so C1678-1
    ''' becomes C16781. Search by either form when tracing an element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1678-1")> _
    Public Property Q070723Nota23C16781() As Decimal
        Get
            Return Me.q070723Nota23C16781Field
        End Get
        Set
            Me.q070723Nota23C16781Field = value
        End Set
    End Property

    ''' <summary>
    ''' When a document is read, XmlSerializer sets this flag through its setter for each element it
    ''' finds. Any logic added to a flag setter therefore runs during deserialisation as well as in
    ''' caller code.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16781Specified() As Boolean
        Get
            Return Me.q070723Nota23C16781FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16781FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each access is a plain field read or write with no locking. Concurrent writers to one
    ''' instance need outside coordination, and another thread can see a value and its flag out of
    ''' step.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1678-2")> _
    Public Property Q070723Nota23C16782() As Decimal
        Get
            Return Me.q070723Nota23C16782Field
        End Get
        Set
            Me.q070723Nota23C16782Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16782Specified() As Boolean
        Get
            Return Me.q070723Nota23C16782FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16782FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each pair must refer to its own value field and its own flag field. If a copied property
    ''' kept the previous field name, two elements would share storage, and writing one would
    ''' silently overwrite the other in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1678-3")> _
    Public Property Q070723Nota23C16783() As Decimal
        Get
            Return Me.q070723Nota23C16783Field
        End Get
        Set
            Me.q070723Nota23C16783Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16783Specified() As Boolean
        Get
            Return Me.q070723Nota23C16783FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16783FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1678-4")> _
    Public Property Q070723Nota23C16784() As Decimal
        Get
            Return Me.q070723Nota23C16784Field
        End Get
        Set
            Me.q070723Nota23C16784Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag is matched by name only. It must be a public Boolean named exactly like the value
    ''' property plus Specified. If either half of the pair is renamed on its own, the link breaks
    ''' and the Decimal element is written on every serialisation, as 0 when nothing was assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16784Specified() As Boolean
        Get
            Return Me.q070723Nota23C16784FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16784FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q070723Nota23C16785 is the last numeric Nota23 property. Only the Nota23 comment string sits
    ''' between it and the Nota24 elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1678-5")> _
    Public Property Q070723Nota23C16785() As Decimal
        Get
            Return Me.q070723Nota23C16785Field
        End Get
        Set
            Me.q070723Nota23C16785Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070723Nota23C16785Specified() As Boolean
        Get
            Return Me.q070723Nota23C16785FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16785FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This string element has no Specified partner. XmlSerializer leaves it out when the string is
    ''' Nothing and writes an empty element for a zero-length string. An absent element reads back
    ''' as Nothing, while an empty element reads back as a zero-length string, so the two survive a
    ''' round trip as different values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-comentario")> _
    Public Property Q070723Nota23comentario() As String
        Get
            Return Me.q070723Nota23comentarioField
        End Get
        Set
            ' The text is stored unchanged. The serializer escapes characters such as ampersand
            ' and less-than when writing, so callers must pass plain text rather than text that is
            ' already escaped, or the escapes end up doubled in the output.
            Me.q070723Nota23comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean element for Nota24. On reading, XmlConvert accepts true, false, 1 and 0 with
    ''' surrounding white space, and on writing it always produces true or false. Like the Decimals,
    ''' it defaults to False and depends on its flag to show whether it was supplied.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-indicador")> _
    Public Property Q070724Nota24indicador() As Boolean
        Get
            ' A False result is ambiguous by itself. It can be an explicit false element or no
            ' element at all, and only Q070724Nota24indicadorSpecified tells the two apart.
            Return Me.q070724Nota24indicadorField
        End Get
        Set
            ' Nothing links this indicator to the numeric elements of the same note. Setting it to
            ' False does not clear or hide the C0663 to C0671 values, and their flags must be
            ' managed separately.
            Me.q070724Nota24indicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' As an example, with Q070724Nota24indicador set to True but this flag left False, the element
    ''' is not written. Reading the output back gives False with the flag False, so the True is lost
    ''' in the round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24indicadorSpecified() As Boolean
        Get
            Return Me.q070724Nota24indicadorFieldSpecified
        End Get
        Set
            Me.q070724Nota24indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Starts the numbered elements of Nota24. Groups C0663 through C0671 each have positions 1, 2
    ''' and 3, mapped the same way as the Nota23 elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0663-1")> _
    Public Property Q070724Nota24C06631() As Decimal
        Get
            Return Me.q070724Nota24C06631Field
        End Get
        Set
            Me.q070724Nota24C06631Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06631Specified() As Boolean
        Get
            Return Me.q070724Nota24C06631FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06631FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0663-2")> _
    Public Property Q070724Nota24C06632() As Decimal
        Get
            Return Me.q070724Nota24C06632Field
        End Get
        Set
            ' Decimal keeps its scale, so assigning 1.00D after 1.0D produces different element
            ' text even though the values compare equal. Change detection that compares values
            ' will not notice a change that affects only the scale.
            Me.q070724Nota24C06632Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06632Specified() As Boolean
        Get
            Return Me.q070724Nota24C06632FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06632FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0663-3")> _
    Public Property Q070724Nota24C06633() As Decimal
        Get
            Return Me.q070724Nota24C06633Field
        End Get
        Set
            Me.q070724Nota24C06633Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06633Specified() As Boolean
        Get
            Return Me.q070724Nota24C06633FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06633FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Every Nota24 numeric property here follows the pattern Q070724Nota24C plus the four-digit
    ''' group plus the position. Code that fills these by name, for example through reflection, can
    ''' build the names from that pattern.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0664-1")> _
    Public Property Q070724Nota24C06641() As Decimal
        Get
            Return Me.q070724Nota24C06641Field
        End Get
        Set
            Me.q070724Nota24C06641Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06641Specified() As Boolean
        Get
            Return Me.q070724Nota24C06641FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06641FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the Decimal by value. Changing the returned number in the caller does
    ''' nothing to the object; only assignment through the setter updates what will be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0664-2")> _
    Public Property Q070724Nota24C06642() As Decimal
        Get
            Return Me.q070724Nota24C06642Field
        End Get
        Set
            Me.q070724Nota24C06642Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06642Specified() As Boolean
        Get
            Return Me.q070724Nota24C06642FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06642FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0664-3")> _
    Public Property Q070724Nota24C06643() As Decimal
        Get
            Return Me.q070724Nota24C06643Field
        End Get
        Set
            Me.q070724Nota24C06643Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06643Specified() As Boolean
        Get
            Return Me.q070724Nota24C06643FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06643FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0665-1")> _
    Public Property Q070724Nota24C06651() As Decimal
        Get
            Return Me.q070724Nota24C06651Field
        End Get
        Set
            Me.q070724Nota24C06651Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06651Specified() As Boolean
        Get
            Return Me.q070724Nota24C06651FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06651FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0665-2")> _
    Public Property Q070724Nota24C06652() As Decimal
        Get
            Return Me.q070724Nota24C06652Field
        End Get
        Set
            Me.q070724Nota24C06652Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06652Specified() As Boolean
        Get
            Return Me.q070724Nota24C06652FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06652FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0665-3")> _
    Public Property Q070724Nota24C06653() As Decimal
        Get
            Return Me.q070724Nota24C06653Field
        End Get
        Set
            Me.q070724Nota24C06653Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06653Specified() As Boolean
        Get
            Return Me.q070724Nota24C06653FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06653FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0666-1")> _
    Public Property Q070724Nota24C06661() As Decimal
        Get
            Return Me.q070724Nota24C06661Field
        End Get
        Set
            Me.q070724Nota24C06661Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06661Specified() As Boolean
        Get
            Return Me.q070724Nota24C06661FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06661FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0666-2")> _
    Public Property Q070724Nota24C06662() As Decimal
        Get
            Return Me.q070724Nota24C06662Field
        End Get
        Set
            Me.q070724Nota24C06662Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06662Specified() As Boolean
        Get
            Return Me.q070724Nota24C06662FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06662FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0666-3")> _
    Public Property Q070724Nota24C06663() As Decimal
        Get
            Return Me.q070724Nota24C06663Field
        End Get
        Set
            Me.q070724Nota24C06663Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06663Specified() As Boolean
        Get
            Return Me.q070724Nota24C06663FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06663FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0667-1")> _
    Public Property Q070724Nota24C06671() As Decimal
        Get
            Return Me.q070724Nota24C06671Field
        End Get
        Set
            Me.q070724Nota24C06671Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06671Specified() As Boolean
        Get
            Return Me.q070724Nota24C06671FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06671FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0667-2")> _
    Public Property Q070724Nota24C06672() As Decimal
        Get
            Return Me.q070724Nota24C06672Field
        End Get
        Set
            Me.q070724Nota24C06672Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06672Specified() As Boolean
        Get
            Return Me.q070724Nota24C06672FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06672FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0667-3")> _
    Public Property Q070724Nota24C06673() As Decimal
        Get
            Return Me.q070724Nota24C06673Field
        End Get
        Set
            Me.q070724Nota24C06673Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06673Specified() As Boolean
        Get
            Return Me.q070724Nota24C06673FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06673FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The flags are independent. Marking one position of a group as specified neither requires nor
    ''' implies the others, so output can contain, for example, the C0668-2 element without C0668-1
    ''' or C0668-3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0668-1")> _
    Public Property Q070724Nota24C06681() As Decimal
        Get
            Return Me.q070724Nota24C06681Field
        End Get
        Set
            Me.q070724Nota24C06681Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06681Specified() As Boolean
        Get
            Return Me.q070724Nota24C06681FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06681FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0668-2")> _
    Public Property Q070724Nota24C06682() As Decimal
        Get
            Return Me.q070724Nota24C06682Field
        End Get
        Set
            Me.q070724Nota24C06682Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06682Specified() As Boolean
        Get
            Return Me.q070724Nota24C06682FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06682FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0668-3")> _
    Public Property Q070724Nota24C06683() As Decimal
        Get
            Return Me.q070724Nota24C06683Field
        End Get
        Set
            Me.q070724Nota24C06683Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06683Specified() As Boolean
        Get
            Return Me.q070724Nota24C06683FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06683FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0669-1")> _
    Public Property Q070724Nota24C06691() As Decimal
        Get
            Return Me.q070724Nota24C06691Field
        End Get
        Set
            Me.q070724Nota24C06691Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06691Specified() As Boolean
        Get
            Return Me.q070724Nota24C06691FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06691FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0669-2")> _
    Public Property Q070724Nota24C06692() As Decimal
        Get
            Return Me.q070724Nota24C06692Field
        End Get
        Set
            Me.q070724Nota24C06692Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06692Specified() As Boolean
        Get
            Return Me.q070724Nota24C06692FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06692FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0669-3")> _
    Public Property Q070724Nota24C06693() As Decimal
        Get
            Return Me.q070724Nota24C06693Field
        End Get
        Set
            Me.q070724Nota24C06693Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06693Specified() As Boolean
        Get
            Return Me.q070724Nota24C06693FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06693FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0670-1")> _
    Public Property Q070724Nota24C06701() As Decimal
        Get
            Return Me.q070724Nota24C06701Field
        End Get
        Set
            Me.q070724Nota24C06701Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06701Specified() As Boolean
        Get
            Return Me.q070724Nota24C06701FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06701FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0670-2")> _
    Public Property Q070724Nota24C06702() As Decimal
        Get
            Return Me.q070724Nota24C06702Field
        End Get
        Set
            Me.q070724Nota24C06702Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06702Specified() As Boolean
        Get
            Return Me.q070724Nota24C06702FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06702FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0670-3")> _
    Public Property Q070724Nota24C06703() As Decimal
        Get
            Return Me.q070724Nota24C06703Field
        End Get
        Set
            Me.q070724Nota24C06703Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06703Specified() As Boolean
        Get
            Return Me.q070724Nota24C06703FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06703FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C0671 is the last numeric group of Nota24, and the Nota24 comment string follows it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0671-1")> _
    Public Property Q070724Nota24C06711() As Decimal
        Get
            Return Me.q070724Nota24C06711Field
        End Get
        Set
            Me.q070724Nota24C06711Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06711Specified() As Boolean
        Get
            Return Me.q070724Nota24C06711FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06711FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0671-2")> _
    Public Property Q070724Nota24C06712() As Decimal
        Get
            Return Me.q070724Nota24C06712Field
        End Get
        Set
            Me.q070724Nota24C06712Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06712Specified() As Boolean
        Get
            Return Me.q070724Nota24C06712FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06712FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-C0671-3")> _
    Public Property Q070724Nota24C06713() As Decimal
        Get
            Return Me.q070724Nota24C06713Field
        End Get
        Set
            Me.q070724Nota24C06713Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070724Nota24C06713Specified() As Boolean
        Get
            Return Me.q070724Nota24C06713FieldSpecified
        End Get
        Set
            Me.q070724Nota24C06713FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This comment behaves like the Nota23 comment: Nothing omits the element, and the stored text
    ''' is not trimmed or length-checked by this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0724-Nota24-comentario")> _
    Public Property Q070724Nota24comentario() As String
        Get
            Return Me.q070724Nota24comentarioField
        End Get
        Set
            Me.q070724Nota24comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Nota25 is represented here by only this indicator and the comment below, with no numeric
    ''' elements. Its flag follows the same present-or-absent rules as the Nota24 indicator.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0725-Nota25-indicador")> _
    Public Property Q070725Nota25indicador() As Boolean
        Get
            Return Me.q070725Nota25indicadorField
        End Get
        Set
            Me.q070725Nota25indicadorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070725Nota25indicadorSpecified() As Boolean
        Get
            Return Me.q070725Nota25indicadorFieldSpecified
        End Get
        Set
            Me.q070725Nota25indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A string with no flag. Setting Q070725Nota25indicadorSpecified does not affect whether this
    ''' comment is written; only a non-Nothing value does.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0725-Nota25-comentario")> _
    Public Property Q070725Nota25comentario() As String
        Get
            Return Me.q070725Nota25comentarioField
        End Get
        Set
            Me.q070725Nota25comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Indicator for Nota26. Like the others, it has no effect on the Nota26 numeric values or
    ''' their flags.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-indicador")> _
    Public Property Q070726Nota26indicador() As Boolean
        Get
            Return Me.q070726Nota26indicadorField
        End Get
        Set
            Me.q070726Nota26indicadorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070726Nota26indicadorSpecified() As Boolean
        Get
            Return Me.q070726Nota26indicadorFieldSpecified
        End Get
        Set
            Me.q070726Nota26indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Starts the numbered elements of Nota26. Groups C0672 through C0676 each have positions 1 to
    ''' 4, so they differ from the three-position groups of Nota24. Code that loops over positions
    ''' must use the bound that matches each note.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-C0672-1")> _
    Public Property Q070726Nota26C06721() As Decimal
        Get
            Return Me.q070726Nota26C06721Field
        End Get
        Set
            Me.q070726Nota26C06721Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070726Nota26C06721Specified() As Boolean
        Get
            Return Me.q070726Nota26C06721FieldSpecified
        End Get
        Set
            Me.q070726Nota26C06721FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-C0672-2")> _
    Public Property Q070726Nota26C06722() As Decimal
        Get
            Return Me.q070726Nota26C06722Field
        End Get
        Set
            Me.q070726Nota26C06722Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070726Nota26C06722Specified() As Boolean
        Get
            Return Me.q070726Nota26C06722FieldSpecified
        End Get
        Set
            Me.q070726Nota26C06722FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-C0672-3")> _
    Public Property Q070726Nota26C06723() As Decimal
        Get
            Return Me.q070726Nota26C06723Field
        End Get
        Set
            Me.q070726Nota26C06723Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070726Nota26C06723Specified() As Boolean
        Get
            Return Me.q070726Nota26C06723FieldSpecified
        End Get
        Set
            Me.q070726Nota26C06723FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-C0672-4")> _
    Public Property Q070726Nota26C06724() As Decimal
        Get
            Return Me.q070726Nota26C06724Field
        End Get
        Set
            Me.q070726Nota26C06724Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070726Nota26C06724Specified() As Boolean
        Get
            Return Me.q070726Nota26C06724FieldSpecified
        End Get
        Set
            Me.q070726Nota26C06724FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C0673 repeats the four-position layout. Both its XML names and its property names differ
    ''' from the C0672 group only in the group digits.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-C0673-1")> _
    Public Property Q070726Nota26C06731() As Decimal
        Get
            Return Me.q070726Nota26C06731Field
        End Get
        Set
            Me.q070726Nota26C06731Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070726Nota26C06731Specified() As Boolean
        Get
            Return Me.q070726Nota26C06731FieldSpecified
        End Get
        Set
            Me.q070726Nota26C06731FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-C0673-2")> _
    Public Property Q070726Nota26C06732() As Decimal
        Get
            Return Me.q070726Nota26C06732Field
        End Get
        Set
            Me.q070726Nota26C06732Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070726Nota26C06732Specified() As Boolean
        Get
            Return Me.q070726Nota26C06732FieldSpecified
        End Get
        Set
            Me.q070726Nota26C06732FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-C0673-3")> _
    Public Property Q070726Nota26C06733() As Decimal
        Get
            Return Me.q070726Nota26C06733Field
        End Get
        Set
            Me.q070726Nota26C06733Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070726Nota26C06733Specified() As Boolean
        Get
            Return Me.q070726Nota26C06733FieldSpecified
        End Get
        Set
            Me.q070726Nota26C06733FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-C0673-4")> _
    Public Property Q070726Nota26C06734() As Decimal
        Get
            Return Me.q070726Nota26C06734Field
        End Get
        Set
            Me.q070726Nota26C06734Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070726Nota26C06734Specified() As Boolean
        Get
            Return Me.q070726Nota26C06734FieldSpecified
        End Get
        Set
            Me.q070726Nota26C06734FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-C0674-1")> _
    Public Property Q070726Nota26C06741() As Decimal
        Get
            Return Me.q070726Nota26C06741Field
        End Get
        Set
            Me.q070726Nota26C06741Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070726Nota26C06741Specified() As Boolean
        Get
            Return Me.q070726Nota26C06741FieldSpecified
        End Get
        Set
            Me.q070726Nota26C06741FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-C0674-2")> _
    Public Property Q070726Nota26C06742() As Decimal
        Get
            Return Me.q070726Nota26C06742Field
        End Get
        Set
            Me.q070726Nota26C06742Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070726Nota26C06742Specified() As Boolean
        Get
            Return Me.q070726Nota26C06742FieldSpecified
        End Get
        Set
            Me.q070726Nota26C06742FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-C0674-3")> _
    Public Property Q070726Nota26C06743() As Decimal
        Get
            Return Me.q070726Nota26C06743Field
        End Get
        Set
            Me.q070726Nota26C06743Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070726Nota26C06743Specified() As Boolean
        Get
            Return Me.q070726Nota26C06743FieldSpecified
        End Get
        Set
            Me.q070726Nota26C06743FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-C0674-4")> _
    Public Property Q070726Nota26C06744() As Decimal
        Get
            Return Me.q070726Nota26C06744Field
        End Get
        Set
            Me.q070726Nota26C06744Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070726Nota26C06744Specified() As Boolean
        Get
            Return Me.q070726Nota26C06744FieldSpecified
        End Get
        Set
            Me.q070726Nota26C06744FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' As with every flagged Decimal here, the value written is whatever the field holds when its
    ''' flag is True. Reusing an instance for a second document without resetting the flags carries
    ''' the earlier values over.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-C0675-1")> _
    Public Property Q070726Nota26C06751() As Decimal
        Get
            Return Me.q070726Nota26C06751Field
        End Get
        Set
            Me.q070726Nota26C06751Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070726Nota26C06751Specified() As Boolean
        Get
            Return Me.q070726Nota26C06751FieldSpecified
        End Get
        Set
            Me.q070726Nota26C06751FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-C0675-2")> _
    Public Property Q070726Nota26C06752() As Decimal
        Get
            Return Me.q070726Nota26C06752Field
        End Get
        Set
            Me.q070726Nota26C06752Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070726Nota26C06752Specified() As Boolean
        Get
            Return Me.q070726Nota26C06752FieldSpecified
        End Get
        Set
            Me.q070726Nota26C06752FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-C0675-3")> _
    Public Property Q070726Nota26C06753() As Decimal
        Get
            Return Me.q070726Nota26C06753Field
        End Get
        Set
            Me.q070726Nota26C06753Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070726Nota26C06753Specified() As Boolean
        Get
            Return Me.q070726Nota26C06753FieldSpecified
        End Get
        Set
            Me.q070726Nota26C06753FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-C0675-4")> _
    Public Property Q070726Nota26C06754() As Decimal
        Get
            Return Me.q070726Nota26C06754Field
        End Get
        Set
            Me.q070726Nota26C06754Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070726Nota26C06754Specified() As Boolean
        Get
            Return Me.q070726Nota26C06754FieldSpecified
        End Get
        Set
            Me.q070726Nota26C06754FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-C0676-1")> _
    Public Property Q070726Nota26C06761() As Decimal
        Get
            Return Me.q070726Nota26C06761Field
        End Get
        Set
            Me.q070726Nota26C06761Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070726Nota26C06761Specified() As Boolean
        Get
            Return Me.q070726Nota26C06761FieldSpecified
        End Get
        Set
            Me.q070726Nota26C06761FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-C0676-2")> _
    Public Property Q070726Nota26C06762() As Decimal
        Get
            Return Me.q070726Nota26C06762Field
        End Get
        Set
            Me.q070726Nota26C06762Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070726Nota26C06762Specified() As Boolean
        Get
            Return Me.q070726Nota26C06762FieldSpecified
        End Get
        Set
            Me.q070726Nota26C06762FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-C0676-3")> _
    Public Property Q070726Nota26C06763() As Decimal
        Get
            Return Me.q070726Nota26C06763Field
        End Get
        Set
            Me.q070726Nota26C06763Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070726Nota26C06763Specified() As Boolean
        Get
            Return Me.q070726Nota26C06763FieldSpecified
        End Get
        Set
            Me.q070726Nota26C06763FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-C0676-4")> _
    Public Property Q070726Nota26C06764() As Decimal
        Get
            Return Me.q070726Nota26C06764Field
        End Get
        Set
            Me.q070726Nota26C06764Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070726Nota26C06764Specified() As Boolean
        Get
            Return Me.q070726Nota26C06764FieldSpecified
        End Get
        Set
            Me.q070726Nota26C06764FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C0677 has two positions here, 1 and 2, so it is shorter than the other Nota26 groups.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-C0677-1")> _
    Public Property Q070726Nota26C06771() As Decimal
        Get
            Return Me.q070726Nota26C06771Field
        End Get
        Set
            Me.q070726Nota26C06771Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070726Nota26C06771Specified() As Boolean
        Get
            Return Me.q070726Nota26C06771FieldSpecified
        End Get
        Set
            Me.q070726Nota26C06771FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0726-Nota26-C0677-2")> _
    Public Property Q070726Nota26C06772() As Decimal
        Get
            Return Me.q070726Nota26C06772Field
        End Get
        Set
            ' Writes the number into the last value field of the class. Serialising it still
            ' requires Q070726Nota26C06772Specified to be True.
            Me.q070726Nota26C06772Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070726Nota26C06772Specified() As Boolean
        Get
            Return Me.q070726Nota26C06772FieldSpecified
        End Get
        Set
            ' Last member of the class. A new element added after it needs both a value property
            ' and a matching Specified flag, each backed by its own field, to keep the same
            ' present-or-absent behaviour as the existing elements.
            Me.q070726Nota26C06772FieldSpecified = value
        End Set
    End Property

End Class
