' Maps a run of decimal amounts of the AnexoASNCType partial class to XML for XmlSerializer. Each
' amount is tied by XmlElementAttribute to a hyphenated element name that could not be a VB
' identifier, and most are paired with a Boolean property whose name ends in Specified. The
' serializer reads that flag to decide whether to write the element, and it sets the flag to True
' when it finds the element while reading. XmlIgnoreAttribute keeps the flag itself out of the
' XML. Every accessor only reads or writes one backing field of the class, with no checks or side
' effects, so a caller who fills an amount must also set its flag or the amount is left out of the
' output.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56627Specified() As Boolean
        Get
            ' Returns the flag the serializer checks before writing the matching amount. It is
            ' False by default, and while it is False the element is left out even if the amount
            ' is nonzero.
            Return Me.q05A05091AA56627FieldSpecified
        End Get
        Set(value As Boolean)
            ' Only the flag changes here; the amount it guards keeps its value, so switching back
            ' to True writes out whatever was stored before.
            Me.q05A05091AA56627FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5662-8-soma")> _
    Public Property Q05A05091AA56628soma() As Decimal
        Get
            ' The serializer reads this when writing the Q05A-05091A-A5662-8-soma element, but
            ' only while the companion somaSpecified flag is True.
            Return Me.q05A05091AA56628somaField
        End Get
        Set(ByVal value As Decimal)
            ' Stores the amount as given, with no rounding or range check, so negative values and
            ' any Decimal scale reach the field unchanged.
            Me.q05A05091AA56628somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56628somaSpecified() As Boolean
        Get
            ' The Specified suffix on this property's name is what ties the flag to
            ' Q05A05091AA56628soma. If either name is changed so they no longer match, the
            ' serializer writes that decimal element every time.
            Return Me.q05A05091AA56628somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' When deserializing, the serializer calls this setter with True if the element is
            ' present. An absent element leaves the flag as it was, which is False on a new
            ' instance.
            Me.q05A05091AA56628somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5662-9")> _
    Public Property Q05A05091AA56629() As Decimal
        Get
            ' Returns the stored amount even when its flag is False, so code reading a
            ' deserialized object should check the flag to tell a real zero from a missing
            ' element.
            Return Me.q05A05091AA56629Field
        End Get
        Set(ByVal value As Decimal)
            ' Setting the amount alone does not mark it for output; set Q05A05091AA56629Specified
            ' to True as well.
            Me.q05A05091AA56629Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56629Specified() As Boolean
        Get
            ' Example: with the amount at 150.25 and this flag True, the output contains
            ' Q05A-05091A-A5662-9 with text 150.25; with the flag False, nothing is written for
            ' it.
            Return Me.q05A05091AA56629FieldSpecified
        End Get
        Set(value As Boolean)
            ' XmlIgnoreAttribute stops this flag from being written as an element, but the
            ' serializer still assigns it while reading.
            Me.q05A05091AA56629FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5663-1")> _
    Public Property Q05A05091AA56631() As Decimal
        Get
            ' The element name Q05A-05091A-A5663-1 maps to this property by removing the hyphens,
            ' the same rule used for every amount in this file.
            Return Me.q05A05091AA56631Field
        End Get
        Set(ByVal value As Decimal)
            ' The serializer parses the element text as an invariant-culture decimal before
            ' calling this setter. Text that does not parse makes Deserialize throw, so it never
            ' gets here.
            Me.q05A05091AA56631Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56631Specified() As Boolean
        Get
            ' A False value after reading means the Q05A-05091A-A5663-1 element was missing from
            ' the input, not that it held zero.
            Return Me.q05A05091AA56631FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set this to True before serializing whenever Q05A05091AA56631 holds a value that
            ' must appear in the output.
            Me.q05A05091AA56631FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5663-2")> _
    Public Property Q05A05091AA56632() As Decimal
        Get
            ' Plain read of the backing field; nothing is computed or cached, so the value is
            ' whatever was last assigned by code or by the serializer.
            Return Me.q05A05091AA56632Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning zero is stored like any other amount. Whether an element is written still
            ' depends only on Q05A05091AA56632Specified.
            Me.q05A05091AA56632Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56632Specified() As Boolean
        Get
            ' The serializer looks up this property by name pattern, not by attribute, so its name
            ' must stay the amount's property name plus Specified.
            Return Me.q05A05091AA56632FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing this flag is how a caller removes Q05A-05091A-A5663-2 from the output
            ' without losing the stored amount.
            Me.q05A05091AA56632FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5663-3")> _
    Public Property Q05A05091AA56633() As Decimal
        Get
            ' Returns the amount bound to element Q05A-05091A-A5663-3. The getter does not look at
            ' the Specified flag.
            Return Me.q05A05091AA56633Field
        End Get
        Set(ByVal value As Decimal)
            ' No validation happens here, so any limit on this amount has to be enforced by the
            ' code that fills it.
            Me.q05A05091AA56633Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56633Specified() As Boolean
        Get
            ' On output, True means Q05A-05091A-A5663-3 is written and False means it is skipped.
            Return Me.q05A05091AA56633FieldSpecified
        End Get
        Set(value As Boolean)
            ' Callers that copy amounts between instances should copy this flag too, or the copy
            ' may drop or add the element compared with the source.
            Me.q05A05091AA56633FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5663-4")> _
    Public Property Q05A05091AA56634() As Decimal
        Get
            ' The serializer calls this getter only after it has checked Q05A05091AA56634Specified
            ' and found it True.
            Return Me.q05A05091AA56634Field
        End Get
        Set(ByVal value As Decimal)
            ' Writes the backing field directly. A later assignment replaces the earlier value,
            ' since this property holds a single amount.
            Me.q05A05091AA56634Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56634Specified() As Boolean
        Get
            ' Default False: a freshly constructed instance serializes without the
            ' Q05A-05091A-A5663-4 element until a caller opts in.
            Return Me.q05A05091AA56634FieldSpecified
        End Get
        Set(value As Boolean)
            ' Called with True by the serializer when the element is present in the input, so
            ' after reading, the flag records which amounts the document supplied.
            Me.q05A05091AA56634FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5663-5")> _
    Public Property Q05A05091AA56635() As Decimal
        Get
            ' Maps to Q05A-05091A-A5663-5. Removing the hyphens from the element name gives the
            ' property name, e.g. A5663-5 becomes A56635.
            Return Me.q05A05091AA56635Field
        End Get
        Set(ByVal value As Decimal)
            ' Stored without any link to the Specified flag, so setting 0 here does not remove the
            ' element and setting a nonzero value does not add it.
            Me.q05A05091AA56635Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56635Specified() As Boolean
        Get
            ' Checked by the serializer once per write, at the point where the Q05A-05091A-A5663-5
            ' element would be written.
            Return Me.q05A05091AA56635FieldSpecified
        End Get
        Set(value As Boolean)
            ' The flag and the amount are separate fields, so they can fall out of step. Keeping
            ' them consistent is up to the code that sets them.
            Me.q05A05091AA56635FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5663-6")> _
    Public Property Q05A05091AA56636() As Decimal
        Get
            ' Returns the amount for element Q05A-05091A-A5663-6 exactly as stored, with no
            ' formatting or conversion.
            Return Me.q05A05091AA56636Field
        End Get
        Set(ByVal value As Decimal)
            ' The serializer writes the value in invariant culture, so a decimal point is used
            ' whatever the current thread culture is.
            Me.q05A05091AA56636Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56636Specified() As Boolean
        Get
            ' Read only at serialization time; changing it afterwards has no effect on XML already
            ' produced.
            Return Me.q05A05091AA56636FieldSpecified
        End Get
        Set(value As Boolean)
            ' Reset to False to leave out Q05A-05091A-A5663-6 when a document is reused as a
            ' template.
            Me.q05A05091AA56636FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5663-7")> _
    Public Property Q05A05091AA56637() As Decimal
        Get
            ' Bound to Q05A-05091A-A5663-7, the last plain amount before the -soma element that
            ' follows it in this file.
            Return Me.q05A05091AA56637Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the amount only. Nothing here updates any -soma property, so a total that is
            ' meant to match must be set by its caller.
            Me.q05A05091AA56637Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56637Specified() As Boolean
        Get
            ' When this is True, the getter above is consulted and its value written, even if that
            ' value is 0.
            Return Me.q05A05091AA56637FieldSpecified
        End Get
        Set(value As Boolean)
            ' The serializer's reader sets this to True as it consumes Q05A-05091A-A5663-7;
            ' callers set it before writing.
            Me.q05A05091AA56637FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5663-8-soma")> _
    Public Property Q05A05091AA56638soma() As Decimal
        Get
            ' The element name keeps the -soma suffix, so this maps to Q05A-05091A-A5663-8-soma,
            ' while the property name only drops the hyphens.
            Return Me.q05A05091AA56638somaField
        End Get
        Set(ByVal value As Decimal)
            ' The value is taken as supplied. No sum of other properties is computed anywhere in
            ' these accessors, so code that fills this property provides the figure.
            Me.q05A05091AA56638somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56638somaSpecified() As Boolean
        Get
            ' Gates output of Q05A-05091A-A5663-8-soma the same way the plain amounts are gated.
            Return Me.q05A05091AA56638somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Must be set to True along with the amount, otherwise the -soma element is missing
            ' from the serialized document.
            Me.q05A05091AA56638somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5663-9")> _
    Public Property Q05A05091AA56639() As Decimal
        Get
            ' Maps to element Q05A-05091A-A5663-9 and returns the field unchanged.
            Return Me.q05A05091AA56639Field
        End Get
        Set(ByVal value As Decimal)
            ' A value read from XML lands here only if it parsed as a decimal; anything else fails
            ' the whole deserialization.
            Me.q05A05091AA56639Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56639Specified() As Boolean
        Get
            ' Distinguishes an explicit zero from an absent element after reading, since both
            ' leave the amount at 0.
            Return Me.q05A05091AA56639FieldSpecified
        End Get
        Set(value As Boolean)
            ' XmlIgnoreAttribute keeps this Boolean out of the XML while still letting the
            ' serializer set it.
            Me.q05A05091AA56639FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5664-1-soma")> _
    Public Property Q05A05091AA56641soma() As Decimal
        Get
            ' First of a run of consecutive -soma amounts, A5664-1 to A5664-9, each with its own
            ' flag below.
            Return Me.q05A05091AA56641somaField
        End Get
        Set(ByVal value As Decimal)
            ' Each -soma property has its own backing field, so setting this one changes none of
            ' its neighbours.
            Me.q05A05091AA56641somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56641somaSpecified() As Boolean
        Get
            ' Controls whether Q05A-05091A-A5664-1-soma is written; independent of the flags of
            ' the other -soma amounts.
            Return Me.q05A05091AA56641somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting True with the amount still at its default writes the element with a value of
            ' 0.
            Me.q05A05091AA56641somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5664-2-soma")> _
    Public Property Q05A05091AA56642soma() As Decimal
        Get
            ' Returns the stored figure for Q05A-05091A-A5664-2-soma without checking any other
            ' property.
            Return Me.q05A05091AA56642somaField
        End Get
        Set(ByVal value As Decimal)
            ' No rounding is applied, so the scale of the stored Decimal is whatever the caller or
            ' the parser gave.
            Me.q05A05091AA56642somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56642somaSpecified() As Boolean
        Get
            ' Paired with Q05A05091AA56642soma by the Specified naming rule that XmlSerializer
            ' follows.
            Return Me.q05A05091AA56642somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' False keeps Q05A-05091A-A5664-2-soma out of the output while leaving the stored
            ' amount intact.
            Me.q05A05091AA56642somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5664-3-soma")> _
    Public Property Q05A05091AA56643soma() As Decimal
        Get
            ' Maps to Q05A-05091A-A5664-3-soma. The getter has no side effects, so it can be read
            ' any number of times.
            Return Me.q05A05091AA56643somaField
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value directly; there is no change notification, so bound views do not
            ' update on their own.
            Me.q05A05091AA56643somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56643somaSpecified() As Boolean
        Get
            ' The serializer checks this before writing Q05A-05091A-A5664-3-soma.
            Return Me.q05A05091AA56643somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Set by the serializer when the element is read, and by callers before writing.
            Me.q05A05091AA56643somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5664-4-soma")> _
    Public Property Q05A05091AA56644soma() As Decimal
        Get
            ' Amount for Q05A-05091A-A5664-4-soma, read by the serializer only when its flag is
            ' True.
            Return Me.q05A05091AA56644somaField
        End Get
        Set(ByVal value As Decimal)
            ' Any Decimal value is accepted; the type's range is the only limit on what can be
            ' stored.
            Me.q05A05091AA56644somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56644somaSpecified() As Boolean
        Get
            ' Returns False on a new instance, so the -soma element stays out until a caller sets
            ' it.
            Return Me.q05A05091AA56644somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Keeping this flag in step with the amount is up to the caller; the setter does not
            ' touch the amount.
            Me.q05A05091AA56644somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5664-5-soma")> _
    Public Property Q05A05091AA56645soma() As Decimal
        Get
            ' Returns the stored amount for Q05A-05091A-A5664-5-soma.
            Return Me.q05A05091AA56645somaField
        End Get
        Set(ByVal value As Decimal)
            ' Overwrites the previous value; the property keeps no history or accumulated total.
            Me.q05A05091AA56645somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56645somaSpecified() As Boolean
        Get
            ' After deserialization, True shows that the input document held
            ' Q05A-05091A-A5664-5-soma.
            Return Me.q05A05091AA56645somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Set this to True before serializing if the -soma amount is to be written.
            Me.q05A05091AA56645somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5664-6-soma")> _
    Public Property Q05A05091AA56646soma() As Decimal
        Get
            ' Bound to Q05A-05091A-A5664-6-soma; a plain field read.
            Return Me.q05A05091AA56646somaField
        End Get
        Set(ByVal value As Decimal)
            ' Stored as given. A caller copying this figure from elsewhere must also set the flag
            ' below.
            Me.q05A05091AA56646somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56646somaSpecified() As Boolean
        Get
            ' Tells the serializer whether Q05A-05091A-A5664-6-soma exists in the output.
            Return Me.q05A05091AA56646somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Only this flag's field changes; the guarded amount is untouched.
            Me.q05A05091AA56646somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5664-7-soma")> _
    Public Property Q05A05091AA56647soma() As Decimal
        Get
            ' Returns the Q05A-05091A-A5664-7-soma amount whether or not its flag is set.
            Return Me.q05A05091AA56647somaField
        End Get
        Set(ByVal value As Decimal)
            ' No validation or conversion; the Decimal is stored exactly as passed.
            Me.q05A05091AA56647somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56647somaSpecified() As Boolean
        Get
            ' The Specified suffix links this flag to Q05A05091AA56647soma for the serializer.
            Return Me.q05A05091AA56647somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing this flag leaves Q05A-05091A-A5664-7-soma out of later output.
            Me.q05A05091AA56647somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5664-8-soma")> _
    Public Property Q05A05091AA56648soma() As Decimal
        Get
            ' Maps to Q05A-05091A-A5664-8-soma, following the same hyphen-removal naming.
            Return Me.q05A05091AA56648somaField
        End Get
        Set(ByVal value As Decimal)
            ' The stored amount does not affect whether the element is written; the flag below
            ' decides that.
            Me.q05A05091AA56648somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56648somaSpecified() As Boolean
        Get
            ' On reading, the serializer sets this to True when Q05A-05091A-A5664-8-soma is found.
            Return Me.q05A05091AA56648somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Set by callers when they supply the amount for output.
            Me.q05A05091AA56648somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5664-9-soma")> _
    Public Property Q05A05091AA56649soma() As Decimal
        Get
            ' Last of the consecutive -soma amounts in the A5664 group; returns its field
            ' unchanged.
            Return Me.q05A05091AA56649somaField
        End Get
        Set(ByVal value As Decimal)
            ' Accepts any Decimal; nothing is derived from the A5664-1 to A5664-8 amounts.
            Me.q05A05091AA56649somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56649somaSpecified() As Boolean
        Get
            ' Gates Q05A-05091A-A5664-9-soma in the serialized output.
            Return Me.q05A05091AA56649somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' A new instance starts with this False, so the element is left out until the flag is
            ' set.
            Me.q05A05091AA56649somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5665-1")> _
    Public Property Q05A05091AA56651() As Decimal
        Get
            ' Back to plain amounts: maps to Q05A-05091A-A5665-1, with no -soma suffix.
            Return Me.q05A05091AA56651Field
        End Get
        Set(ByVal value As Decimal)
            ' Stored without checks; a negative value is kept and written as is.
            Me.q05A05091AA56651Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56651Specified() As Boolean
        Get
            ' True makes the serializer write Q05A-05091A-A5665-1 from the getter above.
            Return Me.q05A05091AA56651FieldSpecified
        End Get
        Set(value As Boolean)
            ' The serializer sets this to True when it reads the element from input.
            Me.q05A05091AA56651FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5665-2")> _
    Public Property Q05A05091AA56652() As Decimal
        Get
            ' Returns the amount for Q05A-05091A-A5665-2 as stored.
            Return Me.q05A05091AA56652Field
        End Get
        Set(ByVal value As Decimal)
            ' Example: setting 1000 here without setting the flag leaves the element out, so a
            ' reader of the XML sees no value for it.
            Me.q05A05091AA56652Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56652Specified() As Boolean
        Get
            ' Pairs with Q05A05091AA56652 by name, which is how XmlSerializer finds it.
            Return Me.q05A05091AA56652FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set to True together with the amount for the element to appear.
            Me.q05A05091AA56652FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5665-3")> _
    Public Property Q05A05091AA56653() As Decimal
        Get
            ' Field read for Q05A-05091A-A5665-3; nothing is calculated.
            Return Me.q05A05091AA56653Field
        End Get
        Set(ByVal value As Decimal)
            ' The value is replaced in full on each assignment.
            Me.q05A05091AA56653Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56653Specified() As Boolean
        Get
            ' False means Q05A-05091A-A5665-3 was not supplied on reading, or will not be written.
            Return Me.q05A05091AA56653FieldSpecified
        End Get
        Set(value As Boolean)
            ' Changing this flag alone does not reset the amount to zero.
            Me.q05A05091AA56653FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5665-4")> _
    Public Property Q05A05091AA56654() As Decimal
        Get
            ' Maps to Q05A-05091A-A5665-4; the getter ignores the Specified flag.
            Return Me.q05A05091AA56654Field
        End Get
        Set(ByVal value As Decimal)
            ' Stored exactly as supplied, at full Decimal precision.
            Me.q05A05091AA56654Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56654Specified() As Boolean
        Get
            ' Read by the serializer to decide whether Q05A-05091A-A5665-4 is written.
            Return Me.q05A05091AA56654FieldSpecified
        End Get
        Set(value As Boolean)
            ' Callers opt in by setting True; the serializer does the same when reading.
            Me.q05A05091AA56654FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5665-5")> _
    Public Property Q05A05091AA56655() As Decimal
        Get
            ' Returns the amount bound to Q05A-05091A-A5665-5.
            Return Me.q05A05091AA56655Field
        End Get
        Set(ByVal value As Decimal)
            ' No bounds are enforced here.
            Me.q05A05091AA56655Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56655Specified() As Boolean
        Get
            ' Separates a stored zero from an element that is absent from the XML.
            Return Me.q05A05091AA56655FieldSpecified
        End Get
        Set(value As Boolean)
            ' Assigned by the serializer on reading, so it reflects what the source document
            ' contained.
            Me.q05A05091AA56655FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5665-6")> _
    Public Property Q05A05091AA56656() As Decimal
        Get
            ' Field read for element Q05A-05091A-A5665-6.
            Return Me.q05A05091AA56656Field
        End Get
        Set(ByVal value As Decimal)
            ' Setting the amount does not set its flag; both are needed for output.
            Me.q05A05091AA56656Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56656Specified() As Boolean
        Get
            ' Checked once per serialization of this object.
            Return Me.q05A05091AA56656FieldSpecified
        End Get
        Set(value As Boolean)
            ' XmlIgnoreAttribute keeps this flag out of the XML itself.
            Me.q05A05091AA56656FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5665-7")> _
    Public Property Q05A05091AA56657() As Decimal
        Get
            ' Amount for Q05A-05091A-A5665-7, the last plain amount before A5665-8-soma.
            Return Me.q05A05091AA56657Field
        End Get
        Set(ByVal value As Decimal)
            ' Stored directly; nothing here updates the following -soma amount.
            Me.q05A05091AA56657Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56657Specified() As Boolean
        Get
            ' Gates Q05A-05091A-A5665-7 in the output.
            Return Me.q05A05091AA56657FieldSpecified
        End Get
        Set(value As Boolean)
            ' Default False on construction.
            Me.q05A05091AA56657FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5665-8-soma")> _
    Public Property Q05A05091AA56658soma() As Decimal
        Get
            ' Maps to Q05A-05091A-A5665-8-soma. The -soma suffix is part of both the element name
            ' and the property name.
            Return Me.q05A05091AA56658somaField
        End Get
        Set(ByVal value As Decimal)
            ' Holds whatever figure the caller supplies; it is not derived from A5665-1 to
            ' A5665-7.
            Me.q05A05091AA56658somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56658somaSpecified() As Boolean
        Get
            ' Decides whether Q05A-05091A-A5665-8-soma is written.
            Return Me.q05A05091AA56658somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Set by the serializer when the element is read.
            Me.q05A05091AA56658somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5665-9")> _
    Public Property Q05A05091AA56659() As Decimal
        Get
            ' Returns the stored amount for Q05A-05091A-A5665-9.
            Return Me.q05A05091AA56659Field
        End Get
        Set(ByVal value As Decimal)
            ' No conversion or validation is done on assignment.
            Me.q05A05091AA56659Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56659Specified() As Boolean
        Get
            ' True means the element is written, or was present when reading.
            Return Me.q05A05091AA56659FieldSpecified
        End Get
        Set(value As Boolean)
            ' Flag only; the amount is unchanged.
            Me.q05A05091AA56659FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5666-1")> _
    Public Property Q05A05091AA56661() As Decimal
        Get
            ' Maps to Q05A-05091A-A5666-1, starting a group laid out like A5665: plain amounts 1
            ' to 7, a -soma at 8, and a plain 9.
            Return Me.q05A05091AA56661Field
        End Get
        Set(ByVal value As Decimal)
            ' Stored as given.
            Me.q05A05091AA56661Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56661Specified() As Boolean
        Get
            ' Gates Q05A-05091A-A5666-1.
            Return Me.q05A05091AA56661FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set to True to include the element in output.
            Me.q05A05091AA56661FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5666-2")> _
    Public Property Q05A05091AA56662() As Decimal
        Get
            ' Field read for Q05A-05091A-A5666-2.
            Return Me.q05A05091AA56662Field
        End Get
        Set(ByVal value As Decimal)
            ' Any Decimal is accepted.
            Me.q05A05091AA56662Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56662Specified() As Boolean
        Get
            ' Paired by name with Q05A05091AA56662.
            Return Me.q05A05091AA56662FieldSpecified
        End Get
        Set(value As Boolean)
            ' Assigned by the serializer on reading and by callers before writing.
            Me.q05A05091AA56662FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5666-3")> _
    Public Property Q05A05091AA56663() As Decimal
        Get
            ' Returns the amount for Q05A-05091A-A5666-3.
            Return Me.q05A05091AA56663Field
        End Get
        Set(ByVal value As Decimal)
            ' Overwrites the stored amount.
            Me.q05A05091AA56663Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56663Specified() As Boolean
        Get
            ' False leaves Q05A-05091A-A5666-3 out of the output.
            Return Me.q05A05091AA56663FieldSpecified
        End Get
        Set(value As Boolean)
            ' Not linked to the amount's setter.
            Me.q05A05091AA56663FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5666-4")> _
    Public Property Q05A05091AA56664() As Decimal
        Get
            ' Maps to Q05A-05091A-A5666-4.
            Return Me.q05A05091AA56664Field
        End Get
        Set(ByVal value As Decimal)
            ' Stored without checks.
            Me.q05A05091AA56664Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56664Specified() As Boolean
        Get
            ' Checked by the serializer before it writes the element.
            Return Me.q05A05091AA56664FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set True when the element is read.
            Me.q05A05091AA56664FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5666-5")> _
    Public Property Q05A05091AA56665() As Decimal
        Get
            ' Field read for Q05A-05091A-A5666-5.
            Return Me.q05A05091AA56665Field
        End Get
        Set(ByVal value As Decimal)
            ' Stored as given.
            Me.q05A05091AA56665Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56665Specified() As Boolean
        Get
            ' Separates zero from absent.
            Return Me.q05A05091AA56665FieldSpecified
        End Get
        Set(value As Boolean)
            ' Flag only.
            Me.q05A05091AA56665FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5666-6")> _
    Public Property Q05A05091AA56666() As Decimal
        Get
            ' Returns the amount for Q05A-05091A-A5666-6.
            Return Me.q05A05091AA56666Field
        End Get
        Set(ByVal value As Decimal)
            ' No validation.
            Me.q05A05091AA56666Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56666Specified() As Boolean
        Get
            ' Gates Q05A-05091A-A5666-6.
            Return Me.q05A05091AA56666FieldSpecified
        End Get
        Set(value As Boolean)
            ' Default False on a new instance.
            Me.q05A05091AA56666FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5666-7")> _
    Public Property Q05A05091AA56667() As Decimal
        Get
            ' Maps to Q05A-05091A-A5666-7.
            Return Me.q05A05091AA56667Field
        End Get
        Set(ByVal value As Decimal)
            ' Does not update the -soma amount that follows.
            Me.q05A05091AA56667Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56667Specified() As Boolean
        Get
            ' Controls output of Q05A-05091A-A5666-7.
            Return Me.q05A05091AA56667FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set by the serializer on reading.
            Me.q05A05091AA56667FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5666-8-soma")> _
    Public Property Q05A05091AA56668soma() As Decimal
        Get
            ' Maps to Q05A-05091A-A5666-8-soma; its value is whatever the caller set.
            Return Me.q05A05091AA56668somaField
        End Get
        Set(ByVal value As Decimal)
            ' Not computed from the A5666 amounts; callers supply it.
            Me.q05A05091AA56668somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56668somaSpecified() As Boolean
        Get
            ' Gates the A5666-8-soma element.
            Return Me.q05A05091AA56668somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Must be set along with the amount.
            Me.q05A05091AA56668somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5666-9")> _
    Public Property Q05A05091AA56669() As Decimal
        Get
            ' Field read for Q05A-05091A-A5666-9.
            Return Me.q05A05091AA56669Field
        End Get
        Set(ByVal value As Decimal)
            ' Stored as given.
            Me.q05A05091AA56669Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56669Specified() As Boolean
        Get
            ' Paired with Q05A05091AA56669.
            Return Me.q05A05091AA56669FieldSpecified
        End Get
        Set(value As Boolean)
            ' Flag only.
            Me.q05A05091AA56669FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5667-1")> _
    Public Property Q05A05091AA56671() As Decimal
        Get
            ' Maps to Q05A-05091A-A5667-1, in a group laid out like A5666.
            Return Me.q05A05091AA56671Field
        End Get
        Set(ByVal value As Decimal)
            ' No checks on assignment.
            Me.q05A05091AA56671Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56671Specified() As Boolean
        Get
            ' Gates Q05A-05091A-A5667-1.
            Return Me.q05A05091AA56671FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set to True for output.
            Me.q05A05091AA56671FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5667-2")> _
    Public Property Q05A05091AA56672() As Decimal
        Get
            ' Returns the amount for Q05A-05091A-A5667-2.
            Return Me.q05A05091AA56672Field
        End Get
        Set(ByVal value As Decimal)
            ' Overwrites the stored value.
            Me.q05A05091AA56672Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56672Specified() As Boolean
        Get
            ' Checked before writing.
            Return Me.q05A05091AA56672FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set by the serializer when the element is read.
            Me.q05A05091AA56672FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5667-3")> _
    Public Property Q05A05091AA56673() As Decimal
        Get
            ' Field read for Q05A-05091A-A5667-3.
            Return Me.q05A05091AA56673Field
        End Get
        Set(ByVal value As Decimal)
            ' Stored as given.
            Me.q05A05091AA56673Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56673Specified() As Boolean
        Get
            ' Separates zero from absent.
            Return Me.q05A05091AA56673FieldSpecified
        End Get
        Set(value As Boolean)
            ' Flag only.
            Me.q05A05091AA56673FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5667-4")> _
    Public Property Q05A05091AA56674() As Decimal
        Get
            ' Maps to Q05A-05091A-A5667-4.
            Return Me.q05A05091AA56674Field
        End Get
        Set(ByVal value As Decimal)
            ' No validation.
            Me.q05A05091AA56674Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56674Specified() As Boolean
        Get
            ' Gates Q05A-05091A-A5667-4.
            Return Me.q05A05091AA56674FieldSpecified
        End Get
        Set(value As Boolean)
            ' Default False.
            Me.q05A05091AA56674FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5667-5")> _
    Public Property Q05A05091AA56675() As Decimal
        Get
            ' Returns the amount for Q05A-05091A-A5667-5.
            Return Me.q05A05091AA56675Field
        End Get
        Set(ByVal value As Decimal)
            ' Stored as given.
            Me.q05A05091AA56675Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56675Specified() As Boolean
        Get
            ' Paired by name with Q05A05091AA56675.
            Return Me.q05A05091AA56675FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set on reading.
            Me.q05A05091AA56675FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5667-6")> _
    Public Property Q05A05091AA56676() As Decimal
        Get
            ' Field read for Q05A-05091A-A5667-6.
            Return Me.q05A05091AA56676Field
        End Get
        Set(ByVal value As Decimal)
            ' Any Decimal is accepted.
            Me.q05A05091AA56676Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56676Specified() As Boolean
        Get
            ' Controls output of the element.
            Return Me.q05A05091AA56676FieldSpecified
        End Get
        Set(value As Boolean)
            ' Flag only.
            Me.q05A05091AA56676FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5667-7")> _
    Public Property Q05A05091AA56677() As Decimal
        Get
            ' Maps to Q05A-05091A-A5667-7.
            Return Me.q05A05091AA56677Field
        End Get
        Set(ByVal value As Decimal)
            ' Not summed into the -soma amount below.
            Me.q05A05091AA56677Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56677Specified() As Boolean
        Get
            ' Gates Q05A-05091A-A5667-7.
            Return Me.q05A05091AA56677FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set to True for output.
            Me.q05A05091AA56677FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5667-8-soma")> _
    Public Property Q05A05091AA56678soma() As Decimal
        Get
            ' Maps to Q05A-05091A-A5667-8-soma; it holds the value the caller supplies.
            Return Me.q05A05091AA56678somaField
        End Get
        Set(ByVal value As Decimal)
            ' Not derived from the A5667 amounts.
            Me.q05A05091AA56678somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56678somaSpecified() As Boolean
        Get
            ' Gates the A5667-8-soma element.
            Return Me.q05A05091AA56678somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Set along with the amount.
            Me.q05A05091AA56678somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5667-9")> _
    Public Property Q05A05091AA56679() As Decimal
        Get
            ' Field read for Q05A-05091A-A5667-9.
            Return Me.q05A05091AA56679Field
        End Get
        Set(ByVal value As Decimal)
            ' Stored as given.
            Me.q05A05091AA56679Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56679Specified() As Boolean
        Get
            ' Separates zero from absent.
            Return Me.q05A05091AA56679FieldSpecified
        End Get
        Set(value As Boolean)
            ' Flag only.
            Me.q05A05091AA56679FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5668-1")> _
    Public Property Q05A05091AA56681() As Decimal
        Get
            ' Maps to Q05A-05091A-A5668-1, in a group laid out like A5667.
            Return Me.q05A05091AA56681Field
        End Get
        Set(ByVal value As Decimal)
            ' No checks on assignment.
            Me.q05A05091AA56681Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56681Specified() As Boolean
        Get
            ' Gates Q05A-05091A-A5668-1.
            Return Me.q05A05091AA56681FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set on reading.
            Me.q05A05091AA56681FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5668-2")> _
    Public Property Q05A05091AA56682() As Decimal
        Get
            ' Returns the amount for Q05A-05091A-A5668-2.
            Return Me.q05A05091AA56682Field
        End Get
        Set(ByVal value As Decimal)
            ' Overwrites the stored value.
            Me.q05A05091AA56682Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56682Specified() As Boolean
        Get
            ' Checked before writing.
            Return Me.q05A05091AA56682FieldSpecified
        End Get
        Set(value As Boolean)
            ' Flag only.
            Me.q05A05091AA56682FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5668-3")> _
    Public Property Q05A05091AA56683() As Decimal
        Get
            ' Field read for Q05A-05091A-A5668-3.
            Return Me.q05A05091AA56683Field
        End Get
        Set(ByVal value As Decimal)
            ' Stored as given.
            Me.q05A05091AA56683Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56683Specified() As Boolean
        Get
            ' Paired with Q05A05091AA56683.
            Return Me.q05A05091AA56683FieldSpecified
        End Get
        Set(value As Boolean)
            ' Default False.
            Me.q05A05091AA56683FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5668-4")> _
    Public Property Q05A05091AA56684() As Decimal
        Get
            ' Maps to Q05A-05091A-A5668-4.
            Return Me.q05A05091AA56684Field
        End Get
        Set(ByVal value As Decimal)
            ' No validation.
            Me.q05A05091AA56684Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56684Specified() As Boolean
        Get
            ' Gates the element.
            Return Me.q05A05091AA56684FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set to True for output.
            Me.q05A05091AA56684FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5668-5")> _
    Public Property Q05A05091AA56685() As Decimal
        Get
            ' Returns the amount for Q05A-05091A-A5668-5.
            Return Me.q05A05091AA56685Field
        End Get
        Set(ByVal value As Decimal)
            ' Stored as given.
            Me.q05A05091AA56685Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56685Specified() As Boolean
        Get
            ' Separates zero from absent.
            Return Me.q05A05091AA56685FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set on reading.
            Me.q05A05091AA56685FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5668-6")> _
    Public Property Q05A05091AA56686() As Decimal
        Get
            ' Field read for Q05A-05091A-A5668-6.
            Return Me.q05A05091AA56686Field
        End Get
        Set(ByVal value As Decimal)
            ' Any Decimal is accepted.
            Me.q05A05091AA56686Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56686Specified() As Boolean
        Get
            ' Controls output of the element.
            Return Me.q05A05091AA56686FieldSpecified
        End Get
        Set(value As Boolean)
            ' Flag only.
            Me.q05A05091AA56686FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5668-7")> _
    Public Property Q05A05091AA56687() As Decimal
        Get
            ' Maps to Q05A-05091A-A5668-7.
            Return Me.q05A05091AA56687Field
        End Get
        Set(ByVal value As Decimal)
            ' Not summed into the -soma amount below.
            Me.q05A05091AA56687Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56687Specified() As Boolean
        Get
            ' Gates Q05A-05091A-A5668-7.
            Return Me.q05A05091AA56687FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set to True for output.
            Me.q05A05091AA56687FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5668-8-soma")> _
    Public Property Q05A05091AA56688soma() As Decimal
        Get
            ' Maps to Q05A-05091A-A5668-8-soma; it holds the caller's figure.
            Return Me.q05A05091AA56688somaField
        End Get
        Set(ByVal value As Decimal)
            ' Not derived from the A5668 amounts.
            Me.q05A05091AA56688somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56688somaSpecified() As Boolean
        Get
            ' Gates the A5668-8-soma element.
            Return Me.q05A05091AA56688somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Set along with the amount.
            Me.q05A05091AA56688somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5668-9")> _
    Public Property Q05A05091AA56689() As Decimal
        Get
            ' Field read for Q05A-05091A-A5668-9.
            Return Me.q05A05091AA56689Field
        End Get
        Set(ByVal value As Decimal)
            ' Stored as given.
            Me.q05A05091AA56689Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56689Specified() As Boolean
        Get
            ' Paired with Q05A05091AA56689.
            Return Me.q05A05091AA56689FieldSpecified
        End Get
        Set(value As Boolean)
            ' Flag only.
            Me.q05A05091AA56689FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5669-1")> _
    Public Property Q05A05091AA56691() As Decimal
        Get
            ' Maps to Q05A-05091A-A5669-1, the last group in this file.
            Return Me.q05A05091AA56691Field
        End Get
        Set(ByVal value As Decimal)
            ' No checks on assignment.
            Me.q05A05091AA56691Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56691Specified() As Boolean
        Get
            ' Gates Q05A-05091A-A5669-1.
            Return Me.q05A05091AA56691FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set on reading.
            Me.q05A05091AA56691FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5669-2")> _
    Public Property Q05A05091AA56692() As Decimal
        Get
            ' Returns the amount for Q05A-05091A-A5669-2.
            Return Me.q05A05091AA56692Field
        End Get
        Set(ByVal value As Decimal)
            ' Overwrites the stored value.
            Me.q05A05091AA56692Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56692Specified() As Boolean
        Get
            ' Checked before writing.
            Return Me.q05A05091AA56692FieldSpecified
        End Get
        Set(value As Boolean)
            ' Flag only.
            Me.q05A05091AA56692FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5669-3")> _
    Public Property Q05A05091AA56693() As Decimal
        Get
            ' Field read for Q05A-05091A-A5669-3.
            Return Me.q05A05091AA56693Field
        End Get
        Set(ByVal value As Decimal)
            ' Stored as given.
            Me.q05A05091AA56693Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56693Specified() As Boolean
        Get
            ' Separates zero from absent.
            Return Me.q05A05091AA56693FieldSpecified
        End Get
        Set(value As Boolean)
            ' Default False.
            Me.q05A05091AA56693FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5669-4")> _
    Public Property Q05A05091AA56694() As Decimal
        Get
            ' Maps to Q05A-05091A-A5669-4.
            Return Me.q05A05091AA56694Field
        End Get
        Set(ByVal value As Decimal)
            ' No validation.
            Me.q05A05091AA56694Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56694Specified() As Boolean
        Get
            ' Gates the element.
            Return Me.q05A05091AA56694FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set to True for output.
            Me.q05A05091AA56694FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5669-5")> _
    Public Property Q05A05091AA56695() As Decimal
        Get
            ' Returns the amount for Q05A-05091A-A5669-5.
            Return Me.q05A05091AA56695Field
        End Get
        Set(ByVal value As Decimal)
            ' Stored as given.
            Me.q05A05091AA56695Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56695Specified() As Boolean
        Get
            ' Paired with Q05A05091AA56695.
            Return Me.q05A05091AA56695FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set on reading.
            Me.q05A05091AA56695FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5669-6")> _
    Public Property Q05A05091AA56696() As Decimal
        Get
            ' Field read for Q05A-05091A-A5669-6.
            Return Me.q05A05091AA56696Field
        End Get
        Set(ByVal value As Decimal)
            ' Any Decimal is accepted.
            Me.q05A05091AA56696Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56696Specified() As Boolean
        Get
            ' Controls output of the element.
            Return Me.q05A05091AA56696FieldSpecified
        End Get
        Set(value As Boolean)
            ' Flag only.
            Me.q05A05091AA56696FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5669-7")> _
    Public Property Q05A05091AA56697() As Decimal
        Get
            ' Maps to Q05A-05091A-A5669-7.
            Return Me.q05A05091AA56697Field
        End Get
        Set(ByVal value As Decimal)
            ' Not summed into the -soma amount below.
            Me.q05A05091AA56697Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56697Specified() As Boolean
        Get
            ' Gates Q05A-05091A-A5669-7.
            Return Me.q05A05091AA56697FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set to True for output.
            Me.q05A05091AA56697FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5669-8-soma")> _
    Public Property Q05A05091AA56698soma() As Decimal
        Get
            ' Maps to Q05A-05091A-A5669-8-soma and returns the stored figure unchanged.
            Return Me.q05A05091AA56698somaField
        End Get
        Set(ByVal value As Decimal)
            ' Stores the caller's figure as given; nothing in this file computes it from the A5669
            ' amounts.
            Me.q05A05091AA56698somaField = value
        End Set
    End Property

End Class
