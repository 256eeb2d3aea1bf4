' Holds one block of a filing for XmlSerializer: two-column Decimal amounts for Q04-A0307 to
' Q04-A0337, several of them "-soma" elements, then Q05 notes 1 to 7, each with a Boolean
' indicator and a comment string, the Nota4 list or the Nota7 Integer. Every property only stores
' into or returns its backing field, with no checks, conversions or computed values, so the object
' holds exactly what a caller or the serializer put there. On writing, the serializer walks the
' members in declaration order and emits each value-type element only when its Specified partner
' is True, while strings and the array are emitted whenever they are not Nothing. On reading, it
' assigns each element it finds and sets the matching flag True, so a caller building output must
' set both value and flag, and a caller reading input should check the flag before trusting a 0 or
' False.
Partial Public Class AnexoAType

    ''' <summary>
    ''' The element names contain hyphens, which a VB identifier cannot hold, so only the attribute
    ''' string decides the XML name. Renaming the property leaves the output unchanged, but editing
    ''' the string changes the element in the filing. No Order is given on any attribute here, so
    ''' elements follow the order the members are declared, and moving a property moves its element
    ''' in the document. Decimal amounts are written in invariant culture with a period separator,
    ''' no digit grouping and the scale kept. For example, 1234.50D is written as "1234.50" and
    ''' 1234.5D as "1234.5". On reading, text such as "1.234,50" does not parse as a Decimal, and
    ''' deserialization fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0307-2")>
    Public Property Q04A03072() As Decimal
        Get
            ' After deserialization this returns 0 both when the element was absent and when it
            ' held 0. Read Q04A03072Specified to tell the two apart.
            Return Me.q04A03072Field
        End Get
        Set(value As Decimal)
            ' Storing a value here does not touch Q04A03072Specified. An amount assigned without
            ' also setting that flag to True is not written to the XML at all. The same holds for
            ' every setter in this class whose property has a Specified partner, including the
            ' Boolean indicators and the Integer in Nota7.
            Me.q04A03072Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer pairs a public Boolean named as a member plus "Specified" with that member.
    ''' When the flag is False the element is left out of the output. When reading, the serializer
    ''' sets the flag True only if the element was present. XmlIgnore stops the flag itself from
    ''' being written as an element. A Decimal cannot be Nothing, so this flag is the only way to
    ''' tell an amount of 0 from a line that was not filled in. An absent line reads back as 0 with
    ''' the flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03072Specified() As Boolean
        Get
            ' Because the flag is stored apart from the amount, turning it False later hides the
            ' element but keeps the Decimal; setting it True again re-emits that earlier amount,
            ' not 0.
            Return Me.q04A03072FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this to True without assigning Q04A03072 still emits the element, carrying
            ' the Decimal default, as <Q04-A0307-2>0</Q04-A0307-2>.
            Me.q04A03072FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each table line here has two amounts, with element names ending in -1 and -2. Each has its
    ''' own Specified flag, so one can be emitted while the other of the same line is omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0308-1")>
    Public Property Q04A03081() As Decimal
        Get
            ' When writing, the serializer reads this getter only after finding Q04A03081Specified
            ' True, so with the flag False the stored amount is never looked at.
            Return Me.q04A03081Field
        End Get
        Set(value As Decimal)
            ' Decimal is a value type, so the field holds its own copy of the number; no range,
            ' sign or scale check runs, and -15.75D is stored and later written as "-15.75".
            Me.q04A03081Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairing goes by member name, not by element name: this flag must stay named Q04A03081 plus
    ''' "Specified". If either name changes alone, the two are no longer linked and Q04-A0308-1 is
    ''' written on every call, 0 included.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03081Specified() As Boolean
        Get
            Return Me.q04A03081FieldSpecified
        End Get
        Set(value As Boolean)
            ' Only the flag changes here; setting it False before one serialize call and True
            ' before the next hides and then restores the same stored amount.
            Me.q04A03081FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' In output this element directly follows Q04-A0308-1 when both flags are True; with the -1
    ''' flag False nothing marks the gap, and Q04-A0308-2 follows whichever earlier element was last
    ''' written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0308-2")>
    Public Property Q04A03082() As Decimal
        Get
            ' The stored scale decides the text: 0D is written as "0" but 0.00D as "0.00", though
            ' the two compare equal, so a caller that needs a fixed number of decimals has to give
            ' the value that scale before assigning.
            Return Me.q04A03082Field
        End Get
        Set(value As Decimal)
            ' Reading "12.50" stores 12.50 with scale 2, and writing it again gives "12.50", so
            ' amounts read from a document round-trip with their trailing zeros.
            Me.q04A03082Field = value
        End Set
    End Property

    ''' <summary>
    ''' While reading, the serializer sets this True when Q04-A0308-2 is present; when the element
    ''' is absent it does not call this setter at all.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03082Specified() As Boolean
        Get
            Return Me.q04A03082FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03082FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element names match case-sensitively on reading: a document spelling this "q04-a0309-1" does
    ''' not fill the property, which keeps its prior value with the flag unset, because
    ''' XmlSerializer hands unknown elements to its UnknownElement event instead of failing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0309-1")>
    Public Property Q04A03091() As Decimal
        Get
            Return Me.q04A03091Field
        End Get
        Set(value As Decimal)
            ' Assigning one column touches only its own field; the other column and both flags of
            ' the line keep whatever they held.
            Me.q04A03091Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03091Specified() As Boolean
        Get
            ' A caller holding a Nullable(Of Decimal) can map it by setting this flag to HasValue
            ' and the amount to GetValueOrDefault(), which keeps an empty line and a 0 apart
            ' through one round trip.
            Return Me.q04A03091FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03091FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Two members with the same element string in one class make the serializer refuse the type
    ''' when it is first built, so a copied block needs its attribute string changed as well as its
    ''' property names.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0309-2")>
    Public Property Q04A03092() As Decimal
        Get
            Return Me.q04A03092Field
        End Get
        Set(value As Decimal)
            ' Reading accepts only digits, an optional sign and one decimal point, so "1E3" or
            ' "1,000" in this element makes deserialization fail instead of storing 1000.
            Me.q04A03092Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03092Specified() As Boolean
        Get
            Return Me.q04A03092FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03092FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Declared after the Q04-A0309 pair, so Q04-A0310-1 is written after Q04-A0309-2; inserting a
    ''' property above this one shifts everything below it in the output by one place.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0310-1")>
    Public Property Q04A03101() As Decimal
        Get
            Return Me.q04A03101Field
        End Get
        Set(value As Decimal)
            ' Text that overflows Decimal fails deserialization, and arithmetic overflow in the
            ' caller raises OverflowException before any value reaches this setter, so the field
            ' can only hold a value Decimal can represent.
            Me.q04A03101Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag and the amount can be set in either order; the serializer reads both only at write
    ''' time, so no call sequence between the two setters matters.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03101Specified() As Boolean
        Get
            Return Me.q04A03101FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03101FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Equal values need not give equal text: 5D and 5.000D compare equal but are written as "5"
    ''' and "5.000", so comparing two filings as text can show a difference their numbers do not
    ''' have.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0310-2")>
    Public Property Q04A03102() As Decimal
        Get
            Return Me.q04A03102Field
        End Get
        Set(value As Decimal)
            Me.q04A03102Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03102Specified() As Boolean
        Get
            Return Me.q04A03102FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03102FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Whitespace around the number is accepted on reading, so an element holding " 42.10 " stores
    ''' 42.10 with the flag True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0311-1")>
    Public Property Q04A03111() As Decimal
        Get
            Return Me.q04A03111Field
        End Get
        Set(value As Decimal)
            Me.q04A03111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03111Specified() As Boolean
        Get
            Return Me.q04A03111FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03111FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' With amount 0D and flag True the output holds &lt;Q04-A0311-2&gt;0&lt;/Q04-A0311-2&gt;; with
    ''' the flag False it holds nothing for this column, and a reader of that output cannot tell
    ''' which amount was stored.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0311-2")>
    Public Property Q04A03112() As Decimal
        Get
            Return Me.q04A03112Field
        End Get
        Set(value As Decimal)
            Me.q04A03112Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03112Specified() As Boolean
        Get
            Return Me.q04A03112FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03112FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A fully filled line with 100.00D and 250D, both flagged, writes
    ''' &lt;Q04-A0312-1&gt;100.00&lt;/Q04-A0312-1&gt; followed by
    ''' &lt;Q04-A0312-2&gt;250&lt;/Q04-A0312-2&gt;, each keeping its own scale.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0312-1")>
    Public Property Q04A03121() As Decimal
        Get
            Return Me.q04A03121Field
        End Get
        Set(value As Decimal)
            Me.q04A03121Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03121Specified() As Boolean
        Get
            Return Me.q04A03121FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03121FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' With 250D stored and the flag False, nothing of Q04-A0312-2 is written, so a reader of that
    ''' output gets 0 with a False flag and the 250 does not survive the round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0312-2")>
    Public Property Q04A03122() As Decimal
        Get
            Return Me.q04A03122Field
        End Get
        Set(value As Decimal)
            Me.q04A03122Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03122Specified() As Boolean
        Get
            Return Me.q04A03122FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03122FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing in this class derives this amount from other lines. The setter keeps whatever is
    ''' assigned, so any value that depends on other lines must be worked out by the caller before
    ''' serializing. The same applies to every "-soma" element below.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0313-1-soma")>
    Public Property Q04A03131soma() As Decimal
        Get
            ' Returns only what was assigned; it is not recomputed when any other amount changes,
            ' so after such a change it may disagree with them until the caller assigns it again.
            Return Me.q04A03131somaField
        End Get
        Set(value As Decimal)
            ' Any Decimal is accepted, including a negative one or one that disagrees with the
            ' other amounts; nothing here compares it with the rest of the class.
            Me.q04A03131somaField = value
        End Set
    End Property

    ''' <summary>
    ''' The same Specified rule applies to the "-soma" elements: a value assigned while this flag
    ''' stays False never reaches the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03131somaSpecified() As Boolean
        Get
            Return Me.q04A03131somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03131somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like the plain amounts, reading sets its flag True only if Q04-A0313-2-soma is present, so a
    ''' document without it leaves 0 here, which is not a computed value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0313-2-soma")>
    Public Property Q04A03132soma() As Decimal
        Get
            Return Me.q04A03132somaField
        End Get
        Set(value As Decimal)
            ' A value the caller works out before assigning carries the scale Decimal arithmetic
            ' gives it: 10.50D + 2D is 12.50D and is written "12.50", while 10.5D + 2D is 12.5D
            ' and is written "12.5".
            Me.q04A03132somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03132somaSpecified() As Boolean
        Get
            Return Me.q04A03132somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03132somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0314-1")>
    Public Property Q04A03141() As Decimal
        Get
            Return Me.q04A03141Field
        End Get
        Set(value As Decimal)
            Me.q04A03141Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03141Specified() As Boolean
        Get
            Return Me.q04A03141FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03141FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0314-2")>
    Public Property Q04A03142() As Decimal
        Get
            Return Me.q04A03142Field
        End Get
        Set(value As Decimal)
            Me.q04A03142Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03142Specified() As Boolean
        Get
            Return Me.q04A03142FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03142FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Small amounts keep all their digits: 0.005D is written as "0.005", not cut to two places,
    ''' because nothing here or in the serializer rounds.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0315-1")>
    Public Property Q04A03151() As Decimal
        Get
            Return Me.q04A03151Field
        End Get
        Set(value As Decimal)
            Me.q04A03151Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03151Specified() As Boolean
        Get
            Return Me.q04A03151FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03151FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0315-2")>
    Public Property Q04A03152() As Decimal
        Get
            Return Me.q04A03152Field
        End Get
        Set(value As Decimal)
            Me.q04A03152Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03152Specified() As Boolean
        Get
            Return Me.q04A03152FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03152FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An empty element such as &lt;Q04-A0316-1/&gt; cannot parse as a Decimal, so reading it fails
    ''' deserialization rather than giving 0 with the flag True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0316-1")>
    Public Property Q04A03161() As Decimal
        Get
            Return Me.q04A03161Field
        End Get
        Set(value As Decimal)
            Me.q04A03161Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03161Specified() As Boolean
        Get
            Return Me.q04A03161FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03161FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0316-2")>
    Public Property Q04A03162() As Decimal
        Get
            Return Me.q04A03162Field
        End Get
        Set(value As Decimal)
            Me.q04A03162Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03162Specified() As Boolean
        Get
            Return Me.q04A03162FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03162FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0317-1")>
    Public Property Q04A03171() As Decimal
        Get
            Return Me.q04A03171Field
        End Get
        Set(value As Decimal)
            Me.q04A03171Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03171Specified() As Boolean
        Get
            Return Me.q04A03171FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03171FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0317-2")>
    Public Property Q04A03172() As Decimal
        Get
            Return Me.q04A03172Field
        End Get
        Set(value As Decimal)
            Me.q04A03172Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03172Specified() As Boolean
        Get
            Return Me.q04A03172FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03172FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading both stores the parsed amount here and sets Q04A03181Specified, so after
    ''' deserialization the two reflect the document without any step by the caller.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0318-1")>
    Public Property Q04A03181() As Decimal
        Get
            Return Me.q04A03181Field
        End Get
        Set(value As Decimal)
            Me.q04A03181Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03181Specified() As Boolean
        Get
            Return Me.q04A03181FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03181FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0318-2")>
    Public Property Q04A03182() As Decimal
        Get
            Return Me.q04A03182Field
        End Get
        Set(value As Decimal)
            Me.q04A03182Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03182Specified() As Boolean
        Get
            Return Me.q04A03182FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03182FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0319-1")>
    Public Property Q04A03191() As Decimal
        Get
            Return Me.q04A03191Field
        End Get
        Set(value As Decimal)
            Me.q04A03191Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03191Specified() As Boolean
        Get
            Return Me.q04A03191FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03191FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0319-2")>
    Public Property Q04A03192() As Decimal
        Get
            Return Me.q04A03192Field
        End Get
        Set(value As Decimal)
            Me.q04A03192Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03192Specified() As Boolean
        Get
            Return Me.q04A03192FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03192FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal holds up to 29 significant digits, so an amount such as
    ''' 12345678901234567890.123456789D is kept exactly and written in full, with no exponent form.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0320-1")>
    Public Property Q04A03201() As Decimal
        Get
            Return Me.q04A03201Field
        End Get
        Set(value As Decimal)
            Me.q04A03201Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03201Specified() As Boolean
        Get
            Return Me.q04A03201FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03201FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0320-2")>
    Public Property Q04A03202() As Decimal
        Get
            Return Me.q04A03202Field
        End Get
        Set(value As Decimal)
            Me.q04A03202Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03202Specified() As Boolean
        Get
            Return Me.q04A03202FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03202FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' To clear a line, a caller has to set its flag False; assigning 0D alone still writes
    ''' &lt;Q04-A0321-1&gt;0&lt;/Q04-A0321-1&gt; while the flag stays True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0321-1")>
    Public Property Q04A03211() As Decimal
        Get
            Return Me.q04A03211Field
        End Get
        Set(value As Decimal)
            Me.q04A03211Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03211Specified() As Boolean
        Get
            Return Me.q04A03211FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03211FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0321-2")>
    Public Property Q04A03212() As Decimal
        Get
            Return Me.q04A03212Field
        End Get
        Set(value As Decimal)
            Me.q04A03212Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03212Specified() As Boolean
        Get
            Return Me.q04A03212FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03212FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Setting the flag True for every pair whatever its content writes a 0 element for each
    ''' unfilled line, which is a different document from one that leaves those lines out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0322-1")>
    Public Property Q04A03221() As Decimal
        Get
            Return Me.q04A03221Field
        End Get
        Set(value As Decimal)
            Me.q04A03221Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03221Specified() As Boolean
        Get
            Return Me.q04A03221FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03221FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0322-2")>
    Public Property Q04A03222() As Decimal
        Get
            Return Me.q04A03222Field
        End Get
        Set(value As Decimal)
            Me.q04A03222Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03222Specified() As Boolean
        Get
            Return Me.q04A03222FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03222FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element strings carry the line code, so Q04-A0323 sorts after Q04-A0322 as text, but the
    ''' output order comes from declaration order alone, not from these strings.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0323-1")>
    Public Property Q04A03231() As Decimal
        Get
            Return Me.q04A03231Field
        End Get
        Set(value As Decimal)
            Me.q04A03231Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03231Specified() As Boolean
        Get
            Return Me.q04A03231FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03231FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0323-2")>
    Public Property Q04A03232() As Decimal
        Get
            Return Me.q04A03232Field
        End Get
        Set(value As Decimal)
            Me.q04A03232Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03232Specified() As Boolean
        Get
            Return Me.q04A03232FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03232FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal has no NaN or infinity, so every stored amount has a finite text form and writing
    ''' never fails on the value itself.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0324-1")>
    Public Property Q04A03241() As Decimal
        Get
            Return Me.q04A03241Field
        End Get
        Set(value As Decimal)
            Me.q04A03241Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03241Specified() As Boolean
        Get
            Return Me.q04A03241FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03241FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0324-2")>
    Public Property Q04A03242() As Decimal
        Get
            Return Me.q04A03242Field
        End Get
        Set(value As Decimal)
            Me.q04A03242Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03242Specified() As Boolean
        Get
            Return Me.q04A03242FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03242FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0325-1")>
    Public Property Q04A03251() As Decimal
        Get
            Return Me.q04A03251Field
        End Get
        Set(value As Decimal)
            Me.q04A03251Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03251Specified() As Boolean
        Get
            Return Me.q04A03251FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03251FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0325-2")>
    Public Property Q04A03252() As Decimal
        Get
            Return Me.q04A03252Field
        End Get
        Set(value As Decimal)
            Me.q04A03252Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03252Specified() As Boolean
        Get
            Return Me.q04A03252FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03252FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0326-1")>
    Public Property Q04A03261() As Decimal
        Get
            Return Me.q04A03261Field
        End Get
        Set(value As Decimal)
            Me.q04A03261Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03261Specified() As Boolean
        Get
            Return Me.q04A03261FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03261FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0326-2")>
    Public Property Q04A03262() As Decimal
        Get
            Return Me.q04A03262Field
        End Get
        Set(value As Decimal)
            Me.q04A03262Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03262Specified() As Boolean
        Get
            Return Me.q04A03262FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03262FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each amount element is optional on its own, so a document can carry Q04-A0327-2 without
    ''' Q04-A0327-1; after reading, Q04A03271 is 0 with its flag False while the -2 pair holds the
    ''' filed amount.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0327-1")>
    Public Property Q04A03271() As Decimal
        Get
            Return Me.q04A03271Field
        End Get
        Set(value As Decimal)
            Me.q04A03271Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03271Specified() As Boolean
        Get
            Return Me.q04A03271FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03271FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0327-2")>
    Public Property Q04A03272() As Decimal
        Get
            Return Me.q04A03272Field
        End Get
        Set(value As Decimal)
            Me.q04A03272Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03272Specified() As Boolean
        Get
            Return Me.q04A03272FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03272FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0328-1")>
    Public Property Q04A03281() As Decimal
        Get
            Return Me.q04A03281Field
        End Get
        Set(value As Decimal)
            Me.q04A03281Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03281Specified() As Boolean
        Get
            Return Me.q04A03281FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03281FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0328-2")>
    Public Property Q04A03282() As Decimal
        Get
            Return Me.q04A03282Field
        End Get
        Set(value As Decimal)
            Me.q04A03282Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03282Specified() As Boolean
        Get
            Return Me.q04A03282FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03282FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0329-1")>
    Public Property Q04A03291() As Decimal
        Get
            Return Me.q04A03291Field
        End Get
        Set(value As Decimal)
            Me.q04A03291Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03291Specified() As Boolean
        Get
            Return Me.q04A03291FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03291FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0329-2")>
    Public Property Q04A03292() As Decimal
        Get
            Return Me.q04A03292Field
        End Get
        Set(value As Decimal)
            Me.q04A03292Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03292Specified() As Boolean
        Get
            Return Me.q04A03292FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03292FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Copying an amount from one instance to another needs its flag copied too; copying only
    ''' Q04A03301 leaves the target's flag as it was, so the amount may never appear in the target's
    ''' output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0330-1")>
    Public Property Q04A03301() As Decimal
        Get
            Return Me.q04A03301Field
        End Get
        Set(value As Decimal)
            Me.q04A03301Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03301Specified() As Boolean
        Get
            Return Me.q04A03301FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03301FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0330-2")>
    Public Property Q04A03302() As Decimal
        Get
            Return Me.q04A03302Field
        End Get
        Set(value As Decimal)
            Me.q04A03302Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03302Specified() As Boolean
        Get
            Return Me.q04A03302FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03302FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the last value assigned, which is never checked against any amount declared before
    ''' it in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0331-1-soma")>
    Public Property Q04A03311soma() As Decimal
        Get
            Return Me.q04A03311somaField
        End Get
        Set(value As Decimal)
            Me.q04A03311somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03311somaSpecified() As Boolean
        Get
            Return Me.q04A03311somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03311somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0331-2-soma")>
    Public Property Q04A03312soma() As Decimal
        Get
            Return Me.q04A03312somaField
        End Get
        Set(value As Decimal)
            ' Multiplication in the caller adds the operands' scales: 1.5D * 2.00D gives 3.000D,
            ' which is stored as is and written "3.000".
            Me.q04A03312somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03312somaSpecified() As Boolean
        Get
            Return Me.q04A03312somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03312somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Comparing two instances by their amounts alone can miss a difference: 0D with the flag True
    ''' and 0D with the flag False write different XML, so the flags belong in any such comparison.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0332-1")>
    Public Property Q04A03321() As Decimal
        Get
            Return Me.q04A03321Field
        End Get
        Set(value As Decimal)
            Me.q04A03321Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03321Specified() As Boolean
        Get
            Return Me.q04A03321FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03321FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0332-2")>
    Public Property Q04A03322() As Decimal
        Get
            Return Me.q04A03322Field
        End Get
        Set(value As Decimal)
            ' Output ignores the thread culture, so a value parsed from user text under a
            ' comma-decimal culture, such as "1,5" becoming 1.5D, is still written "1.5".
            Me.q04A03322Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03322Specified() As Boolean
        Get
            Return Me.q04A03322FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03322FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0333-1")>
    Public Property Q04A03331() As Decimal
        Get
            Return Me.q04A03331Field
        End Get
        Set(value As Decimal)
            Me.q04A03331Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03331Specified() As Boolean
        Get
            Return Me.q04A03331FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03331FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0333-2")>
    Public Property Q04A03332() As Decimal
        Get
            Return Me.q04A03332Field
        End Get
        Set(value As Decimal)
            Me.q04A03332Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03332Specified() As Boolean
        Get
            Return Me.q04A03332FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03332FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0334-1")>
    Public Property Q04A03341() As Decimal
        Get
            Return Me.q04A03341Field
        End Get
        Set(value As Decimal)
            Me.q04A03341Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03341Specified() As Boolean
        Get
            Return Me.q04A03341FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03341FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0334-2")>
    Public Property Q04A03342() As Decimal
        Get
            Return Me.q04A03342Field
        End Get
        Set(value As Decimal)
            Me.q04A03342Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03342Specified() As Boolean
        Get
            Return Me.q04A03342FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03342FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0335-1-soma")>
    Public Property Q04A03351soma() As Decimal
        Get
            Return Me.q04A03351somaField
        End Get
        Set(value As Decimal)
            Me.q04A03351somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03351somaSpecified() As Boolean
        Get
            Return Me.q04A03351somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03351somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0335-2-soma")>
    Public Property Q04A03352soma() As Decimal
        Get
            Return Me.q04A03352somaField
        End Get
        Set(value As Decimal)
            ' Division can fill all available digits: 10D / 3D gives
            ' 3.3333333333333333333333333333, and that whole string is written, since nothing here
            ' limits the scale.
            Me.q04A03352somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03352somaSpecified() As Boolean
        Get
            Return Me.q04A03352somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03352somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' From Q04-A0335 to Q04-A0337 both columns are "-soma" elements, with no plain amounts between
    ''' them. Each still needs its own flag set to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0336-1-soma")>
    Public Property Q04A03361soma() As Decimal
        Get
            Return Me.q04A03361somaField
        End Get
        Set(value As Decimal)
            Me.q04A03361somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03361somaSpecified() As Boolean
        Get
            Return Me.q04A03361somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03361somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0336-2-soma")>
    Public Property Q04A03362soma() As Decimal
        Get
            Return Me.q04A03362somaField
        End Get
        Set(value As Decimal)
            Me.q04A03362somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03362somaSpecified() As Boolean
        Get
            Return Me.q04A03362somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03362somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0337-1-soma")>
    Public Property Q04A03371soma() As Decimal
        Get
            Return Me.q04A03371somaField
        End Get
        Set(value As Decimal)
            ' When a caller rounds before assigning, Math.Round uses to-even midpoints by default:
            ' Math.Round(2.345D, 2) gives 2.34 while Math.Round(2.355D, 2) gives 2.36.
            Me.q04A03371somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03371somaSpecified() As Boolean
        Get
            Return Me.q04A03371somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03371somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0337-2-soma")>
    Public Property Q04A03372soma() As Decimal
        Get
            Return Me.q04A03372somaField
        End Get
        Set(value As Decimal)
            ' To give an amount two decimals for output, adding 0.00D raises its scale without
            ' changing its value: 1.2D + 0.00D is 1.20D and is written "1.20".
            Me.q04A03372somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A03372somaSpecified() As Boolean
        Get
            Return Me.q04A03372somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q04A03372somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Written as "true" or "false". With Q050501Nota1indicadorSpecified at its default of False,
    ''' the element is omitted even when this property is True. A caller that means to file the
    ''' indicator must set both.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0501-Nota1-indicador")>
    Public Property Q050501Nota1indicador() As Boolean
        Get
            ' The serializer writes a Boolean only as "true" or "false", but on reading it also
            ' accepts "1" and "0", so an indicator element holding 1 reads back as True and is
            ' written again as "true".
            Return Me.q050501Nota1indicadorField
        End Get
        Set(value As Boolean)
            ' A False indicator with its flag True writes "false", which a reader sees as a
            ' present answer, unlike an omitted element that reads back as False with the flag
            ' False.
            Me.q050501Nota1indicadorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050501Nota1indicadorSpecified() As Boolean
        Get
            ' While reading, this becomes True whenever the indicator element appears, whatever
            ' its text, so a filed "false" gives indicator False with this flag True.
            Return Me.q050501Nota1indicadorFieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this to True without assigning the indicator writes "false", the Boolean
            ' default.
            Me.q050501Nota1indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The comments have no Specified partner; the string reference alone controls output. A
    ''' Nothing value leaves the element out, and any other value, an empty string included,
    ''' produces the element. When reading, an absent element leaves this property Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0501-Nota1-comentario")>
    Public Property Q050501Nota1comentario() As String
        Get
            ' On reading, an empty element such as <Q05-0501-Nota1-comentario/> yields an empty
            ' string, not Nothing, so empty and absent stay apart through a round trip.
            Return Me.q050501Nota1comentarioField
        End Get
        Set(value As String)
            ' Characters such as & and < are escaped on writing and restored on reading, so the
            ' text comes back as assigned without the caller encoding it.
            Me.q050501Nota1comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Same pairing as Nota1: the indicator appears only when Q050502Nota2indicadorSpecified is
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0502-Nota2-indicador")>
    Public Property Q050502Nota2indicador() As Boolean
        Get
            ' Reading "TRUE" or "yes" here fails deserialization, since only true, false, 1 and 0
            ' are valid xs:boolean text.
            Return Me.q050502Nota2indicadorField
        End Get
        Set(value As Boolean)
            Me.q050502Nota2indicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing links this flag to the comment after it; Q05-0502-Nota2-comentario is written
    ''' whenever its string is not Nothing, even with this flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050502Nota2indicadorSpecified() As Boolean
        Get
            Return Me.q050502Nota2indicadorFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050502Nota2indicadorFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0502-Nota2-comentario")>
    Public Property Q050502Nota2comentario() As String
        Get
            ' Strings are immutable, so handing back the stored reference cannot let a caller
            ' change the text held here; only the setter replaces it.
            Return Me.q050502Nota2comentarioField
        End Get
        Set(value As String)
            Me.q050502Nota2comentarioField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0503-Nota3-indicador")>
    Public Property Q050503Nota3indicador() As Boolean
        Get
            Return Me.q050503Nota3indicadorField
        End Get
        Set(value As Boolean)
            Me.q050503Nota3indicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' Reading a document that has the Nota3 comment but no indicator leaves this flag False and
    ''' the indicator False, while the comment property holds the text.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050503Nota3indicadorSpecified() As Boolean
        Get
            Return Me.q050503Nota3indicadorFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050503Nota3indicadorFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0503-Nota3-comentario")>
    Public Property Q050503Nota3comentario() As String
        Get
            Return Me.q050503Nota3comentarioField
        End Get
        Set(value As String)
            Me.q050503Nota3comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Nota4 is the only note here with a list between its indicator and its comment. In output the
    ''' order is indicator, then list wrapper, then comment, each omitted independently by its own
    ''' rule.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0504-Nota4-indicador")>
    Public Property Q050504Nota4indicador() As Boolean
        Get
            ' Indicator and list are independent: an indicator of False with its flag True still
            ' lets a non-Nothing list be written after it, and nothing here checks that they
            ' agree.
            Return Me.q050504Nota4indicadorField
        End Get
        Set(value As Boolean)
            Me.q050504Nota4indicadorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050504Nota4indicadorSpecified() As Boolean
        Get
            Return Me.q050504Nota4indicadorFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050504Nota4indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A Nothing array leaves out the whole Q05-0504-Nota4-lista element. An empty array still
    ''' writes the wrapper with no children. Each entry becomes one Q05-0504-Nota4-linha element, in
    ''' array order. With IsNullable:=False on the items, Nothing entries are skipped rather than
    ''' written as nil elements. When reading, an absent wrapper leaves this property Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q05-0504-Nota4-lista")>
    <System.Xml.Serialization.XmlArrayItemAttribute("Q05-0504-Nota4-linha", IsNullable:=False)>
    Public Property Q050504Nota4lista() As AnexoATypeQ050504Nota4linha()
        Get
            ' The stored array itself is handed back, not a copy, so a caller that changes its
            ' entries changes what is serialized.
            Return Me.q050504Nota4listaField
        End Get
        Set(value As AnexoATypeQ050504Nota4linha())
            ' The caller's array reference is kept as is, so later changes made through the
            ' caller's own variable also show up in the next output. On reading, an empty
            ' Q05-0504-Nota4-lista wrapper gives a zero-length array rather than Nothing, so a
            ' present but empty list comes back as written.
            Me.q050504Nota4listaField = value
        End Set
    End Property

    ''' <summary>
    ''' This comment is written after the Nota4 list element even when the list is Nothing and so
    ''' absent, because each element is omitted on its own.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0504-Nota4-comentario")>
    Public Property Q050504Nota4comentario() As String
        Get
            ' Returns Nothing when the document had no Q05-0504-Nota4-comentario, which a caller
            ' must handle before calling string methods on the result.
            Return Me.q050504Nota4comentarioField
        End Get
        Set(value As String)
            Me.q050504Nota4comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Nota5 and Nota6 repeat the Nota1 shape of indicator, flag and comment, each written in that
    ''' order after the Nota4 comment.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0505-Nota5-indicador")>
    Public Property Q050505Nota5indicador() As Boolean
        Get
            Return Me.q050505Nota5indicadorField
        End Get
        Set(value As Boolean)
            Me.q050505Nota5indicadorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050505Nota5indicadorSpecified() As Boolean
        Get
            Return Me.q050505Nota5indicadorFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050505Nota5indicadorFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0505-Nota5-comentario")>
    Public Property Q050505Nota5comentario() As String
        Get
            Return Me.q050505Nota5comentarioField
        End Get
        Set(value As String)
            Me.q050505Nota5comentarioField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0506-Nota6-indicador")>
    Public Property Q050506Nota6indicador() As Boolean
        Get
            Return Me.q050506Nota6indicadorField
        End Get
        Set(value As Boolean)
            Me.q050506Nota6indicadorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050506Nota6indicadorSpecified() As Boolean
        Get
            Return Me.q050506Nota6indicadorFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050506Nota6indicadorFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0506-Nota6-comentario")>
    Public Property Q050506Nota6comentario() As String
        Get
            Return Me.q050506Nota6comentarioField
        End Get
        Set(value As String)
            Me.q050506Nota6comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Nota7 carries an Integer after its indicator instead of a comment string. Both values need
    ''' their own Specified flag set to appear.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0507-Nota7-indicador")>
    Public Property Q050507Nota7indicador() As Boolean
        Get
            Return Me.q050507Nota7indicadorField
        End Get
        Set(value As Boolean)
            Me.q050507Nota7indicadorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050507Nota7indicadorSpecified() As Boolean
        Get
            ' Nota7 has two separate flags; setting only this one writes the indicator and leaves
            ' Q05-0507-Nota7-A0417 out of the output.
            Return Me.q050507Nota7indicadorFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050507Nota7indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Integer range is -2,147,483,648 to 2,147,483,647, written as plain digits with an optional
    ''' leading minus. Text outside that range or with a decimal part fails deserialization.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0507-Nota7-A0417")>
    Public Property Q050507Nota7A0417() As Integer
        Get
            ' Reading accepts an optional sign and leading zeros, so "+007" stores 7 and is
            ' written back as "7".
            Return Me.q050507Nota7A0417Field
        End Get
        Set(value As Integer)
            ' A negative number is stored and written with its minus, as -12 becoming "-12";
            ' nothing here restricts the sign or range beyond Integer itself.
            Me.q050507Nota7A0417Field = value
        End Set
    End Property

    ''' <summary>
    ''' As with the amounts, 0 and absent differ only through this flag. Setting it True without
    ''' assigning Q050507Nota7A0417 writes
    ''' &lt;Q05-0507-Nota7-A0417&gt;0&lt;/Q05-0507-Nota7-A0417&gt;.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050507Nota7A0417Specified() As Boolean
        Get
            Return Me.q050507Nota7A0417FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050507Nota7A0417FieldSpecified = value
        End Set
    End Property

End Class
