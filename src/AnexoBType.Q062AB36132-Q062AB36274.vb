' Holds a block of numeric values for XML serialization, each mapped by XmlElementAttribute to an
' element named in the form Q062A-B36nn-k, running in this class part from Q062A-B3613-2 to
' Q062A-B3627-4. Every value property is paired with a Boolean property of the same name plus
' Specified, marked XmlIgnore, which XmlSerializer finds by that naming convention. When the flag
' is False the element is left out on write, and when the element appears on read the serializer
' sets the flag to True. Each member of a pair only reads or writes its own backing field and does
' no validation, so the value and its flag are separate state that callers must keep in step. From
' group B3614 on, the -1 element of each group is a Long and the -2 to -5 elements are Decimal.
Partial Public Class AnexoBType

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3613-2")>
    Public Property Q062AB36132() As Decimal
        Get
            ' The getter returns the stored Decimal unchanged. XmlSerializer reads it on write
            ' only after finding Q062AB36132Specified True; otherwise no Q062A-B3613-2 element is
            ' emitted at all, not even an empty one.
            Return Me.q062AB36132Field
        End Get
        Set(value As Decimal)
            ' Assigning here leaves Q062AB36132Specified untouched. A caller who sets Q062AB36132
            ' = 250.75D but not the flag gets output with no Q062A-B3613-2 element, so both
            ' assignments are needed for the number to appear.
            Me.q062AB36132Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36132Specified() As Boolean
        Get
            ' XmlSerializer pairs this flag with Q062AB36132 only through the name suffix
            ' Specified, and XmlIgnore keeps the flag itself from being written as an element.
            ' Renaming either member breaks the pairing without any error, and the value is then
            ' written unconditionally.
            Return Me.q062AB36132FieldSpecified
        End Get
        Set(value As Boolean)
            ' During deserialization the serializer sets this to True when it reads a
            ' Q062A-B3613-2 element. If the element is absent this setter is not called, so the
            ' flag keeps the field's prior value, False for a field with no initializer, and the
            ' number stays at its default of 0.
            Me.q062AB36132FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3613-3")>
    Public Property Q062AB36133() As Decimal
        Get
            ' Decimal is a value type, so an unset Q062AB36133 reads as 0 just like an explicit
            ' zero. Only Q062AB36133Specified tells the two apart, so code that sums or compares
            ' these values has to check the flag first.
            Return Me.q062AB36133Field
        End Get
        Set(value As Decimal)
            ' No rounding or range check happens here. The serializer writes the value through
            ' invariant-culture formatting, so 1234.5D becomes 1234.5 with a period as separator
            ' whatever the current thread culture is.
            Me.q062AB36133Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36133Specified() As Boolean
        Get
            ' This is how to learn whether Q062A-B3613-3 was present in parsed input. True with a
            ' value of 0 means the element held zero, while False means it was absent.
            Return Me.q062AB36133FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing the flag does not reset Q062AB36133. The old number stays in the field and
            ' reappears in output as soon as the flag is set True again.
            Me.q062AB36133FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3613-4")>
    Public Property Q062AB36134() As Decimal
        Get
            Return Me.q062AB36134Field
        End Get
        Set(value As Decimal)
            ' Negative values pass through unchanged, so -12.5D is stored and, with
            ' Q062AB36134Specified True, written as -12.5 in element Q062A-B3613-4.
            Me.q062AB36134Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36134Specified() As Boolean
        Get
            ' The getter reports only the stored flag; it does not look at Q062AB36134, so a
            ' nonzero value with a False flag is still reported as not specified.
            Return Me.q062AB36134FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36134FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3613-5")>
    Public Property Q062AB36135() As Decimal
        Get
            Return Me.q062AB36135Field
        End Get
        Set(value As Decimal)
            ' On read the serializer parses plain decimal text such as 1500 or 1500.00 for
            ' Q062A-B3613-5, but exponent forms such as 1.5E3 are not accepted, and unparsable
            ' text makes deserialization throw rather than leave this at 0.
            Me.q062AB36135Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36135Specified() As Boolean
        Get
            Return Me.q062AB36135FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting True while the value is still 0 writes an explicit zero element,
            ' <Q062A-B3613-5>0</Q062A-B3613-5>, rather than omitting it, which a reader of the XML
            ' sees differently from an absent element.
            Me.q062AB36135FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3614-1")>
    Public Property Q062AB36141() As Long
        Get
            ' Q062AB36141 is a Long, unlike the Decimal members that follow it in the same group.
            ' Every group from here on follows that pattern, so code treating a group's five
            ' values alike has to convert the first one.
            Return Me.q062AB36141Field
        End Get
        Set(value As Long)
            ' The setter accepts the full Int64 range. On read the element text is parsed as an
            ' integer, so input such as 12.0 or 12,5 for Q062A-B3614-1 makes deserialization fail
            ' instead of being truncated to 12.
            Me.q062AB36141Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36141Specified() As Boolean
        Get
            ' Like the Decimal flags, this one is independent of the value: nothing in this class
            ' ties Q062AB36141Specified to whether Q062AB36141 is zero.
            Return Me.q062AB36141FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36141FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3614-2")>
    Public Property Q062AB36142() As Decimal
        Get
            ' Decimal keeps 28 to 29 significant digits in base ten, so a value such as 0.1D
            ' round-trips through Q062A-B3614-2 exactly, without the binary rounding a Double
            ' would add.
            Return Me.q062AB36142Field
        End Get
        Set(value As Decimal)
            ' The scale of the Decimal is kept when stored, and invariant formatting keeps it too,
            ' so 10.50D is written as 10.50 while 10.5D is written as 10.5, even though the two
            ' compare equal.
            Me.q062AB36142Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36142Specified() As Boolean
        Get
            Return Me.q062AB36142FieldSpecified
        End Get
        Set(value As Boolean)
            ' To emit only part of a group, set just those flags: with Q062AB36141Specified and
            ' this flag True and the rest False, output contains Q062A-B3614-1 and Q062A-B3614-2
            ' and nothing else from the group.
            Me.q062AB36142FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3614-3")>
    Public Property Q062AB36143() As Decimal
        Get
            Return Me.q062AB36143Field
        End Get
        Set(value As Decimal)
            ' Q062A-B3614-3 contains hyphens, which a Visual Basic identifier cannot, so the
            ' XmlElementAttribute above is what links the property Q062AB36143 to that element
            ' name; the property name is the element name with its hyphens removed.
            Me.q062AB36143Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36143Specified() As Boolean
        Get
            Return Me.q062AB36143FieldSpecified
        End Get
        Set(value As Boolean)
            ' Copying values between two instances must copy this flag along with Q062AB36143, or
            ' the copy stores the number but drops it from its output.
            Me.q062AB36143FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3614-4")>
    Public Property Q062AB36144() As Decimal
        Get
            Return Me.q062AB36144Field
        End Get
        Set(value As Decimal)
            ' Text larger than Decimal.MaxValue, about 7.9 times ten to the 28th, cannot be parsed
            ' for Q062A-B3614-4 and fails deserialization; values set in code can never exceed
            ' that range because the type itself rejects them.
            Me.q062AB36144Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36144Specified() As Boolean
        Get
            Return Me.q062AB36144FieldSpecified
        End Get
        Set(value As Boolean)
            ' A True flag is what makes the serializer call the Q062AB36144 getter; with False the
            ' getter is not needed for output at all.
            Me.q062AB36144FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3614-5")>
    Public Property Q062AB36145() As Decimal
        Get
            Return Me.q062AB36145Field
        End Get
        Set(value As Decimal)
            ' Stored exactly as given; the property does not compare Q062AB36145 with any other
            ' member of its group, so any relation between the five values must be kept by the
            ' caller.
            Me.q062AB36145Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36145Specified() As Boolean
        Get
            Return Me.q062AB36145FieldSpecified
        End Get
        Set(value As Boolean)
            ' Two instances are equal for output only when both the values and the flags match: 5D
            ' with False and 0D with False produce the same XML, while 5D with True does not.
            Me.q062AB36145FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3615-1")>
    Public Property Q062AB36151() As Long
        Get
            ' Q062AB36151 is the Long member of group B3615. As with Q062AB36141, whole-number
            ' text is required on read, and positive values are written without a sign or group
            ' separators, for example 1200000.
            Return Me.q062AB36151Field
        End Get
        Set(value As Long)
            ' Any Long, including 0 and negative numbers, is stored as given. A value larger than
            ' Int64.MaxValue, 9223372036854775807, cannot come from parsed text either, because
            ' that parse fails.
            Me.q062AB36151Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36151Specified() As Boolean
        Get
            ' Code that builds a document from this object should test this flag rather than the
            ' value, since 0 is both the default and a valid stored number.
            Return Me.q062AB36151FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36151FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3615-2")>
    Public Property Q062AB36152() As Decimal
        Get
            ' The getter does no conversion, so callers see exactly the Decimal last assigned or
            ' parsed from Q062A-B3615-2, scale included.
            Return Me.q062AB36152Field
        End Get
        Set(value As Decimal)
            ' The setter and the flag setter can be called in either order; only their state at
            ' serialization time matters, because nothing happens until the serializer reads both.
            Me.q062AB36152Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36152Specified() As Boolean
        Get
            Return Me.q062AB36152FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set False to remove Q062A-B3615-2 from output while keeping the stored number, for
            ' example to hold a value back without losing it.
            Me.q062AB36152FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3615-3")>
    Public Property Q062AB36153() As Decimal
        Get
            Return Me.q062AB36153Field
        End Get
        Set(value As Decimal)
            ' Nothing here limits the number of decimal places; 3.14159D is written with all five,
            ' so any rounding required by the format has to happen before assignment.
            Me.q062AB36153Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36153Specified() As Boolean
        Get
            Return Me.q062AB36153FieldSpecified
        End Get
        Set(value As Boolean)
            ' The serializer sets this True only for an element it actually reads; an element with
            ' empty text is not treated as absent but fails to parse as a Decimal.
            Me.q062AB36153FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3615-4")>
    Public Property Q062AB36154() As Decimal
        Get
            Return Me.q062AB36154Field
        End Get
        Set(value As Decimal)
            ' Like its neighbours, Q062AB36154 stores and returns one backing field, so reading
            ' right after writing always yields the assigned value.
            Me.q062AB36154Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36154Specified() As Boolean
        Get
            Return Me.q062AB36154FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36154FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3615-5")>
    Public Property Q062AB36155() As Decimal
        Get
            Return Me.q062AB36155Field
        End Get
        Set(value As Decimal)
            ' A default instance serialized with no flags set writes none of the elements of group
            ' B3615, including this one, Q062A-B3615-5.
            Me.q062AB36155Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36155Specified() As Boolean
        Get
            Return Me.q062AB36155FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36155FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3616-1")>
    Public Property Q062AB36161() As Long
        Get
            ' Q062AB36161 is the Long member of group B3616; passing it to code that expects the
            ' group's Decimal values needs an explicit conversion, which is exact for every Int64
            ' value.
            Return Me.q062AB36161Field
        End Get
        Set(value As Long)
            ' No check is made here that Q062AB36161 is positive or within any smaller range; that
            ' must be enforced by the caller if the format needs it.
            Me.q062AB36161Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36161Specified() As Boolean
        Get
            Return Me.q062AB36161FieldSpecified
        End Get
        Set(value As Boolean)
            ' Forgetting this assignment after setting Q062AB36161 is the usual way a value goes
            ' missing from output without any error.
            Me.q062AB36161FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3616-2")>
    Public Property Q062AB36162() As Decimal
        Get
            Return Me.q062AB36162Field
        End Get
        Set(value As Decimal)
            ' The value is kept even while Q062AB36162Specified is False, so a later flag change
            ' alone is enough to publish it.
            Me.q062AB36162Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36162Specified() As Boolean
        Get
            Return Me.q062AB36162FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36162FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3616-3")>
    Public Property Q062AB36163() As Decimal
        Get
            Return Me.q062AB36163Field
        End Get
        Set(value As Decimal)
            ' Assigning 0D here is indistinguishable from never assigning, unless
            ' Q062AB36163Specified is also set True.
            Me.q062AB36163Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36163Specified() As Boolean
        Get
            Return Me.q062AB36163FieldSpecified
        End Get
        Set(value As Boolean)
            ' The flag has no effect on the value stored in Q062AB36163; it only controls whether
            ' the serializer writes Q062A-B3616-3 and reports whether it was read.
            Me.q062AB36163FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3616-4")>
    Public Property Q062AB36164() As Decimal
        Get
            Return Me.q062AB36164Field
        End Get
        Set(value As Decimal)
            ' Values such as -0.00D keep their scale in the Decimal, so the written text follows
            ' what was assigned rather than a normalized form.
            Me.q062AB36164Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36164Specified() As Boolean
        Get
            Return Me.q062AB36164FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36164FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3616-5")>
    Public Property Q062AB36165() As Decimal
        Get
            Return Me.q062AB36165Field
        End Get
        Set(value As Decimal)
            ' The last member of group B3616. As in the other groups, the -2 to -5 members share
            ' one Decimal pattern and differ only in element name and backing field.
            Me.q062AB36165Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36165Specified() As Boolean
        Get
            Return Me.q062AB36165FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36165FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3617-1")>
    Public Property Q062AB36171() As Long
        Get
            ' Q062AB36171, the Long member of group B3617, is read back from Q062A-B3617-1 only
            ' when that element holds plain integer text, optionally with a leading minus sign.
            Return Me.q062AB36171Field
        End Get
        Set(value As Long)
            ' Storing here never raises an error, because every Long is accepted; failures on this
            ' member can only arise while parsing input.
            Me.q062AB36171Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36171Specified() As Boolean
        Get
            Return Me.q062AB36171FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set True together with the value, for example Q062AB36171 = 3 and
            ' Q062AB36171Specified = True, to get <Q062A-B3617-1>3</Q062A-B3617-1> in the output.
            Me.q062AB36171FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3617-2")>
    Public Property Q062AB36172() As Decimal
        Get
            Return Me.q062AB36172Field
        End Get
        Set(value As Decimal)
            ' Q062AB36172 and its flag are the only state this pair touches, so changing them
            ' affects no other element of group B3617.
            Me.q062AB36172Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36172Specified() As Boolean
        Get
            Return Me.q062AB36172FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36172FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3617-3")>
    Public Property Q062AB36173() As Decimal
        Get
            Return Me.q062AB36173Field
        End Get
        Set(value As Decimal)
            ' A Decimal such as 99.999D is stored as is; if a shorter form is wanted, round it
            ' with Math.Round before assigning, because the serializer writes every digit kept in
            ' the value.
            Me.q062AB36173Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36173Specified() As Boolean
        Get
            Return Me.q062AB36173FieldSpecified
        End Get
        Set(value As Boolean)
            ' After deserializing, a False here means Q062A-B3617-3 was not in the input, so
            ' Q062AB36173 holds its default rather than data.
            Me.q062AB36173FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3617-4")>
    Public Property Q062AB36174() As Decimal
        Get
            Return Me.q062AB36174Field
        End Get
        Set(value As Decimal)
            Me.q062AB36174Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36174Specified() As Boolean
        Get
            Return Me.q062AB36174FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36174FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3617-5")>
    Public Property Q062AB36175() As Decimal
        Get
            Return Me.q062AB36175Field
        End Get
        Set(value As Decimal)
            ' Stored unchanged; because the type is Decimal, the fractional part of 7.25D is never
            ' lost as it would be with the group's Long member.
            Me.q062AB36175Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36175Specified() As Boolean
        Get
            Return Me.q062AB36175FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36175FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3618-1")>
    Public Property Q062AB36181() As Long
        Get
            ' Q062AB36181 is the Long member of group B3618; its getter returns the Int64 field
            ' directly, with no conversion to the Decimal type the rest of the group uses.
            Return Me.q062AB36181Field
        End Get
        Set(value As Long)
            Me.q062AB36181Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36181Specified() As Boolean
        Get
            Return Me.q062AB36181FieldSpecified
        End Get
        Set(value As Boolean)
            ' As for every pair here, XmlIgnore keeps this flag out of the XML; only the presence
            ' or absence of Q062A-B3618-1 carries its meaning.
            Me.q062AB36181FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3618-2")>
    Public Property Q062AB36182() As Decimal
        Get
            Return Me.q062AB36182Field
        End Get
        Set(value As Decimal)
            ' Setting a new value while Q062AB36182Specified is already True takes effect at the
            ' next serialization without touching the flag again.
            Me.q062AB36182Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36182Specified() As Boolean
        Get
            Return Me.q062AB36182FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36182FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3618-3")>
    Public Property Q062AB36183() As Decimal
        Get
            Return Me.q062AB36183Field
        End Get
        Set(value As Decimal)
            ' An explicit 0D with Q062AB36183Specified True is written as 0, which a reader sees
            ' as a reported zero rather than a missing entry.
            Me.q062AB36183Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36183Specified() As Boolean
        Get
            Return Me.q062AB36183FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing this flag removes Q062A-B3618-3 from output but does not reset Q062AB36183,
            ' which keeps its value for later.
            Me.q062AB36183FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3618-4")>
    Public Property Q062AB36184() As Decimal
        Get
            Return Me.q062AB36184Field
        End Get
        Set(value As Decimal)
            Me.q062AB36184Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36184Specified() As Boolean
        Get
            Return Me.q062AB36184FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36184FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3618-5")>
    Public Property Q062AB36185() As Decimal
        Get
            Return Me.q062AB36185Field
        End Get
        Set(value As Decimal)
            ' Values round-trip exactly: writing 1234.56D to Q062A-B3618-5 and reading the
            ' document back gives 1234.56D with the flag True.
            Me.q062AB36185Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36185Specified() As Boolean
        Get
            Return Me.q062AB36185FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36185FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3619-1")>
    Public Property Q062AB36191() As Long
        Get
            ' Q062AB36191 is the Long of group B3619; parsed text such as 2.5 for Q062A-B3619-1
            ' fails deserialization instead of being rounded.
            Return Me.q062AB36191Field
        End Get
        Set(value As Long)
            Me.q062AB36191Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36191Specified() As Boolean
        Get
            Return Me.q062AB36191FieldSpecified
        End Get
        Set(value As Boolean)
            ' Callers building output must set this True in addition to assigning Q062AB36191,
            ' since the setter above does not do so.
            Me.q062AB36191FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3619-2")>
    Public Property Q062AB36192() As Decimal
        Get
            Return Me.q062AB36192Field
        End Get
        Set(value As Decimal)
            ' The Decimal setter accepts any value, including Decimal.MaxValue and
            ' Decimal.MinValue; those extremes are written in full as digit strings.
            Me.q062AB36192Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36192Specified() As Boolean
        Get
            Return Me.q062AB36192FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36192FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3619-3")>
    Public Property Q062AB36193() As Decimal
        Get
            Return Me.q062AB36193Field
        End Get
        Set(value As Decimal)
            Me.q062AB36193Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36193Specified() As Boolean
        Get
            Return Me.q062AB36193FieldSpecified
        End Get
        Set(value As Boolean)
            ' A True flag read back from input only says Q062A-B3619-3 was present; the value
            ' itself can still be 0.
            Me.q062AB36193FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3619-4")>
    Public Property Q062AB36194() As Decimal
        Get
            Return Me.q062AB36194Field
        End Get
        Set(value As Decimal)
            Me.q062AB36194Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36194Specified() As Boolean
        Get
            Return Me.q062AB36194FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36194FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3619-5")>
    Public Property Q062AB36195() As Decimal
        Get
            Return Me.q062AB36195Field
        End Get
        Set(value As Decimal)
            ' Assigning the same value twice has no further effect; the property keeps no history
            ' or change tracking.
            Me.q062AB36195Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36195Specified() As Boolean
        Get
            Return Me.q062AB36195FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36195FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3620-1")>
    Public Property Q062AB36201() As Long
        Get
            ' Q062AB36201 is the Long member of group B3620 and behaves like the other Long
            ' members: whole numbers only on read, any Int64 on write.
            Return Me.q062AB36201Field
        End Get
        Set(value As Long)
            Me.q062AB36201Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36201Specified() As Boolean
        Get
            Return Me.q062AB36201FieldSpecified
        End Get
        Set(value As Boolean)
            ' When False, output lacks Q062A-B3620-1 entirely, which differs from writing 0.
            Me.q062AB36201FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3620-2")>
    Public Property Q062AB36202() As Decimal
        Get
            Return Me.q062AB36202Field
        End Get
        Set(value As Decimal)
            ' Decimal arithmetic on Q062AB36202 before assignment stays in base ten, so sums of
            ' amounts such as 0.1D plus 0.2D give exactly 0.3D.
            Me.q062AB36202Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36202Specified() As Boolean
        Get
            Return Me.q062AB36202FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36202FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3620-3")>
    Public Property Q062AB36203() As Decimal
        Get
            Return Me.q062AB36203Field
        End Get
        Set(value As Decimal)
            Me.q062AB36203Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36203Specified() As Boolean
        Get
            Return Me.q062AB36203FieldSpecified
        End Get
        Set(value As Boolean)
            ' Q062AB36203Specified is independent of the flags of the other members in group
            ' B3620; each element is included or left out on its own.
            Me.q062AB36203FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3620-4")>
    Public Property Q062AB36204() As Decimal
        Get
            Return Me.q062AB36204Field
        End Get
        Set(value As Decimal)
            Me.q062AB36204Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36204Specified() As Boolean
        Get
            Return Me.q062AB36204FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36204FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3620-5")>
    Public Property Q062AB36205() As Decimal
        Get
            Return Me.q062AB36205Field
        End Get
        Set(value As Decimal)
            ' The final Decimal of group B3620 follows the same rule as the others: the value is
            ' written only when Q062AB36205Specified is True.
            Me.q062AB36205Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36205Specified() As Boolean
        Get
            Return Me.q062AB36205FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36205FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3621-1")>
    Public Property Q062AB36211() As Long
        Get
            ' Q062AB36211, the Long member of group B3621, is read from Q062A-B3621-1; leading or
            ' trailing spaces in the text are tolerated by the integer parse.
            Return Me.q062AB36211Field
        End Get
        Set(value As Long)
            Me.q062AB36211Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36211Specified() As Boolean
        Get
            Return Me.q062AB36211FieldSpecified
        End Get
        Set(value As Boolean)
            ' A default False here means a newly built object writes nothing for Q062A-B3621-1
            ' until the caller opts in.
            Me.q062AB36211FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3621-2")>
    Public Property Q062AB36212() As Decimal
        Get
            Return Me.q062AB36212Field
        End Get
        Set(value As Decimal)
            ' No side effects besides the field assignment, so setting Q062AB36212 inside a loop
            ' over many records costs only the store.
            Me.q062AB36212Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36212Specified() As Boolean
        Get
            Return Me.q062AB36212FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36212FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3621-3")>
    Public Property Q062AB36213() As Decimal
        Get
            Return Me.q062AB36213Field
        End Get
        Set(value As Decimal)
            Me.q062AB36213Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36213Specified() As Boolean
        Get
            Return Me.q062AB36213FieldSpecified
        End Get
        Set(value As Boolean)
            ' The flag setter performs no check on Q062AB36213; True with a default 0 is accepted
            ' and written as 0.
            Me.q062AB36213FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3621-4")>
    Public Property Q062AB36214() As Decimal
        Get
            Return Me.q062AB36214Field
        End Get
        Set(value As Decimal)
            Me.q062AB36214Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36214Specified() As Boolean
        Get
            Return Me.q062AB36214FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36214FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3621-5")>
    Public Property Q062AB36215() As Decimal
        Get
            Return Me.q062AB36215Field
        End Get
        Set(value As Decimal)
            ' Like the other Decimal members, the value written for Q062A-B3621-5 uses the
            ' invariant culture, so it parses the same way on any machine.
            Me.q062AB36215Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36215Specified() As Boolean
        Get
            Return Me.q062AB36215FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36215FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3622-1")>
    Public Property Q062AB36221() As Long
        Get
            ' Q062AB36221 is the Long of group B3622; values up to 9223372036854775807 fit, and
            ' longer digit strings in input fail to parse.
            Return Me.q062AB36221Field
        End Get
        Set(value As Long)
            Me.q062AB36221Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36221Specified() As Boolean
        Get
            Return Me.q062AB36221FieldSpecified
        End Get
        Set(value As Boolean)
            ' Reading the flag right after deserialization is the only reliable test for presence
            ' of Q062A-B3622-1, since 0 is also a legal value.
            Me.q062AB36221FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3622-2")>
    Public Property Q062AB36222() As Decimal
        Get
            Return Me.q062AB36222Field
        End Get
        Set(value As Decimal)
            ' Stores the Decimal as given; setting Q062AB36222 does not change any other member of
            ' group B3622.
            Me.q062AB36222Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36222Specified() As Boolean
        Get
            Return Me.q062AB36222FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36222FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3622-3")>
    Public Property Q062AB36223() As Decimal
        Get
            Return Me.q062AB36223Field
        End Get
        Set(value As Decimal)
            Me.q062AB36223Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36223Specified() As Boolean
        Get
            Return Me.q062AB36223FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set False to drop Q062A-B3622-3 from output; the value in Q062AB36223 is kept for
            ' later.
            Me.q062AB36223FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3622-4")>
    Public Property Q062AB36224() As Decimal
        Get
            Return Me.q062AB36224Field
        End Get
        Set(value As Decimal)
            Me.q062AB36224Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36224Specified() As Boolean
        Get
            Return Me.q062AB36224FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36224FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3622-5")>
    Public Property Q062AB36225() As Decimal
        Get
            Return Me.q062AB36225Field
        End Get
        Set(value As Decimal)
            ' Q062AB36225 shares the Decimal pattern of the group: an independent value whose
            ' output depends only on Q062AB36225Specified.
            Me.q062AB36225Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36225Specified() As Boolean
        Get
            Return Me.q062AB36225FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36225FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3623-1")>
    Public Property Q062AB36231() As Long
        Get
            ' Q062AB36231 is the Long member of group B3623, parsed from whole-number text in
            ' Q062A-B3623-1 on read.
            Return Me.q062AB36231Field
        End Get
        Set(value As Long)
            Me.q062AB36231Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36231Specified() As Boolean
        Get
            Return Me.q062AB36231FieldSpecified
        End Get
        Set(value As Boolean)
            ' Without this flag set True, the value in Q062AB36231 never reaches the XML.
            Me.q062AB36231FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3623-2")>
    Public Property Q062AB36232() As Decimal
        Get
            Return Me.q062AB36232Field
        End Get
        Set(value As Decimal)
            Me.q062AB36232Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36232Specified() As Boolean
        Get
            Return Me.q062AB36232FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36232FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3623-3")>
    Public Property Q062AB36233() As Decimal
        Get
            Return Me.q062AB36233Field
        End Get
        Set(value As Decimal)
            ' 0.005D keeps three decimal places and is written as 0.005; nothing here rounds it to
            ' two.
            Me.q062AB36233Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36233Specified() As Boolean
        Get
            Return Me.q062AB36233FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36233FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3623-4")>
    Public Property Q062AB36234() As Decimal
        Get
            Return Me.q062AB36234Field
        End Get
        Set(value As Decimal)
            Me.q062AB36234Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36234Specified() As Boolean
        Get
            Return Me.q062AB36234FieldSpecified
        End Get
        Set(value As Boolean)
            ' This flag alone decides whether Q062A-B3623-4 appears, regardless of the number held
            ' in Q062AB36234.
            Me.q062AB36234FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3623-5")>
    Public Property Q062AB36235() As Decimal
        Get
            Return Me.q062AB36235Field
        End Get
        Set(value As Decimal)
            Me.q062AB36235Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36235Specified() As Boolean
        Get
            Return Me.q062AB36235FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36235FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3624-1")>
    Public Property Q062AB36241() As Long
        Get
            ' Q062AB36241 is the Long of group B3624; a negative number such as -40 is stored and
            ' written with its minus sign.
            Return Me.q062AB36241Field
        End Get
        Set(value As Long)
            Me.q062AB36241Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36241Specified() As Boolean
        Get
            Return Me.q062AB36241FieldSpecified
        End Get
        Set(value As Boolean)
            ' The serializer sets this True as it reads Q062A-B3624-1, so after parsing it mirrors
            ' the element's presence.
            Me.q062AB36241FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3624-2")>
    Public Property Q062AB36242() As Decimal
        Get
            Return Me.q062AB36242Field
        End Get
        Set(value As Decimal)
            Me.q062AB36242Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36242Specified() As Boolean
        Get
            Return Me.q062AB36242FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36242FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3624-3")>
    Public Property Q062AB36243() As Decimal
        Get
            Return Me.q062AB36243Field
        End Get
        Set(value As Decimal)
            ' The setter keeps Q062AB36243 exactly; comparison with 12.30D treats it as equal to
            ' 12.3D, though the written text differs.
            Me.q062AB36243Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36243Specified() As Boolean
        Get
            Return Me.q062AB36243FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36243FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3624-4")>
    Public Property Q062AB36244() As Decimal
        Get
            Return Me.q062AB36244Field
        End Get
        Set(value As Decimal)
            Me.q062AB36244Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36244Specified() As Boolean
        Get
            Return Me.q062AB36244FieldSpecified
        End Get
        Set(value As Boolean)
            ' Turning the flag off and on again restores output of the same stored value, because
            ' the field is never cleared here.
            Me.q062AB36244FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3624-5")>
    Public Property Q062AB36245() As Decimal
        Get
            Return Me.q062AB36245Field
        End Get
        Set(value As Decimal)
            Me.q062AB36245Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36245Specified() As Boolean
        Get
            Return Me.q062AB36245FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36245FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3625-1")>
    Public Property Q062AB36251() As Long
        Get
            ' Q062AB36251 is the Long member of group B3625; text such as 1e3 fails to parse into
            ' it.
            Return Me.q062AB36251Field
        End Get
        Set(value As Long)
            Me.q062AB36251Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36251Specified() As Boolean
        Get
            Return Me.q062AB36251FieldSpecified
        End Get
        Set(value As Boolean)
            ' On write, a False flag means the serializer skips Q062A-B3625-1 without reading
            ' Q062AB36251.
            Me.q062AB36251FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3625-2")>
    Public Property Q062AB36252() As Decimal
        Get
            Return Me.q062AB36252Field
        End Get
        Set(value As Decimal)
            Me.q062AB36252Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36252Specified() As Boolean
        Get
            Return Me.q062AB36252FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36252FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3625-3")>
    Public Property Q062AB36253() As Decimal
        Get
            Return Me.q062AB36253Field
        End Get
        Set(value As Decimal)
            ' Assigning here does not mark the value as present; Q062AB36253Specified must be set
            ' True as well.
            Me.q062AB36253Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36253Specified() As Boolean
        Get
            Return Me.q062AB36253FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36253FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3625-4")>
    Public Property Q062AB36254() As Decimal
        Get
            Return Me.q062AB36254Field
        End Get
        Set(value As Decimal)
            Me.q062AB36254Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36254Specified() As Boolean
        Get
            Return Me.q062AB36254FieldSpecified
        End Get
        Set(value As Boolean)
            ' After parsing, False means Q062A-B3625-4 was absent and Q062AB36254 holds its
            ' default of 0.
            Me.q062AB36254FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3625-5")>
    Public Property Q062AB36255() As Decimal
        Get
            Return Me.q062AB36255Field
        End Get
        Set(value As Decimal)
            Me.q062AB36255Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36255Specified() As Boolean
        Get
            Return Me.q062AB36255FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36255FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3626-1")>
    Public Property Q062AB36261() As Long
        Get
            ' Q062AB36261 is the Long of group B3626, stored and returned unchanged through its
            ' backing field.
            Return Me.q062AB36261Field
        End Get
        Set(value As Long)
            Me.q062AB36261Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36261Specified() As Boolean
        Get
            Return Me.q062AB36261FieldSpecified
        End Get
        Set(value As Boolean)
            ' Leaving this False keeps Q062A-B3626-1 out of output even when Q062AB36261 holds a
            ' nonzero number.
            Me.q062AB36261FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3626-2")>
    Public Property Q062AB36262() As Decimal
        Get
            Return Me.q062AB36262Field
        End Get
        Set(value As Decimal)
            Me.q062AB36262Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36262Specified() As Boolean
        Get
            Return Me.q062AB36262FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36262FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3626-3")>
    Public Property Q062AB36263() As Decimal
        Get
            Return Me.q062AB36263Field
        End Get
        Set(value As Decimal)
            ' The Decimal is stored as given, with its scale, for writing to Q062A-B3626-3.
            Me.q062AB36263Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36263Specified() As Boolean
        Get
            Return Me.q062AB36263FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36263FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3626-4")>
    Public Property Q062AB36264() As Decimal
        Get
            Return Me.q062AB36264Field
        End Get
        Set(value As Decimal)
            Me.q062AB36264Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36264Specified() As Boolean
        Get
            Return Me.q062AB36264FieldSpecified
        End Get
        Set(value As Boolean)
            ' Independent of the other flags in group B3626; each one controls a single element.
            Me.q062AB36264FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3626-5")>
    Public Property Q062AB36265() As Decimal
        Get
            Return Me.q062AB36265Field
        End Get
        Set(value As Decimal)
            Me.q062AB36265Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36265Specified() As Boolean
        Get
            Return Me.q062AB36265FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36265FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3627-1")>
    Public Property Q062AB36271() As Long
        Get
            ' Q062AB36271 is the Long member of group B3627, following the same integer-only
            ' parsing as the other -1 members.
            Return Me.q062AB36271Field
        End Get
        Set(value As Long)
            Me.q062AB36271Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36271Specified() As Boolean
        Get
            Return Me.q062AB36271FieldSpecified
        End Get
        Set(value As Boolean)
            ' As elsewhere, the value is written only when this flag is True.
            Me.q062AB36271FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3627-2")>
    Public Property Q062AB36272() As Decimal
        Get
            Return Me.q062AB36272Field
        End Get
        Set(value As Decimal)
            Me.q062AB36272Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36272Specified() As Boolean
        Get
            Return Me.q062AB36272FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36272FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3627-3")>
    Public Property Q062AB36273() As Decimal
        Get
            Return Me.q062AB36273Field
        End Get
        Set(value As Decimal)
            ' Stores Q062AB36273 unchanged; any rounding or limit the format needs is up to the
            ' caller.
            Me.q062AB36273Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36273Specified() As Boolean
        Get
            Return Me.q062AB36273FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB36273FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3627-4")>
    Public Property Q062AB36274() As Decimal
        Get
            Return Me.q062AB36274Field
        End Get
        Set(value As Decimal)
            ' Q062AB36274 is the last value in this part of the class, stored and read the same
            ' way as the other Decimal members.
            Me.q062AB36274Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36274Specified() As Boolean
        Get
            Return Me.q062AB36274FieldSpecified
        End Get
        Set(value As Boolean)
            ' The last flag here follows the same contract: True writes Q062A-B3627-4, False
            ' leaves it out, and reading the element back sets it True.
            Me.q062AB36274FieldSpecified = value
        End Set
    End Property

End Class
