' Holds 62 Decimal amounts, from A1477-2 through A1483-3. XmlSerializer maps each one onto a
' hyphenated XML element and pairs it with a Boolean flag that decides whether the element is
' present. Every property passes straight through to its own backing field. None of them
' validates, rounds, or links one slot or group to another. On write the serializer checks each
' flag and emits the element only when it is True; on read it fills the amount and raises the flag
' for each element whose exact name it finds. Callers that fill the object must set both halves of
' a pair, and callers that read it must check the flag before trusting a 0.
Imports System.Xml.Serialization

Partial Public Class AnexoAType

    ''' <summary>
    ''' Each amount in this block is a pair of properties. The Decimal is written by XmlSerializer
    ''' as an element. The Boolean with the same name plus "Specified" decides whether that element
    ''' is written at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1477-2")>
    Public Property Q050510Nota10A14772() As Decimal
        Get
            ' Decimal is a value type, so an amount never set reads as 0 here, not Nothing. Only
            ' the Specified flag tells an entered zero apart from an absent amount.
            Return Me.q050510Nota10A14772Field
        End Get
        Set(value As Decimal)
            ' Assigning the amount does not touch its Specified flag. A caller that stores 1500.25
            ' and leaves the flag False gets no element in the output, so both must be set.
            Me.q050510Nota10A14772Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer pairs this flag with the property of the same name minus "Specified". When the
    ''' flag is False the element is left out on write. On read the flag is set to True only if the
    ''' element was present. XmlIgnore keeps the flag from being written as an element of its own.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14772Specified() As Boolean
        Get
            ' False after a read means the element was absent from the file, and the amount then
            ' still holds 0.
            Return Me.q050510Nota10A14772FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this to False hides the amount from the output without clearing it. The
            ' stored value stays and is written again once the flag is turned back on.
            Me.q050510Nota10A14772FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Dropping every hyphen from the element name gives the property name: Q05-0510-Nota10-A1477-3
    ''' becomes Q050510Nota10A14773. XML names are case-sensitive, so an input element spelled
    ''' q05-0510-nota10-a1477-3 does not match. The serializer passes it over as unknown, and this
    ''' pair keeps its defaults.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1477-3")>
    Public Property Q050510Nota10A14773() As Decimal
        Get
            ' The stored value comes back exactly as assigned, with no rounding or scaling. For
            ' example, 12.345 stays 12.345 with three decimal places and is written that way, so a
            ' caller that needs two places must round before assigning.
            Return Me.q050510Nota10A14773Field
        End Get
        Set(value As Decimal)
            ' On read, element text that is not a valid xs:decimal makes Deserialize throw an
            ' InvalidOperationException rather than leaving this amount at 0.
            Me.q050510Nota10A14773Field = value
        End Set
    End Property

    ''' <summary>
    ''' The pairing works by name only. If this property is renamed without its amount being renamed
    ''' to match, the serializer stops pairing them: the amount is written on every save, 0
    ''' included, and this flag has no effect.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14773Specified() As Boolean
        Get
            ' Code that copies one AnexoAType into another must copy this flag together with the
            ' amount. If it copies only the amount 250, the target's flag stays as it was, and if
            ' that was False the 250 is never written.
            Return Me.q050510Nota10A14773FieldSpecified
        End Get
        Set(value As Boolean)
            ' During a read the serializer calls this setter only with True, at the moment it
            ' finds the element. An absent element causes no call, so the flag keeps the value the
            ' new object started with.
            Me.q050510Nota10A14773FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer writes Decimal with the invariant culture, so the separator is always a dot,
    ''' whatever regional settings the forms run under. The scale is kept, so 1234.5 is written as
    ''' "1234.5" and 1234.50 as "1234.50".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1477-4")>
    Public Property Q050510Nota10A14774() As Decimal
        Get
            ' The serializer formats Decimal through XmlConvert, which writes plain digits with no
            ' exponent and no group separators. So 1500000 is written as 1500000, never as 1.5E6
            ' or 1,500,000.
            Return Me.q050510Nota10A14774Field
        End Get
        Set(value As Decimal)
            ' Nothing here restricts sign or scale. A negative amount such as -75.3 is stored and
            ' written as "-75.3".
            Me.q050510Nota10A14774Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14774Specified() As Boolean
        Get
            ' On read the text is parsed with the invariant culture, which allows one leading
            ' sign, one decimal point and whitespace around the number. So "+75.3" and " 75.3 "
            ' both read as 75.3, while "75,3", "1,500.25" and "7.53E1" make Deserialize throw.
            Return Me.q050510Nota10A14774FieldSpecified
        End Get
        Set(value As Boolean)
            ' Neither setter checks the other half of the pair, so the two assignments can come in
            ' either order. Setting the flag before the amount or after it gives the same element
            ' at save time.
            Me.q050510Nota10A14774FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No DefaultValueAttribute is applied, so the serializer never drops this element for holding
    ''' 0. The paired flag is the only thing that decides whether it appears.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1477-5")>
    Public Property Q050510Nota10A14775() As Decimal
        Get
            ' The = operator ignores scale, but the written text does not. 1500.25 and 1500.250
            ' compare equal, yet they are written as 1500.25 and 1500.250, so two equal objects
            ' can produce different XML.
            Return Me.q050510Nota10A14775Field
        End Get
        Set(value As Decimal)
            ' Any Decimal fits here, up to plus or minus 79228162514264337593543950335. On read,
            ' element text outside that range cannot become a Decimal, so Deserialize throws
            ' rather than clamping the value or leaving the flag False.
            Me.q050510Nota10A14775Field = value
        End Set
    End Property

    ''' <summary>
    ''' Reflection code can find this flag by appending Specified to the amount's property name,
    ''' which gives Q050510Nota10A14775Specified. In the ninth slot of each group "soma" stays
    ''' before the suffix, as in Q050510Nota10A14779somaSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14775Specified() As Boolean
        Get
            ' Reading the flag has no side effect, and the serializer only reads it while writing,
            ' so its value is the same before and after a save.
            Return Me.q050510Nota10A14775FieldSpecified
        End Get
        Set(value As Boolean)
            ' Treat a pair whose flag is False as blank, whatever its amount says. Clearing the
            ' flag after storing 40 leaves 40 in the field, and code that sums amounts without
            ' checking flags would still count it.
            Me.q050510Nota10A14775FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1477-6")>
    Public Property Q050510Nota10A14776() As Decimal
        Get
            ' Decimal arithmetic on these amounts is exact in base ten. 0.10 + 0.20 gives exactly
            ' 0.30, where the same sum in Double gives 0.30000000000000004.
            Return Me.q050510Nota10A14776Field
        End Get
        Set(value As Decimal)
            ' When a caller rounds before assigning, Math.Round rounds a midpoint to the even
            ' digit by default. Math.Round(2.345D, 2) gives 2.34, and
            ' MidpointRounding.AwayFromZero is needed to get 2.35.
            Me.q050510Nota10A14776Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14776Specified() As Boolean
        Get
            ' An element that is present but empty holds no digits, so parsing fails and
            ' Deserialize throws. It does not read as 0 with the flag True.
            Return Me.q050510Nota10A14776FieldSpecified
        End Get
        Set(value As Boolean)
            ' Each flag in A1477 is its own field, so raising the flag of -7 leaves the flags of
            ' -6 and -8 unchanged. A group is written only slot by slot, as far as its individual
            ' flags allow.
            Me.q050510Nota10A14776FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The string in this attribute defines the file format. If it is changed, files written
    ''' earlier still carry the old element name, which the reader then skips, leaving amount 0 and
    ''' flag False with no error raised.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1477-7")>
    Public Property Q050510Nota10A14777() As Decimal
        Get
            ' Decimal multiplication adds the scales of its operands. 1.10 * 1.10 gives 1.2100,
            ' which is stored and written as 1.2100 unless the caller rounds it first.
            Return Me.q050510Nota10A14777Field
        End Get
        Set(value As Decimal)
            ' Division fills the remaining precision. 10D / 3D stores
            ' 3.3333333333333333333333333333, with 28 decimal places, and every one of those
            ' digits is written.
            Me.q050510Nota10A14777Field = value
        End Set
    End Property

    ''' <summary>
    ''' This flag must stay Public because the serializer looks only at public members. A flag it
    ''' cannot see is not paired, and -7 is then written on every save, 0 included.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14777Specified() As Boolean
        Get
            Return Me.q050510Nota10A14777FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14777FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1477-8")>
    Public Property Q050510Nota10A14778() As Decimal
        Get
            ' Both accessors matter, because XmlSerializer leaves out public properties that have
            ' no setter. Making this ReadOnly would drop -8 from both output and input.
            Return Me.q050510Nota10A14778Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14778Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14778Specified() As Boolean
        Get
            ' The output holds one element per raised flag and no placeholder for the others. If
            ' only the flags of -2, -5 and -10 of A1477 are True, exactly three A1477 elements
            ' appear.
            Return Me.q050510Nota10A14778FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14778FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The "-9-soma" element sits between -8 and -10 in the A1477 group. The setter stores whatever
    ''' it is given, and nothing in this property derives the value from elements -1 to -8.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1477-9-soma")>
    Public Property Q050510Nota10A14779soma() As Decimal
        Get
            ' Only this slot carries "soma" in its name. A lookup of the ninth A1477 amount as
            ' Q050510Nota10A14779 finds no property, and Type.GetProperty returns Nothing for that
            ' name.
            Return Me.q050510Nota10A14779somaField
        End Get
        Set(value As Decimal)
            ' Setting elements -1 to -8 does not change this value, so it keeps 0 or its last
            ' assignment until set directly.
            Me.q050510Nota10A14779somaField = value
        End Set
    End Property

    ''' <summary>
    ''' This flag is independent of the others in the group. Turning on the flags for -1 to -8 does
    ''' not turn this one on, and the "-9-soma" element is omitted until it is set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14779somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A14779somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14779somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' -10 follows "-9-soma" in declaration order. No Order argument is given on these attributes,
    ''' so output order follows the order in which the serializer finds the members. Moving this
    ''' property can move its element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1477-10")>
    Public Property Q050510Nota10A147710() As Decimal
        Get
            ' The property name runs group and slot together: in Q050510Nota10A147710 the group is
            ' 1477 and the slot is 10. Every group here has four digits, so splitting after the
            ' fourth digit recovers the slot, while taking only the last digit would give 0.
            Return Me.q050510Nota10A147710Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A147710Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A147710Specified() As Boolean
        Get
            Return Me.q050510Nota10A147710FieldSpecified
        End Get
        Set(value As Boolean)
            ' Assigning Nothing to this flag stores False, the Boolean default, so the -10 element
            ' is left out on the next save.
            Me.q050510Nota10A147710FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1478 group starts here with the same layout as A1477: -1 to -8, then "-9-soma", then
    ''' -10. Only the ninth adds "soma" to both the element name and the property name, so code that
    ''' builds names from the pattern must treat that slot separately.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1478-1")>
    Public Property Q050510Nota10A14781() As Decimal
        Get
            Return Me.q050510Nota10A14781Field
        End Get
        Set(value As Decimal)
            ' Resetting A1478 means setting each of its ten amounts and each of its ten flags.
            ' None of these setters touches a neighbouring slot, so a reset that stops early
            ' leaves the later slots as they were.
            Me.q050510Nota10A14781Field = value
        End Set
    End Property

    ''' <summary>
    ''' A loop over slots 1 to 10 that builds names as Q050510Nota10A1478, then the slot number,
    ''' then Specified finds nine flags. For slot 9 the name needs soma before Specified, as
    ''' declared below.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14781Specified() As Boolean
        Get
            Return Me.q050510Nota10A14781FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14781FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The reader matches this element by its whole name. Q05-0510-Nota10-A1478-02, with a leading
    ''' zero in the slot, is a different name and is skipped as unknown.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1478-2")>
    Public Property Q050510Nota10A14782() As Decimal
        Get
            ' Groups share no state. Storing 300 in A1478-2 leaves A1477-2 at its own value, even
            ' though both are the second slot of their groups.
            Return Me.q050510Nota10A14782Field
        End Get
        Set(value As Decimal)
            ' In Visual Basic, assigning Nothing to a Decimal stores 0, its default value. It does
            ' not clear the flag, so while the flag is True the element is still written as 0.
            Me.q050510Nota10A14782Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14782Specified() As Boolean
        Get
            Return Me.q050510Nota10A14782FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14782FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1478-3")>
    Public Property Q050510Nota10A14783() As Decimal
        Get
            Return Me.q050510Nota10A14783Field
        End Get
        Set(value As Decimal)
            ' A value converted from text with CDec follows the current culture, unlike the
            ' serializer. Under a culture with a comma as decimal separator CDec("12,5") gives
            ' 12.5, while under en-US it gives 125 because the comma is read as a group separator.
            Me.q050510Nota10A14783Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14783Specified() As Boolean
        Get
            Return Me.q050510Nota10A14783FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14783FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1478-4")>
    Public Property Q050510Nota10A14784() As Decimal
        Get
            Return Me.q050510Nota10A14784Field
        End Get
        Set(value As Decimal)
            ' A literal such as 12.5 without a suffix is a Double in Visual Basic. Under Option
            ' Strict On it must be written 12.5D, or converted explicitly, before it can be
            ' assigned here.
            Me.q050510Nota10A14784Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14784Specified() As Boolean
        Get
            Return Me.q050510Nota10A14784FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14784FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1478-5")>
    Public Property Q050510Nota10A14785() As Decimal
        Get
            Return Me.q050510Nota10A14785Field
        End Get
        Set(value As Decimal)
            ' Subtraction keeps the larger scale of its two operands. 10.00 - 2.5 gives 7.50,
            ' which is written as 7.50.
            Me.q050510Nota10A14785Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14785Specified() As Boolean
        Get
            Return Me.q050510Nota10A14785FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14785FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1478-6")>
    Public Property Q050510Nota10A14786() As Decimal
        Get
            ' A computed zero keeps its scale. 1.25 - 1.25 gives 0.00 and is written as 0.00,
            ' while an amount that was never assigned is written as 0 when its flag is True.
            Return Me.q050510Nota10A14786Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14786Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14786Specified() As Boolean
        Get
            Return Me.q050510Nota10A14786FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14786FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1478-7")>
    Public Property Q050510Nota10A14787() As Decimal
        Get
            Return Me.q050510Nota10A14787Field
        End Get
        Set(value As Decimal)
            ' The reader accepts leading zeros and a missing integer part. 007.50 reads as 7.50
            ' and .5 reads as 0.5, and the next save writes them back as 7.50 and 0.5.
            Me.q050510Nota10A14787Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14787Specified() As Boolean
        Get
            Return Me.q050510Nota10A14787FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14787FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1478-8")>
    Public Property Q050510Nota10A14788() As Decimal
        Get
            Return Me.q050510Nota10A14788Field
        End Get
        Set(value As Decimal)
            ' Integer values widen to Decimal without loss. Assigning the Integer 7 stores 7 with
            ' scale 0, which is written as 7, and even Long.MaxValue fits within the Decimal
            ' range.
            Me.q050510Nota10A14788Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14788Specified() As Boolean
        Get
            Return Me.q050510Nota10A14788FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14788FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' "-9-soma" for A1478. As in A1477, the value is stored as given, and nothing here derives it
    ''' from -1 to -8.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1478-9-soma")>
    Public Property Q050510Nota10A14789soma() As Decimal
        Get
            ' To the serializer the soma slots are ordinary pairs, but their element names end in
            ' -9-soma rather than -9. A reader that finds Q05-0510-Nota10-A1478-9 without the
            ' suffix skips it as unknown.
            Return Me.q050510Nota10A14789somaField
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14789somaField = value
        End Set
    End Property

    ''' <summary>
    ''' As with every flag here, this must be set on its own for the A1478 "-9-soma" element to be
    ''' written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14789somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A14789somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14789somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1478-10")>
    Public Property Q050510Nota10A147810() As Decimal
        Get
            ' A nullable view of this pair can be built as If(Q050510Nota10A147810Specified,
            ' CType(Q050510Nota10A147810, Decimal?), Nothing). It gives Nothing for an absent
            ' element and the stored amount otherwise.
            Return Me.q050510Nota10A147810Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A147810Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A147810Specified() As Boolean
        Get
            Return Me.q050510Nota10A147810FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A147810FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1479 group starts here. It has the same -1 to -8, "-9-soma", -10 layout and the same
    ''' name exception at slot 9.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1479-1")>
    Public Property Q050510Nota10A14791() As Decimal
        Get
            ' The A1479 slots start at 1 here, so the first A1479 element is
            ' Q05-0510-Nota10-A1479-1. When both flags are True it follows A1478-10 in the output.
            Return Me.q050510Nota10A14791Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14791Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14791Specified() As Boolean
        Get
            Return Me.q050510Nota10A14791FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14791FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1479-2")>
    Public Property Q050510Nota10A14792() As Decimal
        Get
            Return Me.q050510Nota10A14792Field
        End Get
        Set(value As Decimal)
            ' Negative amounts are written with a leading minus and no other marker. -1200.5 is
            ' written as -1200.5, and that text reads back to the same value and scale.
            Me.q050510Nota10A14792Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14792Specified() As Boolean
        Get
            Return Me.q050510Nota10A14792FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14792FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1479-3")>
    Public Property Q050510Nota10A14793() As Decimal
        Get
            Return Me.q050510Nota10A14793Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14793Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14793Specified() As Boolean
        Get
            Return Me.q050510Nota10A14793FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14793FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1479-4")>
    Public Property Q050510Nota10A14794() As Decimal
        Get
            Return Me.q050510Nota10A14794Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14794Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14794Specified() As Boolean
        Get
            Return Me.q050510Nota10A14794FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14794FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1479-5")>
    Public Property Q050510Nota10A14795() As Decimal
        Get
            Return Me.q050510Nota10A14795Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14795Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14795Specified() As Boolean
        Get
            Return Me.q050510Nota10A14795FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14795FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1479-6")>
    Public Property Q050510Nota10A14796() As Decimal
        Get
            Return Me.q050510Nota10A14796Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14796Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14796Specified() As Boolean
        Get
            Return Me.q050510Nota10A14796FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14796FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1479-7")>
    Public Property Q050510Nota10A14797() As Decimal
        Get
            Return Me.q050510Nota10A14797Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14797Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14797Specified() As Boolean
        Get
            Return Me.q050510Nota10A14797FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14797FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1479-8")>
    Public Property Q050510Nota10A14798() As Decimal
        Get
            Return Me.q050510Nota10A14798Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14798Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14798Specified() As Boolean
        Get
            Return Me.q050510Nota10A14798FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14798FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' "-9-soma" for A1479. It is stored as given, with no link to -1 to -8 in this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1479-9-soma")>
    Public Property Q050510Nota10A14799soma() As Decimal
        Get
            ' This slot is filled on read only from its own element. A file that holds -1 to -8 of
            ' A1479 but no -9-soma element leaves this amount at 0 and its flag False.
            Return Me.q050510Nota10A14799somaField
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14799somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14799somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A14799somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14799somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1479-10")>
    Public Property Q050510Nota10A147910() As Decimal
        Get
            Return Me.q050510Nota10A147910Field
        End Get
        Set(value As Decimal)
            ' After a read, the A1479 flags show which of its slots the file held. For a file with
            ' only -1 and -10, those two flags are True and the other eight are False.
            Me.q050510Nota10A147910Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A147910Specified() As Boolean
        Get
            Return Me.q050510Nota10A147910FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A147910FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1480 group starts here with the same layout as the groups above.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1480-1")>
    Public Property Q050510Nota10A14801() As Decimal
        Get
            ' A value read here keeps the scale found in the file, so 250.00 reads back as 250.00
            ' and is written again as 250.00. A read followed by a save therefore keeps the text
            ' of every amount that was already in plain form.
            Return Me.q050510Nota10A14801Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14801Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14801Specified() As Boolean
        Get
            Return Me.q050510Nota10A14801FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14801FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1480-2")>
    Public Property Q050510Nota10A14802() As Decimal
        Get
            Return Me.q050510Nota10A14802Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14802Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14802Specified() As Boolean
        Get
            Return Me.q050510Nota10A14802FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14802FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1480-3")>
    Public Property Q050510Nota10A14803() As Decimal
        Get
            Return Me.q050510Nota10A14803Field
        End Get
        Set(value As Decimal)
            ' A value such as -15.00 is stored with scale 2 and written back as -15.00. The reader
            ' does not accept parentheses as a sign, so (15.00) in the input makes Deserialize
            ' throw.
            Me.q050510Nota10A14803Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14803Specified() As Boolean
        Get
            Return Me.q050510Nota10A14803FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14803FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1480-4")>
    Public Property Q050510Nota10A14804() As Decimal
        Get
            Return Me.q050510Nota10A14804Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14804Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14804Specified() As Boolean
        Get
            Return Me.q050510Nota10A14804FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14804FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1480-5")>
    Public Property Q050510Nota10A14805() As Decimal
        Get
            Return Me.q050510Nota10A14805Field
        End Get
        Set(value As Decimal)
            ' Two objects hold the same data only when every amount and every flag match.
            ' Comparing amounts alone treats an absent A1480-5 and an entered 0 as the same.
            Me.q050510Nota10A14805Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14805Specified() As Boolean
        Get
            Return Me.q050510Nota10A14805FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14805FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1480-6")>
    Public Property Q050510Nota10A14806() As Decimal
        Get
            Return Me.q050510Nota10A14806Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14806Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14806Specified() As Boolean
        Get
            Return Me.q050510Nota10A14806FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14806FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1480-7")>
    Public Property Q050510Nota10A14807() As Decimal
        Get
            Return Me.q050510Nota10A14807Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14807Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14807Specified() As Boolean
        Get
            Return Me.q050510Nota10A14807FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14807FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1480-8")>
    Public Property Q050510Nota10A14808() As Decimal
        Get
            Return Me.q050510Nota10A14808Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14808Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14808Specified() As Boolean
        Get
            Return Me.q050510Nota10A14808FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14808FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' "-9-soma" for A1480. It is stored as given, and its flag is separate from those of -1 to -8.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1480-9-soma")>
    Public Property Q050510Nota10A14809soma() As Decimal
        Get
            ' A soma slot that is set by code but whose flag is left False stays in memory and is
            ' never written. After a save and reload it comes back as 0 with the flag False.
            Return Me.q050510Nota10A14809somaField
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14809somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14809somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A14809somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14809somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1480-10")>
    Public Property Q050510Nota10A148010() As Decimal
        Get
            Return Me.q050510Nota10A148010Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A148010Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A148010Specified() As Boolean
        Get
            Return Me.q050510Nota10A148010FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A148010FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1481 group starts here with the same layout as the groups above.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1481-1")>
    Public Property Q050510Nota10A14811() As Decimal
        Get
            Return Me.q050510Nota10A14811Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14811Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14811Specified() As Boolean
        Get
            Return Me.q050510Nota10A14811FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14811FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1481-2")>
    Public Property Q050510Nota10A14812() As Decimal
        Get
            Return Me.q050510Nota10A14812Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14812Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14812Specified() As Boolean
        Get
            Return Me.q050510Nota10A14812FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14812FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1481-3")>
    Public Property Q050510Nota10A14813() As Decimal
        Get
            Return Me.q050510Nota10A14813Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14813Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14813Specified() As Boolean
        Get
            Return Me.q050510Nota10A14813FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14813FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1481-4")>
    Public Property Q050510Nota10A14814() As Decimal
        Get
            Return Me.q050510Nota10A14814Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14814Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14814Specified() As Boolean
        Get
            Return Me.q050510Nota10A14814FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14814FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1481-5")>
    Public Property Q050510Nota10A14815() As Decimal
        Get
            Return Me.q050510Nota10A14815Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14815Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14815Specified() As Boolean
        Get
            Return Me.q050510Nota10A14815FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14815FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1481-6")>
    Public Property Q050510Nota10A14816() As Decimal
        Get
            Return Me.q050510Nota10A14816Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14816Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14816Specified() As Boolean
        Get
            Return Me.q050510Nota10A14816FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14816FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1481-7")>
    Public Property Q050510Nota10A14817() As Decimal
        Get
            Return Me.q050510Nota10A14817Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14817Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14817Specified() As Boolean
        Get
            Return Me.q050510Nota10A14817FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14817FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1481-8")>
    Public Property Q050510Nota10A14818() As Decimal
        Get
            Return Me.q050510Nota10A14818Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14818Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14818Specified() As Boolean
        Get
            Return Me.q050510Nota10A14818FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14818FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' "-9-soma" for A1481. It is stored as given, and its flag is separate from those of -1 to -8.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1481-9-soma")>
    Public Property Q050510Nota10A14819soma() As Decimal
        Get
            Return Me.q050510Nota10A14819somaField
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14819somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14819somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A14819somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14819somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1481-10")>
    Public Property Q050510Nota10A148110() As Decimal
        Get
            Return Me.q050510Nota10A148110Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A148110Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A148110Specified() As Boolean
        Get
            Return Me.q050510Nota10A148110FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A148110FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1482 group starts here with the same layout as the groups above.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1482-1")>
    Public Property Q050510Nota10A14821() As Decimal
        Get
            Return Me.q050510Nota10A14821Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14821Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14821Specified() As Boolean
        Get
            Return Me.q050510Nota10A14821FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14821FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1482-2")>
    Public Property Q050510Nota10A14822() As Decimal
        Get
            Return Me.q050510Nota10A14822Field
        End Get
        Set(value As Decimal)
            ' Nothing in code bounds A1482-2 or the other slots of this group. Values such as
            ' 99999999999.99 and -0.01 are both stored and written as given.
            Me.q050510Nota10A14822Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14822Specified() As Boolean
        Get
            Return Me.q050510Nota10A14822FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14822FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1482-3")>
    Public Property Q050510Nota10A14823() As Decimal
        Get
            Return Me.q050510Nota10A14823Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14823Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14823Specified() As Boolean
        Get
            Return Me.q050510Nota10A14823FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14823FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1482-4")>
    Public Property Q050510Nota10A14824() As Decimal
        Get
            Return Me.q050510Nota10A14824Field
        End Get
        Set(value As Decimal)
            ' Trailing zeros change only the written text, not the value. 12.50 and 12.5 are the
            ' same amount, but the file shows whichever form was assigned.
            Me.q050510Nota10A14824Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14824Specified() As Boolean
        Get
            Return Me.q050510Nota10A14824FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14824FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1482-5")>
    Public Property Q050510Nota10A14825() As Decimal
        Get
            Return Me.q050510Nota10A14825Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14825Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14825Specified() As Boolean
        Get
            Return Me.q050510Nota10A14825FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14825FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1482-6")>
    Public Property Q050510Nota10A14826() As Decimal
        Get
            Return Me.q050510Nota10A14826Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14826Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14826Specified() As Boolean
        Get
            Return Me.q050510Nota10A14826FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14826FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1482-7")>
    Public Property Q050510Nota10A14827() As Decimal
        Get
            Return Me.q050510Nota10A14827Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14827Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14827Specified() As Boolean
        Get
            Return Me.q050510Nota10A14827FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14827FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1482-8")>
    Public Property Q050510Nota10A14828() As Decimal
        Get
            Return Me.q050510Nota10A14828Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14828Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14828Specified() As Boolean
        Get
            Return Me.q050510Nota10A14828FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14828FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' "-9-soma" for A1482. It is stored as given, and its flag is separate from those of -1 to -8.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1482-9-soma")>
    Public Property Q050510Nota10A14829soma() As Decimal
        Get
            ' The A1482 soma slot has element name Q05-0510-Nota10-A1482-9-soma and property
            ' Q050510Nota10A14829soma. The hyphen between 9 and soma is dropped like all the
            ' others.
            Return Me.q050510Nota10A14829somaField
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14829somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14829somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A14829somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14829somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1482-10")>
    Public Property Q050510Nota10A148210() As Decimal
        Get
            Return Me.q050510Nota10A148210Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A148210Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A148210Specified() As Boolean
        Get
            Return Me.q050510Nota10A148210FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A148210FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1483 group starts here. Within this block only its -1 to -3 elements are declared.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1483-1")>
    Public Property Q050510Nota10A14831() As Decimal
        Get
            Return Me.q050510Nota10A14831Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14831Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14831Specified() As Boolean
        Get
            Return Me.q050510Nota10A14831FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14831FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1483-2")>
    Public Property Q050510Nota10A14832() As Decimal
        Get
            Return Me.q050510Nota10A14832Field
        End Get
        Set(value As Decimal)
            ' A1483-2 reads and writes like every other slot. After a read its flag is True only
            ' if the file held this exact element.
            Me.q050510Nota10A14832Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14832Specified() As Boolean
        Get
            Return Me.q050510Nota10A14832FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14832FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' As everywhere in this block, the amount is written only while its Specified flag is True. An
    ''' amount of 0 with the flag True is written as "0", and with the flag False it is left out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1483-3")>
    Public Property Q050510Nota10A14833() As Decimal
        Get
            ' No attribute here gives an Order, and -3 is declared last. So when its flag is True,
            ' -3 is written after the other elements of this block.
            Return Me.q050510Nota10A14833Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14833Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14833Specified() As Boolean
        Get
            Return Me.q050510Nota10A14833FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14833FieldSpecified = value
        End Set
    End Property

End Class
