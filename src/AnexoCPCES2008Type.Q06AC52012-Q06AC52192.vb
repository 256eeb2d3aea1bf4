' Maps a block of XML elements, Q06A-C5201-2 through Q06A-C5219-2, onto properties of
' AnexoCPCES2008Type so that XmlSerializer can read and write them. For each index from 5202 to
' 5219 there are three Short elements ending in -1-1, -1-2 and -1-3, and one Decimal element
' ending in -2. Index 5201 has only its -2 Decimal here. Each value property has a Boolean partner
' whose name adds Specified. The serializer checks that partner to decide whether to write the
' element, and sets it to True when it reads the element. Neither accessor touches the other, so
' callers must set a value and its flag together.
Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type

    ''' <summary>
    ''' The hyphenated name in the attribute is the XML contract, so the property name can change
    ''' without changing the output. Its Specified partner must be renamed with it, because
    ''' XmlSerializer pairs the two purely by name. Decimal output uses invariant formatting, so
    ''' 1234.50 is written as 1234.50, with a period and its trailing zero, under any thread
    ''' culture.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5201-2")>
    Public Property Q06AC52012() As Decimal
        Get
            ' Returns the stored amount even when Q06AC52012Specified is False. A caller reading
            ' an absent element therefore gets 0, not an error, so check the flag first to tell a
            ' real zero from a missing one.
            Return Me.q06AC52012Field
        End Get
        Set
            ' Assigning here leaves Q06AC52012Specified unchanged. Setting 15.75 on a new instance
            ' still produces no Q06A-C5201-2 element until the flag is set to True.
            Me.q06AC52012Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML itself. It serves only as the presence marker that
    ''' XmlSerializer consults for Q06AC52012.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52012Specified() As Boolean
        Get
            ' After deserialization this is True when a Q06A-C5201-2 element was read. It stays
            ' False when the element was absent, which leaves the amount at its default of 0.
            Return Me.q06AC52012FieldSpecified
        End Get
        Set
            ' Setting False while the amount is nonzero hides it from output without clearing it,
            ' so setting True later brings the same amount back.
            Me.q06AC52012FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Short limits this element to -32768 through 32767. A document carrying 40000 in
    ''' Q06A-C5202-1-1 makes XmlSerializer.Deserialize throw InvalidOperationException rather than
    ''' store a clipped value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5202-1-1")>
    Public Property Q06AC520211() As Short
        Get
            Return Me.q06AC520211Field
        End Get
        Set
            Me.q06AC520211Field = value
        End Set
    End Property

    ''' <summary>
    ''' With Q06AC520211 = 7 and this flag True, the output holds
    ''' &lt;Q06A-C5202-1-1&gt;7&lt;/Q06A-C5202-1-1&gt;. With the flag False, the same 7 produces no
    ''' element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC520211Specified() As Boolean
        Get
            Return Me.q06AC520211FieldSpecified
        End Get
        Set
            Me.q06AC520211FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each of the three Short elements in the C5202 group has its own flag, so any subset of -1-1,
    ''' -1-2 and -1-3 can be present independently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5202-1-2")>
    Public Property Q06AC520212() As Short
        Get
            Return Me.q06AC520212Field
        End Get
        Set
            Me.q06AC520212Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC520212Specified() As Boolean
        Get
            Return Me.q06AC520212FieldSpecified
        End Get
        Set
            Me.q06AC520212FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes the three Short entries of group C5202. Nothing here checks them against the
    ''' Q06A-C5202-2 Decimal that follows, so any consistency between the four is left to the
    ''' caller.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5202-1-3")>
    Public Property Q06AC520213() As Short
        Get
            Return Me.q06AC520213Field
        End Get
        Set
            Me.q06AC520213Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC520213Specified() As Boolean
        Get
            Return Me.q06AC520213FieldSpecified
        End Get
        Set
            Me.q06AC520213FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal keeps the scale given in the XML text. Reading 10.0 and 10.00 gives values that
    ''' compare equal but are written back as 10.0 and 10.00 respectively.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5202-2")>
    Public Property Q06AC52022() As Decimal
        Get
            Return Me.q06AC52022Field
        End Get
        Set
            Me.q06AC52022Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C5202 Decimal. A round trip keeps an absent Q06A-C5202-2 absent only because
    ''' this stays False when nothing was read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52022Specified() As Boolean
        Get
            Return Me.q06AC52022FieldSpecified
        End Get
        Set
            Me.q06AC52022FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Text such as 12.0, 0x0C or 1,200 in Q06A-C5203-1-1 cannot be read as a Short. XmlSerializer
    ''' reports the failure as an InvalidOperationException for the whole document instead of
    ''' skipping this field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5203-1-1")>
    Public Property Q06AC520311() As Short
        Get
            Return Me.q06AC520311Field
        End Get
        Set
            Me.q06AC520311Field = value
        End Set
    End Property

    ''' <summary>
    ''' The Short value alone cannot express absence, so set this to False to drop Q06A-C5203-1-1
    ''' from output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC520311Specified() As Boolean
        Get
            Return Me.q06AC520311FieldSpecified
        End Get
        Set
            Me.q06AC520311FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5203-1-2")>
    Public Property Q06AC520312() As Short
        Get
            Return Me.q06AC520312Field
        End Get
        Set
            Me.q06AC520312Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC520312Specified() As Boolean
        Get
            Return Me.q06AC520312FieldSpecified
        End Get
        Set
            Me.q06AC520312FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element names match case-sensitively, so input spelled q06a-c5203-1-3 does not bind here.
    ''' The serializer treats it as an unknown element, and this property stays 0 with its flag
    ''' False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5203-1-3")>
    Public Property Q06AC520313() As Short
        Get
            Return Me.q06AC520313Field
        End Get
        Set
            Me.q06AC520313Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC520313Specified() As Boolean
        Get
            Return Me.q06AC520313FieldSpecified
        End Get
        Set
            Me.q06AC520313FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q06A-C5203-2 is read with invariant decimal parsing, which accepts a leading sign and a
    ''' period but no exponent or group separators. For example, 1E3 and 1,000.00 fail, while
    ''' -1000.00 is accepted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5203-2")>
    Public Property Q06AC52032() As Decimal
        Get
            Return Me.q06AC52032Field
        End Get
        Set
            ' Negative amounts are stored as given; this setter limits neither the sign nor the
            ' number of decimal places.
            Me.q06AC52032Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52032Specified() As Boolean
        Get
            Return Me.q06AC52032FieldSpecified
        End Get
        Set
            Me.q06AC52032FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' To copy this entry to another instance, copy Q06AC520411 and Q06AC520411Specified together.
    ''' Copying only the value leaves the target's flag False, and the element goes missing from its
    ''' output without any error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5204-1-1")>
    Public Property Q06AC520411() As Short
        Get
            Return Me.q06AC520411Field
        End Get
        Set
            Me.q06AC520411Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC520411Specified() As Boolean
        Get
            ' A deserialized instance reports True here only if Q06A-C5204-1-1 appeared in the
            ' input, whatever number it held, including 0.
            Return Me.q06AC520411FieldSpecified
        End Get
        Set
            Me.q06AC520411FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5204-1-2")>
    Public Property Q06AC520412() As Short
        Get
            Return Me.q06AC520412Field
        End Get
        Set
            Me.q06AC520412Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC520412Specified() As Boolean
        Get
            Return Me.q06AC520412FieldSpecified
        End Get
        Set
            Me.q06AC520412FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A value of 0 with its flag True is written as
    ''' &lt;Q06A-C5204-1-3&gt;0&lt;/Q06A-C5204-1-3&gt;. This is distinct from omission, which needs
    ''' the flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5204-1-3")>
    Public Property Q06AC520413() As Short
        Get
            Return Me.q06AC520413Field
        End Get
        Set
            Me.q06AC520413Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC520413Specified() As Boolean
        Get
            Return Me.q06AC520413FieldSpecified
        End Get
        Set
            Me.q06AC520413FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A new instance starts with 0 and a False flag here. To return this entry to that state, set
    ''' the value to 0 and the flag to False; either step alone leaves it different from an instance
    ''' read without this element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5204-2")>
    Public Property Q06AC52042() As Decimal
        Get
            Return Me.q06AC52042Field
        End Get
        Set
            ' Overwrites the previous amount even while the flag is False, so the stored value can
            ' change without any visible effect on output until the flag is raised.
            Me.q06AC52042Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52042Specified() As Boolean
        Get
            Return Me.q06AC52042FieldSpecified
        End Get
        Set
            Me.q06AC52042FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Whitespace around the number in Q06A-C5205-1-1 is tolerated when reading, so an element
    ''' containing " 42 " still stores 42.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5205-1-1")>
    Public Property Q06AC520511() As Short
        Get
            Return Me.q06AC520511Field
        End Get
        Set
            Me.q06AC520511Field = value
        End Set
    End Property

    ''' <summary>
    ''' Because this flag is XmlIgnore, it never appears as its own element or attribute; a document
    ''' cannot set it directly except by containing Q06A-C5205-1-1.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC520511Specified() As Boolean
        Get
            Return Me.q06AC520511FieldSpecified
        End Get
        Set
            Me.q06AC520511FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A leading plus sign is accepted on input, so +15 reads as 15, but output never writes the
    ''' sign for positive values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5205-1-2")>
    Public Property Q06AC520512() As Short
        Get
            Return Me.q06AC520512Field
        End Get
        Set
            Me.q06AC520512Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC520512Specified() As Boolean
        Get
            Return Me.q06AC520512FieldSpecified
        End Get
        Set
            Me.q06AC520512FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5205-1-3")>
    Public Property Q06AC520513() As Short
        Get
            Return Me.q06AC520513Field
        End Get
        Set
            Me.q06AC520513Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC520513Specified() As Boolean
        Get
            Return Me.q06AC520513FieldSpecified
        End Get
        Set
            Me.q06AC520513FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal holds 28 to 29 significant digits exactly, so a value such as 0.1 round-trips
    ''' without the binary rounding a Double would introduce.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5205-2")>
    Public Property Q06AC52052() As Decimal
        Get
            Return Me.q06AC52052Field
        End Get
        Set
            Me.q06AC52052Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52052Specified() As Boolean
        Get
            Return Me.q06AC52052FieldSpecified
        End Get
        Set
            Me.q06AC52052FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The C5206 Short entries are independent: setting Q06AC520611 = 1 with its flag True and
    ''' leaving -1-2 and -1-3 unflagged writes one Short element for this group, not three.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5206-1-1")>
    Public Property Q06AC520611() As Short
        Get
            Return Me.q06AC520611Field
        End Get
        Set
            Me.q06AC520611Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC520611Specified() As Boolean
        Get
            Return Me.q06AC520611FieldSpecified
        End Get
        Set
            Me.q06AC520611FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06A-C5206-1-2. Changing this attribute string changes the element name in both
    ''' directions, so documents already written with the old name would no longer bind to this
    ''' property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5206-1-2")>
    Public Property Q06AC520612() As Short
        Get
            Return Me.q06AC520612Field
        End Get
        Set
            Me.q06AC520612Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC520612Specified() As Boolean
        Get
            Return Me.q06AC520612FieldSpecified
        End Get
        Set
            Me.q06AC520612FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5206-1-3")>
    Public Property Q06AC520613() As Short
        Get
            Return Me.q06AC520613Field
        End Get
        Set
            Me.q06AC520613Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC520613Specified() As Boolean
        Get
            Return Me.q06AC520613FieldSpecified
        End Get
        Set
            Me.q06AC520613FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06A-C5206-2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5206-2")>
    Public Property Q06AC52062() As Decimal
        Get
            Return Me.q06AC52062Field
        End Get
        Set
            Me.q06AC52062Field = value
        End Set
    End Property

    ''' <summary>
    ''' When this flag is False, the serializer writes nothing for Q06A-C5206-2: not an empty
    ''' element and not xsi:nil, so consumers see the element as absent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52062Specified() As Boolean
        Get
            Return Me.q06AC52062FieldSpecified
        End Get
        Set
            Me.q06AC52062FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An empty element &lt;Q06A-C5207-1-1/&gt; is not read as 0. Empty text is not a valid Short,
    ''' so deserialization fails rather than leaving a default.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5207-1-1")>
    Public Property Q06AC520711() As Short
        Get
            Return Me.q06AC520711Field
        End Get
        Set
            Me.q06AC520711Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC520711Specified() As Boolean
        Get
            Return Me.q06AC520711FieldSpecified
        End Get
        Set
            Me.q06AC520711FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like its neighbours, this Short accepts negative input, so -3 in Q06A-C5207-1-2 is stored
    ''' and written back as -3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5207-1-2")>
    Public Property Q06AC520712() As Short
        Get
            Return Me.q06AC520712Field
        End Get
        Set
            Me.q06AC520712Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC520712Specified() As Boolean
        Get
            Return Me.q06AC520712FieldSpecified
        End Get
        Set
            Me.q06AC520712FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5207-1-3")>
    Public Property Q06AC520713() As Short
        Get
            Return Me.q06AC520713Field
        End Get
        Set
            Me.q06AC520713Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC520713Specified() As Boolean
        Get
            Return Me.q06AC520713FieldSpecified
        End Get
        Set
            Me.q06AC520713FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06A-C5207-2. Output uses no group separators, so an amount of 1234567.8 is
    ''' written as 1234567.8, which the reader on the other side can parse back under the same
    ''' invariant rules.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5207-2")>
    Public Property Q06AC52072() As Decimal
        Get
            Return Me.q06AC52072Field
        End Get
        Set
            Me.q06AC52072Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52072Specified() As Boolean
        Get
            ' Read this before trusting Q06AC52072, since 0 is both the default and a legitimate
            ' amount.
            Return Me.q06AC52072FieldSpecified
        End Get
        Set
            Me.q06AC52072FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group C5208 follows the same three-Shorts-then-Decimal layout. Its property names drop the
    ''' hyphens from the element names, so Q06A-C5208-1-1 becomes Q06AC520811.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5208-1-1")>
    Public Property Q06AC520811() As Short
        Get
            Return Me.q06AC520811Field
        End Get
        Set
            Me.q06AC520811Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC520811Specified() As Boolean
        Get
            Return Me.q06AC520811FieldSpecified
        End Get
        Set
            Me.q06AC520811FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5208-1-2")>
    Public Property Q06AC520812() As Short
        Get
            Return Me.q06AC520812Field
        End Get
        Set
            Me.q06AC520812Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06AC520812. Leaving it True after the caller means to remove the entry keeps
    ''' emitting whatever value was last stored.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC520812Specified() As Boolean
        Get
            Return Me.q06AC520812FieldSpecified
        End Get
        Set
            Me.q06AC520812FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5208-1-3")>
    Public Property Q06AC520813() As Short
        Get
            Return Me.q06AC520813Field
        End Get
        Set
            Me.q06AC520813Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC520813Specified() As Boolean
        Get
            Return Me.q06AC520813FieldSpecified
        End Get
        Set
            Me.q06AC520813FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06A-C5208-2. Reading 5.5 stores 5.5 exactly, and writing it back gives 5.5 with
    ''' no extra zeros, because no rounding or fixed scale is applied in these accessors.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5208-2")>
    Public Property Q06AC52082() As Decimal
        Get
            Return Me.q06AC52082Field
        End Get
        Set
            Me.q06AC52082Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52082Specified() As Boolean
        Get
            Return Me.q06AC52082FieldSpecified
        End Get
        Set
            Me.q06AC52082FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A value outside the Short range cannot be assigned from VB without an explicit conversion,
    ''' and such a conversion of 70000 raises an OverflowException before this setter runs.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5209-1-1")>
    Public Property Q06AC520911() As Short
        Get
            Return Me.q06AC520911Field
        End Get
        Set
            Me.q06AC520911Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC520911Specified() As Boolean
        Get
            Return Me.q06AC520911FieldSpecified
        End Get
        Set
            Me.q06AC520911FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Paired by name with Q06AC520912Specified; both members must stay Public for XmlSerializer to
    ''' see them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5209-1-2")>
    Public Property Q06AC520912() As Short
        Get
            Return Me.q06AC520912Field
        End Get
        Set
            Me.q06AC520912Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC520912Specified() As Boolean
        Get
            Return Me.q06AC520912FieldSpecified
        End Get
        Set
            Me.q06AC520912FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5209-1-3")>
    Public Property Q06AC520913() As Short
        Get
            Return Me.q06AC520913Field
        End Get
        Set
            Me.q06AC520913Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC520913Specified() As Boolean
        Get
            Return Me.q06AC520913FieldSpecified
        End Get
        Set
            Me.q06AC520913FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06A-C5209-2. Trailing zeros supplied by the caller are kept: assigning 3.100D
    ''' writes 3.100, while assigning 3.1D writes 3.1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5209-2")>
    Public Property Q06AC52092() As Decimal
        Get
            Return Me.q06AC52092Field
        End Get
        Set
            Me.q06AC52092Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52092Specified() As Boolean
        Get
            ' True only by explicit assignment or by reading the element; the Decimal setter above
            ' never sets it.
            Return Me.q06AC52092FieldSpecified
        End Get
        Set
            Me.q06AC52092FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens group C5210. The three Shorts -1-1, -1-2 and -1-3 here may be present in any
    ''' combination with the group's Decimal, since each has its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5210-1-1")>
    Public Property Q06AC521011() As Short
        Get
            Return Me.q06AC521011Field
        End Get
        Set
            Me.q06AC521011Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521011Specified() As Boolean
        Get
            Return Me.q06AC521011FieldSpecified
        End Get
        Set
            Me.q06AC521011FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5210-1-2")>
    Public Property Q06AC521012() As Short
        Get
            Return Me.q06AC521012Field
        End Get
        Set
            Me.q06AC521012Field = value
        End Set
    End Property

    ''' <summary>
    ''' With this flag True and Q06AC521012 never assigned, output contains
    ''' &lt;Q06A-C5210-1-2&gt;0&lt;/Q06A-C5210-1-2&gt;, so raising a flag without a value still
    ''' emits a zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521012Specified() As Boolean
        Get
            Return Me.q06AC521012FieldSpecified
        End Get
        Set
            Me.q06AC521012FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5210-1-3")>
    Public Property Q06AC521013() As Short
        Get
            Return Me.q06AC521013Field
        End Get
        Set
            Me.q06AC521013Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521013Specified() As Boolean
        Get
            Return Me.q06AC521013FieldSpecified
        End Get
        Set
            Me.q06AC521013FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06A-C5210-2. A negative zero written as -0.0 reads back as a Decimal zero and is
    ''' written as 0.0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5210-2")>
    Public Property Q06AC52102() As Decimal
        Get
            Return Me.q06AC52102Field
        End Get
        Set
            Me.q06AC52102Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52102Specified() As Boolean
        Get
            Return Me.q06AC52102FieldSpecified
        End Get
        Set
            Me.q06AC52102FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens group C5211. Its members differ from those of the earlier groups only in the element
    ''' name string and the field they read and write.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5211-1-1")>
    Public Property Q06AC521111() As Short
        Get
            Return Me.q06AC521111Field
        End Get
        Set
            Me.q06AC521111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521111Specified() As Boolean
        Get
            Return Me.q06AC521111FieldSpecified
        End Get
        Set
            Me.q06AC521111FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5211-1-2")>
    Public Property Q06AC521112() As Short
        Get
            Return Me.q06AC521112Field
        End Get
        Set
            Me.q06AC521112Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06AC521112. It has no effect on reading other elements; an invalid value elsewhere
    ''' still fails the whole document, even if this element is absent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521112Specified() As Boolean
        Get
            Return Me.q06AC521112FieldSpecified
        End Get
        Set
            Me.q06AC521112FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5211-1-3")>
    Public Property Q06AC521113() As Short
        Get
            Return Me.q06AC521113Field
        End Get
        Set
            Me.q06AC521113Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521113Specified() As Boolean
        Get
            Return Me.q06AC521113FieldSpecified
        End Get
        Set
            Me.q06AC521113FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06A-C5211-2. Reading replaces whatever this instance held before, so
    ''' deserializing into a fresh object is the way to avoid values carried over from earlier use.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5211-2")>
    Public Property Q06AC52112() As Decimal
        Get
            Return Me.q06AC52112Field
        End Get
        Set
            Me.q06AC52112Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52112Specified() As Boolean
        Get
            Return Me.q06AC52112FieldSpecified
        End Get
        Set
            Me.q06AC52112FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens group C5212. A Short element holding a value with surrounding text, such as 12abc,
    ''' fails to parse rather than storing the leading 12.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5212-1-1")>
    Public Property Q06AC521211() As Short
        Get
            Return Me.q06AC521211Field
        End Get
        Set
            Me.q06AC521211Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521211Specified() As Boolean
        Get
            Return Me.q06AC521211FieldSpecified
        End Get
        Set
            Me.q06AC521211FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5212-1-2")>
    Public Property Q06AC521212() As Short
        Get
            Return Me.q06AC521212Field
        End Get
        Set
            Me.q06AC521212Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521212Specified() As Boolean
        Get
            Return Me.q06AC521212FieldSpecified
        End Get
        Set
            Me.q06AC521212FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes the Shorts of C5212. Reading 32767 works, but 32768 fails, because it is one past the
    ''' Short maximum.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5212-1-3")>
    Public Property Q06AC521213() As Short
        Get
            Return Me.q06AC521213Field
        End Get
        Set
            Me.q06AC521213Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521213Specified() As Boolean
        Get
            Return Me.q06AC521213FieldSpecified
        End Get
        Set
            Me.q06AC521213FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06A-C5212-2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5212-2")>
    Public Property Q06AC52122() As Decimal
        Get
            Return Me.q06AC52122Field
        End Get
        Set
            Me.q06AC52122Field = value
        End Set
    End Property

    ''' <summary>
    ''' Omission of Q06A-C5212-2 is controlled only here. Setting the amount to 0 does not suppress
    ''' the element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52122Specified() As Boolean
        Get
            Return Me.q06AC52122FieldSpecified
        End Get
        Set
            Me.q06AC52122FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens group C5213. As elsewhere, an instance with every flag in this group False writes none
    ''' of its four elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5213-1-1")>
    Public Property Q06AC521311() As Short
        Get
            Return Me.q06AC521311Field
        End Get
        Set
            Me.q06AC521311Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521311Specified() As Boolean
        Get
            Return Me.q06AC521311FieldSpecified
        End Get
        Set
            Me.q06AC521311FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5213-1-2")>
    Public Property Q06AC521312() As Short
        Get
            Return Me.q06AC521312Field
        End Get
        Set
            Me.q06AC521312Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521312Specified() As Boolean
        Get
            Return Me.q06AC521312FieldSpecified
        End Get
        Set
            Me.q06AC521312FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third Short of C5213. Its flag must be True for even a nonzero value such as 9 to reach the
    ''' output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5213-1-3")>
    Public Property Q06AC521313() As Short
        Get
            Return Me.q06AC521313Field
        End Get
        Set
            Me.q06AC521313Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521313Specified() As Boolean
        Get
            Return Me.q06AC521313FieldSpecified
        End Get
        Set
            Me.q06AC521313FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06A-C5213-2. Amounts with more digits than Decimal can hold cannot be represented
    ''' exactly, so very long fractional inputs lose their last digits when stored.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5213-2")>
    Public Property Q06AC52132() As Decimal
        Get
            Return Me.q06AC52132Field
        End Get
        Set
            Me.q06AC52132Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52132Specified() As Boolean
        Get
            Return Me.q06AC52132FieldSpecified
        End Get
        Set
            Me.q06AC52132FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens group C5214. Because every getter simply returns its field, reading a property never
    ''' changes state, and the flags can be inspected in any order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5214-1-1")>
    Public Property Q06AC521411() As Short
        Get
            Return Me.q06AC521411Field
        End Get
        Set
            Me.q06AC521411Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521411Specified() As Boolean
        Get
            Return Me.q06AC521411FieldSpecified
        End Get
        Set
            Me.q06AC521411FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5214-1-2")>
    Public Property Q06AC521412() As Short
        Get
            Return Me.q06AC521412Field
        End Get
        Set
            Me.q06AC521412Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06AC521412. After a failed Deserialize call no instance is returned, so no
    ''' partially set flags from that document are left visible to the caller.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521412Specified() As Boolean
        Get
            Return Me.q06AC521412FieldSpecified
        End Get
        Set
            Me.q06AC521412FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5214-1-3")>
    Public Property Q06AC521413() As Short
        Get
            Return Me.q06AC521413Field
        End Get
        Set
            Me.q06AC521413Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521413Specified() As Boolean
        Get
            Return Me.q06AC521413FieldSpecified
        End Get
        Set
            Me.q06AC521413FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06A-C5214-2. Equality of two instances is not defined by these members, so
    ''' comparing entries means comparing each value and flag pair explicitly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5214-2")>
    Public Property Q06AC52142() As Decimal
        Get
            Return Me.q06AC52142Field
        End Get
        Set
            Me.q06AC52142Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52142Specified() As Boolean
        Get
            Return Me.q06AC52142FieldSpecified
        End Get
        Set
            Me.q06AC52142FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens group C5215. Its three Short elements are read independently, so a bad value in -1-2
    ''' fails the document even if -1-1 parsed correctly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5215-1-1")>
    Public Property Q06AC521511() As Short
        Get
            Return Me.q06AC521511Field
        End Get
        Set
            Me.q06AC521511Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521511Specified() As Boolean
        Get
            Return Me.q06AC521511FieldSpecified
        End Get
        Set
            Me.q06AC521511FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5215-1-2")>
    Public Property Q06AC521512() As Short
        Get
            Return Me.q06AC521512Field
        End Get
        Set
            Me.q06AC521512Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521512Specified() As Boolean
        Get
            Return Me.q06AC521512FieldSpecified
        End Get
        Set
            Me.q06AC521512FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Short of C5215. Setting it to -32768, the Short minimum, is allowed and is written as
    ''' -32768.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5215-1-3")>
    Public Property Q06AC521513() As Short
        Get
            Return Me.q06AC521513Field
        End Get
        Set
            Me.q06AC521513Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521513Specified() As Boolean
        Get
            Return Me.q06AC521513FieldSpecified
        End Get
        Set
            Me.q06AC521513FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06A-C5215-2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5215-2")>
    Public Property Q06AC52152() As Decimal
        Get
            Return Me.q06AC52152Field
        End Get
        Set
            Me.q06AC52152Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C5215 Decimal. Toggling it repeatedly between True and False changes only
    ''' whether the element is emitted, never the stored amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52152Specified() As Boolean
        Get
            Return Me.q06AC52152FieldSpecified
        End Get
        Set
            Me.q06AC52152FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens group C5216. Output for this group contains only the elements whose flags are True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5216-1-1")>
    Public Property Q06AC521611() As Short
        Get
            Return Me.q06AC521611Field
        End Get
        Set
            Me.q06AC521611Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521611Specified() As Boolean
        Get
            Return Me.q06AC521611FieldSpecified
        End Get
        Set
            Me.q06AC521611FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5216-1-2")>
    Public Property Q06AC521612() As Short
        Get
            Return Me.q06AC521612Field
        End Get
        Set
            Me.q06AC521612Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06AC521612. A caller that builds documents from a template object should reset
    ''' this flag explicitly, because it persists across reuse.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521612Specified() As Boolean
        Get
            Return Me.q06AC521612FieldSpecified
        End Get
        Set
            Me.q06AC521612FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5216-1-3")>
    Public Property Q06AC521613() As Short
        Get
            Return Me.q06AC521613Field
        End Get
        Set
            Me.q06AC521613Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521613Specified() As Boolean
        Get
            Return Me.q06AC521613FieldSpecified
        End Get
        Set
            Me.q06AC521613FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06A-C5216-2. For an input of 0.50, the stored Decimal is 0.50, and it is written
    ''' back as 0.50, not 0.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5216-2")>
    Public Property Q06AC52162() As Decimal
        Get
            Return Me.q06AC52162Field
        End Get
        Set
            Me.q06AC52162Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52162Specified() As Boolean
        Get
            Return Me.q06AC52162FieldSpecified
        End Get
        Set
            Me.q06AC52162FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens group C5217. Renaming any of its properties without renaming the matching Specified
    ''' property breaks the pairing, after which the element is always written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5217-1-1")>
    Public Property Q06AC521711() As Short
        Get
            Return Me.q06AC521711Field
        End Get
        Set
            Me.q06AC521711Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521711Specified() As Boolean
        Get
            Return Me.q06AC521711FieldSpecified
        End Get
        Set
            Me.q06AC521711FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5217-1-2")>
    Public Property Q06AC521712() As Short
        Get
            Return Me.q06AC521712Field
        End Get
        Set
            Me.q06AC521712Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06AC521712. If the input holds Q06A-C5217-1-2, this becomes True even when the
    ''' value read is 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521712Specified() As Boolean
        Get
            Return Me.q06AC521712FieldSpecified
        End Get
        Set
            Me.q06AC521712FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5217-1-3")>
    Public Property Q06AC521713() As Short
        Get
            Return Me.q06AC521713Field
        End Get
        Set
            Me.q06AC521713Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521713Specified() As Boolean
        Get
            Return Me.q06AC521713FieldSpecified
        End Get
        Set
            Me.q06AC521713FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06A-C5217-2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5217-2")>
    Public Property Q06AC52172() As Decimal
        Get
            Return Me.q06AC52172Field
        End Get
        Set
            ' No validation happens in this setter, so callers must enforce any range or sign
            ' rules for the C5217 amount themselves.
            Me.q06AC52172Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52172Specified() As Boolean
        Get
            Return Me.q06AC52172FieldSpecified
        End Get
        Set
            Me.q06AC52172FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens group C5218. Input whitespace rules match the other Short elements: spaces around the
    ''' digits are accepted, but spaces inside them, as in 1 2, are not.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5218-1-1")>
    Public Property Q06AC521811() As Short
        Get
            Return Me.q06AC521811Field
        End Get
        Set
            Me.q06AC521811Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521811Specified() As Boolean
        Get
            Return Me.q06AC521811FieldSpecified
        End Get
        Set
            Me.q06AC521811FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5218-1-2")>
    Public Property Q06AC521812() As Short
        Get
            Return Me.q06AC521812Field
        End Get
        Set
            Me.q06AC521812Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521812Specified() As Boolean
        Get
            Return Me.q06AC521812FieldSpecified
        End Get
        Set
            Me.q06AC521812FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third Short of C5218. Its value is written in plain decimal digits with no padding, so 7
    ''' appears as 7, not 007.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5218-1-3")>
    Public Property Q06AC521813() As Short
        Get
            Return Me.q06AC521813Field
        End Get
        Set
            Me.q06AC521813Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521813Specified() As Boolean
        Get
            Return Me.q06AC521813FieldSpecified
        End Get
        Set
            Me.q06AC521813FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06A-C5218-2. A leading zero in the input, as in 007.5, reads as 7.5, and it is
    ''' written back without the zeros.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5218-2")>
    Public Property Q06AC52182() As Decimal
        Get
            Return Me.q06AC52182Field
        End Get
        Set
            Me.q06AC52182Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C5218 Decimal.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52182Specified() As Boolean
        Get
            Return Me.q06AC52182FieldSpecified
        End Get
        Set
            Me.q06AC52182FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens group C5219, the last one mapped here. It keeps the same layout, so -1-1, -1-2 and
    ''' -1-3 are Shorts, each with its own Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5219-1-1")>
    Public Property Q06AC521911() As Short
        Get
            Return Me.q06AC521911Field
        End Get
        Set
            Me.q06AC521911Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521911Specified() As Boolean
        Get
            Return Me.q06AC521911FieldSpecified
        End Get
        Set
            Me.q06AC521911FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5219-1-2")>
    Public Property Q06AC521912() As Short
        Get
            Return Me.q06AC521912Field
        End Get
        Set
            Me.q06AC521912Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521912Specified() As Boolean
        Get
            Return Me.q06AC521912FieldSpecified
        End Get
        Set
            Me.q06AC521912FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Short of the block. When it is absent from the input, it keeps its default of 0 with
    ''' its flag False, like every other entry.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5219-1-3")>
    Public Property Q06AC521913() As Short
        Get
            Return Me.q06AC521913Field
        End Get
        Set
            Me.q06AC521913Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC521913Specified() As Boolean
        Get
            Return Me.q06AC521913FieldSpecified
        End Get
        Set
            Me.q06AC521913FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06A-C5219-2, the final element of this block. It follows the same Decimal reading
    ''' and writing rules as the other -2 entries.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5219-2")>
    Public Property Q06AC52192() As Decimal
        Get
            Return Me.q06AC52192Field
        End Get
        Set
            ' Stores the final amount of the block without raising Q06AC52192Specified. Set the
            ' flag as well, or this element is left out of the output.
            Me.q06AC52192Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52192Specified() As Boolean
        Get
            ' Last presence flag of the block. Before relying on the output, a caller filling
            ' every entry can check that all of these flags are True.
            Return Me.q06AC52192FieldSpecified
        End Get
        Set
            Me.q06AC52192FieldSpecified = value
        End Set
    End Property

End Class
