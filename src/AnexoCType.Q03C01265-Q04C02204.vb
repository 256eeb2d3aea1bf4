' Holds a flat set of decimal amounts that XmlSerializer reads from and writes to XML elements,
' each named by its attribute string, such as "Q03-C0126-5". Every amount is a pair: a private
' Decimal field exposed through a property marked with XmlElementAttribute, and a Boolean
' companion property named after it with the suffix "Specified". XmlSerializer reads that
' companion before writing the element and sets it to True when it reads the element, so the flag,
' not the number, decides whether the element exists. No member reads another member; the
' properties only store and return values, with no checks, rounding or totals. Code that fills the
' object must set both the amount and its flag before serializing, in either order.
Partial Public Class AnexoCType
    
    ''' <summary>
    ''' Backing store for the "Q03-C0126-5" amount. As a Decimal it starts at 0, and the getter also
    ''' returns 0 when the element was absent from the input, so the value alone cannot tell a
    ''' stored zero from a missing element.
    ''' </summary>
    Private q03C01265Field As Decimal
    
    ''' <summary>
    ''' The attribute string, not the property name, is the XML element name. The hyphens in
    ''' "Q03-C0126-5" appear in the XML but not in the VB identifier, so renaming the property
    ''' leaves the XML unchanged, while editing this string changes what is read and written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0126-5")>  _
    Public Property Q03C01265() As Decimal
        Get
            ' Returns the stored amount unchanged. XmlSerializer calls this getter when writing,
            ' so whatever it returns becomes the element text.
            Return Me.q03C01265Field
        End Get
        Set
            ' Only the amount is stored and Q03C01265Specified is left as it was. Assigning 250.75
            ' here on its own writes nothing until the flag is also set to True.
            Me.q03C01265Field = value
        End Set
    End Property

    ''' <summary>
    ''' Presence flag for the same element. It is False by default, so a newly constructed object
    ''' serializes none of these amounts.
    ''' </summary>
    Private q03C01265FieldSpecified As Boolean

    ''' <summary>
    ''' XmlIgnore keeps the flag from being written as an element of its own. XmlSerializer still
    ''' finds it by name, because it looks for a public Boolean member named exactly like the amount
    ''' property plus "Specified".
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03C01265Specified() As Boolean
        Get
            ' XmlSerializer reads this before it writes "Q03-C0126-5". True emits the element;
            ' False skips it entirely, even when Q03C01265 holds a non-zero amount.
            Return Me.q03C01265FieldSpecified
        End Get
        Set
            ' XmlSerializer sets this to True when the element appears in the input. It stays
            ' False when the element is missing, which is how absence and a real zero are told
            ' apart after loading.
            Me.q03C01265FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q03-C0126-6". For example, Q03C01266 = 0 with the flag True writes the
    ''' element with the text "0", while the same value with the flag False writes no element at
    ''' all.
    ''' </summary>
    Private q03C01266Field As Decimal
    
    ''' <summary>
    ''' Element names are matched case-sensitively, so an input element spelled with lower-case
    ''' letters would not fill this property. The serializer would treat it as unknown, and the
    ''' property would keep 0 with its flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0126-6")>  _
    Public Property Q03C01266() As Decimal
        Get
            Return Me.q03C01266Field
        End Get
        Set
            ' The setter takes any Decimal, including negatives. For example, -15.5 is stored as
            ' given and written later as "-15.5", because no range check exists in this pair.
            Me.q03C01266Field = value
        End Set
    End Property

    Private q03C01266FieldSpecified As Boolean

    ''' <summary>
    ''' The pairing depends only on names. If Q03C01266 were renamed without renaming this flag to
    ''' match, the serializer would ignore the flag and, since a Decimal is never Nothing, would
    ''' write the element on every serialization.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03C01266Specified() As Boolean
        Get
            Return Me.q03C01266FieldSpecified
        End Get
        Set
            ' Reassigning Q03C01266 later never touches this flag. An amount loaded from input and
            ' then changed is still written, and an amount set after the flag was cleared is still
            ' left out.
            Me.q03C01266FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q03-C0127-2". XmlSerializer writes decimals through XmlConvert with the
    ''' invariant culture, so 1234.5 becomes "1234.5" with a point even where the current culture
    ''' uses a comma.
    ''' </summary>
    Private q03C01272Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0127-2")>  _
    Public Property Q03C01272() As Decimal
        Get
            Return Me.q03C01272Field
        End Get
        Set
            ' The setter simply overwrites. Two assignments of 10 and then 12 leave 12, and
            ' nothing records that the amount changed.
            Me.q03C01272Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag can be set before or after the amount. Only its value at the moment Serialize runs
    ''' counts.
    ''' </summary>
    Private q03C01272FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03C01272Specified() As Boolean
        Get
            Return Me.q03C01272FieldSpecified
        End Get
        Set
            Me.q03C01272FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q03-C0127-5". Decimal keeps its scale, so 1.50 is written as "1.50" while
    ''' 1.5 is written as "1.5". The two compare equal in code but produce different element text.
    ''' </summary>
    Private q03C01275Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0127-5")>  _
    Public Property Q03C01275() As Decimal
        Get
            Return Me.q03C01275Field
        End Get
        Set
            Me.q03C01275Field = value
        End Set
    End Property

    ''' <summary>
    ''' After a load, setting this flag back to False drops "Q03-C0127-5" from the next
    ''' serialization, although Q03C01275 still holds the value that was read.
    ''' </summary>
    Private q03C01275FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03C01275Specified() As Boolean
        Get
            Return Me.q03C01275FieldSpecified
        End Get
        Set
            Me.q03C01275FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q03-C0128-2". Element text that is not a valid decimal, including an
    ''' empty element, makes Deserialize throw InvalidOperationException instead of leaving 0 here.
    ''' </summary>
    Private q03C01282Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0128-2")>  _
    Public Property Q03C01282() As Decimal
        Get
            Return Me.q03C01282Field
        End Get
        Set
            Me.q03C01282Field = value
        End Set
    End Property

    ''' <summary>
    ''' Deserialize builds a fresh instance, so every flag starts False on each load. Only elements
    ''' present in that input turn their flags on.
    ''' </summary>
    Private q03C01282FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03C01282Specified() As Boolean
        Get
            Return Me.q03C01282FieldSpecified
        End Get
        Set
            Me.q03C01282FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q03-C0128-3". Decimal reaches about plus or minus 7.9 × 10^28, and
    ''' element text beyond that fails to deserialize rather than being clamped to the limit.
    ''' </summary>
    Private q03C01283Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0128-3")>  _
    Public Property Q03C01283() As Decimal
        Get
            Return Me.q03C01283Field
        End Get
        Set
            Me.q03C01283Field = value
        End Set
    End Property

    Private q03C01283FieldSpecified As Boolean

    ''' <summary>
    ''' Because of XmlIgnore, this flag never appears in the output. An input element named
    ''' "Q03C01283Specified" would not set it, since only reading "Q03-C0128-3" does.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03C01283Specified() As Boolean
        Get
            Return Me.q03C01283FieldSpecified
        End Get
        Set
            Me.q03C01283FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q03-C0128-5". No rounding is applied anywhere in the pair, so 0.005 is
    ''' kept and written as "0.005". Any rounding to a fixed number of places must happen before
    ''' assignment.
    ''' </summary>
    Private q03C01285Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0128-5")>  _
    Public Property Q03C01285() As Decimal
        Get
            Return Me.q03C01285Field
        End Get
        Set
            Me.q03C01285Field = value
        End Set
    End Property

    ''' <summary>
    ''' To find out whether "Q03-C0128-5" was in the input, test this flag, not Q03C01285 &lt;&gt;
    ''' 0. An element with the text "0" leaves the value 0 but the flag True.
    ''' </summary>
    Private q03C01285FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03C01285Specified() As Boolean
        Get
            Return Me.q03C01285FieldSpecified
        End Get
        Set
            Me.q03C01285FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q03-C0128-6". No Namespace is given in the attribute, so the element is
    ''' read and written in the namespace the serializer applies to the enclosing type.
    ''' </summary>
    Private q03C01286Field As Decimal
    
    ''' <summary>
    ''' None of these attributes sets Order, so the element sequence is left to the member order
    ''' XmlSerializer obtains by reflection. If any serialized member of the type is ever given an
    ''' Order, XmlSerializer requires one on every serialized member.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0128-6")>  _
    Public Property Q03C01286() As Decimal
        Get
            Return Me.q03C01286Field
        End Get
        Set
            Me.q03C01286Field = value
        End Set
    End Property

    Private q03C01286FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03C01286Specified() As Boolean
        Get
            Return Me.q03C01286FieldSpecified
        End Get
        Set
            Me.q03C01286FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q03-C0129-3". Copying this amount to another instance only carries it
    ''' into that instance's XML if Q03C01293Specified is copied too.
    ''' </summary>
    Private q03C01293Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0129-3")>  _
    Public Property Q03C01293() As Decimal
        Get
            Return Me.q03C01293Field
        End Get
        Set
            Me.q03C01293Field = value
        End Set
    End Property

    ''' <summary>
    ''' The same copy rule applies in reverse. Copying the flag without the amount writes the
    ''' target's own Q03C01293, which may still be 0.
    ''' </summary>
    Private q03C01293FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03C01293Specified() As Boolean
        Get
            Return Me.q03C01293FieldSpecified
        End Get
        Set
            Me.q03C01293FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q03-C0129-6". Nothing links it to "Q03-C0129-3" despite the shared
    ''' prefix; each is filled, checked and written on its own.
    ''' </summary>
    Private q03C01296Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0129-6")>  _
    Public Property Q03C01296() As Decimal
        Get
            Return Me.q03C01296Field
        End Get
        Set
            Me.q03C01296Field = value
        End Set
    End Property

    ''' <summary>
    ''' If both "Q03-C0129-3" and "Q03-C0129-6" are needed in the output, each of their two flags
    ''' must be set; one flag never turns on the other.
    ''' </summary>
    Private q03C01296FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03C01296Specified() As Boolean
        Get
            Return Me.q03C01296FieldSpecified
        End Get
        Set
            Me.q03C01296FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q03-C0130-3". The input text is parsed as a plain number, and surrounding
    ''' whitespace inside the element is tolerated by XmlConvert.
    ''' </summary>
    Private q03C01303Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0130-3")>  _
    Public Property Q03C01303() As Decimal
        Get
            Return Me.q03C01303Field
        End Get
        Set
            Me.q03C01303Field = value
        End Set
    End Property

    ''' <summary>
    ''' On a round trip, loading and then saving without touching this object writes "Q03-C0130-3"
    ''' again only if it was in the input, because the flag carries that fact across.
    ''' </summary>
    Private q03C01303FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03C01303Specified() As Boolean
        Get
            Return Me.q03C01303FieldSpecified
        End Get
        Set
            Me.q03C01303FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q03-C0130-6". A Decimal avoids binary floating-point error, so 0.1 plus
    ''' 0.2 computed by callers yields exactly 0.3 before it is stored here.
    ''' </summary>
    Private q03C01306Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0130-6")>  _
    Public Property Q03C01306() As Decimal
        Get
            Return Me.q03C01306Field
        End Get
        Set
            Me.q03C01306Field = value
        End Set
    End Property

    ''' <summary>
    ''' Clearing the flag does not clear the amount. Q03C01306 keeps its last value and reappears in
    ''' the output as soon as the flag is set to True again.
    ''' </summary>
    Private q03C01306FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03C01306Specified() As Boolean
        Get
            Return Me.q03C01306FieldSpecified
        End Get
        Set
            Me.q03C01306FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q03-C0131-3". Only public properties take part in serialization, so this
    ''' private field is reached by the serializer solely through Q03C01313.
    ''' </summary>
    Private q03C01313Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0131-3")>  _
    Public Property Q03C01313() As Decimal
        Get
            Return Me.q03C01313Field
        End Get
        Set
            Me.q03C01313Field = value
        End Set
    End Property

    ''' <summary>
    ''' As a private field, this flag is reached by XmlSerializer only through the public property
    ''' below, whose name is what creates the pairing.
    ''' </summary>
    Private q03C01313FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03C01313Specified() As Boolean
        Get
            Return Me.q03C01313FieldSpecified
        End Get
        Set
            Me.q03C01313FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q03-C0131-6". A value such as 100 is written as "100", with no decimal
    ''' point added, because no scale is imposed.
    ''' </summary>
    Private q03C01316Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0131-6")>  _
    Public Property Q03C01316() As Decimal
        Get
            Return Me.q03C01316Field
        End Get
        Set
            Me.q03C01316Field = value
        End Set
    End Property

    ''' <summary>
    ''' When this flag is False, the serializer does not call the Q03C01316 getter for output at
    ''' all, so the stored amount has no effect on that serialization.
    ''' </summary>
    Private q03C01316FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03C01316Specified() As Boolean
        Get
            Return Me.q03C01316FieldSpecified
        End Get
        Set
            Me.q03C01316FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q03-C0132-3". Its element name follows the same pattern as the others,
    ''' and the attribute string is the only place the hyphenated form is defined.
    ''' </summary>
    Private q03C01323Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0132-3")>  _
    Public Property Q03C01323() As Decimal
        Get
            Return Me.q03C01323Field
        End Get
        Set
            Me.q03C01323Field = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this flag True on an object whose amount was never assigned writes "Q03-C0132-3"
    ''' with the text "0".
    ''' </summary>
    Private q03C01323FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03C01323Specified() As Boolean
        Get
            Return Me.q03C01323FieldSpecified
        End Get
        Set
            Me.q03C01323FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q03-C0132-6". An input containing "-0" parses to a zero Decimal, so later
    ''' code sees 0 with the flag True.
    ''' </summary>
    Private q03C01326Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0132-6")>  _
    Public Property Q03C01326() As Decimal
        Get
            Return Me.q03C01326Field
        End Get
        Set
            Me.q03C01326Field = value
        End Set
    End Property

    ''' <summary>
    ''' This flag is a plain field with no change notification. Code that needs to react when
    ''' presence changes has to check it explicitly.
    ''' </summary>
    Private q03C01326FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03C01326Specified() As Boolean
        Get
            Return Me.q03C01326FieldSpecified
        End Get
        Set
            Me.q03C01326FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q03-C0133-3". It is the last amount with the "Q03" prefix before the
    ''' "Q04" group; the prefix changes nothing in how the pair behaves.
    ''' </summary>
    Private q03C01333Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0133-3")>  _
    Public Property Q03C01333() As Decimal
        Get
            Return Me.q03C01333Field
        End Get
        Set
            Me.q03C01333Field = value
        End Set
    End Property

    ''' <summary>
    ''' Like every flag here, it defaults to False, so an amount built in code stays out of the XML
    ''' unless it is deliberately enabled.
    ''' </summary>
    Private q03C01333FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03C01333Specified() As Boolean
        Get
            Return Me.q03C01333FieldSpecified
        End Get
        Set
            Me.q03C01333FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q03-C0133-6". Assigning a Double value needs a conversion to Decimal, and
    ''' with Option Strict On that conversion must be explicit.
    ''' </summary>
    Private q03C01336Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0133-6")>  _
    Public Property Q03C01336() As Decimal
        Get
            Return Me.q03C01336Field
        End Get
        Set
            Me.q03C01336Field = value
        End Set
    End Property

    ''' <summary>
    ''' After Deserialize, a True flag here means "Q03-C0133-6" was present in that input, and
    ''' Q03C01336 holds the parsed text.
    ''' </summary>
    Private q03C01336FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q03C01336Specified() As Boolean
        Get
            Return Me.q03C01336FieldSpecified
        End Get
        Set
            Me.q03C01336FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0201-2". The attribute spells the element name separately from the
    ''' property, so its digits, for example "0201-2", must match the XML exactly, including the
    ''' leading zero.
    ''' </summary>
    Private q04C02012Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0201-2")>  _
    Public Property Q04C02012() As Decimal
        Get
            Return Me.q04C02012Field
        End Get
        Set
            Me.q04C02012Field = value
        End Set
    End Property

    ''' <summary>
    ''' For example, with Q04C02012 = 75 and this flag True, the output contains a "Q04-C0201-2"
    ''' element holding "75".
    ''' </summary>
    Private q04C02012FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02012Specified() As Boolean
        Get
            Return Me.q04C02012FieldSpecified
        End Get
        Set
            Me.q04C02012FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0201-5". Nothing in this pair requires "Q04-C0201-2" to be present
    ''' as well, so either element may appear without the other.
    ''' </summary>
    Private q04C02015Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0201-5")>  _
    Public Property Q04C02015() As Decimal
        Get
            Return Me.q04C02015Field
        End Get
        Set
            Me.q04C02015Field = value
        End Set
    End Property

    ''' <summary>
    ''' Presence for "Q04-C0201-5" is tracked here alone. An input that carries only "Q04-C0201-2"
    ''' leaves this flag False and the amount 0.
    ''' </summary>
    Private q04C02015FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02015Specified() As Boolean
        Get
            Return Me.q04C02015FieldSpecified
        End Get
        Set
            Me.q04C02015FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0202-2". Values with many fractional digits, such as 12.3456789, are
    ''' kept and written with all those digits.
    ''' </summary>
    Private q04C02022Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0202-2")>  _
    Public Property Q04C02022() As Decimal
        Get
            Return Me.q04C02022Field
        End Get
        Set
            Me.q04C02022Field = value
        End Set
    End Property

    ''' <summary>
    ''' Resetting both this flag and Q04C02022 to their defaults, False and 0, returns the pair to
    ''' its newly constructed state.
    ''' </summary>
    Private q04C02022FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02022Specified() As Boolean
        Get
            Return Me.q04C02022FieldSpecified
        End Get
        Set
            Me.q04C02022FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0202-3". The setter has no side effects, so assigning the same value
    ''' twice is harmless and changes nothing.
    ''' </summary>
    Private q04C02023Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0202-3")>  _
    Public Property Q04C02023() As Decimal
        Get
            Return Me.q04C02023Field
        End Get
        Set
            Me.q04C02023Field = value
        End Set
    End Property

    Private q04C02023FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02023Specified() As Boolean
        Get
            Return Me.q04C02023FieldSpecified
        End Get
        Set
            Me.q04C02023FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0202-5". Exponent notation is not used when writing decimals, so
    ''' even large amounts are written in full positional digits.
    ''' </summary>
    Private q04C02025Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0202-5")>  _
    Public Property Q04C02025() As Decimal
        Get
            Return Me.q04C02025Field
        End Get
        Set
            Me.q04C02025Field = value
        End Set
    End Property

    Private q04C02025FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02025Specified() As Boolean
        Get
            Return Me.q04C02025FieldSpecified
        End Get
        Set
            Me.q04C02025FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0202-6". Its getter and setter do nothing beyond reading and writing
    ''' the field, so they can be called in any order and any number of times.
    ''' </summary>
    Private q04C02026Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0202-6")>  _
    Public Property Q04C02026() As Decimal
        Get
            Return Me.q04C02026Field
        End Get
        Set
            Me.q04C02026Field = value
        End Set
    End Property

    ''' <summary>
    ''' When this object is built in code to produce XML, forgetting this flag is the usual reason
    ''' "Q04-C0202-6" is missing from the output.
    ''' </summary>
    Private q04C02026FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02026Specified() As Boolean
        Get
            Return Me.q04C02026FieldSpecified
        End Get
        Set
            Me.q04C02026FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0203-1". It is read and written only by name, so its position among
    ''' the declarations does not affect matching on input.
    ''' </summary>
    Private q04C02031Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0203-1")>  _
    Public Property Q04C02031() As Decimal
        Get
            Return Me.q04C02031Field
        End Get
        Set
            Me.q04C02031Field = value
        End Set
    End Property

    Private q04C02031FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02031Specified() As Boolean
        Get
            Return Me.q04C02031FieldSpecified
        End Get
        Set
            Me.q04C02031FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0203-4". For example, an input
    ''' "&lt;Q04-C0203-4&gt;3.20&lt;/Q04-C0203-4&gt;" gives Q04C02034 = 3.20 with scale 2 and sets
    ''' this pair's flag to True.
    ''' </summary>
    Private q04C02034Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0203-4")>  _
    Public Property Q04C02034() As Decimal
        Get
            Return Me.q04C02034Field
        End Get
        Set
            Me.q04C02034Field = value
        End Set
    End Property

    Private q04C02034FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02034Specified() As Boolean
        Get
            Return Me.q04C02034FieldSpecified
        End Get
        Set
            Me.q04C02034FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0204-1". The getter returns a copy of the Decimal value, so changing
    ''' the result in a local variable does not alter the stored amount.
    ''' </summary>
    Private q04C02041Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0204-1")>  _
    Public Property Q04C02041() As Decimal
        Get
            Return Me.q04C02041Field
        End Get
        Set
            Me.q04C02041Field = value
        End Set
    End Property

    Private q04C02041FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02041Specified() As Boolean
        Get
            Return Me.q04C02041FieldSpecified
        End Get
        Set
            Me.q04C02041FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0204-2". A leading plus sign in the input, such as "+8", parses to
    ''' 8, and 8 is written back without the sign.
    ''' </summary>
    Private q04C02042Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0204-2")>  _
    Public Property Q04C02042() As Decimal
        Get
            Return Me.q04C02042Field
        End Get
        Set
            Me.q04C02042Field = value
        End Set
    End Property

    Private q04C02042FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02042Specified() As Boolean
        Get
            Return Me.q04C02042FieldSpecified
        End Get
        Set
            Me.q04C02042FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0204-4". No default other than 0 is applied; an absent element never
    ''' produces a substitute value.
    ''' </summary>
    Private q04C02044Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0204-4")>  _
    Public Property Q04C02044() As Decimal
        Get
            Return Me.q04C02044Field
        End Get
        Set
            Me.q04C02044Field = value
        End Set
    End Property

    Private q04C02044FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02044Specified() As Boolean
        Get
            Return Me.q04C02044FieldSpecified
        End Get
        Set
            Me.q04C02044FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0204-5". Because the amount is a Decimal and not a nullable type,
    ''' presence is expressed only through the companion flag.
    ''' </summary>
    Private q04C02045Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0204-5")>  _
    Public Property Q04C02045() As Decimal
        Get
            Return Me.q04C02045Field
        End Get
        Set
            Me.q04C02045Field = value
        End Set
    End Property

    Private q04C02045FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02045Specified() As Boolean
        Get
            Return Me.q04C02045FieldSpecified
        End Get
        Set
            Me.q04C02045FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0205-1". Its flag and value are independent fields, so code that
    ''' reads only the value cannot tell whether the input contained this element.
    ''' </summary>
    Private q04C02051Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0205-1")>  _
    Public Property Q04C02051() As Decimal
        Get
            Return Me.q04C02051Field
        End Get
        Set
            Me.q04C02051Field = value
        End Set
    End Property

    Private q04C02051FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02051Specified() As Boolean
        Get
            Return Me.q04C02051FieldSpecified
        End Get
        Set
            Me.q04C02051FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0205-4". For example, if the amount is set to 0.00 and the flag to
    ''' True, the element text is "0.00", because the scale of two places is kept.
    ''' </summary>
    Private q04C02054Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0205-4")>  _
    Public Property Q04C02054() As Decimal
        Get
            Return Me.q04C02054Field
        End Get
        Set
            Me.q04C02054Field = value
        End Set
    End Property

    Private q04C02054FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02054Specified() As Boolean
        Get
            Return Me.q04C02054FieldSpecified
        End Get
        Set
            Me.q04C02054FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0206-1". Thousands separators in the input, as in "1,000", are not
    ''' valid decimal text for XmlConvert, and Deserialize fails.
    ''' </summary>
    Private q04C02061Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0206-1")>  _
    Public Property Q04C02061() As Decimal
        Get
            Return Me.q04C02061Field
        End Get
        Set
            Me.q04C02061Field = value
        End Set
    End Property

    Private q04C02061FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02061Specified() As Boolean
        Get
            Return Me.q04C02061FieldSpecified
        End Get
        Set
            Me.q04C02061FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0206-2". As elsewhere, setting the amount is not enough;
    ''' Q04C02062Specified must also be True for the element to be written.
    ''' </summary>
    Private q04C02062Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0206-2")>  _
    Public Property Q04C02062() As Decimal
        Get
            Return Me.q04C02062Field
        End Get
        Set
            Me.q04C02062Field = value
        End Set
    End Property

    Private q04C02062FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02062Specified() As Boolean
        Get
            Return Me.q04C02062FieldSpecified
        End Get
        Set
            Me.q04C02062FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0206-4". The amount is written exactly as stored, so any sign
    ''' convention for credits or debits must be applied before assignment.
    ''' </summary>
    Private q04C02064Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0206-4")>  _
    Public Property Q04C02064() As Decimal
        Get
            Return Me.q04C02064Field
        End Get
        Set
            Me.q04C02064Field = value
        End Set
    End Property

    Private q04C02064FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02064Specified() As Boolean
        Get
            Return Me.q04C02064FieldSpecified
        End Get
        Set
            Me.q04C02064FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0206-5". Its element and "Q04-C0206-4" are independent even though
    ''' their names differ only in the last digit.
    ''' </summary>
    Private q04C02065Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0206-5")>  _
    Public Property Q04C02065() As Decimal
        Get
            Return Me.q04C02065Field
        End Get
        Set
            Me.q04C02065Field = value
        End Set
    End Property

    Private q04C02065FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02065Specified() As Boolean
        Get
            Return Me.q04C02065FieldSpecified
        End Get
        Set
            Me.q04C02065FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0207-2". The object keeps no list of which amounts were touched, so
    ''' the flags are the only record of what will be emitted.
    ''' </summary>
    Private q04C02072Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0207-2")>  _
    Public Property Q04C02072() As Decimal
        Get
            Return Me.q04C02072Field
        End Get
        Set
            Me.q04C02072Field = value
        End Set
    End Property

    Private q04C02072FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02072Specified() As Boolean
        Get
            Return Me.q04C02072FieldSpecified
        End Get
        Set
            Me.q04C02072FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0207-3". A value read from input is stored with the scale it had in
    ''' the text, so "5" and "5.0" come back written differently.
    ''' </summary>
    Private q04C02073Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0207-3")>  _
    Public Property Q04C02073() As Decimal
        Get
            Return Me.q04C02073Field
        End Get
        Set
            Me.q04C02073Field = value
        End Set
    End Property

    Private q04C02073FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02073Specified() As Boolean
        Get
            Return Me.q04C02073FieldSpecified
        End Get
        Set
            Me.q04C02073FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0207-5". Because the attribute fixes the element name, changes to
    ''' the property name have no effect on files already produced or read.
    ''' </summary>
    Private q04C02075Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0207-5")>  _
    Public Property Q04C02075() As Decimal
        Get
            Return Me.q04C02075Field
        End Get
        Set
            Me.q04C02075Field = value
        End Set
    End Property

    Private q04C02075FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02075Specified() As Boolean
        Get
            Return Me.q04C02075FieldSpecified
        End Get
        Set
            Me.q04C02075FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0207-6". An element appearing in the input with no text fails as an
    ''' invalid decimal; it does not count as present with value 0.
    ''' </summary>
    Private q04C02076Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0207-6")>  _
    Public Property Q04C02076() As Decimal
        Get
            Return Me.q04C02076Field
        End Get
        Set
            Me.q04C02076Field = value
        End Set
    End Property

    Private q04C02076FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02076Specified() As Boolean
        Get
            Return Me.q04C02076FieldSpecified
        End Get
        Set
            Me.q04C02076FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0208-3". Setting the flag and the amount in separate steps leaves a
    ''' window in which the object would serialize a stale or zero amount if written in between.
    ''' </summary>
    Private q04C02083Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0208-3")>  _
    Public Property Q04C02083() As Decimal
        Get
            Return Me.q04C02083Field
        End Get
        Set
            Me.q04C02083Field = value
        End Set
    End Property

    Private q04C02083FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02083Specified() As Boolean
        Get
            Return Me.q04C02083FieldSpecified
        End Get
        Set
            Me.q04C02083FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0208-6". For example, writing 1000000 gives "1000000", with no
    ''' grouping characters, whatever the current culture's format is.
    ''' </summary>
    Private q04C02086Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0208-6")>  _
    Public Property Q04C02086() As Decimal
        Get
            Return Me.q04C02086Field
        End Get
        Set
            Me.q04C02086Field = value
        End Set
    End Property

    Private q04C02086FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02086Specified() As Boolean
        Get
            Return Me.q04C02086FieldSpecified
        End Get
        Set
            Me.q04C02086FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0209-3". The field is not read by any other member, so changing its
    ''' value affects only this element's output.
    ''' </summary>
    Private q04C02093Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0209-3")>  _
    Public Property Q04C02093() As Decimal
        Get
            Return Me.q04C02093Field
        End Get
        Set
            Me.q04C02093Field = value
        End Set
    End Property

    Private q04C02093FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02093Specified() As Boolean
        Get
            Return Me.q04C02093FieldSpecified
        End Get
        Set
            Me.q04C02093FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0209-6". A loaded amount of 0 with the flag True must be kept
    ''' distinct from a missing one, or the re-saved XML would lose or gain this element.
    ''' </summary>
    Private q04C02096Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0209-6")>  _
    Public Property Q04C02096() As Decimal
        Get
            Return Me.q04C02096Field
        End Get
        Set
            Me.q04C02096Field = value
        End Set
    End Property

    Private q04C02096FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02096Specified() As Boolean
        Get
            Return Me.q04C02096FieldSpecified
        End Get
        Set
            Me.q04C02096FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0210-3". Its value survives any number of serializations unchanged,
    ''' because writing only calls the getter.
    ''' </summary>
    Private q04C02103Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0210-3")>  _
    Public Property Q04C02103() As Decimal
        Get
            Return Me.q04C02103Field
        End Get
        Set
            Me.q04C02103Field = value
        End Set
    End Property

    Private q04C02103FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02103Specified() As Boolean
        Get
            Return Me.q04C02103FieldSpecified
        End Get
        Set
            Me.q04C02103FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0210-6". Both the amount and the flag are plain fields without
    ''' locking, so concurrent writers could each set one of the pair.
    ''' </summary>
    Private q04C02106Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0210-6")>  _
    Public Property Q04C02106() As Decimal
        Get
            Return Me.q04C02106Field
        End Get
        Set
            Me.q04C02106Field = value
        End Set
    End Property

    Private q04C02106FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02106Specified() As Boolean
        Get
            Return Me.q04C02106FieldSpecified
        End Get
        Set
            Me.q04C02106FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0211-1". The element name pattern continues; only the attribute
    ''' string ties this property to "Q04-C0211-1".
    ''' </summary>
    Private q04C02111Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0211-1")>  _
    Public Property Q04C02111() As Decimal
        Get
            Return Me.q04C02111Field
        End Get
        Set
            Me.q04C02111Field = value
        End Set
    End Property

    Private q04C02111FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02111Specified() As Boolean
        Get
            Return Me.q04C02111FieldSpecified
        End Get
        Set
            Me.q04C02111FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0211-4". For example, with the flag False and the amount 42, the
    ''' output lacks "Q04-C0211-4", and a later load of that output yields 0 and False.
    ''' </summary>
    Private q04C02114Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0211-4")>  _
    Public Property Q04C02114() As Decimal
        Get
            Return Me.q04C02114Field
        End Get
        Set
            Me.q04C02114Field = value
        End Set
    End Property

    Private q04C02114FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02114Specified() As Boolean
        Get
            Return Me.q04C02114FieldSpecified
        End Get
        Set
            Me.q04C02114FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0212-1". Both of its accessors are public, so any code holding the
    ''' object can change what will be written.
    ''' </summary>
    Private q04C02121Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0212-1")>  _
    Public Property Q04C02121() As Decimal
        Get
            Return Me.q04C02121Field
        End Get
        Set
            Me.q04C02121Field = value
        End Set
    End Property

    Private q04C02121FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02121Specified() As Boolean
        Get
            Return Me.q04C02121FieldSpecified
        End Get
        Set
            Me.q04C02121FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0212-2". Fractional amounts are stored exactly in base ten, so 0.1
    ''' read from input is written back as "0.1".
    ''' </summary>
    Private q04C02122Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0212-2")>  _
    Public Property Q04C02122() As Decimal
        Get
            Return Me.q04C02122Field
        End Get
        Set
            Me.q04C02122Field = value
        End Set
    End Property

    Private q04C02122FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02122Specified() As Boolean
        Get
            Return Me.q04C02122FieldSpecified
        End Get
        Set
            Me.q04C02122FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0212-4". Being a Decimal, the field can never hold Nothing, so the
    ''' getter always returns a number.
    ''' </summary>
    Private q04C02124Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0212-4")>  _
    Public Property Q04C02124() As Decimal
        Get
            Return Me.q04C02124Field
        End Get
        Set
            Me.q04C02124Field = value
        End Set
    End Property

    Private q04C02124FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02124Specified() As Boolean
        Get
            Return Me.q04C02124FieldSpecified
        End Get
        Set
            Me.q04C02124FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0212-5". It is filled only when its own element is read;
    ''' neighbouring elements never set it.
    ''' </summary>
    Private q04C02125Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0212-5")>  _
    Public Property Q04C02125() As Decimal
        Get
            Return Me.q04C02125Field
        End Get
        Set
            Me.q04C02125Field = value
        End Set
    End Property

    Private q04C02125FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02125Specified() As Boolean
        Get
            Return Me.q04C02125FieldSpecified
        End Get
        Set
            Me.q04C02125FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0213-1". As with every pair, turning this element on in output means
    ''' assigning Q04C02131 and setting Q04C02131Specified to True.
    ''' </summary>
    Private q04C02131Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0213-1")>  _
    Public Property Q04C02131() As Decimal
        Get
            Return Me.q04C02131Field
        End Get
        Set
            Me.q04C02131Field = value
        End Set
    End Property

    Private q04C02131FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02131Specified() As Boolean
        Get
            Return Me.q04C02131FieldSpecified
        End Get
        Set
            Me.q04C02131FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0213-4". Negative input such as "-0.75" is accepted and kept as
    ''' -0.75.
    ''' </summary>
    Private q04C02134Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0213-4")>  _
    Public Property Q04C02134() As Decimal
        Get
            Return Me.q04C02134Field
        End Get
        Set
            Me.q04C02134Field = value
        End Set
    End Property

    Private q04C02134FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02134Specified() As Boolean
        Get
            Return Me.q04C02134FieldSpecified
        End Get
        Set
            Me.q04C02134FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0214-1". It is the first of six consecutive "Q04-C0214" amounts,
    ''' each with its own flag, so none of them implies another.
    ''' </summary>
    Private q04C02141Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0214-1")>  _
    Public Property Q04C02141() As Decimal
        Get
            Return Me.q04C02141Field
        End Get
        Set
            Me.q04C02141Field = value
        End Set
    End Property

    Private q04C02141FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02141Specified() As Boolean
        Get
            Return Me.q04C02141FieldSpecified
        End Get
        Set
            Me.q04C02141FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0214-2". For example, setting only Q04C02142Specified to True among
    ''' the "Q04-C0214" flags writes just that one element of the group.
    ''' </summary>
    Private q04C02142Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0214-2")>  _
    Public Property Q04C02142() As Decimal
        Get
            Return Me.q04C02142Field
        End Get
        Set
            Me.q04C02142Field = value
        End Set
    End Property

    Private q04C02142FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02142Specified() As Boolean
        Get
            Return Me.q04C02142FieldSpecified
        End Get
        Set
            Me.q04C02142FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0214-3". It is stored and written without any relation to the other
    ''' amounts in its group.
    ''' </summary>
    Private q04C02143Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0214-3")>  _
    Public Property Q04C02143() As Decimal
        Get
            Return Me.q04C02143Field
        End Get
        Set
            Me.q04C02143Field = value
        End Set
    End Property

    Private q04C02143FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02143Specified() As Boolean
        Get
            Return Me.q04C02143FieldSpecified
        End Get
        Set
            Me.q04C02143FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0214-4". Its name differs from "Q04-C0214-5" by one digit, so a typo
    ''' in either attribute string would silently move data to the wrong property.
    ''' </summary>
    Private q04C02144Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0214-4")>  _
    Public Property Q04C02144() As Decimal
        Get
            Return Me.q04C02144Field
        End Get
        Set
            Me.q04C02144Field = value
        End Set
    End Property

    Private q04C02144FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02144Specified() As Boolean
        Get
            Return Me.q04C02144FieldSpecified
        End Get
        Set
            Me.q04C02144FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0214-5". If the same attribute string were given to two properties,
    ''' XmlSerializer would reject the type when building its serializer.
    ''' </summary>
    Private q04C02145Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0214-5")>  _
    Public Property Q04C02145() As Decimal
        Get
            Return Me.q04C02145Field
        End Get
        Set
            Me.q04C02145Field = value
        End Set
    End Property

    Private q04C02145FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02145Specified() As Boolean
        Get
            Return Me.q04C02145FieldSpecified
        End Get
        Set
            Me.q04C02145FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0214-6". It closes the "Q04-C0214" group and follows the same
    ''' amount-and-flag rules as the rest.
    ''' </summary>
    Private q04C02146Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0214-6")>  _
    Public Property Q04C02146() As Decimal
        Get
            Return Me.q04C02146Field
        End Get
        Set
            Me.q04C02146Field = value
        End Set
    End Property

    Private q04C02146FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02146Specified() As Boolean
        Get
            Return Me.q04C02146FieldSpecified
        End Get
        Set
            Me.q04C02146FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0215-1". Loading an input that omits it after an earlier load does
    ''' not keep the old value, since each load yields a new instance.
    ''' </summary>
    Private q04C02151Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0215-1")>  _
    Public Property Q04C02151() As Decimal
        Get
            Return Me.q04C02151Field
        End Get
        Set
            Me.q04C02151Field = value
        End Set
    End Property

    Private q04C02151FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02151Specified() As Boolean
        Get
            Return Me.q04C02151FieldSpecified
        End Get
        Set
            Me.q04C02151FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0215-4". For example, 99.999 stays 99.999; nothing trims it to two
    ''' places.
    ''' </summary>
    Private q04C02154Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0215-4")>  _
    Public Property Q04C02154() As Decimal
        Get
            Return Me.q04C02154Field
        End Get
        Set
            Me.q04C02154Field = value
        End Set
    End Property

    Private q04C02154FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02154Specified() As Boolean
        Get
            Return Me.q04C02154FieldSpecified
        End Get
        Set
            Me.q04C02154FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0216-1". Code reading this amount from a loaded object should check
    ''' Q04C02161Specified first if absence matters to it.
    ''' </summary>
    Private q04C02161Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0216-1")>  _
    Public Property Q04C02161() As Decimal
        Get
            Return Me.q04C02161Field
        End Get
        Set
            Me.q04C02161Field = value
        End Set
    End Property

    Private q04C02161FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02161Specified() As Boolean
        Get
            Return Me.q04C02161FieldSpecified
        End Get
        Set
            Me.q04C02161FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0216-2". Its default of 0 is indistinguishable in value from an
    ''' explicit "0" in the input.
    ''' </summary>
    Private q04C02162Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0216-2")>  _
    Public Property Q04C02162() As Decimal
        Get
            Return Me.q04C02162Field
        End Get
        Set
            Me.q04C02162Field = value
        End Set
    End Property

    Private q04C02162FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02162Specified() As Boolean
        Get
            Return Me.q04C02162FieldSpecified
        End Get
        Set
            Me.q04C02162FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0216-4". The getter performs no conversion, so the Decimal is
    ''' returned exactly as stored, including its scale.
    ''' </summary>
    Private q04C02164Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0216-4")>  _
    Public Property Q04C02164() As Decimal
        Get
            Return Me.q04C02164Field
        End Get
        Set
            Me.q04C02164Field = value
        End Set
    End Property

    Private q04C02164FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02164Specified() As Boolean
        Get
            Return Me.q04C02164FieldSpecified
        End Get
        Set
            Me.q04C02164FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0216-5". Renaming this property also requires renaming
    ''' Q04C02165Specified to keep the pairing the serializer relies on.
    ''' </summary>
    Private q04C02165Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0216-5")>  _
    Public Property Q04C02165() As Decimal
        Get
            Return Me.q04C02165Field
        End Get
        Set
            Me.q04C02165Field = value
        End Set
    End Property

    Private q04C02165FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02165Specified() As Boolean
        Get
            Return Me.q04C02165FieldSpecified
        End Get
        Set
            Me.q04C02165FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0217-1". It takes part in output only through the element name
    ''' "Q04-C0217-1" and its flag.
    ''' </summary>
    Private q04C02171Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0217-1")>  _
    Public Property Q04C02171() As Decimal
        Get
            Return Me.q04C02171Field
        End Get
        Set
            Me.q04C02171Field = value
        End Set
    End Property

    Private q04C02171FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02171Specified() As Boolean
        Get
            Return Me.q04C02171FieldSpecified
        End Get
        Set
            Me.q04C02171FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0217-4". Values assigned through this property are not checked
    ''' against any limit, so the caller decides the allowed range.
    ''' </summary>
    Private q04C02174Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0217-4")>  _
    Public Property Q04C02174() As Decimal
        Get
            Return Me.q04C02174Field
        End Get
        Set
            Me.q04C02174Field = value
        End Set
    End Property

    Private q04C02174FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02174Specified() As Boolean
        Get
            Return Me.q04C02174FieldSpecified
        End Get
        Set
            Me.q04C02174FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0218-1". For example, reading
    ''' "&lt;Q04-C0218-1&gt;0&lt;/Q04-C0218-1&gt;" yields 0 with the flag True, which is not the
    ''' same as the element being absent.
    ''' </summary>
    Private q04C02181Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0218-1")>  _
    Public Property Q04C02181() As Decimal
        Get
            Return Me.q04C02181Field
        End Get
        Set
            Me.q04C02181Field = value
        End Set
    End Property

    Private q04C02181FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02181Specified() As Boolean
        Get
            Return Me.q04C02181FieldSpecified
        End Get
        Set
            Me.q04C02181FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0218-2". The pair carries no totals or links, so any sums across
    ''' these amounts must be computed by the caller.
    ''' </summary>
    Private q04C02182Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0218-2")>  _
    Public Property Q04C02182() As Decimal
        Get
            Return Me.q04C02182Field
        End Get
        Set
            Me.q04C02182Field = value
        End Set
    End Property

    Private q04C02182FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02182Specified() As Boolean
        Get
            Return Me.q04C02182FieldSpecified
        End Get
        Set
            Me.q04C02182FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0218-4". Like every amount here, it is left at 0 by construction and
    ''' by any load where its element is missing.
    ''' </summary>
    Private q04C02184Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0218-4")>  _
    Public Property Q04C02184() As Decimal
        Get
            Return Me.q04C02184Field
        End Get
        Set
            Me.q04C02184Field = value
        End Set
    End Property

    Private q04C02184FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02184Specified() As Boolean
        Get
            Return Me.q04C02184FieldSpecified
        End Get
        Set
            Me.q04C02184FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0218-5". Its output form depends only on the stored Decimal, never
    ''' on thread culture settings.
    ''' </summary>
    Private q04C02185Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0218-5")>  _
    Public Property Q04C02185() As Decimal
        Get
            Return Me.q04C02185Field
        End Get
        Set
            Me.q04C02185Field = value
        End Set
    End Property

    Private q04C02185FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02185Specified() As Boolean
        Get
            Return Me.q04C02185FieldSpecified
        End Get
        Set
            Me.q04C02185FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0219-2". Whitespace-only element text is not a number and makes
    ''' Deserialize throw.
    ''' </summary>
    Private q04C02192Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0219-2")>  _
    Public Property Q04C02192() As Decimal
        Get
            Return Me.q04C02192Field
        End Get
        Set
            Me.q04C02192Field = value
        End Set
    End Property

    Private q04C02192FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02192Specified() As Boolean
        Get
            Return Me.q04C02192FieldSpecified
        End Get
        Set
            Me.q04C02192FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0219-5". For example, an amount of 7.0 and the flag True write
    ''' "7.0", keeping the single fractional digit.
    ''' </summary>
    Private q04C02195Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0219-5")>  _
    Public Property Q04C02195() As Decimal
        Get
            Return Me.q04C02195Field
        End Get
        Set
            Me.q04C02195Field = value
        End Set
    End Property

    Private q04C02195FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02195Specified() As Boolean
        Get
            Return Me.q04C02195FieldSpecified
        End Get
        Set
            Me.q04C02195FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0220-1". It behaves like the others: it is stored as given, and
    ''' written only when its flag is True.
    ''' </summary>
    Private q04C02201Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0220-1")>  _
    Public Property Q04C02201() As Decimal
        Get
            Return Me.q04C02201Field
        End Get
        Set
            Me.q04C02201Field = value
        End Set
    End Property

    Private q04C02201FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02201Specified() As Boolean
        Get
            Return Me.q04C02201FieldSpecified
        End Get
        Set
            Me.q04C02201FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Backing store for "Q04-C0220-4", the last amount in this declaration. Adding a new amount
    ''' means adding a field, a property with its element-name attribute, and a matching XmlIgnore
    ''' "Specified" flag in the same way.
    ''' </summary>
    Private q04C02204Field As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0220-4")>  _
    Public Property Q04C02204() As Decimal
        Get
            Return Me.q04C02204Field
        End Get
        Set
            Me.q04C02204Field = value
        End Set
    End Property

    ''' <summary>
    ''' The final flag, like all of them, must be True at serialization time for "Q04-C0220-4" to
    ''' appear in the XML.
    ''' </summary>
    Private q04C02204FieldSpecified As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04C02204Specified() As Boolean
        Get
            Return Me.q04C02204FieldSpecified
        End Get
        Set
            ' Assigning False here after a load removes "Q04-C0220-4" from the next output while
            ' Q04C02204 keeps the value that was read.
            Me.q04C02204FieldSpecified = value
        End Set
    End Property
    
End Class
