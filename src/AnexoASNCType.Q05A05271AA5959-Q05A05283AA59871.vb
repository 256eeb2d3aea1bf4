' Holds a block of values that XmlSerializer maps to and from XML elements, each under the
' hyphenated element name in its XmlElement attribute, with each value kept in a private backing
' field of this partial class. Most values are Decimal, three are Long, one is Boolean and one is
' String. Each value-type property is paired with an XmlIgnore'd Boolean named after it plus
' "Specified". XmlSerializer writes the element only when that flag is True, and sets the flag to
' True when it reads the element. Code that fills or reads this object must therefore handle a
' value and its flag together.
Partial Public Class AnexoASNCType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05271AA5959Specified() As Boolean
        Get
            ' Returns the presence flag for the value named Q05A05271AA5959. XmlSerializer reads
            ' this flag during serialization to decide whether that element is written. False
            ' suppresses the element even when the stored number is not zero.
            Return Me.q05A05271AA5959FieldSpecified
        End Get
        Set
            ' XmlSerializer calls this setter with True when the element is present in the input.
            ' When the element is absent it is not called, so the flag keeps its earlier value,
            ' which is False on a newly constructed instance.
            Me.q05A05271AA5959FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05271A-A5960")>  _
    Public Property Q05A05271AA5960() As Decimal
        Get
            ' Returns the raw Decimal. A Decimal field starts at 0, so an instance that was never
            ' filled and one whose XML held an explicit 0 both return 0 here. Only
            ' Q05A05271AA5960Specified tells the two apart.
            Return Me.q05A05271AA5960Field
        End Get
        Set
            ' Assigning here leaves Q05A05271AA5960FieldSpecified unchanged. For example, storing
            ' 1200.5 and then serializing while the flag is still False produces no
            ' Q05A-05271A-A5960 element at all. Code that fills the object directly has to set the
            ' flag to True as well.
            Me.q05A05271AA5960Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05271AA5960Specified() As Boolean
        Get
            ' XmlIgnore keeps this flag itself out of the XML. The serializer links it to its
            ' value purely by name. Renaming Q05A05271AA5960 or this property alone breaks that
            ' link, and the value element is then written on every serialization, even when it is
            ' 0.
            Return Me.q05A05271AA5960FieldSpecified
        End Get
        Set
            ' Setting this to False removes the element from the output without changing the
            ' stored number. The value stays in its field and is written again once the flag goes
            ' back to True.
            Me.q05A05271AA5960FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05271A-A5961-soma")>  _
    Public Property Q05A05271AA5961soma() As Decimal
        Get
            ' Returns only what was stored in q05A05271AA5961somaField. Nothing in this class
            ' derives the value from A5959, A5960 or any other sibling. Whoever fills the object
            ' must compute it, store it here and set Q05A05271AA5961somaSpecified.
            Return Me.q05A05271AA5961somaField
        End Get
        Set
            ' The setter does no range or sign check, so negative amounts are stored as given. If
            ' the element text in incoming XML cannot be parsed as a Decimal, deserialization of
            ' the whole document fails with an exception; this property is not simply left at 0.
            Me.q05A05271AA5961somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05271AA5961somaSpecified() As Boolean
        Get
            ' Reports whether Q05A-05271A-A5961-soma was present on read, or whether it should be
            ' written on output. Check it before treating a 0 from Q05A05271AA5961soma as a real
            ' value.
            Return Me.q05A05271AA5961somaFieldSpecified
        End Get
        Set
            ' Because the flag and the value are set independently, they can disagree. A True flag
            ' with no value ever assigned serializes as an element holding 0.
            Me.q05A05271AA5961somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05272A-A5962")>  _
    Public Property Q05A05272AA5962() As Decimal
        Get
            ' Reads the field behind element Q05A-05272A-A5962. The element name is fixed by the
            ' attribute string, not by the property name. Renaming the property leaves the XML
            ' unchanged, but editing the string means documents using the old element name no
            ' longer fill this value.
            Return Me.q05A05272AA5962Field
        End Get
        Set
            ' XmlSerializer skips unknown elements by default. If input XML spells this element
            ' differently from Q05A-05272A-A5962, the setter is never called and the value stays
            ' at 0 with its flag False, without any error.
            Me.q05A05272AA5962Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05272AA5962Specified() As Boolean
        Get
            ' Returns the flag the serializer consults before emitting Q05A-05272A-A5962. Because
            ' it is XmlIgnore'd, it never appears as an element of its own.
            Return Me.q05A05272AA5962FieldSpecified
        End Get
        Set
            ' Set to True by deserialization whenever Q05A-05272A-A5962 is read, including when
            ' its text is 0. This keeps an explicit zero distinct from an absent element.
            Me.q05A05272AA5962FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05272A-A5963")>  _
    Public Property Q05A05272AA5963() As Decimal
        Get
            ' Decimal holds up to 28 or 29 significant digits with an exact decimal scale. Amounts
            ' such as 0.1 are therefore stored without the rounding drift a Double would
            ' introduce.
            Return Me.q05A05272AA5963Field
        End Get
        Set
            ' Stores the value exactly as assigned. The assignment is unrelated to A5962 and
            ' A5964, which sit in the same 05272A group: changing one never updates another.
            Me.q05A05272AA5963Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05272AA5963Specified() As Boolean
        Get
            ' Serialization reads this to decide whether Q05A-05272A-A5963 is written. A False
            ' flag means the stored Decimal is invisible in the output.
            Return Me.q05A05272AA5963FieldSpecified
        End Get
        Set
            ' Setting this to True is required after assigning Q05A05272AA5963 from code.
            ' Otherwise a value computed in memory is silently dropped when the object is written
            ' out.
            Me.q05A05272AA5963FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05272A-A5964")>  _
    Public Property Q05A05272AA5964() As Decimal
        Get
            ' Returns the stored value for Q05A-05272A-A5964, or 0 when nothing was assigned or
            ' read. The getter cannot show which of the two cases applies.
            Return Me.q05A05272AA5964Field
        End Get
        Set
            ' Decimal tops out at 79,228,162,514,264,337,593,543,950,335. Element text beyond that
            ' range fails to parse, and deserialization fails along with it.
            Me.q05A05272AA5964Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05272AA5964Specified() As Boolean
        Get
            ' Flag partner of Q05A05272AA5964. The serializer finds it by appending "Specified" to
            ' the property name, so both names must stay in step.
            Return Me.q05A05272AA5964FieldSpecified
        End Get
        Set
            ' Written by the serializer on read and by callers before writing. Nothing else in
            ' this class changes it.
            Me.q05A05272AA5964FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05272A-A5965-1")>  _
    Public Property Q05A05272AA59651() As Long
        Get
            ' Unlike its Decimal neighbours, this value is a Long, so the element text must be a
            ' whole number. For example, "3" reads as 3, while "3.5" makes deserialization fail
            ' instead of being rounded.
            Return Me.q05A05272AA59651Field
        End Get
        Set
            ' Stores any 64-bit integer, including negatives, without validation. The pair it
            ' forms with the Decimal Q05A05272AA59652, under the suffixes -1 and -2, is not
            ' enforced anywhere in this class.
            Me.q05A05272AA59651Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05272AA59651Specified() As Boolean
        Get
            ' Presence flag for the Long element Q05A-05272A-A5965-1. It behaves the same way as
            ' the Decimal flags: False keeps the element out of the output.
            Return Me.q05A05272AA59651FieldSpecified
        End Get
        Set
            ' Becomes True on read only when Q05A-05272A-A5965-1 is present. A document that
            ' carries only the -2 element leaves this flag False.
            Me.q05A05272AA59651FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05272A-A5965-2")>  _
    Public Property Q05A05272AA59652() As Decimal
        Get
            ' Decimal companion read from Q05A-05272A-A5965-2. It is kept entirely separate from
            ' the Long stored under -1.
            Return Me.q05A05272AA59652Field
        End Get
        Set
            ' Assigning a value here does not affect Q05A05272AA59651 or its flag. Each half of
            ' the -1/-2 pair has to be set on its own.
            Me.q05A05272AA59652Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05272AA59652Specified() As Boolean
        Get
            ' Check this before using Q05A05272AA59652, because an unfilled instance reports 0
            ' from the value getter.
            Return Me.q05A05272AA59652FieldSpecified
        End Get
        Set
            ' False on a new instance, so the -2 element stays out of the output until someone
            ' sets this to True.
            Me.q05A05272AA59652FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05272A-A5966-1")>  _
    Public Property Q05A05272AA59661() As Long
        Get
            ' Another Long value, mapped to Q05A-05272A-A5966-1. The whole-number parsing rule
            ' described for A5965-1 applies here too.
            Return Me.q05A05272AA59661Field
        End Get
        Set
            ' Stored without checks. An XML value outside the signed 64-bit range causes
            ' deserialization to fail.
            Me.q05A05272AA59661Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05272AA59661Specified() As Boolean
        Get
            ' Presence flag for Q05A-05272A-A5966-1. It is excluded from XML by XmlIgnore and tied
            ' to its value only by name.
            Return Me.q05A05272AA59661FieldSpecified
        End Get
        Set
            ' Set by the serializer on read, or by callers preparing output.
            Me.q05A05272AA59661FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05272A-A5966-2")>  _
    Public Property Q05A05272AA59662() As Decimal
        Get
            ' Decimal read from Q05A-05272A-A5966-2. It returns 0 when absent, so it must be read
            ' together with its flag.
            Return Me.q05A05272AA59662Field
        End Get
        Set
            ' Independent of the Long Q05A05272AA59661 above it, and no shared logic relates the
            ' two.
            Me.q05A05272AA59662Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05272AA59662Specified() As Boolean
        Get
            ' Reports whether Q05A-05272A-A5966-2 exists in the data this object represents.
            Return Me.q05A05272AA59662FieldSpecified
        End Get
        Set
            ' Must be set to True by code that wants Q05A-05272A-A5966-2 written.
            Me.q05A05272AA59662FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05272A-A5967-1")>  _
    Public Property Q05A05272AA59671() As Long
        Get
            ' Third Long value in the 05272A group, read from Q05A-05272A-A5967-1. Fractional text
            ' is rejected during parsing, not rounded.
            Return Me.q05A05272AA59671Field
        End Get
        Set
            ' Assigns the raw 64-bit value. The presence flag is left as it was.
            Me.q05A05272AA59671Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05272AA59671Specified() As Boolean
        Get
            ' Controls whether Q05A-05272A-A5967-1 is emitted. A value of 0 with this flag True
            ' writes an element containing 0.
            Return Me.q05A05272AA59671FieldSpecified
        End Get
        Set
            ' Written by deserialization when Q05A-05272A-A5967-1 is read.
            Me.q05A05272AA59671FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05272A-A5967-2")>  _
    Public Property Q05A05272AA59672() As Decimal
        Get
            ' Decimal half of the A5967 pair. It returns the stored value, or 0 when none was
            ' assigned.
            Return Me.q05A05272AA59672Field
        End Get
        Set
            ' Stores the value with no link to the Long under -1.
            Me.q05A05272AA59672Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05272AA59672Specified() As Boolean
        Get
            ' Flag partner found by name through the "Specified" suffix.
            Return Me.q05A05272AA59672FieldSpecified
        End Get
        Set
            ' Callers filling this object must set it together with the value.
            Me.q05A05272AA59672FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0527A-divulgacao")>  _
    Public Property Q05A0527Adivulgacao() As String
        Get
            ' This String property has no Specified companion. Presence depends on the reference
            ' itself: XmlSerializer omits the element when the value is Nothing and writes it when
            ' a string is set. On read, an absent element leaves the field at its previous value,
            ' Nothing for a new instance.
            Return Me.q05A0527AdivulgacaoField
        End Get
        Set
            ' Any text is accepted, with no length or content check. Characters that are special
            ' in XML are escaped by the serializer on output.
            Me.q05A0527AdivulgacaoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0528A-indicador")>  _
    Public Property Q05A0528Aindicador() As Boolean
        Get
            ' Boolean maps to xs:boolean, so element text "true" or "1" reads as True and "false"
            ' or "0" reads as False. Any other text makes deserialization fail.
            Return Me.q05A0528AindicadorField
        End Get
        Set
            ' A Boolean field starts as False, so False alone cannot show whether
            ' Q05A-0528A-indicador was present. The presence flag below exists for that reason.
            Me.q05A0528AindicadorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0528AindicadorSpecified() As Boolean
        Get
            ' True only when the indicator element was read, or when a caller set it for output.
            ' Test this before relying on a False from Q05A0528Aindicador.
            Return Me.q05A0528AindicadorFieldSpecified
        End Get
        Set
            ' Leaving this False drops the indicator element from the output, even when
            ' Q05A0528Aindicador holds True.
            Me.q05A0528AindicadorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05281A-A5968-1")>  _
    Public Property Q05A05281AA59681() As Decimal
        Get
            ' First value of the A5968 triple in the 05281A group, read from Q05A-05281A-A5968-1.
            Return Me.q05A05281AA59681Field
        End Get
        Set
            ' Stored as given. Changing it does not update Q05A05281AA59683soma, which holds a
            ' separate field that callers fill themselves.
            Me.q05A05281AA59681Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05281AA59681Specified() As Boolean
        Get
            ' Presence flag for Q05A-05281A-A5968-1. It is paired to the value by name, not by the
            ' element string.
            Return Me.q05A05281AA59681FieldSpecified
        End Get
        Set
            ' Set on read when the element exists, and left unchanged when it does not.
            Me.q05A05281AA59681FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05281A-A5968-2")>  _
    Public Property Q05A05281AA59682() As Decimal
        Get
            ' Second value of the A5968 triple, read from Q05A-05281A-A5968-2.
            Return Me.q05A05281AA59682Field
        End Get
        Set
            ' Stored independently of -1 and of the -3-soma value.
            Me.q05A05281AA59682Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05281AA59682Specified() As Boolean
        Get
            ' Serialization writes Q05A-05281A-A5968-2 only while this is True.
            Return Me.q05A05281AA59682FieldSpecified
        End Get
        Set
            ' Must be set alongside the value when the object is built in code.
            Me.q05A05281AA59682FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05281A-A5968-3-soma")>  _
    Public Property Q05A05281AA59683soma() As Decimal
        Get
            ' Returns q05A05281AA59683somaField exactly as stored. For example, with -1 at 100 and
            ' -2 at 50, this still returns 0 until something assigns it, because no code here
            ' combines the two.
            Return Me.q05A05281AA59683somaField
        End Get
        Set
            ' Accepts any Decimal, including one that does not match its sibling values. No
            ' consistency check runs here.
            Me.q05A05281AA59683somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05281AA59683somaSpecified() As Boolean
        Get
            ' Tells whether the -3-soma element was present or should be written.
            Return Me.q05A05281AA59683somaFieldSpecified
        End Get
        Set
            ' Set by the serializer on read, and by callers otherwise.
            Me.q05A05281AA59683somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05281A-A5969-1")>  _
    Public Property Q05A05281AA59691() As Decimal
        Get
            ' First value of the A5969 triple, read from Q05A-05281A-A5969-1. It follows the same
            ' value-and-flag pattern as A5968.
            Return Me.q05A05281AA59691Field
        End Get
        Set
            ' Plain assignment with no validation and no effect on other members.
            Me.q05A05281AA59691Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05281AA59691Specified() As Boolean
        Get
            ' Flag for Q05A-05281A-A5969-1. False keeps the element out of the output.
            Return Me.q05A05281AA59691FieldSpecified
        End Get
        Set
            ' Becomes True on read only when the element is present.
            Me.q05A05281AA59691FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05281A-A5969-2")>  _
    Public Property Q05A05281AA59692() As Decimal
        Get
            ' Second A5969 value, read from Q05A-05281A-A5969-2.
            Return Me.q05A05281AA59692Field
        End Get
        Set
            ' Stored independently of every other member.
            Me.q05A05281AA59692Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05281AA59692Specified() As Boolean
        Get
            ' Check this before treating a 0 from Q05A05281AA59692 as real data.
            Return Me.q05A05281AA59692FieldSpecified
        End Get
        Set
            ' Set to True to emit Q05A-05281A-A5969-2.
            Me.q05A05281AA59692FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05281A-A5969-3-soma")>  _
    Public Property Q05A05281AA59693soma() As Decimal
        Get
            ' Holds whatever was assigned. Nothing in this class derives it from the A5969 -1 or
            ' -2 values.
            Return Me.q05A05281AA59693somaField
        End Get
        Set
            ' Accepts any Decimal without checks.
            Me.q05A05281AA59693somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05281AA59693somaSpecified() As Boolean
        Get
            ' Controls output of Q05A-05281A-A5969-3-soma.
            Return Me.q05A05281AA59693somaFieldSpecified
        End Get
        Set
            ' Written by deserialization or by calling code.
            Me.q05A05281AA59693somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05281A-A5970-1")>  _
    Public Property Q05A05281AA59701() As Decimal
        Get
            ' First A5970 value, read from Q05A-05281A-A5970-1.
            Return Me.q05A05281AA59701Field
        End Get
        Set
            ' Assignment only. The flag below is not touched.
            Me.q05A05281AA59701Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05281AA59701Specified() As Boolean
        Get
            ' Presence flag for Q05A-05281A-A5970-1.
            Return Me.q05A05281AA59701FieldSpecified
        End Get
        Set
            ' Stays False on a new instance until it is set or filled by a read.
            Me.q05A05281AA59701FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05281A-A5970-2")>  _
    Public Property Q05A05281AA59702() As Decimal
        Get
            ' Second A5970 value, read from Q05A-05281A-A5970-2.
            Return Me.q05A05281AA59702Field
        End Get
        Set
            ' Stored without affecting the -1 or -3-soma values.
            Me.q05A05281AA59702Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05281AA59702Specified() As Boolean
        Get
            ' Serialization emits Q05A-05281A-A5970-2 only while this is True.
            Return Me.q05A05281AA59702FieldSpecified
        End Get
        Set
            ' Set together with the value when building output.
            Me.q05A05281AA59702FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05281A-A5970-3-soma")>  _
    Public Property Q05A05281AA59703soma() As Decimal
        Get
            ' A stored value, not one computed from A5970 -1 and -2.
            Return Me.q05A05281AA59703somaField
        End Get
        Set
            ' No range or consistency checks are made on assignment.
            Me.q05A05281AA59703somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05281AA59703somaSpecified() As Boolean
        Get
            ' Presence flag for the A5970 -3-soma element.
            Return Me.q05A05281AA59703somaFieldSpecified
        End Get
        Set
            ' Written on read or by callers.
            Me.q05A05281AA59703somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05281A-A5971-1")>  _
    Public Property Q05A05281AA59711() As Decimal
        Get
            ' First A5971 value, read from Q05A-05281A-A5971-1.
            Return Me.q05A05281AA59711Field
        End Get
        Set
            ' Stores the value. Its flag must be set separately.
            Me.q05A05281AA59711Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05281AA59711Specified() As Boolean
        Get
            ' Controls whether Q05A-05281A-A5971-1 is emitted.
            Return Me.q05A05281AA59711FieldSpecified
        End Get
        Set
            ' True after a read that contained the element.
            Me.q05A05281AA59711FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05281A-A5971-2")>  _
    Public Property Q05A05281AA59712() As Decimal
        Get
            ' Second A5971 value, read from Q05A-05281A-A5971-2.
            Return Me.q05A05281AA59712Field
        End Get
        Set
            ' Independent assignment, with no link to other members.
            Me.q05A05281AA59712Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05281AA59712Specified() As Boolean
        Get
            ' Flag partner of Q05A05281AA59712.
            Return Me.q05A05281AA59712FieldSpecified
        End Get
        Set
            ' Set alongside the value for output.
            Me.q05A05281AA59712FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05281A-A5971-3-soma")>  _
    Public Property Q05A05281AA59713soma() As Decimal
        Get
            ' The A5971 -3-soma value, stored rather than calculated.
            Return Me.q05A05281AA59713somaField
        End Get
        Set
            ' Accepts any Decimal.
            Me.q05A05281AA59713somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05281AA59713somaSpecified() As Boolean
        Get
            ' Presence flag for the A5971 -3-soma element.
            Return Me.q05A05281AA59713somaFieldSpecified
        End Get
        Set
            ' Set on read or by callers.
            Me.q05A05281AA59713somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05281A-A5972-1-soma")>  _
    Public Property Q05A05281AA59721soma() As Decimal
        Get
            ' Unlike the triples above, A5972 has only -soma values: -1, -2 and -3. Each one is
            ' stored directly and none is derived from the others.
            Return Me.q05A05281AA59721somaField
        End Get
        Set
            ' Stored as given, with no link to the A5968 to A5971 values.
            Me.q05A05281AA59721somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05281AA59721somaSpecified() As Boolean
        Get
            ' Presence flag for Q05A-05281A-A5972-1-soma.
            Return Me.q05A05281AA59721somaFieldSpecified
        End Get
        Set
            ' Becomes True when the element is read.
            Me.q05A05281AA59721somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05281A-A5972-2-soma")>  _
    Public Property Q05A05281AA59722soma() As Decimal
        Get
            ' Second A5972 -soma value, read from Q05A-05281A-A5972-2-soma.
            Return Me.q05A05281AA59722somaField
        End Get
        Set
            ' Stored independently.
            Me.q05A05281AA59722somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05281AA59722somaSpecified() As Boolean
        Get
            ' Controls output of Q05A-05281A-A5972-2-soma.
            Return Me.q05A05281AA59722somaFieldSpecified
        End Get
        Set
            ' Set by deserialization or by callers.
            Me.q05A05281AA59722somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05281A-A5972-3-soma")>  _
    Public Property Q05A05281AA59723soma() As Decimal
        Get
            ' Third A5972 -soma value, read from Q05A-05281A-A5972-3-soma.
            Return Me.q05A05281AA59723somaField
        End Get
        Set
            ' No checks are made on assignment.
            Me.q05A05281AA59723somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05281AA59723somaSpecified() As Boolean
        Get
            ' Presence flag for Q05A-05281A-A5972-3-soma.
            Return Me.q05A05281AA59723somaFieldSpecified
        End Get
        Set
            ' Must be True for the element to be written.
            Me.q05A05281AA59723somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05282A-A5973")>  _
    Public Property Q05A05282AA5973() As Decimal
        Get
            ' First value of the 05282A group, read from Q05A-05282A-A5973. It returns 0 when
            ' absent.
            Return Me.q05A05282AA5973Field
        End Get
        Set
            ' Plain assignment that leaves the flag unchanged.
            Me.q05A05282AA5973Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05282AA5973Specified() As Boolean
        Get
            ' Reports presence of Q05A-05282A-A5973.
            Return Me.q05A05282AA5973FieldSpecified
        End Get
        Set
            ' Set to True on read or before writing.
            Me.q05A05282AA5973FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05282A-A5974")>  _
    Public Property Q05A05282AA5974() As Decimal
        Get
            ' Read from Q05A-05282A-A5974.
            Return Me.q05A05282AA5974Field
        End Get
        Set
            ' Stored independently of A5973 and of A5975-soma.
            Me.q05A05282AA5974Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05282AA5974Specified() As Boolean
        Get
            ' Flag partner of Q05A05282AA5974.
            Return Me.q05A05282AA5974FieldSpecified
        End Get
        Set
            ' Written by the serializer or by callers.
            Me.q05A05282AA5974FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05282A-A5975-soma")>  _
    Public Property Q05A05282AA5975soma() As Decimal
        Get
            ' Returns the stored A5975 -soma value. Its neighbours A5973 and A5974 are never added
            ' into it here.
            Return Me.q05A05282AA5975somaField
        End Get
        Set
            ' Accepts any Decimal, whether or not it is consistent with neighbouring values.
            Me.q05A05282AA5975somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05282AA5975somaSpecified() As Boolean
        Get
            ' Controls output of Q05A-05282A-A5975-soma.
            Return Me.q05A05282AA5975somaFieldSpecified
        End Get
        Set
            ' Set on read or by callers.
            Me.q05A05282AA5975somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05282A-A5976")>  _
    Public Property Q05A05282AA5976() As Decimal
        Get
            ' Read from Q05A-05282A-A5976.
            Return Me.q05A05282AA5976Field
        End Get
        Set
            ' Plain assignment.
            Me.q05A05282AA5976Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05282AA5976Specified() As Boolean
        Get
            ' Presence flag for Q05A-05282A-A5976.
            Return Me.q05A05282AA5976FieldSpecified
        End Get
        Set
            ' Must be set for output.
            Me.q05A05282AA5976FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05282A-A5977")>  _
    Public Property Q05A05282AA5977() As Decimal
        Get
            ' Read from Q05A-05282A-A5977.
            Return Me.q05A05282AA5977Field
        End Get
        Set
            ' Stored without validation.
            Me.q05A05282AA5977Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05282AA5977Specified() As Boolean
        Get
            ' Flag partner of Q05A05282AA5977.
            Return Me.q05A05282AA5977FieldSpecified
        End Get
        Set
            ' Set on read or by callers.
            Me.q05A05282AA5977FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05282A-A5978")>  _
    Public Property Q05A05282AA5978() As Decimal
        Get
            ' Read from Q05A-05282A-A5978.
            Return Me.q05A05282AA5978Field
        End Get
        Set
            ' Independent assignment.
            Me.q05A05282AA5978Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05282AA5978Specified() As Boolean
        Get
            ' Presence flag for Q05A-05282A-A5978.
            Return Me.q05A05282AA5978FieldSpecified
        End Get
        Set
            ' Set to True to emit the element.
            Me.q05A05282AA5978FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05282A-A5979")>  _
    Public Property Q05A05282AA5979() As Decimal
        Get
            ' Read from Q05A-05282A-A5979.
            Return Me.q05A05282AA5979Field
        End Get
        Set
            ' Stored as given.
            Me.q05A05282AA5979Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05282AA5979Specified() As Boolean
        Get
            ' Flag partner of Q05A05282AA5979.
            Return Me.q05A05282AA5979FieldSpecified
        End Get
        Set
            ' Written by the serializer or by callers.
            Me.q05A05282AA5979FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05282A-A5980-soma")>  _
    Public Property Q05A05282AA5980soma() As Decimal
        Get
            ' A stored -soma value that is not derived from A5976 to A5979 by any code in this
            ' class.
            Return Me.q05A05282AA5980somaField
        End Get
        Set
            ' Accepts any Decimal.
            Me.q05A05282AA5980somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05282AA5980somaSpecified() As Boolean
        Get
            ' Controls output of Q05A-05282A-A5980-soma.
            Return Me.q05A05282AA5980somaFieldSpecified
        End Get
        Set
            ' Set on read or by callers.
            Me.q05A05282AA5980somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5981-1-soma")>  _
    Public Property Q05A05283AA59811soma() As Decimal
        Get
            ' First of five -soma values in the A5981 series of the 05283A group, each stored on
            ' its own.
            Return Me.q05A05283AA59811somaField
        End Get
        Set
            ' Assignment only, with the flag left unchanged.
            Me.q05A05283AA59811somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59811somaSpecified() As Boolean
        Get
            ' Presence flag for Q05A-05283A-A5981-1-soma.
            Return Me.q05A05283AA59811somaFieldSpecified
        End Get
        Set
            ' Becomes True when the element is read.
            Me.q05A05283AA59811somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5981-2-soma")>  _
    Public Property Q05A05283AA59812soma() As Decimal
        Get
            ' Second A5981 -soma value.
            Return Me.q05A05283AA59812somaField
        End Get
        Set
            ' Stored independently.
            Me.q05A05283AA59812somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59812somaSpecified() As Boolean
        Get
            ' Flag partner of Q05A05283AA59812soma.
            Return Me.q05A05283AA59812somaFieldSpecified
        End Get
        Set
            ' Set for output.
            Me.q05A05283AA59812somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5981-3-soma")>  _
    Public Property Q05A05283AA59813soma() As Decimal
        Get
            ' Third A5981 -soma value.
            Return Me.q05A05283AA59813somaField
        End Get
        Set
            ' No validation is applied.
            Me.q05A05283AA59813somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59813somaSpecified() As Boolean
        Get
            ' Presence flag for Q05A-05283A-A5981-3-soma.
            Return Me.q05A05283AA59813somaFieldSpecified
        End Get
        Set
            ' Set on read or by callers.
            Me.q05A05283AA59813somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5981-4-soma")>  _
    Public Property Q05A05283AA59814soma() As Decimal
        Get
            ' Fourth A5981 -soma value.
            Return Me.q05A05283AA59814somaField
        End Get
        Set
            ' Stored as given.
            Me.q05A05283AA59814somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59814somaSpecified() As Boolean
        Get
            ' Flag partner of Q05A05283AA59814soma.
            Return Me.q05A05283AA59814somaFieldSpecified
        End Get
        Set
            ' Must be True for output.
            Me.q05A05283AA59814somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5981-5-soma")>  _
    Public Property Q05A05283AA59815soma() As Decimal
        Get
            ' Fifth A5981 -soma value.
            Return Me.q05A05283AA59815somaField
        End Get
        Set
            ' Independent assignment.
            Me.q05A05283AA59815somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59815somaSpecified() As Boolean
        Get
            ' Presence flag for Q05A-05283A-A5981-5-soma.
            Return Me.q05A05283AA59815somaFieldSpecified
        End Get
        Set
            ' Set on read or by callers.
            Me.q05A05283AA59815somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5982-1")>  _
    Public Property Q05A05283AA59821() As Decimal
        Get
            ' First of the five A5982 values, read from Q05A-05283A-A5982-1. The A5983, A5984 and
            ' A5985 series use the same -1 to -5 layout.
            Return Me.q05A05283AA59821Field
        End Get
        Set
            ' Stored without any link to the matching A5981 -soma value.
            Me.q05A05283AA59821Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59821Specified() As Boolean
        Get
            ' Presence flag for Q05A-05283A-A5982-1.
            Return Me.q05A05283AA59821FieldSpecified
        End Get
        Set
            ' Set on read or before writing.
            Me.q05A05283AA59821FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5982-2")>  _
    Public Property Q05A05283AA59822() As Decimal
        Get
            ' Read from Q05A-05283A-A5982-2.
            Return Me.q05A05283AA59822Field
        End Get
        Set
            ' Plain assignment.
            Me.q05A05283AA59822Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59822Specified() As Boolean
        Get
            ' Flag partner of Q05A05283AA59822.
            Return Me.q05A05283AA59822FieldSpecified
        End Get
        Set
            ' Set for output.
            Me.q05A05283AA59822FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5982-3")>  _
    Public Property Q05A05283AA59823() As Decimal
        Get
            ' Read from Q05A-05283A-A5982-3.
            Return Me.q05A05283AA59823Field
        End Get
        Set
            ' Stored as given.
            Me.q05A05283AA59823Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59823Specified() As Boolean
        Get
            ' Presence flag for Q05A-05283A-A5982-3.
            Return Me.q05A05283AA59823FieldSpecified
        End Get
        Set
            ' Set on read or by callers.
            Me.q05A05283AA59823FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5982-4")>  _
    Public Property Q05A05283AA59824() As Decimal
        Get
            ' Read from Q05A-05283A-A5982-4.
            Return Me.q05A05283AA59824Field
        End Get
        Set
            ' Independent assignment.
            Me.q05A05283AA59824Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59824Specified() As Boolean
        Get
            ' Flag partner of Q05A05283AA59824.
            Return Me.q05A05283AA59824FieldSpecified
        End Get
        Set
            ' Must be True for output.
            Me.q05A05283AA59824FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5982-5")>  _
    Public Property Q05A05283AA59825() As Decimal
        Get
            ' Read from Q05A-05283A-A5982-5.
            Return Me.q05A05283AA59825Field
        End Get
        Set
            ' No checks are made.
            Me.q05A05283AA59825Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59825Specified() As Boolean
        Get
            ' Presence flag for Q05A-05283A-A5982-5.
            Return Me.q05A05283AA59825FieldSpecified
        End Get
        Set
            ' Set on read or by callers.
            Me.q05A05283AA59825FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5983-1")>  _
    Public Property Q05A05283AA59831() As Decimal
        Get
            ' First A5983 value, read from Q05A-05283A-A5983-1.
            Return Me.q05A05283AA59831Field
        End Get
        Set
            ' Stored as given.
            Me.q05A05283AA59831Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59831Specified() As Boolean
        Get
            ' Presence flag for Q05A-05283A-A5983-1.
            Return Me.q05A05283AA59831FieldSpecified
        End Get
        Set
            ' Set for output.
            Me.q05A05283AA59831FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5983-2")>  _
    Public Property Q05A05283AA59832() As Decimal
        Get
            ' Read from Q05A-05283A-A5983-2.
            Return Me.q05A05283AA59832Field
        End Get
        Set
            ' Independent assignment.
            Me.q05A05283AA59832Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59832Specified() As Boolean
        Get
            ' Flag partner of Q05A05283AA59832.
            Return Me.q05A05283AA59832FieldSpecified
        End Get
        Set
            ' Set on read or by callers.
            Me.q05A05283AA59832FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5983-3")>  _
    Public Property Q05A05283AA59833() As Decimal
        Get
            ' Read from Q05A-05283A-A5983-3.
            Return Me.q05A05283AA59833Field
        End Get
        Set
            ' Plain assignment.
            Me.q05A05283AA59833Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59833Specified() As Boolean
        Get
            ' Presence flag for Q05A-05283A-A5983-3.
            Return Me.q05A05283AA59833FieldSpecified
        End Get
        Set
            ' Must be True for output.
            Me.q05A05283AA59833FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5983-4")>  _
    Public Property Q05A05283AA59834() As Decimal
        Get
            ' Read from Q05A-05283A-A5983-4.
            Return Me.q05A05283AA59834Field
        End Get
        Set
            ' Stored without checks.
            Me.q05A05283AA59834Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59834Specified() As Boolean
        Get
            ' Flag partner of Q05A05283AA59834.
            Return Me.q05A05283AA59834FieldSpecified
        End Get
        Set
            ' Set on read or by callers.
            Me.q05A05283AA59834FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5983-5")>  _
    Public Property Q05A05283AA59835() As Decimal
        Get
            ' Read from Q05A-05283A-A5983-5.
            Return Me.q05A05283AA59835Field
        End Get
        Set
            ' Independent assignment.
            Me.q05A05283AA59835Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59835Specified() As Boolean
        Get
            ' Presence flag for Q05A-05283A-A5983-5.
            Return Me.q05A05283AA59835FieldSpecified
        End Get
        Set
            ' Set for output.
            Me.q05A05283AA59835FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5984-1")>  _
    Public Property Q05A05283AA59841() As Decimal
        Get
            ' First A5984 value, read from Q05A-05283A-A5984-1.
            Return Me.q05A05283AA59841Field
        End Get
        Set
            ' Stored as given.
            Me.q05A05283AA59841Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59841Specified() As Boolean
        Get
            ' Presence flag for Q05A-05283A-A5984-1.
            Return Me.q05A05283AA59841FieldSpecified
        End Get
        Set
            ' Set on read or by callers.
            Me.q05A05283AA59841FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5984-2")>  _
    Public Property Q05A05283AA59842() As Decimal
        Get
            ' Read from Q05A-05283A-A5984-2.
            Return Me.q05A05283AA59842Field
        End Get
        Set
            ' Plain assignment.
            Me.q05A05283AA59842Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59842Specified() As Boolean
        Get
            ' Flag partner of Q05A05283AA59842.
            Return Me.q05A05283AA59842FieldSpecified
        End Get
        Set
            ' Must be True for output.
            Me.q05A05283AA59842FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5984-3")>  _
    Public Property Q05A05283AA59843() As Decimal
        Get
            ' Read from Q05A-05283A-A5984-3.
            Return Me.q05A05283AA59843Field
        End Get
        Set
            ' Independent assignment.
            Me.q05A05283AA59843Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59843Specified() As Boolean
        Get
            ' Presence flag for Q05A-05283A-A5984-3.
            Return Me.q05A05283AA59843FieldSpecified
        End Get
        Set
            ' Set on read or by callers.
            Me.q05A05283AA59843FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5984-4")>  _
    Public Property Q05A05283AA59844() As Decimal
        Get
            ' Read from Q05A-05283A-A5984-4.
            Return Me.q05A05283AA59844Field
        End Get
        Set
            ' Stored without checks.
            Me.q05A05283AA59844Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59844Specified() As Boolean
        Get
            ' Flag partner of Q05A05283AA59844.
            Return Me.q05A05283AA59844FieldSpecified
        End Get
        Set
            ' Set for output.
            Me.q05A05283AA59844FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5984-5")>  _
    Public Property Q05A05283AA59845() As Decimal
        Get
            ' Read from Q05A-05283A-A5984-5.
            Return Me.q05A05283AA59845Field
        End Get
        Set
            ' Plain assignment.
            Me.q05A05283AA59845Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59845Specified() As Boolean
        Get
            ' Presence flag for Q05A-05283A-A5984-5.
            Return Me.q05A05283AA59845FieldSpecified
        End Get
        Set
            ' Set on read or by callers.
            Me.q05A05283AA59845FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5985-1")>  _
    Public Property Q05A05283AA59851() As Decimal
        Get
            ' First A5985 value, read from Q05A-05283A-A5985-1.
            Return Me.q05A05283AA59851Field
        End Get
        Set
            ' Stored as given.
            Me.q05A05283AA59851Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59851Specified() As Boolean
        Get
            ' Presence flag for Q05A-05283A-A5985-1.
            Return Me.q05A05283AA59851FieldSpecified
        End Get
        Set
            ' Must be True for output.
            Me.q05A05283AA59851FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5985-2")>  _
    Public Property Q05A05283AA59852() As Decimal
        Get
            ' Read from Q05A-05283A-A5985-2.
            Return Me.q05A05283AA59852Field
        End Get
        Set
            ' Independent assignment.
            Me.q05A05283AA59852Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59852Specified() As Boolean
        Get
            ' Flag partner of Q05A05283AA59852.
            Return Me.q05A05283AA59852FieldSpecified
        End Get
        Set
            ' Set on read or by callers.
            Me.q05A05283AA59852FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5985-3")>  _
    Public Property Q05A05283AA59853() As Decimal
        Get
            ' Read from Q05A-05283A-A5985-3.
            Return Me.q05A05283AA59853Field
        End Get
        Set
            ' Plain assignment.
            Me.q05A05283AA59853Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59853Specified() As Boolean
        Get
            ' Presence flag for Q05A-05283A-A5985-3.
            Return Me.q05A05283AA59853FieldSpecified
        End Get
        Set
            ' Set for output.
            Me.q05A05283AA59853FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5985-4")>  _
    Public Property Q05A05283AA59854() As Decimal
        Get
            ' Read from Q05A-05283A-A5985-4.
            Return Me.q05A05283AA59854Field
        End Get
        Set
            ' Stored without checks.
            Me.q05A05283AA59854Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59854Specified() As Boolean
        Get
            ' Flag partner of Q05A05283AA59854.
            Return Me.q05A05283AA59854FieldSpecified
        End Get
        Set
            ' Set on read or by callers.
            Me.q05A05283AA59854FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5985-5")>  _
    Public Property Q05A05283AA59855() As Decimal
        Get
            ' Read from Q05A-05283A-A5985-5.
            Return Me.q05A05283AA59855Field
        End Get
        Set
            ' Independent assignment.
            Me.q05A05283AA59855Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59855Specified() As Boolean
        Get
            ' Presence flag for Q05A-05283A-A5985-5.
            Return Me.q05A05283AA59855FieldSpecified
        End Get
        Set
            ' Must be True for output.
            Me.q05A05283AA59855FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5986-1")>  _
    Public Property Q05A05283AA59861() As Decimal
        Get
            ' Read from Q05A-05283A-A5986-1. Like every Decimal here, it returns 0 when the
            ' element was absent.
            Return Me.q05A05283AA59861Field
        End Get
        Set
            ' Stored as given.
            Me.q05A05283AA59861Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59861Specified() As Boolean
        Get
            ' Presence flag for Q05A-05283A-A5986-1.
            Return Me.q05A05283AA59861FieldSpecified
        End Get
        Set
            ' Set on read or by callers.
            Me.q05A05283AA59861FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5986-5")>  _
    Public Property Q05A05283AA59865() As Decimal
        Get
            ' Read from Q05A-05283A-A5986-5. The property name drops the hyphen, so the -5 suffix
            ' becomes the trailing 5 of Q05A05283AA59865.
            Return Me.q05A05283AA59865Field
        End Get
        Set
            ' Independent assignment.
            Me.q05A05283AA59865Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59865Specified() As Boolean
        Get
            ' Flag partner of Q05A05283AA59865.
            Return Me.q05A05283AA59865FieldSpecified
        End Get
        Set
            ' Set for output.
            Me.q05A05283AA59865FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5987-1")>  _
    Public Property Q05A05283AA59871() As Decimal
        Get
            ' Read from Q05A-05283A-A5987-1, the last element mapped in this block.
            Return Me.q05A05283AA59871Field
        End Get
        Set
            ' Stored without checks, and the flag below is left unchanged.
            Me.q05A05283AA59871Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59871Specified() As Boolean
        Get
            ' Presence flag for Q05A-05283A-A5987-1. False keeps the element out of the output.
            Return Me.q05A05283AA59871FieldSpecified
        End Get
        Set
            ' Set by the serializer when the element is read, or by callers before writing.
            Me.q05A05283AA59871FieldSpecified = value
        End Set
    End Property
    
End Class
