' Holds one group of decimal cells of AnexoASNCType for XmlSerializer. Each cell is a pair of
' public properties over private backing fields: an amount that XmlElementAttribute maps to a
' hyphenated element name, and a Boolean Specified flag marked XmlIgnore. When writing, the
' serializer checks each flag and writes the amount's element only if the flag is True. When
' reading, it fills the amount from the element text and sets the flag. The properties only store
' and return their fields, so whoever builds the object must set each value and its flag together.
' Option Strict Off governs only this file, and every getter and setter here assigns a value to a
' field of the same type, so no implicit conversion takes place.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Partial Public Class AnexoASNCType
    
    ''' <summary>
    ''' XmlSerializer reads this flag to decide whether to write the "Q05A-05121A-A5718-7-soma"
    ''' element at all. False means the element is left out of the XML, whatever amount is stored.
    ''' On reading, the serializer sets it to True only when that element is present in the input.
    ''' XmlIgnore keeps the flag itself out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57187somaSpecified() As Boolean
        Get
            ' This reports only the flag, not whether the amount is nonzero. An amount of 0 with
            ' the flag True is written as a zero element. An amount of 250 with the flag False is
            ' not written.
            Return Me.q05A05121AA57187somaFieldSpecified
        End Get
        Set
            ' Clearing the flag removes the element from the output but keeps the stored amount.
            ' Setting it True again writes the old value back out.
            Me.q05A05121AA57187somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The string in the attribute is the element name in the filed XML and must match the
    ''' authority's format character for character. The property name is that string with the
    ''' hyphens removed. Renaming the property leaves the XML unchanged, but editing the string
    ''' changes the format.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5718-8-soma")>  _
    Public Property Q05A05121AA57188soma() As Decimal
        Get
            ' XmlSerializer writes Decimal in invariant culture, so the output uses a dot
            ' separator even on a Windows install that shows decimal commas. Decimal keeps its
            ' scale, so 1234.50 is written as "1234.50", not "1234.5".
            Return Me.q05A05121AA57188somaField
        End Get
        Set
            ' Assigning an amount leaves the matching Specified flag unchanged. A caller that
            ' stores 1500.75 here without setting Q05A05121AA57188somaSpecified to True gets a
            ' file with no element for this cell, and no error is raised.
            Me.q05A05121AA57188somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer links this flag to Q05A05121AA57188soma by name alone: the amount property's
    ''' name plus "Specified", with a Boolean type. If one property of the pair is renamed without
    ''' the other, the link breaks. The serializer then writes the amount element on every call, 0
    ''' included.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57188somaSpecified() As Boolean
        Get
            ' The serializer reads this getter when Serialize runs. Only the flag's state at that
            ' moment counts, not its state when the amount was assigned.
            Return Me.q05A05121AA57188somaFieldSpecified
        End Get
        Set
            ' During Deserialize the serializer calls this setter with True after it reads the
            ' A5718-8 element. When the input has no such element, the serializer does not call
            ' this setter.
            Me.q05A05121AA57188somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Negative amounts pass through unchanged. A value of -12.5 is stored as is and written as
    ''' "-12.5", because neither property of the pair checks sign or range beyond what Decimal
    ''' itself allows.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5718-9-soma")>  _
    Public Property Q05A05121AA57189soma() As Decimal
        Get
            ' Decimal is a value type, so the getter returns a copy. Changing the returned number
            ' in a local variable leaves q05A05121AA57189somaField as it was until the setter is
            ' called.
            Return Me.q05A05121AA57189somaField
        End Get
        Set
            ' Assignment does no rounding. Storing 10.005 keeps three decimal places in the field
            ' and in the XML, so any rounding to a fixed number of places must happen before this
            ' setter is called.
            Me.q05A05121AA57189somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The four states of a pair, traced for A5718-9: value 0 with flag False writes nothing; 0
    ''' with True writes the element containing 0; 80 with False writes nothing; 80 with True writes
    ''' the element containing 80.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57189somaSpecified() As Boolean
        Get
            ' This getter and the Q05A05121AA57189soma getter read two separate fields. Code that
            ' changes one of them never changes the other.
            Return Me.q05A05121AA57189somaFieldSpecified
        End Get
        Set
            ' Value and flag are set through two independent setters, so the order in which a
            ' caller assigns them makes no difference. Both only need to be in place before
            ' Serialize runs.
            Me.q05A05121AA57189somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Hyphen-stripped names are ambiguous, so go by the attribute string. "A5718-10" becomes
    ''' A571810, which differs from the A5718-1 property only by the trailing 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5718-10-soma")>  _
    Public Property Q05A05121AA571810soma() As Decimal
        Get
            ' On reading, the element text is parsed as a decimal in invariant culture, allowing a
            ' leading sign, a decimal point and surrounding white space. "1234.5" and " +1234.5 "
            ' both give 1234.5. "1,234.5" and "1E3" make Deserialize fail with an
            ' InvalidOperationException.
            Return Me.q05A05121AA571810somaField
        End Get
        Set
            ' The setter replaces the whole stored amount and adds nothing to it. Assigning 100
            ' and then 50 leaves 50 for the A5718-10 element.
            Me.q05A05121AA571810somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag name follows the property name, not the element string. It is Q05A05121AA571810soma
    ''' plus "Specified", and the hyphenated "A5718-10" form plays no part in the match.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA571810somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA571810somaFieldSpecified
        End Get
        Set
            ' Setting this to True after a Deserialize that found no A5718-10 element writes
            ' whatever q05A05121AA571810somaField holds at that time, unless a caller assigned the
            ' amount in between.
            Me.q05A05121AA571810somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XML names are case-sensitive. An input element spelled "q05a-05121a-a5718-11-soma" does not
    ''' match this attribute; the serializer treats it as an unknown element, skips it, and leaves
    ''' this amount and its flag as they were.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5718-11-soma")>  _
    Public Property Q05A05121AA571811soma() As Decimal
        Get
            ' The returned amount keeps the scale read from the input, so 7.000 read from XML
            ' comes back as 7.000. A comparison with = still treats it as equal to 7, because
            ' Decimal equality ignores scale.
            Return Me.q05A05121AA571811somaField
        End Get
        Set
            Me.q05A05121AA571811somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA571811somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA571811somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA571811somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row A5719 repeats the A5718 naming: every column ends in "-soma", and each amount has its
    ''' own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5719-1-soma")>  _
    Public Property Q05A05121AA57191soma() As Decimal
        Get
            ' Decimal holds at most 28 or 29 significant digits. An input amount whose integer
            ' part is above about 7.9 × 10^28 fails with an overflow during Deserialize; it is not
            ' cut short.
            Return Me.q05A05121AA57191somaField
        End Get
        Set
            ' This setter accepts any Decimal a caller can produce. An overflow can only occur
            ' earlier, in the caller's own Decimal arithmetic, which raises OverflowException
            ' before a value ever reaches this line.
            Me.q05A05121AA57191somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57191somaSpecified() As Boolean
        Get
            ' A round trip keeps presence. Deserialize sets this flag for each A5719-1 element it
            ' finds, so serializing the same object again writes the element back, and leaves it
            ' out if the input had none.
            Return Me.q05A05121AA57191somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA57191somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element names in this row differ only in the trailing column number: "A5719-2-soma" maps
    ''' here and "A5719-3-soma" maps to the next pair. A wrong digit in an input name that happens
    ''' to match another cell sends the value to that cell without any error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5719-2-soma")>  _
    Public Property Q05A05121AA57192soma() As Decimal
        Get
            Return Me.q05A05121AA57192somaField
        End Get
        Set
            Me.q05A05121AA57192somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57192somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA57192somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA57192somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5719-3-soma")>  _
    Public Property Q05A05121AA57193soma() As Decimal
        Get
            Return Me.q05A05121AA57193somaField
        End Get
        Set
            ' Decimal addition keeps exact results: assigning 1200.10 + 300.05 stores 1500.15. A
            ' Double sum could carry binary rounding into the value.
            Me.q05A05121AA57193somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57193somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA57193somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA57193somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5719-4-soma")>  _
    Public Property Q05A05121AA57194soma() As Decimal
        Get
            Return Me.q05A05121AA57194somaField
        End Get
        Set
            Me.q05A05121AA57194somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This flag needs no parsing when read. The serializer sets it True whenever the A5719-4
    ''' element occurs, so an element holding "0" marks the cell present just as "75" does.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57194somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA57194somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA57194somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The attribute gives only an element name and no Namespace, so this name is matched in the
    ''' namespace used by the enclosing type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5719-5-soma")>  _
    Public Property Q05A05121AA57195soma() As Decimal
        Get
            Return Me.q05A05121AA57195somaField
        End Get
        Set
            Me.q05A05121AA57195somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57195somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA57195somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA57195somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5719-6-soma")>  _
    Public Property Q05A05121AA57196soma() As Decimal
        Get
            Return Me.q05A05121AA57196somaField
        End Get
        Set
            Me.q05A05121AA57196somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57196somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA57196somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA57196somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5719-7-soma")>  _
    Public Property Q05A05121AA57197soma() As Decimal
        Get
            Return Me.q05A05121AA57197somaField
        End Get
        Set
            Me.q05A05121AA57197somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57197somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA57197somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA57197somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter returns the bare number with no formatting. Separators, currency signs or fixed
    ''' decimal places for display must be added elsewhere, because the XML form stays plain digits
    ''' with a dot.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5719-8-soma")>  _
    Public Property Q05A05121AA57198soma() As Decimal
        Get
            Return Me.q05A05121AA57198somaField
        End Get
        Set
            Me.q05A05121AA57198somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57198somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA57198somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA57198somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning Decimal.MaxValue here succeeds, and the serializer writes all 29 of its digits.
    ''' This class checks no length or range rule for the filed format.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5719-9-soma")>  _
    Public Property Q05A05121AA57199soma() As Decimal
        Get
            Return Me.q05A05121AA57199somaField
        End Get
        Set
            Me.q05A05121AA57199somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57199somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA57199somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA57199somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5719-10-soma")>  _
    Public Property Q05A05121AA571910soma() As Decimal
        Get
            Return Me.q05A05121AA571910somaField
        End Get
        Set
            Me.q05A05121AA571910somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A caller that copies a cell between two AnexoASNCType objects must copy both value and flag.
    ''' Copying only Q05A05121AA571910soma into an object whose flag is False gives an output
    ''' without the element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA571910somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA571910somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA571910somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5719-11-soma")>  _
    Public Property Q05A05121AA571911soma() As Decimal
        Get
            Return Me.q05A05121AA571911somaField
        End Get
        Set
            Me.q05A05121AA571911somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA571911somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA571911somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA571911somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' In row A5720, columns 1 to 10 have no "-soma" suffix in their element names, but column 11
    ''' does. Element names for a row cannot be built from one pattern.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5720-1")>  _
    Public Property Q05A05121AA57201() As Decimal
        Get
            ' An input element named "Q05A-05121A-A5720-1-soma", formed on the pattern of rows
            ' A5718 and A5719, does not match this attribute. The serializer skips it as unknown,
            ' so this amount is not filled and Q05A05121AA57201Specified is not set to True by
            ' that read.
            Return Me.q05A05121AA57201Field
        End Get
        Set
            Me.q05A05121AA57201Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag name leaves out "soma" just as the element name does, so this pair is
    ''' Q05A05121AA57201 and Q05A05121AA57201Specified. Code that forms flag names by appending
    ''' "somaSpecified" to every cell would not find this one.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57201Specified() As Boolean
        Get
            Return Me.q05A05121AA57201FieldSpecified
        End Get
        Set
            Me.q05A05121AA57201FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5720-2")>  _
    Public Property Q05A05121AA57202() As Decimal
        Get
            Return Me.q05A05121AA57202Field
        End Get
        Set
            Me.q05A05121AA57202Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57202Specified() As Boolean
        Get
            Return Me.q05A05121AA57202FieldSpecified
        End Get
        Set
            Me.q05A05121AA57202FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5720-3")>  _
    Public Property Q05A05121AA57203() As Decimal
        Get
            Return Me.q05A05121AA57203Field
        End Get
        Set
            Me.q05A05121AA57203Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57203Specified() As Boolean
        Get
            Return Me.q05A05121AA57203FieldSpecified
        End Get
        Set
            Me.q05A05121AA57203FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5720-4")>  _
    Public Property Q05A05121AA57204() As Decimal
        Get
            Return Me.q05A05121AA57204Field
        End Get
        Set
            Me.q05A05121AA57204Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57204Specified() As Boolean
        Get
            Return Me.q05A05121AA57204FieldSpecified
        End Get
        Set
            Me.q05A05121AA57204FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Column 5 of this row still has no suffix: the element is "A5720-5", and the backing fields
    ''' q05A05121AA57205Field and q05A05121AA57205FieldSpecified carry no "soma" either.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5720-5")>  _
    Public Property Q05A05121AA57205() As Decimal
        Get
            Return Me.q05A05121AA57205Field
        End Get
        Set
            Me.q05A05121AA57205Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57205Specified() As Boolean
        Get
            Return Me.q05A05121AA57205FieldSpecified
        End Get
        Set
            Me.q05A05121AA57205FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5720-6")>  _
    Public Property Q05A05121AA57206() As Decimal
        Get
            Return Me.q05A05121AA57206Field
        End Get
        Set
            Me.q05A05121AA57206Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57206Specified() As Boolean
        Get
            Return Me.q05A05121AA57206FieldSpecified
        End Get
        Set
            Me.q05A05121AA57206FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5720-7")>  _
    Public Property Q05A05121AA57207() As Decimal
        Get
            Return Me.q05A05121AA57207Field
        End Get
        Set
            Me.q05A05121AA57207Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57207Specified() As Boolean
        Get
            Return Me.q05A05121AA57207FieldSpecified
        End Get
        Set
            Me.q05A05121AA57207FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5720-8")>  _
    Public Property Q05A05121AA57208() As Decimal
        Get
            Return Me.q05A05121AA57208Field
        End Get
        Set
            Me.q05A05121AA57208Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57208Specified() As Boolean
        Get
            Return Me.q05A05121AA57208FieldSpecified
        End Get
        Set
            Me.q05A05121AA57208FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter does not check the flag. It returns the stored A5720-9 amount even when
    ''' Q05A05121AA57209Specified is False, so code that reads values for its own use must check the
    ''' flag itself.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5720-9")>  _
    Public Property Q05A05121AA57209() As Decimal
        Get
            Return Me.q05A05121AA57209Field
        End Get
        Set
            Me.q05A05121AA57209Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57209Specified() As Boolean
        Get
            Return Me.q05A05121AA57209FieldSpecified
        End Get
        Set
            Me.q05A05121AA57209FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5720-10")>  _
    Public Property Q05A05121AA572010() As Decimal
        Get
            Return Me.q05A05121AA572010Field
        End Get
        Set
            Me.q05A05121AA572010Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA572010Specified() As Boolean
        Get
            Return Me.q05A05121AA572010FieldSpecified
        End Get
        Set
            Me.q05A05121AA572010FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Column 11 of row A5720 carries the "-soma" suffix, unlike columns 1 to 10 of the same row.
    ''' The Specified flag below governs it the same way as for the other cells.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5720-11-soma")>  _
    Public Property Q05A05121AA572011soma() As Decimal
        Get
            Return Me.q05A05121AA572011somaField
        End Get
        Set
            Me.q05A05121AA572011somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This flag's name ends in "somaSpecified", while the flags for columns 1 to 10 of the same
    ''' row end in "Specified" alone. The serializer pairs each flag with its own amount property by
    ''' name, so both forms work.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA572011somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA572011somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA572011somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' In row A5721, the declarations go from column 4 straight to "A5721-11-soma", unlike rows
    ''' A5720 and A5722, which list columns 1 to 10.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5721-1")>  _
    Public Property Q05A05121AA57211() As Decimal
        Get
            ' The column-1 amount of row A5721 strips to Q05A05121AA57211. Keep it apart from
            ' Q05A05121AA572111soma, whose element name ends in "-soma" and which holds column 11.
            Return Me.q05A05121AA57211Field
        End Get
        Set
            Me.q05A05121AA57211Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57211Specified() As Boolean
        Get
            Return Me.q05A05121AA57211FieldSpecified
        End Get
        Set
            Me.q05A05121AA57211FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5721-2")>  _
    Public Property Q05A05121AA57212() As Decimal
        Get
            Return Me.q05A05121AA57212Field
        End Get
        Set
            Me.q05A05121AA57212Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57212Specified() As Boolean
        Get
            Return Me.q05A05121AA57212FieldSpecified
        End Get
        Set
            Me.q05A05121AA57212FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5721-3")>  _
    Public Property Q05A05121AA57213() As Decimal
        Get
            Return Me.q05A05121AA57213Field
        End Get
        Set
            Me.q05A05121AA57213Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57213Specified() As Boolean
        Get
            Return Me.q05A05121AA57213FieldSpecified
        End Get
        Set
            Me.q05A05121AA57213FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5721-4")>  _
    Public Property Q05A05121AA57214() As Decimal
        Get
            Return Me.q05A05121AA57214Field
        End Get
        Set
            Me.q05A05121AA57214Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57214Specified() As Boolean
        Get
            ' The flag's setter accepts any Boolean, whatever the amount holds. True with an
            ' amount that was never assigned is a valid state, and the output then contains the
            ' field's current value.
            Return Me.q05A05121AA57214FieldSpecified
        End Get
        Set
            Me.q05A05121AA57214FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This property name reads like column 111, but the attribute maps it to "A5721-11-soma",
    ''' column 11 of row A5721.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5721-11-soma")>  _
    Public Property Q05A05121AA572111soma() As Decimal
        Get
            ' Reading the A5721-11-soma element fills this field and, through the flag's setter,
            ' q05A05121AA572111somaFieldSpecified. The two backing fields change together only
            ' during Deserialize, not when a caller assigns the amount.
            Return Me.q05A05121AA572111somaField
        End Get
        Set
            Me.q05A05121AA572111somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA572111somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA572111somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA572111somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row A5722 follows the A5720 layout: columns 1 to 10 without a suffix, then "-11-soma". Each
    ''' value keeps its own Specified flag, so a cell can be written while its neighbours are left
    ''' out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5722-1")>  _
    Public Property Q05A05121AA57221() As Decimal
        Get
            ' Because Decimal keeps trailing zeros, a caller that assigns 1500 and one that
            ' assigns 1500.00 produce different text for A5722-1, "1500" and "1500.00", although
            ' the two values compare equal.
            Return Me.q05A05121AA57221Field
        End Get
        Set
            Me.q05A05121AA57221Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57221Specified() As Boolean
        Get
            Return Me.q05A05121AA57221FieldSpecified
        End Get
        Set
            Me.q05A05121AA57221FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5722-2")>  _
    Public Property Q05A05121AA57222() As Decimal
        Get
            Return Me.q05A05121AA57222Field
        End Get
        Set
            Me.q05A05121AA57222Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57222Specified() As Boolean
        Get
            Return Me.q05A05121AA57222FieldSpecified
        End Get
        Set
            Me.q05A05121AA57222FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5722-3")>  _
    Public Property Q05A05121AA57223() As Decimal
        Get
            Return Me.q05A05121AA57223Field
        End Get
        Set
            Me.q05A05121AA57223Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57223Specified() As Boolean
        Get
            Return Me.q05A05121AA57223FieldSpecified
        End Get
        Set
            Me.q05A05121AA57223FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A read-modify-write through this property, such as adding 10 to the current A5722-4 amount,
    ''' uses one getter call and one setter call and leaves the flag as it was. A cell whose flag is
    ''' False stays out of the output after the update.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5722-4")>  _
    Public Property Q05A05121AA57224() As Decimal
        Get
            Return Me.q05A05121AA57224Field
        End Get
        Set
            Me.q05A05121AA57224Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57224Specified() As Boolean
        Get
            Return Me.q05A05121AA57224FieldSpecified
        End Get
        Set
            Me.q05A05121AA57224FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5722-5")>  _
    Public Property Q05A05121AA57225() As Decimal
        Get
            Return Me.q05A05121AA57225Field
        End Get
        Set
            Me.q05A05121AA57225Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57225Specified() As Boolean
        Get
            Return Me.q05A05121AA57225FieldSpecified
        End Get
        Set
            Me.q05A05121AA57225FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5722-6")>  _
    Public Property Q05A05121AA57226() As Decimal
        Get
            Return Me.q05A05121AA57226Field
        End Get
        Set
            Me.q05A05121AA57226Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57226Specified() As Boolean
        Get
            Return Me.q05A05121AA57226FieldSpecified
        End Get
        Set
            Me.q05A05121AA57226FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A missing A5722-7 element raises no error on Deserialize. The serializer treats each element
    ''' here as optional and simply does not call this pair's setters.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5722-7")>  _
    Public Property Q05A05121AA57227() As Decimal
        Get
            Return Me.q05A05121AA57227Field
        End Get
        Set
            Me.q05A05121AA57227Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57227Specified() As Boolean
        Get
            Return Me.q05A05121AA57227FieldSpecified
        End Get
        Set
            Me.q05A05121AA57227FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5722-8")>  _
    Public Property Q05A05121AA57228() As Decimal
        Get
            Return Me.q05A05121AA57228Field
        End Get
        Set
            Me.q05A05121AA57228Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57228Specified() As Boolean
        Get
            Return Me.q05A05121AA57228FieldSpecified
        End Get
        Set
            Me.q05A05121AA57228FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The match is on the whole element string. A5722 and A5723 names differ only in the row part,
    ''' so an input "A5723-9" element never fills this A5722-9 property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5722-9")>  _
    Public Property Q05A05121AA57229() As Decimal
        Get
            Return Me.q05A05121AA57229Field
        End Get
        Set
            Me.q05A05121AA57229Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57229Specified() As Boolean
        Get
            Return Me.q05A05121AA57229FieldSpecified
        End Get
        Set
            Me.q05A05121AA57229FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5722-10")>  _
    Public Property Q05A05121AA572210() As Decimal
        Get
            Return Me.q05A05121AA572210Field
        End Get
        Set
            Me.q05A05121AA572210Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA572210Specified() As Boolean
        Get
            Return Me.q05A05121AA572210FieldSpecified
        End Get
        Set
            Me.q05A05121AA572210FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row A5722 ends with the suffixed column 11, the same as A5720. To the serializer, suffixed
    ''' and unsuffixed cells are alike, since each name is only a string to match.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5722-11-soma")>  _
    Public Property Q05A05121AA572211soma() As Decimal
        Get
            Return Me.q05A05121AA572211somaField
        End Get
        Set
            Me.q05A05121AA572211somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA572211somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA572211somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA572211somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row A5723 uses the same layout as A5722. The element names differ only in the row part, so
    ''' copying a neighbouring pair must update both the attribute string and the backing fields for
    ''' value and flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5723-1")>  _
    Public Property Q05A05121AA57231() As Decimal
        Get
            Return Me.q05A05121AA57231Field
        End Get
        Set
            Me.q05A05121AA57231Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57231Specified() As Boolean
        Get
            Return Me.q05A05121AA57231FieldSpecified
        End Get
        Set
            Me.q05A05121AA57231FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5723-2")>  _
    Public Property Q05A05121AA57232() As Decimal
        Get
            Return Me.q05A05121AA57232Field
        End Get
        Set
            Me.q05A05121AA57232Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57232Specified() As Boolean
        Get
            Return Me.q05A05121AA57232FieldSpecified
        End Get
        Set
            Me.q05A05121AA57232FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5723-3")>  _
    Public Property Q05A05121AA57233() As Decimal
        Get
            Return Me.q05A05121AA57233Field
        End Get
        Set
            Me.q05A05121AA57233Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57233Specified() As Boolean
        Get
            Return Me.q05A05121AA57233FieldSpecified
        End Get
        Set
            Me.q05A05121AA57233FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5723-4")>  _
    Public Property Q05A05121AA57234() As Decimal
        Get
            Return Me.q05A05121AA57234Field
        End Get
        Set
            Me.q05A05121AA57234Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57234Specified() As Boolean
        Get
            Return Me.q05A05121AA57234FieldSpecified
        End Get
        Set
            Me.q05A05121AA57234FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5723-5")>  _
    Public Property Q05A05121AA57235() As Decimal
        Get
            Return Me.q05A05121AA57235Field
        End Get
        Set
            Me.q05A05121AA57235Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57235Specified() As Boolean
        Get
            Return Me.q05A05121AA57235FieldSpecified
        End Get
        Set
            Me.q05A05121AA57235FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5723-6")>  _
    Public Property Q05A05121AA57236() As Decimal
        Get
            Return Me.q05A05121AA57236Field
        End Get
        Set
            Me.q05A05121AA57236Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57236Specified() As Boolean
        Get
            Return Me.q05A05121AA57236FieldSpecified
        End Get
        Set
            Me.q05A05121AA57236FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5723-7")>  _
    Public Property Q05A05121AA57237() As Decimal
        Get
            Return Me.q05A05121AA57237Field
        End Get
        Set
            Me.q05A05121AA57237Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57237Specified() As Boolean
        Get
            Return Me.q05A05121AA57237FieldSpecified
        End Get
        Set
            Me.q05A05121AA57237FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5723-8")>  _
    Public Property Q05A05121AA57238() As Decimal
        Get
            Return Me.q05A05121AA57238Field
        End Get
        Set
            Me.q05A05121AA57238Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57238Specified() As Boolean
        Get
            Return Me.q05A05121AA57238FieldSpecified
        End Get
        Set
            Me.q05A05121AA57238FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5723-9")>  _
    Public Property Q05A05121AA57239() As Decimal
        Get
            Return Me.q05A05121AA57239Field
        End Get
        Set
            Me.q05A05121AA57239Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57239Specified() As Boolean
        Get
            Return Me.q05A05121AA57239FieldSpecified
        End Get
        Set
            Me.q05A05121AA57239FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The amount is written with exactly the digits it holds. The serializer neither rounds nor
    ''' pads, so the decimal places that appear for A5723-10 are set by whatever the caller
    ''' assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5723-10")>  _
    Public Property Q05A05121AA572310() As Decimal
        Get
            Return Me.q05A05121AA572310Field
        End Get
        Set
            Me.q05A05121AA572310Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA572310Specified() As Boolean
        Get
            Return Me.q05A05121AA572310FieldSpecified
        End Get
        Set
            Me.q05A05121AA572310FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5723-11-soma")>  _
    Public Property Q05A05121AA572311soma() As Decimal
        Get
            Return Me.q05A05121AA572311somaField
        End Get
        Set
            Me.q05A05121AA572311somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Clearing the A5723-11-soma flag leaves the flags of columns 1 to 10 unchanged. Leaving the
    ''' whole row out of the output takes eleven separate flag assignments.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA572311somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA572311somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA572311somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal cannot be Nothing, so an amount that was never read or set is 0. Only the Specified
    ''' flag tells a missing cell apart from a real zero. Text in this element that is not a valid
    ''' decimal, including an empty element, makes Deserialize throw instead of reading 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5724-1-soma")>  _
    Public Property Q05A05121AA57241soma() As Decimal
        Get
            Return Me.q05A05121AA57241somaField
        End Get
        Set
            ' The setter changes only the amount. A value assigned here after Deserialize replaces
            ' the one read from input, and the flag keeps whatever state the read left it in.
            Me.q05A05121AA57241somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57241somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA57241somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA57241somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Every column of row A5724 uses the "-soma" suffix, from column 1 on, the same as rows A5718
    ''' and A5719 above.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5724-2-soma")>  _
    Public Property Q05A05121AA57242soma() As Decimal
        Get
            Return Me.q05A05121AA57242somaField
        End Get
        Set
            Me.q05A05121AA57242somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57242somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA57242somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA57242somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5724-3-soma")>  _
    Public Property Q05A05121AA57243soma() As Decimal
        Get
            Return Me.q05A05121AA57243somaField
        End Get
        Set
            Me.q05A05121AA57243somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57243somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA57243somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA57243somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Multiplying stored amounts can produce more places than wanted: a rate of 0.23 times 100.15
    ''' gives 23.0345, and this setter stores all four decimal places.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5724-4-soma")>  _
    Public Property Q05A05121AA57244soma() As Decimal
        Get
            Return Me.q05A05121AA57244somaField
        End Get
        Set
            Me.q05A05121AA57244somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57244somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA57244somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA57244somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5724-5-soma")>  _
    Public Property Q05A05121AA57245soma() As Decimal
        Get
            ' Any rounding has to happen before the setter, and the rounding mode matters.
            ' Math.Round(2.345D, 2) gives 2.34 under the default banker's rounding, while
            ' MidpointRounding.AwayFromZero gives 2.35.
            Return Me.q05A05121AA57245somaField
        End Get
        Set
            Me.q05A05121AA57245somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57245somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA57245somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA57245somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5724-6-soma")>  _
    Public Property Q05A05121AA57246soma() As Decimal
        Get
            Return Me.q05A05121AA57246somaField
        End Get
        Set
            Me.q05A05121AA57246somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57246somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA57246somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA57246somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter returns the same number on each call until the setter runs again. No calculation
    ''' or caching stands behind it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5724-7-soma")>  _
    Public Property Q05A05121AA57247soma() As Decimal
        Get
            Return Me.q05A05121AA57247somaField
        End Get
        Set
            Me.q05A05121AA57247somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57247somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA57247somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA57247somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5724-8-soma")>  _
    Public Property Q05A05121AA57248soma() As Decimal
        Get
            Return Me.q05A05121AA57248somaField
        End Get
        Set
            Me.q05A05121AA57248somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57248somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA57248somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA57248somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Column 9 of A5724 strips to Q05A05121AA57249soma and column 10 to Q05A05121AA572410soma.
    ''' Only the column digits "9" and "10" tell the two names apart, so check the attribute string
    ''' when editing either one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5724-9-soma")>  _
    Public Property Q05A05121AA57249soma() As Decimal
        Get
            Return Me.q05A05121AA57249somaField
        End Get
        Set
            Me.q05A05121AA57249somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57249somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA57249somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA57249somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Column 10 of row A5724 follows the same rule. The amount is written only when
    ''' Q05A05121AA572410somaSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5724-10-soma")>  _
    Public Property Q05A05121AA572410soma() As Decimal
        Get
            ' The value this getter returns when Serialize runs is the text that appears in the
            ' A5724-10 element.
            Return Me.q05A05121AA572410somaField
        End Get
        Set
            ' Like every setter in this file, this one assigns a single backing field, here
            ' q05A05121AA572410somaField, and touches no other state.
            Me.q05A05121AA572410somaField = value
        End Set
    End Property
    
End Class
