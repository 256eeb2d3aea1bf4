' Maps a long run of decimal entries onto XML elements for System.Xml.Serialization.XmlSerializer.
' Each public Decimal property is bound to one hyphenated element name through its
' XmlElementAttribute. Each value property has a Boolean partner whose name is the same plus
' "Specified" and which is marked XmlIgnore. The serializer reads that partner to decide whether
' to write the element, and sets it to True when it reads one, so an absent entry can be told
' apart from an entry holding zero. Nothing in either property links the pair: each accessor
' touches only its own backing field, so callers that assign a value must also set the flag
' themselves.
Partial Public Class AnexoASNCType

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52047Specified() As Boolean
        Get
            ' Returns the stored flag as is. XmlSerializer calls this getter before it writes the
            ' paired value. When it returns False, the element is left out of the output entirely,
            ' whatever number the value property holds.
            Return Me.q04BA52047FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' XmlSerializer calls this setter with True when it reads the paired element. A caller
            ' building a document by hand has to call it too, because assigning the value never
            ' touches this field.
            Me.q04BA52047FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5204-8")> _
    Public Property Q04BA52048() As Decimal
        Get
            ' Returns 0D when the instance was created fresh, or when the element "Q04B-A5204-8"
            ' was absent from the XML that was read. Check Q04BA52048Specified to tell an absent
            ' entry from a real zero.
            Return Me.q04BA52048Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the number without setting Q04BA52048Specified. For example, assigning 250.75
            ' and then serializing produces no "Q04B-A5204-8" element, because the flag still
            ' holds its default of False.
            Me.q04BA52048Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52048Specified() As Boolean
        Get
            ' XmlIgnoreAttribute keeps this flag from becoming an XML element of its own.
            ' XmlSerializer finds it only by the naming rule: value property name plus
            ' "Specified". Renaming either property of the pair breaks the link silently.
            Return Me.q04BA52048FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting this to False on an object that was read from XML drops "Q04B-A5204-8" on
            ' the next write. Q04BA52048 keeps its number and can still be read in code.
            Me.q04BA52048FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5204-9")> _
    Public Property Q04BA52049() As Decimal
        Get
            ' The hyphenated name "Q04B-A5204-9" cannot be a Visual Basic identifier. The
            ' attribute therefore carries the real element name, and the property name is that
            ' string with the hyphens removed.
            Return Me.q04BA52049Field
        End Get
        Set(ByVal value As Decimal)
            ' No range or sign check is made here. A negative value such as -3.5 is stored and
            ' later written just like a positive one.
            Me.q04BA52049Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52049Specified() As Boolean
        Get
            Return Me.q04BA52049FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting True while Q04BA52049 was never assigned makes the serializer write
            ' "Q04B-A5204-9" with the value 0. That is an explicit zero, not an omitted entry.
            Me.q04BA52049FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5204-10")> _
    Public Property Q04BA520410() As Decimal
        Get
            ' The name "Q04B-A5204-10" turns into Q04BA520410 once its two hyphens are dropped.
            ' The trailing "10" is simply part of that identifier, not a separate index.
            Return Me.q04BA520410Field
        End Get
        Set(ByVal value As Decimal)
            ' Text in "Q04B-A5204-10" that is not a valid decimal makes XmlSerializer throw while
            ' reading, before this setter runs. The setter therefore only ever receives an already
            ' parsed Decimal.
            Me.q04BA520410Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA520410Specified() As Boolean
        Get
            Return Me.q04BA520410FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' XmlSerializer sets this flag to True after a successful read of "Q04B-A5204-10". A
            ' document read and then written again reproduces the element only while this flag
            ' stays True.
            Me.q04BA520410FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5204-11")> _
    Public Property Q04BA520411() As Decimal
        Get
            ' Renaming this property does not change the XML, since the element name is fixed by
            ' the attribute string. Only the paired flag must be renamed with it to keep the
            ' "Specified" match.
            Return Me.q04BA520411Field
        End Get
        Set(ByVal value As Decimal)
            ' The value is kept exactly as passed. Decimal holds up to 28 or 29 significant
            ' digits, so a value such as 1234567.89 is stored without binary rounding.
            Me.q04BA520411Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA520411Specified() As Boolean
        Get
            Return Me.q04BA520411FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The Boolean field defaults to False. An instance that was neither read from XML nor
            ' touched by this setter therefore omits "Q04B-A5204-11" when written.
            Me.q04BA520411FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5204-12-soma")> _
    Public Property Q04BA520412soma() As Decimal
        Get
            ' The "-soma" entry is a value of its own, with its own element and flag. Reading it
            ' never combines the entries 8 through 11 of group 5204.
            Return Me.q04BA520412somaField
        End Get
        Set(ByVal value As Decimal)
            ' Stores the given number as is; nothing here recomputes it from the sibling entries.
            ' If entries 8 to 11 each hold 10 and this is never set, it still reads 0D, not 40.
            Me.q04BA520412somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA520412somaSpecified() As Boolean
        Get
            ' Because a soma value can be left out separately, a document can carry the detail
            ' entries without the total, or the other way round. The serializer follows this flag
            ' alone.
            Return Me.q04BA520412somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' A caller that fills the -soma value must set this to True. Otherwise the total is
            ' held in memory but never reaches the "Q04B-A5204-12-soma" element.
            Me.q04BA520412somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5205-1")> _
    Public Property Q04BA52051() As Decimal
        Get
            ' Opens group 5205, which runs from entry 1 through 11 and ends with a -soma entry.
            ' Each entry follows the same value-and-flag pattern as the pairs above.
            Return Me.q04BA52051Field
        End Get
        Set(ByVal value As Decimal)
            ' Changing the attribute string above this property changes the XML contract.
            ' Documents that still use the old name "Q04B-A5205-1" would then be read with this
            ' value left at 0 and its flag False.
            Me.q04BA52051Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52051Specified() As Boolean
        Get
            Return Me.q04BA52051FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' XML element names are case-sensitive. Only an element spelled exactly "Q04B-A5205-1"
            ' sets this flag during reading.
            Me.q04BA52051FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5205-2")> _
    Public Property Q04BA52052() As Decimal
        Get
            ' A value read as 0 with Q04BA52052Specified True means the document held an explicit
            ' zero. Read as 0 with the flag False, it means the element was missing.
            Return Me.q04BA52052Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning here after deserialization replaces the number but keeps whatever flag the
            ' reader set. A value that arrived as present stays present.
            Me.q04BA52052Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52052Specified() As Boolean
        Get
            Return Me.q04BA52052FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Clearing this flag is the only way, within this pair, to omit the entry on output.
            ' Resetting Q04BA52052 to 0 instead writes an element holding 0.
            Me.q04BA52052FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5205-3")> _
    Public Property Q04BA52053() As Decimal
        Get
            Return Me.q04BA52053Field
        End Get
        Set(ByVal value As Decimal)
            ' Values too large for Decimal in "Q04B-A5205-3" fail during XML reading. This setter
            ' therefore never sees an overflowing number from the serializer.
            Me.q04BA52053Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52053Specified() As Boolean
        Get
            Return Me.q04BA52053FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Each flag belongs to exactly one value property. Setting this one has no effect on
            ' the 5205-3 value's neighbours, even though they share the group.
            Me.q04BA52053FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5205-4")> _
    Public Property Q04BA52054() As Decimal
        Get
            Return Me.q04BA52054Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the number as given. Scaling, such as converting cents to units, would have
            ' to happen in the caller, since this setter passes nothing through any conversion.
            Me.q04BA52054Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52054Specified() As Boolean
        Get
            Return Me.q04BA52054FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer writes "Q04B-A5205-4" only when this returns True at the moment of
            ' writing. Changes made after a write do not affect output already produced.
            Me.q04BA52054FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5205-5")> _
    Public Property Q04BA52055() As Decimal
        Get
            Return Me.q04BA52055Field
        End Get
        Set(ByVal value As Decimal)
            ' Like every value setter in this class, this one accepts zero, negative and
            ' fractional numbers alike, with no validation.
            Me.q04BA52055Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52055Specified() As Boolean
        Get
            Return Me.q04BA52055FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' When the element is absent on read, this setter is never called, so the flag keeps
            ' whatever it held before. For a fresh instance, that is False.
            Me.q04BA52055FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5205-6")> _
    Public Property Q04BA52056() As Decimal
        Get
            Return Me.q04BA52056Field
        End Get
        Set(ByVal value As Decimal)
            ' The property name Q04BA52056 is derived from "Q04B-A5205-6" by dropping hyphens.
            ' Code that looks entries up by element name must use the attribute string, not this
            ' identifier.
            Me.q04BA52056Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52056Specified() As Boolean
        Get
            Return Me.q04BA52056FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Copying the pair to another instance needs both properties. Copying only the value
            ' leaves the target's flag False, so the entry disappears on output.
            Me.q04BA52056FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5205-7")> _
    Public Property Q04BA52057() As Decimal
        Get
            Return Me.q04BA52057Field
        End Get
        Set(ByVal value As Decimal)
            ' Setting the value, then setting Q04BA52057Specified to True, in either order, gives
            ' the same result. The serializer only reads both fields at write time.
            Me.q04BA52057Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52057Specified() As Boolean
        Get
            Return Me.q04BA52057FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Leaving this False while Q04BA52057 holds data is how an entry is held back from
            ' output without losing its number.
            Me.q04BA52057FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5205-8")> _
    Public Property Q04BA52058() As Decimal
        Get
            Return Me.q04BA52058Field
        End Get
        Set(ByVal value As Decimal)
            ' A default Decimal of 0D here is indistinguishable from an assigned zero; only the
            ' flag records whether the entry was supplied.
            Me.q04BA52058Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52058Specified() As Boolean
        Get
            Return Me.q04BA52058FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' XmlSerializer calls this setter only when reading. Serializing to XML reads the flag
            ' but never writes to it.
            Me.q04BA52058FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5205-9")> _
    Public Property Q04BA52059() As Decimal
        Get
            Return Me.q04BA52059Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the number in its own field. No other property of this class reads that
            ' field, so it can be changed freely without side effects.
            Me.q04BA52059Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52059Specified() As Boolean
        Get
            Return Me.q04BA52059FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The pairing by name means a typo in a flag property's name would compile fine, but
            ' the serializer would then always write the element.
            Me.q04BA52059FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5205-10")> _
    Public Property Q04BA520510() As Decimal
        Get
            ' Entry "Q04B-A5205-10" maps to Q04BA520510. Its name shares the digits "5205" with
            ' the group, then "10" for the entry within it.
            Return Me.q04BA520510Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter runs once during deserialization with the parsed element text, and may
            ' then be called any number of times by callers; the last write wins.
            Me.q04BA520510Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA520510Specified() As Boolean
        Get
            Return Me.q04BA520510FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' True here with the value left at its default writes "Q04B-A5205-10" as zero. That
            ' output is valid but may read as a real figure.
            Me.q04BA520510FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5205-11")> _
    Public Property Q04BA520511() As Decimal
        Get
            Return Me.q04BA520511Field
        End Get
        Set(ByVal value As Decimal)
            ' Holds entry 11 of group 5205, the last numbered entry before that group's total.
            Me.q04BA520511Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA520511Specified() As Boolean
        Get
            Return Me.q04BA520511FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Resetting this to False before a write is enough to suppress "Q04B-A5205-11"; the
            ' stored value need not be cleared.
            Me.q04BA520511FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5205-12-soma")> _
    Public Property Q04BA520512soma() As Decimal
        Get
            ' Returns the stored total for group 5205. It is never derived from Q04BA52051 to
            ' Q04BA520511 by this getter.
            Return Me.q04BA520512somaField
        End Get
        Set(ByVal value As Decimal)
            ' If entries 1 to 11 are 5 each and the caller wants a total of 55 in the XML, the
            ' caller must compute 55, assign it here, and set Q04BA520512somaSpecified.
            Me.q04BA520512somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA520512somaSpecified() As Boolean
        Get
            Return Me.q04BA520512somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The soma flag is set independently of the entry flags. A group can be written with
            ' every entry but no total, or with a total alone.
            Me.q04BA520512somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5206-1")> _
    Public Property Q04BA52061() As Decimal
        Get
            ' Opens group 6, laid out like group 5205. The entries run 1 through 11 under element
            ' names "Q04B-A5206-n", followed by a -soma total.
            Return Me.q04BA52061Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning a value read from a form or database here does not mark it present; the
            ' matching flag assignment must follow for it to serialize.
            Me.q04BA52061Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52061Specified() As Boolean
        Get
            Return Me.q04BA52061FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set to True by XmlSerializer when "Q04B-A5206-1" is found, even if its content is
            ' "0".
            Me.q04BA52061FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5206-2")> _
    Public Property Q04BA52062() As Decimal
        Get
            Return Me.q04BA52062Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the number unchanged. Callers relying on a fixed number of decimal places
            ' must round before assigning.
            Me.q04BA52062Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52062Specified() As Boolean
        Get
            Return Me.q04BA52062FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' False by default, so an instance filled only through value setters writes none of
            ' the 5206 elements.
            Me.q04BA52062FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5206-3")> _
    Public Property Q04BA52063() As Decimal
        Get
            Return Me.q04BA52063Field
        End Get
        Set(ByVal value As Decimal)
            ' Each value setter here is independent. Assigning entry 3 never changes entry 2 or
            ' the group's -soma total.
            Me.q04BA52063Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52063Specified() As Boolean
        Get
            Return Me.q04BA52063FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The flag's XmlIgnoreAttribute means renaming the property changes no element name.
            ' It does break the serializer's match with Q04BA52063, though.
            Me.q04BA52063FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5206-4")> _
    Public Property Q04BA52064() As Decimal
        Get
            Return Me.q04BA52064Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores a value for "Q04B-A5206-4"; writing it out depends on Q04BA52064Specified at
            ' that later moment.
            Me.q04BA52064Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52064Specified() As Boolean
        Get
            Return Me.q04BA52064FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' A True flag from an earlier read stays True after the value is overwritten, so the
            ' new number is written.
            Me.q04BA52064FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5206-5")> _
    Public Property Q04BA52065() As Decimal
        Get
            Return Me.q04BA52065Field
        End Get
        Set(ByVal value As Decimal)
            ' Accepts any Decimal, from Decimal.MinValue to Decimal.MaxValue, without clamping.
            Me.q04BA52065Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52065Specified() As Boolean
        Get
            Return Me.q04BA52065FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Only this flag, not the value, decides whether "Q04B-A5206-5" appears in the output.
            Me.q04BA52065FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5206-6")> _
    Public Property Q04BA52066() As Decimal
        Get
            Return Me.q04BA52066Field
        End Get
        Set(ByVal value As Decimal)
            ' Entry 6 of group 5206 is held in its own field and flag, like every other entry in
            ' the class.
            Me.q04BA52066Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52066Specified() As Boolean
        Get
            Return Me.q04BA52066FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Clearing the flag while keeping the value allows an entry to be restored later by
            ' setting the flag back to True.
            Me.q04BA52066FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5206-7")> _
    Public Property Q04BA52067() As Decimal
        Get
            Return Me.q04BA52067Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores entry 7 as passed. Missing input should be signalled through the flag, not
            ' through a sentinel number such as -1.
            Me.q04BA52067Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52067Specified() As Boolean
        Get
            Return Me.q04BA52067FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set by the serializer on reading "Q04B-A5206-7". A document lacking that element
            ' leaves the flag untouched.
            Me.q04BA52067FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5206-8")> _
    Public Property Q04BA52068() As Decimal
        Get
            Return Me.q04BA52068Field
        End Get
        Set(ByVal value As Decimal)
            ' Entry 8 of group 5206, with the element name "Q04B-A5206-8" fixed by the attribute
            ' above the property.
            Me.q04BA52068Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52068Specified() As Boolean
        Get
            Return Me.q04BA52068FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Must be True at write time for entry 8 to appear; the order relative to assigning
            ' the value does not matter.
            Me.q04BA52068FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5206-9")> _
    Public Property Q04BA52069() As Decimal
        Get
            Return Me.q04BA52069Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores entry 9 without any check. A zero assigned here is written out only if the
            ' paired flag is True.
            Me.q04BA52069Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52069Specified() As Boolean
        Get
            Return Me.q04BA52069FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' False after construction, so entry 9 is omitted unless it was read from XML or the
            ' flag was set explicitly.
            Me.q04BA52069FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5206-10")> _
    Public Property Q04BA520610() As Decimal
        Get
            Return Me.q04BA520610Field
        End Get
        Set(ByVal value As Decimal)
            ' Entry "Q04B-A5206-10" maps to Q04BA520610 by dropping hyphens. The same pattern
            ' gives Q04BA520510 and Q04BA520710 in the neighbouring groups.
            Me.q04BA520610Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA520610Specified() As Boolean
        Get
            Return Me.q04BA520610FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Each of the analogous -10 flags in other groups is separate; setting this one
            ' affects group 5206 only.
            Me.q04BA520610FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5206-11")> _
    Public Property Q04BA520611() As Decimal
        Get
            Return Me.q04BA520611Field
        End Get
        Set(ByVal value As Decimal)
            ' Holds the last numbered entry of group 5206.
            Me.q04BA520611Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA520611Specified() As Boolean
        Get
            Return Me.q04BA520611FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Suppresses "Q04B-A5206-11" on write while False, regardless of the stored number.
            Me.q04BA520611FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5206-12-soma")> _
    Public Property Q04BA520612soma() As Decimal
        Get
            Return Me.q04BA520612somaField
        End Get
        Set(ByVal value As Decimal)
            ' The group 5206 total is stored as given, with no recomputation from entries 1 to 11.
            Me.q04BA520612somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA520612somaSpecified() As Boolean
        Get
            Return Me.q04BA520612somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The total is written only when this flag is True, independently of the entry flags
            ' in the group.
            Me.q04BA520612somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5207-1")> _
    Public Property Q04BA52071() As Decimal
        Get
            ' Group 5207 starts here with the same eleven entries and -soma total as groups 5205
            ' and 5206.
            Return Me.q04BA52071Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores entry 1 of group 5207; the value is invisible in XML until
            ' Q04BA52071Specified is True.
            Me.q04BA52071Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52071Specified() As Boolean
        Get
            Return Me.q04BA52071FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set to True by XmlSerializer on reading "Q04B-A5207-1"; otherwise only callers
            ' change it.
            Me.q04BA52071FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5207-2")> _
    Public Property Q04BA52072() As Decimal
        Get
            Return Me.q04BA52072Field
        End Get
        Set(ByVal value As Decimal)
            ' Element "Q04B-A5207-2" maps here. A misspelt element in input, such as a missing
            ' hyphen, is not matched and leaves this at 0D.
            Me.q04BA52072Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52072Specified() As Boolean
        Get
            Return Me.q04BA52072FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA52072FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5207-3")> _
    Public Property Q04BA52073() As Decimal
        Get
            Return Me.q04BA52073Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores entry 3 as given; fractional values are kept at full Decimal precision.
            Me.q04BA52073Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52073Specified() As Boolean
        Get
            Return Me.q04BA52073FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting True with no value assigned writes 0 for entry 3.
            Me.q04BA52073FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5207-4")> _
    Public Property Q04BA52074() As Decimal
        Get
            Return Me.q04BA52074Field
        End Get
        Set(ByVal value As Decimal)
            ' Entry 4 of group 5207 is independent of all other fields in the class.
            Me.q04BA52074Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52074Specified() As Boolean
        Get
            Return Me.q04BA52074FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA52074FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5207-5")> _
    Public Property Q04BA52075() As Decimal
        Get
            Return Me.q04BA52075Field
        End Get
        Set(ByVal value As Decimal)
            ' Accepts negative numbers. Rules about signs, if any, are not enforced here.
            Me.q04BA52075Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52075Specified() As Boolean
        Get
            Return Me.q04BA52075FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer reads this before writing "Q04B-A5207-5" and omits the element when
            ' False.
            Me.q04BA52075FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5207-6")> _
    Public Property Q04BA52076() As Decimal
        Get
            Return Me.q04BA52076Field
        End Get
        Set(ByVal value As Decimal)
            ' Entry 6 of group 5207; as with every value setter, its flag must be set separately.
            Me.q04BA52076Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52076Specified() As Boolean
        Get
            Return Me.q04BA52076FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA52076FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5207-7")> _
    Public Property Q04BA52077() As Decimal
        Get
            Return Me.q04BA52077Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores entry 7. A value reset to 0 is still written while the flag remains True.
            Me.q04BA52077Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52077Specified() As Boolean
        Get
            Return Me.q04BA52077FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA52077FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5207-8")> _
    Public Property Q04BA52078() As Decimal
        Get
            Return Me.q04BA52078Field
        End Get
        Set(ByVal value As Decimal)
            ' Entry 8 of group 5207, with element "Q04B-A5207-8".
            Me.q04BA52078Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52078Specified() As Boolean
        Get
            Return Me.q04BA52078FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA52078FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5207-9")> _
    Public Property Q04BA52079() As Decimal
        Get
            Return Me.q04BA52079Field
        End Get
        Set(ByVal value As Decimal)
            ' Entry 9; invalid text in its element fails during XML reading, before this setter
            ' runs.
            Me.q04BA52079Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52079Specified() As Boolean
        Get
            Return Me.q04BA52079FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA52079FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5207-10")> _
    Public Property Q04BA520710() As Decimal
        Get
            Return Me.q04BA520710Field
        End Get
        Set(ByVal value As Decimal)
            ' "Q04B-A5207-10" maps to Q04BA520710; the property name is the element name without
            ' hyphens.
            Me.q04BA520710Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA520710Specified() As Boolean
        Get
            Return Me.q04BA520710FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA520710FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5207-11")> _
    Public Property Q04BA520711() As Decimal
        Get
            Return Me.q04BA520711Field
        End Get
        Set(ByVal value As Decimal)
            ' Last numbered entry of group 5207.
            Me.q04BA520711Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA520711Specified() As Boolean
        Get
            Return Me.q04BA520711FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA520711FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5207-12-soma")> _
    Public Property Q04BA520712soma() As Decimal
        Get
            Return Me.q04BA520712somaField
        End Get
        Set(ByVal value As Decimal)
            ' The group 5207 total is not summed from the entries; whatever the caller assigns is
            ' written.
            Me.q04BA520712somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA520712somaSpecified() As Boolean
        Get
            Return Me.q04BA520712somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Controls only whether "Q04B-A5207-12-soma" appears in output.
            Me.q04BA520712somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5208-1")> _
    Public Property Q04BA52081() As Decimal
        Get
            ' Group 5208 repeats the pattern of entries 1 through 11 plus a -soma total.
            Return Me.q04BA52081Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores entry 1 of group 5208 without touching Q04BA52081Specified.
            Me.q04BA52081Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52081Specified() As Boolean
        Get
            Return Me.q04BA52081FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA52081FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5208-2")> _
    Public Property Q04BA52082() As Decimal
        Get
            Return Me.q04BA52082Field
        End Get
        Set(ByVal value As Decimal)
            ' Entry 2 of group 5208 stays 0D after reading a document that lacks "Q04B-A5208-2".
            Me.q04BA52082Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52082Specified() As Boolean
        Get
            Return Me.q04BA52082FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA52082FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5208-3")> _
    Public Property Q04BA52083() As Decimal
        Get
            Return Me.q04BA52083Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores entry 3 as passed, with no rounding.
            Me.q04BA52083Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52083Specified() As Boolean
        Get
            Return Me.q04BA52083FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA52083FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5208-4")> _
    Public Property Q04BA52084() As Decimal
        Get
            Return Me.q04BA52084Field
        End Get
        Set(ByVal value As Decimal)
            ' Entry 4 of group 5208; pair it with its flag when filling data by hand.
            Me.q04BA52084Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52084Specified() As Boolean
        Get
            Return Me.q04BA52084FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA52084FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5208-5")> _
    Public Property Q04BA52085() As Decimal
        Get
            Return Me.q04BA52085Field
        End Get
        Set(ByVal value As Decimal)
            ' Entry 5 of group 5208 accepts any Decimal.
            Me.q04BA52085Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52085Specified() As Boolean
        Get
            Return Me.q04BA52085FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA52085FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5208-6")> _
    Public Property Q04BA52086() As Decimal
        Get
            Return Me.q04BA52086Field
        End Get
        Set(ByVal value As Decimal)
            ' Entry 6 of group 5208 is written only while its flag is True.
            Me.q04BA52086Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52086Specified() As Boolean
        Get
            Return Me.q04BA52086FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA52086FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5208-7")> _
    Public Property Q04BA52087() As Decimal
        Get
            Return Me.q04BA52087Field
        End Get
        Set(ByVal value As Decimal)
            ' Entry 7 of group 5208; the setter has no side effects beyond its own field.
            Me.q04BA52087Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52087Specified() As Boolean
        Get
            Return Me.q04BA52087FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA52087FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5208-8")> _
    Public Property Q04BA52088() As Decimal
        Get
            Return Me.q04BA52088Field
        End Get
        Set(ByVal value As Decimal)
            ' Entry 8 of group 5208 is mapped to element "Q04B-A5208-8".
            Me.q04BA52088Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52088Specified() As Boolean
        Get
            Return Me.q04BA52088FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA52088FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5208-9")> _
    Public Property Q04BA52089() As Decimal
        Get
            Return Me.q04BA52089Field
        End Get
        Set(ByVal value As Decimal)
            ' Entry 9 of group 5208; zero and absent are told apart only by the flag.
            Me.q04BA52089Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52089Specified() As Boolean
        Get
            Return Me.q04BA52089FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA52089FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5208-10")> _
    Public Property Q04BA520810() As Decimal
        Get
            Return Me.q04BA520810Field
        End Get
        Set(ByVal value As Decimal)
            ' "Q04B-A5208-10" maps here by dropping hyphens.
            Me.q04BA520810Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA520810Specified() As Boolean
        Get
            Return Me.q04BA520810FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA520810FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5208-11")> _
    Public Property Q04BA520811() As Decimal
        Get
            Return Me.q04BA520811Field
        End Get
        Set(ByVal value As Decimal)
            ' Last numbered entry of group 5208.
            Me.q04BA520811Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA520811Specified() As Boolean
        Get
            Return Me.q04BA520811FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA520811FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5208-12-soma")> _
    Public Property Q04BA520812soma() As Decimal
        Get
            Return Me.q04BA520812somaField
        End Get
        Set(ByVal value As Decimal)
            ' The group 5208 total is stored as given. With entries 2.5 and 7.5 and nothing
            ' assigned here, it still reads 0D, not 10.
            Me.q04BA520812somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA520812somaSpecified() As Boolean
        Get
            Return Me.q04BA520812somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA520812somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5209-1-soma")> _
    Public Property Q04BA52091soma() As Decimal
        Get
            ' Group 5209 holds only -soma entries, numbered 1 through 12, each with its own
            ' element and flag; there are no plain numbered entries in this group.
            Return Me.q04BA52091somaField
        End Get
        Set(ByVal value As Decimal)
            ' Stores "Q04B-A5209-1-soma" as given; it is not computed from group 5204 or any other
            ' group.
            Me.q04BA52091somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52091somaSpecified() As Boolean
        Get
            Return Me.q04BA52091somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set by the serializer when "Q04B-A5209-1-soma" is read.
            Me.q04BA52091somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5209-2-soma")> _
    Public Property Q04BA52092soma() As Decimal
        Get
            Return Me.q04BA52092somaField
        End Get
        Set(ByVal value As Decimal)
            ' Stores the second 5209 total without relating it to any other field.
            Me.q04BA52092somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52092somaSpecified() As Boolean
        Get
            Return Me.q04BA52092somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA52092somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5209-3-soma")> _
    Public Property Q04BA52093soma() As Decimal
        Get
            Return Me.q04BA52093somaField
        End Get
        Set(ByVal value As Decimal)
            ' Third 5209 total; the value is written only while its flag is True.
            Me.q04BA52093somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52093somaSpecified() As Boolean
        Get
            Return Me.q04BA52093somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA52093somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5209-4-soma")> _
    Public Property Q04BA52094soma() As Decimal
        Get
            Return Me.q04BA52094somaField
        End Get
        Set(ByVal value As Decimal)
            ' Fourth 5209 total, mapped to "Q04B-A5209-4-soma".
            Me.q04BA52094somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52094somaSpecified() As Boolean
        Get
            Return Me.q04BA52094somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA52094somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5209-5-soma")> _
    Public Property Q04BA52095soma() As Decimal
        Get
            Return Me.q04BA52095somaField
        End Get
        Set(ByVal value As Decimal)
            ' Fifth 5209 total; negative values are stored unchanged.
            Me.q04BA52095somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52095somaSpecified() As Boolean
        Get
            Return Me.q04BA52095somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA52095somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5209-6-soma")> _
    Public Property Q04BA52096soma() As Decimal
        Get
            Return Me.q04BA52096somaField
        End Get
        Set(ByVal value As Decimal)
            ' Sixth 5209 total; the caller sets the flag separately.
            Me.q04BA52096somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52096somaSpecified() As Boolean
        Get
            Return Me.q04BA52096somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA52096somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5209-7-soma")> _
    Public Property Q04BA52097soma() As Decimal
        Get
            Return Me.q04BA52097somaField
        End Get
        Set(ByVal value As Decimal)
            ' Seventh 5209 total, with no derivation from the entries of group 5207.
            Me.q04BA52097somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52097somaSpecified() As Boolean
        Get
            Return Me.q04BA52097somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA52097somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5209-8-soma")> _
    Public Property Q04BA52098soma() As Decimal
        Get
            Return Me.q04BA52098somaField
        End Get
        Set(ByVal value As Decimal)
            ' Eighth 5209 total; an absent element leaves this at 0D.
            Me.q04BA52098somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52098somaSpecified() As Boolean
        Get
            Return Me.q04BA52098somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA52098somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5209-9-soma")> _
    Public Property Q04BA52099soma() As Decimal
        Get
            Return Me.q04BA52099somaField
        End Get
        Set(ByVal value As Decimal)
            ' Ninth 5209 total, mapped to "Q04B-A5209-9-soma".
            Me.q04BA52099somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52099somaSpecified() As Boolean
        Get
            Return Me.q04BA52099somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA52099somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5209-10-soma")> _
    Public Property Q04BA520910soma() As Decimal
        Get
            Return Me.q04BA520910somaField
        End Get
        Set(ByVal value As Decimal)
            ' "Q04B-A5209-10-soma" maps to Q04BA520910soma: the hyphens go and the "soma" suffix
            ' stays.
            Me.q04BA520910somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA520910somaSpecified() As Boolean
        Get
            Return Me.q04BA520910somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA520910somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5209-11-soma")> _
    Public Property Q04BA520911soma() As Decimal
        Get
            Return Me.q04BA520911somaField
        End Get
        Set(ByVal value As Decimal)
            ' Eleventh 5209 total, stored as given.
            Me.q04BA520911somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA520911somaSpecified() As Boolean
        Get
            Return Me.q04BA520911somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA520911somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5209-12-soma")> _
    Public Property Q04BA520912soma() As Decimal
        Get
            Return Me.q04BA520912somaField
        End Get
        Set(ByVal value As Decimal)
            ' The twelfth 5209 total is its own value. Nothing in this setter adds up the other
            ' eleven.
            Me.q04BA520912somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA520912somaSpecified() As Boolean
        Get
            Return Me.q04BA520912somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Controls output of "Q04B-A5209-12-soma" only.
            Me.q04BA520912somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5210-11")> _
    Public Property Q04BA521011() As Decimal
        Get
            ' Group 5210 here holds only entry 11 and a -soma total, mapped to "Q04B-A5210-11" and
            ' "Q04B-A5210-12-soma".
            Return Me.q04BA521011Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores "Q04B-A5210-11" as passed; its name Q04BA521011 differs from
            ' Q04BA520110-style names only by digit position, so take care when typing it.
            Me.q04BA521011Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA521011Specified() As Boolean
        Get
            Return Me.q04BA521011FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA521011FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5210-12-soma")> _
    Public Property Q04BA521012soma() As Decimal
        Get
            Return Me.q04BA521012somaField
        End Get
        Set(ByVal value As Decimal)
            ' The group 5210 total is stored as given, not copied from Q04BA521011.
            Me.q04BA521012somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA521012somaSpecified() As Boolean
        Get
            Return Me.q04BA521012somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA521012somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5211-11-soma")> _
    Public Property Q04BA521111soma() As Decimal
        Get
            ' Group 5211 has only -soma entries 11 and 12, each paired with its own flag.
            Return Me.q04BA521111somaField
        End Get
        Set(ByVal value As Decimal)
            ' Stores "Q04B-A5211-11-soma" unchanged.
            Me.q04BA521111somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA521111somaSpecified() As Boolean
        Get
            Return Me.q04BA521111somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA521111somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5211-12-soma")> _
    Public Property Q04BA521112soma() As Decimal
        Get
            Return Me.q04BA521112somaField
        End Get
        Set(ByVal value As Decimal)
            ' Stores "Q04B-A5211-12-soma" unchanged; it is independent of the entry 11 total
            ' before it.
            Me.q04BA521112somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA521112somaSpecified() As Boolean
        Get
            Return Me.q04BA521112somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA521112somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5212-1")> _
    Public Property Q04BA52121() As Decimal
        Get
            ' Group 5212 holds plain entries 1 and 2, with no -soma total among these properties.
            Return Me.q04BA52121Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores "Q04B-A5212-1"; the serializer writes it only when Q04BA52121Specified is
            ' True.
            Me.q04BA52121Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52121Specified() As Boolean
        Get
            Return Me.q04BA52121FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04BA52121FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5212-2")> _
    Public Property Q04BA52122() As Decimal
        Get
            ' Entry 2 of group 5212 returns 0D when absent from the XML read.
            Return Me.q04BA52122Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores entry 2 of group 5212 without touching its flag.
            Me.q04BA52122Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52122Specified() As Boolean
        Get
            Return Me.q04BA52122FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set to True by XmlSerializer on reading "Q04B-A5212-2"; callers filling data by hand
            ' must set it themselves.
            Me.q04BA52122FieldSpecified = value
        End Set
    End Property

End Class
