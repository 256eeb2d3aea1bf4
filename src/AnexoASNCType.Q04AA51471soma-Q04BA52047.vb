' Holds decimal amounts that XmlSerializer turns into XML elements and reads back from them. Each
' amount is written under the element name in its XmlElementAttribute, such as Q04A-A5147-1-soma,
' not under the property name. Amounts are paired with Boolean ...Specified properties. On
' writing, XmlSerializer reads a flag to decide whether to emit the element at all. On reading, it
' sets the flag when the element is present. The amount and its flag live in separate backing
' fields and no accessor touches the other, so callers must set both before serializing. The
' accessors only copy fields, with no checks, rounding or cross-field arithmetic.
Partial Public Class AnexoASNCType

    ''' <summary>
    ''' XmlSerializer writes and reads this amount under the element name Q04A-A5147-1-soma, because
    ''' a hyphenated name cannot be a Visual Basic identifier. Changing the string changes the XML
    ''' format. Elements carrying the old name would no longer bind here. By XmlSerializer's default
    ''' they would be skipped as unknown elements, leaving this amount as it was.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5147-1-soma")>  _
    Public Property Q04AA51471soma() As Decimal
        Get
            ' Returns the backing field unchanged. An amount never assigned reports the Decimal
            ' default 0, which cannot be told from a real zero unless the matching Specified flag
            ' is read too.
            Return Me.q04AA51471somaField
        End Get
        Set
            ' Accepts any Decimal as given, including negatives and zero, with no rounding or
            ' range check. It leaves q04AA51471somaFieldSpecified untouched, so assigning here
            ' alone does not make the element appear in the output.
            Me.q04AA51471somaField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer links this flag to Q04AA51471soma by the Specified suffix on the same name.
    ''' XmlIgnore keeps the flag itself from being written as an element of its own. Renaming either
    ''' member without the other breaks the link, and the element would then be written
    ''' unconditionally.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51471somaSpecified() As Boolean
        Get
            ' Read by XmlSerializer just before it would write Q04A-A5147-1-soma. Returning False
            ' suppresses the element entirely, even when the amount field holds a non-zero value.
            Return Me.q04AA51471somaFieldSpecified
        End Get
        Set
            ' XmlSerializer calls this with True when Q04A-A5147-1-soma is found while reading. It
            ' never resets the flag to False for a missing element, so a False value survives only
            ' if it was False beforehand.
            Me.q04AA51471somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal amounts are written with invariant formatting that keeps the number's scale. So
    ''' 1234.50 is written as 1234.50, with a dot and no group separators whatever the thread
    ''' culture, while 1234.5 is written as 1234.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5147-2-soma")>  _
    Public Property Q04AA51472soma() As Decimal
        Get
            Return Me.q04AA51472somaField
        End Get
        Set
            ' Keeps the number exactly as supplied. A caller needing a fixed count of decimal
            ' places in the XML must round or rescale before assigning, since 7.5 and 7.50 are
            ' stored and later written differently.
            Me.q04AA51472somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: set Q04AA51472soma = 80.25 and leave this flag False, and the output has no
    ''' Q04A-A5147-2-soma element. Setting the flag to True then gives
    ''' &lt;Q04A-A5147-2-soma&gt;80.25&lt;/Q04A-A5147-2-soma&gt;. The two assignments may come in
    ''' either order, since neither accessor depends on the other.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51472somaSpecified() As Boolean
        Get
            Return Me.q04AA51472somaFieldSpecified
        End Get
        Set
            ' Setting True without ever assigning the amount makes the serializer emit the element
            ' with 0, because the amount field still holds the Decimal default.
            Me.q04AA51472somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to element Q04A-A5148-1. Members without the soma suffix run through exactly the same
    ''' accessor code as the soma ones. In this class the suffix appears only in names and element
    ''' strings, never in behaviour.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5148-1")>  _
    Public Property Q04AA51481() As Decimal
        Get
            ' When reading, the element text is parsed with XmlConvert.ToDecimal. That accepts a
            ' leading sign, a decimal point and surrounding whitespace, but not exponents or group
            ' separators. So text like 1E3 or 1,000 makes Deserialize fail instead of storing an
            ' amount here.
            Return Me.q04AA51481Field
        End Get
        Set
            Me.q04AA51481Field = value
        End Set
    End Property

    ''' <summary>
    ''' If this flag is False before reading, deserialization separates two cases. A missing
    ''' Q04A-A5148-1 element leaves the amount and the flag as they were. The element
    ''' &lt;Q04A-A5148-1&gt;0&lt;/Q04A-A5148-1&gt; sets the amount to 0 and the flag to True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51481Specified() As Boolean
        Get
            ' Returns only the stored flag. It does not look at q04AA51481Field, so a non-zero
            ' amount with a False flag still reports False.
            Return Me.q04AA51481FieldSpecified
        End Get
        Set
            Me.q04AA51481FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04A-A5148-2. The amount property must stay public with both a getter and a setter,
    ''' because XmlSerializer handles only public read/write properties. Dropping either accessor
    ''' would silently stop this element from round-tripping.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5148-2")>  _
    Public Property Q04AA51482() As Decimal
        Get
            Return Me.q04AA51482Field
        End Get
        Set
            Me.q04AA51482Field = value
        End Set
    End Property

    ''' <summary>
    ''' Governs only Q04A-A5148-2. The flags are independent of one another, so marking one element
    ''' present never brings a neighbouring element into the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51482Specified() As Boolean
        Get
            Return Me.q04AA51482FieldSpecified
        End Get
        Set
            Me.q04AA51482FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04A-A5149-1. XML text whose number lies outside the Decimal range cannot be stored
    ''' here. Parsing overflows, and the serializer reports the failure from Deserialize instead of
    ''' clamping the value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5149-1")>  _
    Public Property Q04AA51491() As Decimal
        Get
            Return Me.q04AA51491Field
        End Get
        Set
            ' Assignments overwrite without merging. Deserializing a second document into the same
            ' object replaces this amount only when that document carries Q04A-A5149-1; otherwise
            ' the earlier amount stays.
            Me.q04AA51491Field = value
        End Set
    End Property

    ''' <summary>
    ''' Follows the same Specified pairing: False keeps Q04A-A5149-1 out of the written XML, and
    ''' finding the element when reading sets True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51491Specified() As Boolean
        Get
            Return Me.q04AA51491FieldSpecified
        End Get
        Set
            Me.q04AA51491FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04A-A5149-2. Negative amounts are written with a leading minus, so -12.30 appears
    ''' as -12.30 and reads back to the same Decimal with the same scale.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5149-2")>  _
    Public Property Q04AA51492() As Decimal
        Get
            Return Me.q04AA51492Field
        End Get
        Set
            Me.q04AA51492Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51492Specified() As Boolean
        Get
            Return Me.q04AA51492FieldSpecified
        End Get
        Set
            Me.q04AA51492FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04A-A5150-1. The column-like suffixes -1 and -2 on the element names are separate
    ''' elements with separate fields. Setting one of a pair never fills the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5150-1")>  _
    Public Property Q04AA51501() As Decimal
        Get
            Return Me.q04AA51501Field
        End Get
        Set
            Me.q04AA51501Field = value
        End Set
    End Property

    ''' <summary>
    ''' Controls whether Q04A-A5150-1 is written. A caller clearing an amount to suppress its
    ''' element must set this flag to False; assigning 0 to the amount still writes
    ''' &lt;Q04A-A5150-1&gt;0&lt;/Q04A-A5150-1&gt; when the flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51501Specified() As Boolean
        Get
            Return Me.q04AA51501FieldSpecified
        End Get
        Set
            Me.q04AA51501FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5150-2")>  _
    Public Property Q04AA51502() As Decimal
        Get
            Return Me.q04AA51502Field
        End Get
        Set
            Me.q04AA51502Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51502Specified() As Boolean
        Get
            Return Me.q04AA51502FieldSpecified
        End Get
        Set
            Me.q04AA51502FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04A-A5151-1. Values pass through the accessors untouched, so any validation or
    ''' range rule for this element has to be applied by the caller before assigning or after
    ''' reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5151-1")>  _
    Public Property Q04AA51511() As Decimal
        Get
            Return Me.q04AA51511Field
        End Get
        Set
            Me.q04AA51511Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51511Specified() As Boolean
        Get
            Return Me.q04AA51511FieldSpecified
        End Get
        Set
            Me.q04AA51511FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5151-2")>  _
    Public Property Q04AA51512() As Decimal
        Get
            Return Me.q04AA51512Field
        End Get
        Set
            Me.q04AA51512Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51512Specified() As Boolean
        Get
            Return Me.q04AA51512FieldSpecified
        End Get
        Set
            Me.q04AA51512FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04A-A5152-1, with the same value/flag pairing as the rest of the class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5152-1")>  _
    Public Property Q04AA51521() As Decimal
        Get
            Return Me.q04AA51521Field
        End Get
        Set
            Me.q04AA51521Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51521Specified() As Boolean
        Get
            Return Me.q04AA51521FieldSpecified
        End Get
        Set
            Me.q04AA51521FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5152-2")>  _
    Public Property Q04AA51522() As Decimal
        Get
            Return Me.q04AA51522Field
        End Get
        Set
            Me.q04AA51522Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51522Specified() As Boolean
        Get
            Return Me.q04AA51522FieldSpecified
        End Get
        Set
            Me.q04AA51522FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04A-A5153-1. Worked round trip: amount 3.000 with its flag True is written as 3.000
    ''' and, when read back, gives amount 3.000 and flag True; the trailing zeros survive because
    ''' Decimal keeps scale.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5153-1")>  _
    Public Property Q04AA51531() As Decimal
        Get
            Return Me.q04AA51531Field
        End Get
        Set
            Me.q04AA51531Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51531Specified() As Boolean
        Get
            Return Me.q04AA51531FieldSpecified
        End Get
        Set
            Me.q04AA51531FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5153-2")>  _
    Public Property Q04AA51532() As Decimal
        Get
            Return Me.q04AA51532Field
        End Get
        Set
            Me.q04AA51532Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51532Specified() As Boolean
        Get
            Return Me.q04AA51532FieldSpecified
        End Get
        Set
            Me.q04AA51532FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04A-A5154-1. A blank element such as &lt;Q04A-A5154-1/&gt; has no number to parse,
    ''' so reading it fails instead of yielding 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5154-1")>  _
    Public Property Q04AA51541() As Decimal
        Get
            Return Me.q04AA51541Field
        End Get
        Set
            Me.q04AA51541Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51541Specified() As Boolean
        Get
            Return Me.q04AA51541FieldSpecified
        End Get
        Set
            Me.q04AA51541FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5154-2")>  _
    Public Property Q04AA51542() As Decimal
        Get
            Return Me.q04AA51542Field
        End Get
        Set
            Me.q04AA51542Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51542Specified() As Boolean
        Get
            Return Me.q04AA51542FieldSpecified
        End Get
        Set
            Me.q04AA51542FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04A-A5155-1. Surrounding whitespace in the element text, as in &lt;Q04A-A5155-1&gt;
    ''' 9.5 &lt;/Q04A-A5155-1&gt;, is tolerated by the decimal parse and yields 9.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5155-1")>  _
    Public Property Q04AA51551() As Decimal
        Get
            Return Me.q04AA51551Field
        End Get
        Set
            Me.q04AA51551Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51551Specified() As Boolean
        Get
            Return Me.q04AA51551FieldSpecified
        End Get
        Set
            Me.q04AA51551FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5155-2")>  _
    Public Property Q04AA51552() As Decimal
        Get
            Return Me.q04AA51552Field
        End Get
        Set
            Me.q04AA51552Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51552Specified() As Boolean
        Get
            Return Me.q04AA51552FieldSpecified
        End Get
        Set
            Me.q04AA51552FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04A-A5156-1, with a Specified flag that must be True for the amount to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5156-1")>  _
    Public Property Q04AA51561() As Decimal
        Get
            Return Me.q04AA51561Field
        End Get
        Set
            Me.q04AA51561Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51561Specified() As Boolean
        Get
            Return Me.q04AA51561FieldSpecified
        End Get
        Set
            Me.q04AA51561FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5156-2")>  _
    Public Property Q04AA51562() As Decimal
        Get
            Return Me.q04AA51562Field
        End Get
        Set
            Me.q04AA51562Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51562Specified() As Boolean
        Get
            Return Me.q04AA51562FieldSpecified
        End Get
        Set
            Me.q04AA51562FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04A-A5157-1. The element name string is matched case-sensitively when reading, as
    ''' XML names are, so q04a-a5157-1 in a document would not bind here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5157-1")>  _
    Public Property Q04AA51571() As Decimal
        Get
            Return Me.q04AA51571Field
        End Get
        Set
            Me.q04AA51571Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51571Specified() As Boolean
        Get
            Return Me.q04AA51571FieldSpecified
        End Get
        Set
            Me.q04AA51571FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5157-2")>  _
    Public Property Q04AA51572() As Decimal
        Get
            Return Me.q04AA51572Field
        End Get
        Set
            Me.q04AA51572Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51572Specified() As Boolean
        Get
            Return Me.q04AA51572FieldSpecified
        End Get
        Set
            Me.q04AA51572FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04A-A5158-1, the last plain numbered element before the soma run in this block.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5158-1")>  _
    Public Property Q04AA51581() As Decimal
        Get
            Return Me.q04AA51581Field
        End Get
        Set
            Me.q04AA51581Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51581Specified() As Boolean
        Get
            Return Me.q04AA51581FieldSpecified
        End Get
        Set
            Me.q04AA51581FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5158-2")>  _
    Public Property Q04AA51582() As Decimal
        Get
            Return Me.q04AA51582Field
        End Get
        Set
            Me.q04AA51582Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51582Specified() As Boolean
        Get
            Return Me.q04AA51582FieldSpecified
        End Get
        Set
            Me.q04AA51582FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04A-A5159-1-soma. No accessor in this file derives this amount from the numbered
    ''' amounts above it; it holds only what a caller or the serializer assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5159-1-soma")>  _
    Public Property Q04AA51591soma() As Decimal
        Get
            Return Me.q04AA51591somaField
        End Get
        Set
            Me.q04AA51591somaField = value
        End Set
    End Property

    ''' <summary>
    ''' A soma amount is omitted from output under the same rule as any other: False here drops
    ''' Q04A-A5159-1-soma whatever the amount field holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51591somaSpecified() As Boolean
        Get
            Return Me.q04AA51591somaFieldSpecified
        End Get
        Set
            Me.q04AA51591somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5159-2-soma")>  _
    Public Property Q04AA51592soma() As Decimal
        Get
            Return Me.q04AA51592somaField
        End Get
        Set
            Me.q04AA51592somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51592somaSpecified() As Boolean
        Get
            Return Me.q04AA51592somaFieldSpecified
        End Get
        Set
            Me.q04AA51592somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04A-A5160-1-soma. Because the setter does no arithmetic, keeping this amount
    ''' consistent with any related entries is left to the code that fills the object.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5160-1-soma")>  _
    Public Property Q04AA51601soma() As Decimal
        Get
            Return Me.q04AA51601somaField
        End Get
        Set
            Me.q04AA51601somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51601somaSpecified() As Boolean
        Get
            Return Me.q04AA51601somaFieldSpecified
        End Get
        Set
            Me.q04AA51601somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5160-2-soma")>  _
    Public Property Q04AA51602soma() As Decimal
        Get
            Return Me.q04AA51602somaField
        End Get
        Set
            Me.q04AA51602somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51602somaSpecified() As Boolean
        Get
            Return Me.q04AA51602somaFieldSpecified
        End Get
        Set
            Me.q04AA51602somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04A-A5161-1-soma, with the value/flag pairing unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5161-1-soma")>  _
    Public Property Q04AA51611soma() As Decimal
        Get
            Return Me.q04AA51611somaField
        End Get
        Set
            Me.q04AA51611somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51611somaSpecified() As Boolean
        Get
            Return Me.q04AA51611somaFieldSpecified
        End Get
        Set
            Me.q04AA51611somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5161-2-soma")>  _
    Public Property Q04AA51612soma() As Decimal
        Get
            Return Me.q04AA51612somaField
        End Get
        Set
            Me.q04AA51612somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AA51612somaSpecified() As Boolean
        Get
            Return Me.q04AA51612somaFieldSpecified
        End Get
        Set
            Me.q04AA51612somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04B-A5201-1. Elements from here on start with Q04B instead of Q04A. In this class
    ''' the prefix changes only the element strings and property names, not how values or flags are
    ''' handled.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5201-1")>  _
    Public Property Q04BA52011() As Decimal
        Get
            Return Me.q04BA52011Field
        End Get
        Set
            Me.q04BA52011Field = value
        End Set
    End Property

    ''' <summary>
    ''' Presence flag for Q04B-A5201-1. A caller building output for this row must set it True
    ''' alongside the amount, or the element is left out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52011Specified() As Boolean
        Get
            Return Me.q04BA52011FieldSpecified
        End Get
        Set
            Me.q04BA52011FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04B-A5201-2. Row A5201 runs from -1 to -11 as plain elements, then ends in a
    ''' -12-soma element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5201-2")>  _
    Public Property Q04BA52012() As Decimal
        Get
            Return Me.q04BA52012Field
        End Get
        Set
            Me.q04BA52012Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52012Specified() As Boolean
        Get
            Return Me.q04BA52012FieldSpecified
        End Get
        Set
            Me.q04BA52012FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5201-3")>  _
    Public Property Q04BA52013() As Decimal
        Get
            Return Me.q04BA52013Field
        End Get
        Set
            Me.q04BA52013Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52013Specified() As Boolean
        Get
            Return Me.q04BA52013FieldSpecified
        End Get
        Set
            Me.q04BA52013FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5201-4")>  _
    Public Property Q04BA52014() As Decimal
        Get
            Return Me.q04BA52014Field
        End Get
        Set
            Me.q04BA52014Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52014Specified() As Boolean
        Get
            Return Me.q04BA52014FieldSpecified
        End Get
        Set
            Me.q04BA52014FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04B-A5201-5. Decimal keeps up to 28 fractional digits, so amounts with many
    ''' decimals are stored and written without binary rounding, unlike Double.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5201-5")>  _
    Public Property Q04BA52015() As Decimal
        Get
            Return Me.q04BA52015Field
        End Get
        Set
            Me.q04BA52015Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52015Specified() As Boolean
        Get
            Return Me.q04BA52015FieldSpecified
        End Get
        Set
            Me.q04BA52015FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5201-6")>  _
    Public Property Q04BA52016() As Decimal
        Get
            Return Me.q04BA52016Field
        End Get
        Set
            Me.q04BA52016Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52016Specified() As Boolean
        Get
            Return Me.q04BA52016FieldSpecified
        End Get
        Set
            Me.q04BA52016FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5201-7")>  _
    Public Property Q04BA52017() As Decimal
        Get
            Return Me.q04BA52017Field
        End Get
        Set
            Me.q04BA52017Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52017Specified() As Boolean
        Get
            Return Me.q04BA52017FieldSpecified
        End Get
        Set
            Me.q04BA52017FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5201-8")>  _
    Public Property Q04BA52018() As Decimal
        Get
            Return Me.q04BA52018Field
        End Get
        Set
            Me.q04BA52018Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52018Specified() As Boolean
        Get
            Return Me.q04BA52018FieldSpecified
        End Get
        Set
            Me.q04BA52018FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5201-9")>  _
    Public Property Q04BA52019() As Decimal
        Get
            Return Me.q04BA52019Field
        End Get
        Set
            Me.q04BA52019Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52019Specified() As Boolean
        Get
            Return Me.q04BA52019FieldSpecified
        End Get
        Set
            Me.q04BA52019FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04B-A5201-10. Because the property names drop the hyphens, this one is Q04BA520110.
    ''' Read it as row A5201 item 10, not A5201 item 1 followed by 0; the element string is what the
    ''' XML sees.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5201-10")>  _
    Public Property Q04BA520110() As Decimal
        Get
            Return Me.q04BA520110Field
        End Get
        Set
            Me.q04BA520110Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA520110Specified() As Boolean
        Get
            Return Me.q04BA520110FieldSpecified
        End Get
        Set
            Me.q04BA520110FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5201-11")>  _
    Public Property Q04BA520111() As Decimal
        Get
            Return Me.q04BA520111Field
        End Get
        Set
            Me.q04BA520111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA520111Specified() As Boolean
        Get
            Return Me.q04BA520111FieldSpecified
        End Get
        Set
            Me.q04BA520111FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04B-A5201-12-soma. As with the Q04A soma entries, this stores only what is assigned
    ''' and is not computed from Q04B-A5201-1 through -11 here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5201-12-soma")>  _
    Public Property Q04BA520112soma() As Decimal
        Get
            Return Me.q04BA520112somaField
        End Get
        Set
            Me.q04BA520112somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Presence flag for the row A5201 soma element. Leaving it False while the numbered items are
    ''' written produces the items without the soma element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA520112somaSpecified() As Boolean
        Get
            Return Me.q04BA520112somaFieldSpecified
        End Get
        Set
            Me.q04BA520112somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04B-A5202-1, the first element of the next row, which repeats the same
    ''' eleven-items-plus-soma pattern.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5202-1")>  _
    Public Property Q04BA52021() As Decimal
        Get
            Return Me.q04BA52021Field
        End Get
        Set
            Me.q04BA52021Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52021Specified() As Boolean
        Get
            Return Me.q04BA52021FieldSpecified
        End Get
        Set
            Me.q04BA52021FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5202-2")>  _
    Public Property Q04BA52022() As Decimal
        Get
            Return Me.q04BA52022Field
        End Get
        Set
            Me.q04BA52022Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52022Specified() As Boolean
        Get
            Return Me.q04BA52022FieldSpecified
        End Get
        Set
            Me.q04BA52022FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5202-3")>  _
    Public Property Q04BA52023() As Decimal
        Get
            Return Me.q04BA52023Field
        End Get
        Set
            Me.q04BA52023Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52023Specified() As Boolean
        Get
            Return Me.q04BA52023FieldSpecified
        End Get
        Set
            Me.q04BA52023FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5202-4")>  _
    Public Property Q04BA52024() As Decimal
        Get
            Return Me.q04BA52024Field
        End Get
        Set
            Me.q04BA52024Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52024Specified() As Boolean
        Get
            Return Me.q04BA52024FieldSpecified
        End Get
        Set
            Me.q04BA52024FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5202-5")>  _
    Public Property Q04BA52025() As Decimal
        Get
            Return Me.q04BA52025Field
        End Get
        Set
            Me.q04BA52025Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52025Specified() As Boolean
        Get
            Return Me.q04BA52025FieldSpecified
        End Get
        Set
            Me.q04BA52025FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5202-6")>  _
    Public Property Q04BA52026() As Decimal
        Get
            Return Me.q04BA52026Field
        End Get
        Set
            Me.q04BA52026Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52026Specified() As Boolean
        Get
            Return Me.q04BA52026FieldSpecified
        End Get
        Set
            Me.q04BA52026FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5202-7")>  _
    Public Property Q04BA52027() As Decimal
        Get
            Return Me.q04BA52027Field
        End Get
        Set
            Me.q04BA52027Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52027Specified() As Boolean
        Get
            Return Me.q04BA52027FieldSpecified
        End Get
        Set
            Me.q04BA52027FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5202-8")>  _
    Public Property Q04BA52028() As Decimal
        Get
            Return Me.q04BA52028Field
        End Get
        Set
            Me.q04BA52028Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52028Specified() As Boolean
        Get
            Return Me.q04BA52028FieldSpecified
        End Get
        Set
            Me.q04BA52028FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04B-A5202-9, with the standard value/flag pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5202-9")>  _
    Public Property Q04BA52029() As Decimal
        Get
            Return Me.q04BA52029Field
        End Get
        Set
            Me.q04BA52029Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52029Specified() As Boolean
        Get
            Return Me.q04BA52029FieldSpecified
        End Get
        Set
            Me.q04BA52029FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5202-10")>  _
    Public Property Q04BA520210() As Decimal
        Get
            Return Me.q04BA520210Field
        End Get
        Set
            Me.q04BA520210Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA520210Specified() As Boolean
        Get
            Return Me.q04BA520210FieldSpecified
        End Get
        Set
            Me.q04BA520210FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5202-11")>  _
    Public Property Q04BA520211() As Decimal
        Get
            Return Me.q04BA520211Field
        End Get
        Set
            Me.q04BA520211Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA520211Specified() As Boolean
        Get
            Return Me.q04BA520211FieldSpecified
        End Get
        Set
            Me.q04BA520211FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04B-A5202-12-soma. The element name keeps the -soma suffix, so a document writing
    ''' Q04B-A5202-12 without it would not bind to this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5202-12-soma")>  _
    Public Property Q04BA520212soma() As Decimal
        Get
            Return Me.q04BA520212somaField
        End Get
        Set
            Me.q04BA520212somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA520212somaSpecified() As Boolean
        Get
            Return Me.q04BA520212somaFieldSpecified
        End Get
        Set
            Me.q04BA520212somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04B-A5203-1, opening the third row in the same layout as the two before it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5203-1")>  _
    Public Property Q04BA52031() As Decimal
        Get
            Return Me.q04BA52031Field
        End Get
        Set
            Me.q04BA52031Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52031Specified() As Boolean
        Get
            Return Me.q04BA52031FieldSpecified
        End Get
        Set
            Me.q04BA52031FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5203-2")>  _
    Public Property Q04BA52032() As Decimal
        Get
            Return Me.q04BA52032Field
        End Get
        Set
            Me.q04BA52032Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52032Specified() As Boolean
        Get
            Return Me.q04BA52032FieldSpecified
        End Get
        Set
            Me.q04BA52032FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5203-3")>  _
    Public Property Q04BA52033() As Decimal
        Get
            Return Me.q04BA52033Field
        End Get
        Set
            Me.q04BA52033Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52033Specified() As Boolean
        Get
            Return Me.q04BA52033FieldSpecified
        End Get
        Set
            Me.q04BA52033FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5203-4")>  _
    Public Property Q04BA52034() As Decimal
        Get
            Return Me.q04BA52034Field
        End Get
        Set
            Me.q04BA52034Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52034Specified() As Boolean
        Get
            Return Me.q04BA52034FieldSpecified
        End Get
        Set
            Me.q04BA52034FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5203-5")>  _
    Public Property Q04BA52035() As Decimal
        Get
            Return Me.q04BA52035Field
        End Get
        Set
            Me.q04BA52035Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52035Specified() As Boolean
        Get
            Return Me.q04BA52035FieldSpecified
        End Get
        Set
            Me.q04BA52035FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5203-6")>  _
    Public Property Q04BA52036() As Decimal
        Get
            Return Me.q04BA52036Field
        End Get
        Set
            Me.q04BA52036Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52036Specified() As Boolean
        Get
            Return Me.q04BA52036FieldSpecified
        End Get
        Set
            Me.q04BA52036FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04B-A5203-7. Setting the amount after the flag or before it gives the same result,
    ''' since neither accessor reads the other's field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5203-7")>  _
    Public Property Q04BA52037() As Decimal
        Get
            Return Me.q04BA52037Field
        End Get
        Set
            Me.q04BA52037Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52037Specified() As Boolean
        Get
            Return Me.q04BA52037FieldSpecified
        End Get
        Set
            Me.q04BA52037FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5203-8")>  _
    Public Property Q04BA52038() As Decimal
        Get
            Return Me.q04BA52038Field
        End Get
        Set
            Me.q04BA52038Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52038Specified() As Boolean
        Get
            Return Me.q04BA52038FieldSpecified
        End Get
        Set
            Me.q04BA52038FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5203-9")>  _
    Public Property Q04BA52039() As Decimal
        Get
            Return Me.q04BA52039Field
        End Get
        Set
            Me.q04BA52039Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52039Specified() As Boolean
        Get
            Return Me.q04BA52039FieldSpecified
        End Get
        Set
            Me.q04BA52039FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5203-10")>  _
    Public Property Q04BA520310() As Decimal
        Get
            Return Me.q04BA520310Field
        End Get
        Set
            Me.q04BA520310Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA520310Specified() As Boolean
        Get
            Return Me.q04BA520310FieldSpecified
        End Get
        Set
            Me.q04BA520310FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5203-11")>  _
    Public Property Q04BA520311() As Decimal
        Get
            Return Me.q04BA520311Field
        End Get
        Set
            Me.q04BA520311Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA520311Specified() As Boolean
        Get
            Return Me.q04BA520311FieldSpecified
        End Get
        Set
            Me.q04BA520311FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04B-A5203-12-soma, the row's soma element, stored as assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5203-12-soma")>  _
    Public Property Q04BA520312soma() As Decimal
        Get
            Return Me.q04BA520312somaField
        End Get
        Set
            Me.q04BA520312somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA520312somaSpecified() As Boolean
        Get
            Return Me.q04BA520312somaFieldSpecified
        End Get
        Set
            Me.q04BA520312somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04B-A5204-1, the start of row A5204.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5204-1")>  _
    Public Property Q04BA52041() As Decimal
        Get
            Return Me.q04BA52041Field
        End Get
        Set
            Me.q04BA52041Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52041Specified() As Boolean
        Get
            Return Me.q04BA52041FieldSpecified
        End Get
        Set
            Me.q04BA52041FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5204-2")>  _
    Public Property Q04BA52042() As Decimal
        Get
            Return Me.q04BA52042Field
        End Get
        Set
            Me.q04BA52042Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52042Specified() As Boolean
        Get
            Return Me.q04BA52042FieldSpecified
        End Get
        Set
            Me.q04BA52042FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5204-3")>  _
    Public Property Q04BA52043() As Decimal
        Get
            Return Me.q04BA52043Field
        End Get
        Set
            Me.q04BA52043Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52043Specified() As Boolean
        Get
            Return Me.q04BA52043FieldSpecified
        End Get
        Set
            Me.q04BA52043FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5204-4")>  _
    Public Property Q04BA52044() As Decimal
        Get
            Return Me.q04BA52044Field
        End Get
        Set
            Me.q04BA52044Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52044Specified() As Boolean
        Get
            Return Me.q04BA52044FieldSpecified
        End Get
        Set
            Me.q04BA52044FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04B-A5204-5. The amount and its flag are plain fields with no locking, so an object
    ''' being filled from several threads has no ordering between its amount and flag writes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5204-5")>  _
    Public Property Q04BA52045() As Decimal
        Get
            Return Me.q04BA52045Field
        End Get
        Set
            Me.q04BA52045Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52045Specified() As Boolean
        Get
            Return Me.q04BA52045FieldSpecified
        End Get
        Set
            Me.q04BA52045FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04B-A5204-6, with the usual Specified companion directly below.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5204-6")>  _
    Public Property Q04BA52046() As Decimal
        Get
            Return Me.q04BA52046Field
        End Get
        Set
            Me.q04BA52046Field = value
        End Set
    End Property

    ''' <summary>
    ''' Presence flag for Q04B-A5204-6. On writing it is read once per serialization; on reading it
    ''' becomes True only when the element appears.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04BA52046Specified() As Boolean
        Get
            Return Me.q04BA52046FieldSpecified
        End Get
        Set
            Me.q04BA52046FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q04B-A5204-7. Like every amount in this class it is a non-nullable Decimal, so
    ''' absence can never be stored in the amount itself and reads as 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5204-7")>  _
    Public Property Q04BA52047() As Decimal
        Get
            ' Returns q04BA52047Field as stored; a never-assigned instance yields 0.
            Return Me.q04BA52047Field
        End Get
        Set
            ' Stores the value as given, with no rounding, range check or change to any other
            ' field of the object.
            Me.q04BA52047Field = value
        End Set
    End Property

End Class
