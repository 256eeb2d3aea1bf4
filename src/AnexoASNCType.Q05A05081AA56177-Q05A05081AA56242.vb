' Maps a block of decimal-valued XML elements onto AnexoASNCType so that XmlSerializer can read
' and write them. Each public value property is bound by XmlElementAttribute to a hyphenated
' element name that differs from the property name. Most value properties are paired with a
' Boolean property of the same name plus Specified, marked XmlIgnore. XmlSerializer checks that
' flag to decide whether to emit the element, and sets it to True when it reads one. Every
' accessor only reads or writes a backing field, so value and flag are independent state, and a
' caller must set both for a value to appear in output.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56177Specified() As Boolean
        Get
            ' XmlSerializer pairs this flag with the member Q05A05081AA56177 by member name, not
            ' by element name. While the getter returns False, that member's element is skipped on
            ' output whatever decimal is stored.
            Return Me.q05A05081AA56177FieldSpecified
        End Get
        Set
            ' During deserialization the serializer calls this setter with True only when it reads
            ' the matching element. If the element is absent nothing calls it, so the flag keeps
            ' its default False.
            Me.q05A05081AA56177FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5617-8")>
    Public Property Q05A05081AA56178() As Decimal
        Get
            ' Returns the stored decimal unchanged, with no rounding or scaling. On a new instance
            ' it is 0D, which looks the same as an explicit zero; only Q05A05081AA56178Specified
            ' tells the two apart.
            Return Me.q05A05081AA56178Field
        End Get
        Set
            ' Storing a value leaves Q05A05081AA56178Specified untouched. For example, assign
            ' 150.75D and serialize: no Q05A-05081A-A5617-8 element is written until the flag is
            ' also set to True. The two assignments can come in either order.
            Me.q05A05081AA56178Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56178Specified() As Boolean
        Get
            Return Me.q05A05081AA56178FieldSpecified
        End Get
        Set
            ' Because of XmlIgnore, the flag itself is never written to or read from XML. Setting
            ' it to False after a value was loaded drops the element on the next write but keeps
            ' the decimal, so setting it back to True restores the same output.
            Me.q05A05081AA56178FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5617-9")>
    Public Property Q05A05081AA56179() As Decimal
        Get
            ' Decimal is a value type, so this never returns Nothing; absence of
            ' Q05A-05081A-A5617-9 is expressed only through Q05A05081AA56179Specified.
            Return Me.q05A05081AA56179Field
        End Get
        Set
            ' No sign or range check happens here. Negative amounts and zero are kept exactly as
            ' assigned, so any limit must be enforced by the caller before serialization.
            Me.q05A05081AA56179Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56179Specified() As Boolean
        Get
            Return Me.q05A05081AA56179FieldSpecified
        End Get
        Set
            ' Setting True while Q05A05081AA56179 still holds 0D writes the element with the text
            ' 0, which is not the same as leaving the element out.
            Me.q05A05081AA56179FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5617-10-soma")>
    Public Property Q05A05081AA561710soma() As Decimal
        Get
            ' The attribute keeps the hyphens that VB identifiers cannot hold:
            ' Q05A-05081A-A5617-10-soma becomes Q05A05081AA561710soma by dropping them. Renaming
            ' the property leaves the XML unchanged, while editing the attribute string changes
            ' which element is matched.
            Return Me.q05A05081AA561710somaField
        End Get
        Set
            ' The value is stored exactly as given. Nothing in these members derives it from the
            ' other A5617 elements or checks it against them, so a caller that needs it consistent
            ' with them must compute and assign it.
            Me.q05A05081AA561710somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA561710somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA561710somaFieldSpecified
        End Get
        Set
            ' For output, the flag must be set alongside the value. A deserialized document
            ' without this element leaves both at their defaults, False and 0D.
            Me.q05A05081AA561710somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5618-1")>
    Public Property Q05A05081AA56181() As Decimal
        Get
            ' Reading <Q05A-05081A-A5618-1>3.5</Q05A-05081A-A5618-1> stores 3.5 here and sets
            ' Q05A05081AA56181Specified to True, so writing the object back reproduces the
            ' element.
            Return Me.q05A05081AA56181Field
        End Get
        Set
            ' This write and the write to the paired flag are separate and unsynchronized. A
            ' reader on another thread can see the new value with the old flag, or the reverse.
            Me.q05A05081AA56181Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56181Specified() As Boolean
        Get
            ' When writing, the serializer reads this getter first and reads Q05A05081AA56181 only
            ' if it returns True.
            Return Me.q05A05081AA56181FieldSpecified
        End Get
        Set
            Me.q05A05081AA56181FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5618-2")>
    Public Property Q05A05081AA56182() As Decimal
        Get
            ' XmlSerializer parses and writes decimal text in culture-invariant form, with a
            ' period as the separator. A value such as 1234.56 therefore round-trips the same
            ' under any machine locale.
            Return Me.q05A05081AA56182Field
        End Get
        Set
            ' An element whose text cannot be parsed as a decimal, including an empty element,
            ' makes Deserialize throw InvalidOperationException rather than reaching this setter
            ' with a default.
            Me.q05A05081AA56182Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56182Specified() As Boolean
        Get
            Return Me.q05A05081AA56182FieldSpecified
        End Get
        Set
            ' Clearing this flag is the only way to remove Q05A-05081A-A5618-2 from output.
            ' Assigning 0D to the value does not remove it.
            Me.q05A05081AA56182FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5618-3")>
    Public Property Q05A05081AA56183() As Decimal
        Get
            ' Decimal keeps the scale of its source text. Reading 10.50 stores scale 2, and
            ' writing it back yields 10.50 rather than 10.5, even though the two compare equal as
            ' Decimal.
            Return Me.q05A05081AA56183Field
        End Get
        Set
            ' A document value beyond the Decimal range, roughly 7.9E28 in magnitude, makes
            ' deserialization fail before this setter runs, so the field only ever holds
            ' representable amounts.
            Me.q05A05081AA56183Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56183Specified() As Boolean
        Get
            Return Me.q05A05081AA56183FieldSpecified
        End Get
        Set
            ' The flag carries no link to the value beyond the serializer's naming convention.
            ' Renaming either property without the other breaks the pairing, and the element is
            ' then always written.
            Me.q05A05081AA56183FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5618-4")>
    Public Property Q05A05081AA56184() As Decimal
        Get
            ' The getter has no side effects, so it can be called any number of times during
            ' serialization or by callers without changing state.
            Return Me.q05A05081AA56184Field
        End Get
        Set
            ' The value is stored as assigned with no conversion. For example, -42.125D
            ' round-trips as -42.125 once Q05A05081AA56184Specified is True.
            Me.q05A05081AA56184Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56184Specified() As Boolean
        Get
            Return Me.q05A05081AA56184FieldSpecified
        End Get
        Set
            ' A caller copying values between instances must copy this flag too. Copying only
            ' Q05A05081AA56184 yields an instance that serializes without the element.
            Me.q05A05081AA56184FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5618-5")>
    Public Property Q05A05081AA56185() As Decimal
        Get
            Return Me.q05A05081AA56185Field
        End Get
        Set
            ' The setter accepts any Decimal, including values whose scale differs from other
            ' elements. Formatting to a fixed number of places, if needed, must be done before
            ' assignment.
            Me.q05A05081AA56185Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56185Specified() As Boolean
        Get
            Return Me.q05A05081AA56185FieldSpecified
        End Get
        Set
            ' True here with Q05A05081AA56185 unset emits the element with text 0, which a
            ' consumer will read as a real zero.
            Me.q05A05081AA56185FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5618-6")>
    Public Property Q05A05081AA56186() As Decimal
        Get
            ' The value is independent of the other A5618 elements; reading it never triggers any
            ' recalculation.
            Return Me.q05A05081AA56186Field
        End Get
        Set
            Me.q05A05081AA56186Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56186Specified() As Boolean
        Get
            Return Me.q05A05081AA56186FieldSpecified
        End Get
        Set
            ' The flag defaults to False on construction, so a new instance writes none of these
            ' optional elements until each flag is set.
            Me.q05A05081AA56186FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5618-7")>
    Public Property Q05A05081AA56187() As Decimal
        Get
            Return Me.q05A05081AA56187Field
        End Get
        Set
            ' Maps to Q05A-05081A-A5618-7. Assigning here and serializing without setting
            ' Q05A05081AA56187Specified drops the amount silently, with no exception.
            Me.q05A05081AA56187Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56187Specified() As Boolean
        Get
            Return Me.q05A05081AA56187FieldSpecified
        End Get
        Set
            ' Deserialization sets this to True only for elements actually present. After reading,
            ' a False flag here means Q05A-05081A-A5618-7 was missing from the input.
            Me.q05A05081AA56187FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5618-8")>
    Public Property Q05A05081AA56188() As Decimal
        Get
            Return Me.q05A05081AA56188Field
        End Get
        Set
            ' The element name is Q05A-05081A-A5618-8; the final 8 in the property name comes from
            ' the last hyphen-separated group of that name.
            Me.q05A05081AA56188Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56188Specified() As Boolean
        Get
            Return Me.q05A05081AA56188FieldSpecified
        End Get
        Set
            Me.q05A05081AA56188FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5618-10-soma")>
    Public Property Q05A05081AA561810soma() As Decimal
        Get
            ' Holds whatever was read from Q05A-05081A-A5618-10-soma or last assigned. It is not
            ' recomputed from the A5618 items above when they change.
            Return Me.q05A05081AA561810somaField
        End Get
        Set
            ' If a caller updates any A5618 item, this stored figure keeps its old value until the
            ' caller assigns a new one.
            Me.q05A05081AA561810somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA561810somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA561810somaFieldSpecified
        End Get
        Set
            ' Like the other flags, this one must be True for Q05A-05081A-A5618-10-soma to appear,
            ' even when the stored figure is nonzero.
            Me.q05A05081AA561810somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5619-1")>
    Public Property Q05A05081AA56191() As Decimal
        Get
            ' Reading <Q05A-05081A-A5619-1>0</Q05A-05081A-A5619-1> stores 0D and sets the flag
            ' True. Writing back then emits the element, which keeps an explicit zero distinct
            ' from a missing entry.
            Return Me.q05A05081AA56191Field
        End Get
        Set
            Me.q05A05081AA56191Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56191Specified() As Boolean
        Get
            Return Me.q05A05081AA56191FieldSpecified
        End Get
        Set
            ' Setting this flag does not validate the value, and a True flag with any stored
            ' Decimal is always serializable.
            Me.q05A05081AA56191FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5619-2")>
    Public Property Q05A05081AA56192() As Decimal
        Get
            Return Me.q05A05081AA56192Field
        End Get
        Set
            ' An element name appears once per property, so if Q05A-05081A-A5619-2 repeats in the
            ' input, the serializer stores the last occurrence read here.
            Me.q05A05081AA56192Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56192Specified() As Boolean
        Get
            Return Me.q05A05081AA56192FieldSpecified
        End Get
        Set
            ' Because the value and the flag live in separate fields, resetting an instance means
            ' clearing both. Setting the value to 0D alone still emits an element.
            Me.q05A05081AA56192FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5619-3")>
    Public Property Q05A05081AA56193() As Decimal
        Get
            Return Me.q05A05081AA56193Field
        End Get
        Set
            ' The setter does no notification, so any UI or cache bound to this property must be
            ' refreshed by the caller after assignment.
            Me.q05A05081AA56193Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56193Specified() As Boolean
        Get
            Return Me.q05A05081AA56193FieldSpecified
        End Get
        Set
            ' Reading this flag is how a consumer tells whether Q05A-05081A-A5619-3 was supplied.
            ' Testing the value against 0D cannot make that distinction.
            Me.q05A05081AA56193FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5619-4")>
    Public Property Q05A05081AA56194() As Decimal
        Get
            Return Me.q05A05081AA56194Field
        End Get
        Set
            ' A trailing-zero value such as 5.00 keeps scale 2 here and is written as 5.00 when
            ' its flag is True.
            Me.q05A05081AA56194Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56194Specified() As Boolean
        Get
            Return Me.q05A05081AA56194FieldSpecified
        End Get
        Set
            ' False skips Q05A-05081A-A5619-4 on write, and this is also its state after a read
            ' that did not contain the element.
            Me.q05A05081AA56194FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5619-5")>
    Public Property Q05A05081AA56195() As Decimal
        Get
            Return Me.q05A05081AA56195Field
        End Get
        Set
            ' The stored amount is not limited to two decimal places. Up to 28 fractional digits
            ' are kept as assigned.
            Me.q05A05081AA56195Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56195Specified() As Boolean
        Get
            Return Me.q05A05081AA56195FieldSpecified
        End Get
        Set
            ' Clearing the flag after loading hides Q05A-05081A-A5619-5 from output without
            ' discarding the loaded value.
            Me.q05A05081AA56195FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5619-6")>
    Public Property Q05A05081AA56196() As Decimal
        Get
            Return Me.q05A05081AA56196Field
        End Get
        Set
            ' Assignment order with Q05A05081AA56196Specified does not matter, because neither
            ' accessor reads the other's field.
            Me.q05A05081AA56196Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56196Specified() As Boolean
        Get
            Return Me.q05A05081AA56196FieldSpecified
        End Get
        Set
            ' A deep copy of the object must include this Boolean. The serializer never writes it,
            ' so an XML round trip restores it only when the element exists.
            Me.q05A05081AA56196FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5619-7")>
    Public Property Q05A05081AA56197() As Decimal
        Get
            Return Me.q05A05081AA56197Field
        End Get
        Set
            ' Maps to Q05A-05081A-A5619-7; the value is written in invariant culture, so 1,5 in a
            ' local format must be converted to 1.5D before assignment.
            Me.q05A05081AA56197Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56197Specified() As Boolean
        Get
            Return Me.q05A05081AA56197FieldSpecified
        End Get
        Set
            ' True with a default 0D value emits <Q05A-05081A-A5619-7>0</Q05A-05081A-A5619-7>.
            Me.q05A05081AA56197FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5619-8")>
    Public Property Q05A05081AA56198() As Decimal
        Get
            Return Me.q05A05081AA56198Field
        End Get
        Set
            ' Each A5619 value is read and written in isolation, and none of these accessors
            ' consults another element.
            Me.q05A05081AA56198Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56198Specified() As Boolean
        Get
            Return Me.q05A05081AA56198FieldSpecified
        End Get
        Set
            Me.q05A05081AA56198FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5619-10-soma")>
    Public Property Q05A05081AA561910soma() As Decimal
        Get
            ' The figure for Q05A-05081A-A5619-10-soma is stored, not computed. Changing
            ' Q05A05081AA56191 through Q05A05081AA56198 leaves it as it was.
            Return Me.q05A05081AA561910somaField
        End Get
        Set
            Me.q05A05081AA561910somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA561910somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA561910somaFieldSpecified
        End Get
        Set
            ' Omitting this flag while setting the figure produces a document without
            ' Q05A-05081A-A5619-10-soma even though the object holds it.
            Me.q05A05081AA561910somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5620-1-soma")>
    Public Property Q05A05081AA56201soma() As Decimal
        Get
            ' Q05A-05081A-A5620-1-soma through Q05A-05081A-A5620-10-soma are all stored figures;
            ' no member here fills them from other elements.
            Return Me.q05A05081AA56201somaField
        End Get
        Set
            ' The setter keeps the exact Decimal passed in, so a figure computed by the caller
            ' with extra scale, for example 12.3400, is written as 12.3400.
            Me.q05A05081AA56201somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56201somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56201somaFieldSpecified
        End Get
        Set
            ' The flag stays False on a new instance, so Q05A-05081A-A5620-1-soma is absent from
            ' output until a caller or the deserializer sets it.
            Me.q05A05081AA56201somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5620-2-soma")>
    Public Property Q05A05081AA56202soma() As Decimal
        Get
            Return Me.q05A05081AA56202somaField
        End Get
        Set
            ' The property name drops the hyphens of Q05A-05081A-A5620-2-soma, giving
            ' Q05A05081AA56202soma.
            Me.q05A05081AA56202somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56202somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56202somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56202somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5620-3-soma")>
    Public Property Q05A05081AA56203soma() As Decimal
        Get
            Return Me.q05A05081AA56203somaField
        End Get
        Set
            ' No cross-check is made against Q05A05081AA56201soma or the later A5620 figures; each
            ' is accepted independently.
            Me.q05A05081AA56203somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56203somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56203somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56203somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5620-4-soma")>
    Public Property Q05A05081AA56204soma() As Decimal
        Get
            Return Me.q05A05081AA56204somaField
        End Get
        Set
            ' Assigning Decimal.MaxValue is allowed and serializes as its full digit string when
            ' the flag is True.
            Me.q05A05081AA56204somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56204somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56204somaFieldSpecified
        End Get
        Set
            ' After deserialization, a False value here means Q05A-05081A-A5620-4-soma was not in
            ' the input, and the figure is then 0D.
            Me.q05A05081AA56204somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5620-5-soma")>
    Public Property Q05A05081AA56205soma() As Decimal
        Get
            Return Me.q05A05081AA56205somaField
        End Get
        Set
            Me.q05A05081AA56205somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56205somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56205somaFieldSpecified
        End Get
        Set
            ' Flag and figure are plain fields with no locking, so concurrent writers can leave
            ' them out of step.
            Me.q05A05081AA56205somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5620-6-soma")>
    Public Property Q05A05081AA56206soma() As Decimal
        Get
            Return Me.q05A05081AA56206somaField
        End Get
        Set
            ' Maps to Q05A-05081A-A5620-6-soma; the getter and setter do nothing beyond moving the
            ' Decimal.
            Me.q05A05081AA56206somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56206somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56206somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56206somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5620-7-soma")>
    Public Property Q05A05081AA56207soma() As Decimal
        Get
            Return Me.q05A05081AA56207somaField
        End Get
        Set
            ' The stored figure persists until overwritten, so reusing an instance for a second
            ' document carries it over unless it is reset.
            Me.q05A05081AA56207somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56207somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56207somaFieldSpecified
        End Get
        Set
            ' To reuse an instance, clear this flag too; otherwise a leftover figure is emitted
            ' into the next document.
            Me.q05A05081AA56207somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5620-8-soma")>
    Public Property Q05A05081AA56208soma() As Decimal
        Get
            Return Me.q05A05081AA56208somaField
        End Get
        Set
            Me.q05A05081AA56208somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56208somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56208somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56208somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5620-9-soma")>
    Public Property Q05A05081AA56209soma() As Decimal
        Get
            ' Any Decimal is accepted, including negative figures. No rule in these members
            ' requires them to be positive.
            Return Me.q05A05081AA56209somaField
        End Get
        Set
            Me.q05A05081AA56209somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56209somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56209somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56209somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5620-10-soma")>
    Public Property Q05A05081AA562010soma() As Decimal
        Get
            ' Q05A-05081A-A5620-10-soma is held like the others in this group, and it does not
            ' aggregate the nine A5620 figures before it.
            Return Me.q05A05081AA562010somaField
        End Get
        Set
            Me.q05A05081AA562010somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA562010somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA562010somaFieldSpecified
        End Get
        Set
            ' Output includes Q05A-05081A-A5620-10-soma only when this is True.
            Me.q05A05081AA562010somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5621-1-soma")>
    Public Property Q05A05081AA56211soma() As Decimal
        Get
            ' Q05A-05081A-A5621-1-soma through Q05A-05081A-A5621-10-soma follow the same
            ' stored-figure pattern as the A5620 group, with one value and one flag each.
            Return Me.q05A05081AA56211somaField
        End Get
        Set
            Me.q05A05081AA56211somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56211somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56211somaFieldSpecified
        End Get
        Set
            ' Reading the element sets this True; leaving it unread keeps False, so the flag
            ' records presence in the input.
            Me.q05A05081AA56211somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5621-2-soma")>
    Public Property Q05A05081AA56212soma() As Decimal
        Get
            Return Me.q05A05081AA56212somaField
        End Get
        Set
            Me.q05A05081AA56212somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56212somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56212somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56212somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5621-3-soma")>
    Public Property Q05A05081AA56213soma() As Decimal
        Get
            Return Me.q05A05081AA56213somaField
        End Get
        Set
            ' Assigning a value with more than 28 fractional digits is not possible through
            ' Decimal; any such rounding happens before the value reaches this setter.
            Me.q05A05081AA56213somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56213somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56213somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56213somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5621-4-soma")>
    Public Property Q05A05081AA56214soma() As Decimal
        Get
            Return Me.q05A05081AA56214somaField
        End Get
        Set
            Me.q05A05081AA56214somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56214somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56214somaFieldSpecified
        End Get
        Set
            ' Independent of the value field: a True flag with an untouched figure emits 0.
            Me.q05A05081AA56214somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5621-5-soma")>
    Public Property Q05A05081AA56215soma() As Decimal
        Get
            Return Me.q05A05081AA56215somaField
        End Get
        Set
            Me.q05A05081AA56215somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56215somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56215somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56215somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5621-6-soma")>
    Public Property Q05A05081AA56216soma() As Decimal
        Get
            Return Me.q05A05081AA56216somaField
        End Get
        Set
            ' The figure's scale is preserved, so 7D and 7.0D are written as 7 and 7.0
            ' respectively.
            Me.q05A05081AA56216somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56216somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56216somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56216somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5621-7-soma")>
    Public Property Q05A05081AA56217soma() As Decimal
        Get
            Return Me.q05A05081AA56217somaField
        End Get
        Set
            Me.q05A05081AA56217somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56217somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56217somaFieldSpecified
        End Get
        Set
            ' Clearing this flag suppresses Q05A-05081A-A5621-7-soma on the next write without
            ' changing the stored figure.
            Me.q05A05081AA56217somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5621-8-soma")>
    Public Property Q05A05081AA56218soma() As Decimal
        Get
            Return Me.q05A05081AA56218somaField
        End Get
        Set
            Me.q05A05081AA56218somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56218somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56218somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56218somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5621-9-soma")>
    Public Property Q05A05081AA56219soma() As Decimal
        Get
            Return Me.q05A05081AA56219somaField
        End Get
        Set
            ' Maps to Q05A-05081A-A5621-9-soma by dropping hyphens; renaming the attribute text
            ' would stop the serializer from matching existing documents.
            Me.q05A05081AA56219somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56219somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56219somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56219somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5621-10-soma")>
    Public Property Q05A05081AA562110soma() As Decimal
        Get
            Return Me.q05A05081AA562110somaField
        End Get
        Set
            ' Q05A-05081A-A5621-10-soma is not derived from the A5621 figures above it and is kept
            ' only as assigned or read.
            Me.q05A05081AA562110somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA562110somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA562110somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA562110somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5622-1-soma")>
    Public Property Q05A05081AA56221soma() As Decimal
        Get
            Return Me.q05A05081AA56221somaField
        End Get
        Set
            ' The A5622 group repeats the pattern: each Q05A-05081A-A5622-n-soma element has its
            ' own Decimal and its own presence flag.
            Me.q05A05081AA56221somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56221somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56221somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56221somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5622-2-soma")>
    Public Property Q05A05081AA56222soma() As Decimal
        Get
            Return Me.q05A05081AA56222somaField
        End Get
        Set
            Me.q05A05081AA56222somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56222somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56222somaFieldSpecified
        End Get
        Set
            ' A missing Q05A-05081A-A5622-2-soma on input leaves this False and the figure at 0D.
            Me.q05A05081AA56222somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5622-3-soma")>
    Public Property Q05A05081AA56223soma() As Decimal
        Get
            Return Me.q05A05081AA56223somaField
        End Get
        Set
            Me.q05A05081AA56223somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56223somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56223somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56223somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5622-4-soma")>
    Public Property Q05A05081AA56224soma() As Decimal
        Get
            Return Me.q05A05081AA56224somaField
        End Get
        Set
            ' Negative values pass through unchanged and are written with a leading minus sign.
            Me.q05A05081AA56224somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56224somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56224somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56224somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5622-5-soma")>
    Public Property Q05A05081AA56225soma() As Decimal
        Get
            Return Me.q05A05081AA56225somaField
        End Get
        Set
            Me.q05A05081AA56225somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56225somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56225somaFieldSpecified
        End Get
        Set
            ' The flag must be set by the caller after assigning Q05A05081AA56225soma if the
            ' figure should be written.
            Me.q05A05081AA56225somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5622-6-soma")>
    Public Property Q05A05081AA56226soma() As Decimal
        Get
            Return Me.q05A05081AA56226somaField
        End Get
        Set
            Me.q05A05081AA56226somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56226somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56226somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56226somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5622-7-soma")>
    Public Property Q05A05081AA56227soma() As Decimal
        Get
            Return Me.q05A05081AA56227somaField
        End Get
        Set
            ' Like every setter here, this one stores the value and triggers no other update.
            Me.q05A05081AA56227somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56227somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56227somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56227somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5622-8-soma")>
    Public Property Q05A05081AA56228soma() As Decimal
        Get
            Return Me.q05A05081AA56228somaField
        End Get
        Set
            Me.q05A05081AA56228somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56228somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56228somaFieldSpecified
        End Get
        Set
            ' True with a default figure emits the text 0 for Q05A-05081A-A5622-8-soma.
            Me.q05A05081AA56228somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5622-9-soma")>
    Public Property Q05A05081AA56229soma() As Decimal
        Get
            Return Me.q05A05081AA56229somaField
        End Get
        Set
            Me.q05A05081AA56229somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56229somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56229somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA56229somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5622-10-soma")>
    Public Property Q05A05081AA562210soma() As Decimal
        Get
            ' Q05A-05081A-A5622-10-soma is kept as read or assigned, and no member here relates it
            ' to the A5622 figures above it.
            Return Me.q05A05081AA562210somaField
        End Get
        Set
            Me.q05A05081AA562210somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA562210somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA562210somaFieldSpecified
        End Get
        Set
            Me.q05A05081AA562210somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5623-1")>
    Public Property Q05A05081AA56231() As Decimal
        Get
            ' From A5623 the elements return to plain items without the soma suffix, but they are
            ' handled identically: a Decimal plus a presence flag.
            Return Me.q05A05081AA56231Field
        End Get
        Set
            Me.q05A05081AA56231Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56231Specified() As Boolean
        Get
            Return Me.q05A05081AA56231FieldSpecified
        End Get
        Set
            ' Reading Q05A-05081A-A5623-1 sets this True; that is the only way to learn afterwards
            ' that the element was present.
            Me.q05A05081AA56231FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5623-2")>
    Public Property Q05A05081AA56232() As Decimal
        Get
            Return Me.q05A05081AA56232Field
        End Get
        Set
            Me.q05A05081AA56232Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56232Specified() As Boolean
        Get
            Return Me.q05A05081AA56232FieldSpecified
        End Get
        Set
            Me.q05A05081AA56232FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5623-3")>
    Public Property Q05A05081AA56233() As Decimal
        Get
            Return Me.q05A05081AA56233Field
        End Get
        Set
            ' Example: assigning 99.99D here and setting Q05A05081AA56233Specified to True emits
            ' <Q05A-05081A-A5623-3>99.99</Q05A-05081A-A5623-3>.
            Me.q05A05081AA56233Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56233Specified() As Boolean
        Get
            Return Me.q05A05081AA56233FieldSpecified
        End Get
        Set
            Me.q05A05081AA56233FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5623-4")>
    Public Property Q05A05081AA56234() As Decimal
        Get
            Return Me.q05A05081AA56234Field
        End Get
        Set
            Me.q05A05081AA56234Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56234Specified() As Boolean
        Get
            Return Me.q05A05081AA56234FieldSpecified
        End Get
        Set
            ' When a document is deserialized this flag starts False and becomes True only if the
            ' reader meets the element.
            Me.q05A05081AA56234FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5623-5")>
    Public Property Q05A05081AA56235() As Decimal
        Get
            Return Me.q05A05081AA56235Field
        End Get
        Set
            Me.q05A05081AA56235Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56235Specified() As Boolean
        Get
            Return Me.q05A05081AA56235FieldSpecified
        End Get
        Set
            Me.q05A05081AA56235FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5623-6")>
    Public Property Q05A05081AA56236() As Decimal
        Get
            Return Me.q05A05081AA56236Field
        End Get
        Set
            ' No scale normalization: 3.10D is stored and written as 3.10.
            Me.q05A05081AA56236Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56236Specified() As Boolean
        Get
            Return Me.q05A05081AA56236FieldSpecified
        End Get
        Set
            Me.q05A05081AA56236FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5623-7")>
    Public Property Q05A05081AA56237() As Decimal
        Get
            Return Me.q05A05081AA56237Field
        End Get
        Set
            Me.q05A05081AA56237Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56237Specified() As Boolean
        Get
            Return Me.q05A05081AA56237FieldSpecified
        End Get
        Set
            ' Clearing the flag hides Q05A-05081A-A5623-7 on write and keeps the stored amount.
            Me.q05A05081AA56237FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5623-8")>
    Public Property Q05A05081AA56238() As Decimal
        Get
            Return Me.q05A05081AA56238Field
        End Get
        Set
            Me.q05A05081AA56238Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56238Specified() As Boolean
        Get
            Return Me.q05A05081AA56238FieldSpecified
        End Get
        Set
            Me.q05A05081AA56238FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5623-9")>
    Public Property Q05A05081AA56239() As Decimal
        Get
            Return Me.q05A05081AA56239Field
        End Get
        Set
            ' An unparsable text for Q05A-05081A-A5623-9 aborts deserialization of the whole
            ' document, so this setter never sees partial input.
            Me.q05A05081AA56239Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56239Specified() As Boolean
        Get
            Return Me.q05A05081AA56239FieldSpecified
        End Get
        Set
            Me.q05A05081AA56239FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5623-10-soma")>
    Public Property Q05A05081AA562310soma() As Decimal
        Get
            ' Q05A-05081A-A5623-10-soma is a stored figure; changes to Q05A05081AA56231 through
            ' Q05A05081AA56239 do not update it.
            Return Me.q05A05081AA562310somaField
        End Get
        Set
            Me.q05A05081AA562310somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA562310somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA562310somaFieldSpecified
        End Get
        Set
            ' The figure is written only when this flag is True, so a caller that assigns it must
            ' set the flag as well.
            Me.q05A05081AA562310somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5624-1")>
    Public Property Q05A05081AA56241() As Decimal
        Get
            ' Q05A-05081A-A5624-1 starts another group with the same value-and-flag handling.
            Return Me.q05A05081AA56241Field
        End Get
        Set
            Me.q05A05081AA56241Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05081AA56241Specified() As Boolean
        Get
            Return Me.q05A05081AA56241FieldSpecified
        End Get
        Set
            ' False on a fresh instance; a caller sets it, or the deserializer sets it on reading
            ' Q05A-05081A-A5624-1.
            Me.q05A05081AA56241FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5624-2")>
    Public Property Q05A05081AA56242() As Decimal
        Get
            ' Returns the Decimal bound to Q05A-05081A-A5624-2, 0D until assigned or read.
            Return Me.q05A05081AA56242Field
        End Get
        Set
            ' Stores the assigned amount with no validation or rounding; whether
            ' Q05A-05081A-A5624-2 is written depends on the serializer's handling of this
            ' property.
            Me.q05A05081AA56242Field = Value
        End Set
    End Property

End Class
