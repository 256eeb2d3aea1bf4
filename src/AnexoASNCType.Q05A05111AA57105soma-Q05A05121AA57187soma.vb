' Maps a set of decimal amounts, one string and one boolean to XML elements for XmlSerializer,
' with each element name taken from an XmlElementAttribute string rather than from the property
' name. Each Decimal and Boolean property is paired with an XmlIgnore flag whose name adds
' "Specified", and the serializer writes that element only while the flag is True. On reading, the
' serializer fills the value and sets the flag. Every accessor reads or writes one backing field
' and nothing else, so the properties share no state and can be set in any order. To include an
' amount in the output, a caller sets the amount and its flag before serializing the object.
Partial Public Class AnexoASNCType

    ''' <summary>
    ''' The XmlIgnore attribute keeps this flag out of the file. XmlSerializer pairs it with the
    ''' property whose name matches it minus the "Specified" suffix. While the flag is False, that
    ''' element is left out of the output. When a file is read, the serializer sets the flag to True
    ''' only if the element is present. Renaming either member without the other breaks the pairing,
    ''' and the amount is then always written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57105somaSpecified As Boolean
        Get
            ' This only reads the stored flag. Setting the amount does not change it, so callers
            ' must set both the amount and the flag for the amount to reach the file.
            Return Me.q05A05111AA57105somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this to True while the amount still holds its default 0 writes the element
            ' with the text 0. A True flag by itself therefore turns an untouched amount into a
            ' reported zero.
            Me.q05A05111AA57105somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The attribute string is the official element name, and it must match the schema exactly. The
    ''' VB name drops the hyphens because they are not legal in an identifier. Decimal is a value
    ''' type and cannot be Nothing, so an unset amount holds 0. Without the paired flag, that 0
    ''' would be written as a real value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5710-6-soma")>
    Public Property Q05A05111AA57106soma As Decimal
        Get
            ' There is no range or sign check here. Any Decimal value is stored as given,
            ' including negatives and zero.
            Return Me.q05A05111AA57106somaField
        End Get
        Set(value As Decimal)
            ' Storing a value does not mark it for output. The paired Specified flag still decides
            ' whether it is written.
            Me.q05A05111AA57106somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Same pairing rule as the flags above. False means this element is left out, even if a
    ''' nonzero amount is stored.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57106somaSpecified As Boolean
        Get
            ' After a read, True with an amount of 0 means the file held an explicit zero. An
            ' absent element leaves this flag False and the amount at 0, so only the flag tells
            ' the two cases apart.
            Return Me.q05A05111AA57106somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Nothing ties the flag to the amount. Setting it to False keeps the stored amount,
            ' and setting it back to True later writes that earlier value out unchanged.
            Me.q05A05111AA57106somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element names in this run skip some suffixes. The attribute string, not the position or the
    ''' property name, decides which element the value goes to.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5710-8-soma")>
    Public Property Q05A05111AA57108soma As Decimal
        Get
            ' A missing element and an element holding 0 both return 0 here. Code that reads this
            ' amount has to check Q05A05111AA57108somaSpecified to know whether the value was
            ' actually supplied.
            Return Me.q05A05111AA57108somaField
        End Get
        Set(value As Decimal)
            ' The stored Decimal keeps its scale. With the flag True, 7.000D is written as 7.000
            ' and 7D as 7. The two compare equal in code but produce different text in the output.
            Me.q05A05111AA57108somaField = value
        End Set
    End Property

    ''' <summary>
    ''' The amount and the flag are separate fields, so copying this entry between two objects takes
    ''' two assignments: first the amount, then this flag. If only the amount is copied, the
    ''' target's old flag still decides whether the element appears.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57108somaSpecified As Boolean
        Get
            Return Me.q05A05111AA57108somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05111AA57108somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' On read, the element text is parsed with invariant rules. Text such as 12.5 or -3 loads.
    ''' Text such as 12,5, 1,234.5 or an exponent form like 1E3 does not, and the whole Deserialize
    ''' call then fails with InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5710-9-soma")>
    Public Property Q05A05111AA57109soma As Decimal
        Get
            ' A negative amount such as -40.10D is returned exactly as stored. With its flag True,
            ' it is written as -40.10.
            Return Me.q05A05111AA57109somaField
        End Get
        Set(value As Decimal)
            Me.q05A05111AA57109somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Reusing one object for several outputs keeps every flag at its last value. An amount marked
    ''' True for one output is written again for the next unless its flag is set back to False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57109somaSpecified As Boolean
        Get
            Return Me.q05A05111AA57109somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05111AA57109somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' From here the element names lose the "-soma" suffix. The property names follow the same
    ''' hyphen-stripping rule, so each attribute string must be kept exactly as it stands.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5711-1")>
    Public Property Q05A05111AA57111 As Decimal
        Get
            ' This getter works like the ones before it even though the element name differs. It
            ' returns the stored amount, and Q05A05111AA57111Specified still decides whether that
            ' amount is output.
            Return Me.q05A05111AA57111Field
        End Get
        Set(value As Decimal)
            ' Assigning 0 does not remove the element. With the flag True, 0 is written as 0. To
            ' leave the element out, set Q05A05111AA57111Specified to False.
            Me.q05A05111AA57111Field = value
        End Set
    End Property

    ''' <summary>
    ''' When a file containing this element is loaded into a new object, the serializer stores the
    ''' parsed amount and sets this flag True. Saving that object again writes the element back with
    ''' the same value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57111Specified As Boolean
        Get
            Return Me.q05A05111AA57111FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05111AA57111FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The amount is written with invariant formatting, such as 1234.50 with a dot as the
    ''' separator. This holds whatever culture the Windows Forms process runs under.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5711-2")>
    Public Property Q05A05111AA57112 As Decimal
        Get
            ' No rounding happens here. An amount such as 0.005D is returned with all three
            ' decimals and, when flagged, written that way; this property does not reduce values
            ' to two places.
            Return Me.q05A05111AA57112Field
        End Get
        Set(value As Decimal)
            ' Spaces around the number are accepted on read, so " 15.30 " loads as 15.30. On
            ' write, the value is emitted with no padding.
            Me.q05A05111AA57112Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57112Specified As Boolean
        Get
            ' On a newly constructed object this returns False. It becomes True only through an
            ' assignment or through a load that found the element.
            Return Me.q05A05111AA57112FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05111AA57112FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XML element names are case-sensitive. On read, only an element spelled exactly like this
    ''' attribute string fills the amount. An element that differs only in case is treated as
    ''' unknown, which leaves the amount at 0 and its flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5711-3")>
    Public Property Q05A05111AA57113 As Decimal
        Get
            Return Me.q05A05111AA57113Field
        End Get
        Set(value As Decimal)
            Me.q05A05111AA57113Field = value
        End Set
    End Property

    ''' <summary>
    ''' This flag is not computed from the amount. True with 0 and False with 250.00 are both
    ''' reachable states, and only the first one writes an element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57113Specified As Boolean
        Get
            Return Me.q05A05111AA57113FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05111AA57113FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5711-4")>
    Public Property Q05A05111AA57114 As Decimal
        Get
            ' While its flag is False, this getter can still return a nonzero amount that was
            ' stored earlier but will not be written.
            Return Me.q05A05111AA57114Field
        End Get
        Set(value As Decimal)
            Me.q05A05111AA57114Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57114Specified As Boolean
        Get
            Return Me.q05A05111AA57114FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05111AA57114FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No two properties in the type may map to the same element name. If an edit made two
    ''' attribute strings equal, constructing an XmlSerializer for the type would fail with
    ''' InvalidOperationException before anything is read or written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5711-5")>
    Public Property Q05A05111AA57115 As Decimal
        Get
            Return Me.q05A05111AA57115Field
        End Get
        Set(value As Decimal)
            Me.q05A05111AA57115Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57115Specified As Boolean
        Get
            ' The flag reads True both for an amount that was present in a loaded file and for one
            ' a caller marked for output. It keeps no record of which of the two happened.
            Return Me.q05A05111AA57115FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05111AA57115FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5711-6")>
    Public Property Q05A05111AA57116 As Decimal
        Get
            Return Me.q05A05111AA57116Field
        End Get
        Set(value As Decimal)
            Me.q05A05111AA57116Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57116Specified As Boolean
        Get
            Return Me.q05A05111AA57116FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05111AA57116FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A number too large for Decimal, roughly beyond 7.9 × 10^28 in magnitude, cannot be loaded:
    ''' parsing it overflows and the Deserialize call fails. Any Decimal that can be assigned here
    ''' writes without error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5711-8")>
    Public Property Q05A05111AA57118 As Decimal
        Get
            Return Me.q05A05111AA57118Field
        End Get
        Set(value As Decimal)
            ' Decimal.MaxValue is accepted here and written out in full as a 29-digit integer. The
            ' bounds of the type are the only limit this setter has.
            Me.q05A05111AA57118Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57118Specified As Boolean
        Get
            Return Me.q05A05111AA57118FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05111AA57118FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A leading plus sign in the file, as in +5, is accepted on read, and the amount is written
    ''' back as 5. A load followed by a save can therefore change the text while keeping the value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5711-9")>
    Public Property Q05A05111AA57119 As Decimal
        Get
            Return Me.q05A05111AA57119Field
        End Get
        Set(value As Decimal)
            Me.q05A05111AA57119Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57119Specified As Boolean
        Get
            Return Me.q05A05111AA57119FieldSpecified
        End Get
        Set(value As Boolean)
            ' The accessors take no lock. If one object is filled on one thread and serialized on
            ' another, the caller has to order those steps, or the serializer may see a new amount
            ' together with an old flag.
            Me.q05A05111AA57119FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A new element-name prefix starts here, "Q05A-05112A". The properties keep the matching
    ''' "Q05A05112A" identifier prefix.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05112A-A5712-1")>
    Public Property Q05A05112AA57121 As Decimal
        Get
            ' Q05A05112AA57121 differs from Q05A05111AA57111 by just two digits, so a mistyped
            ' identifier can fill a neighbouring element. The attribute string on each property
            ' shows which element it feeds.
            Return Me.q05A05112AA57121Field
        End Get
        Set(value As Decimal)
            Me.q05A05112AA57121Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flags in this run start False on a new object. Serializing a freshly built instance
    ''' therefore writes none of these amounts until each one's flag is turned on.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05112AA57121Specified As Boolean
        Get
            Return Me.q05A05112AA57121FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05112AA57121FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05112A-A5712-2")>
    Public Property Q05A05112AA57122 As Decimal
        Get
            Return Me.q05A05112AA57122Field
        End Get
        Set(value As Decimal)
            ' Assignment replaces the stored value rather than adding to it. To put several
            ' entries into this amount, the caller has to combine them first and assign the result
            ' once.
            Me.q05A05112AA57122Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05112AA57122Specified As Boolean
        Get
            Return Me.q05A05112AA57122FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05112AA57122FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05112A-A5712-3")>
    Public Property Q05A05112AA57123 As Decimal
        Get
            Return Me.q05A05112AA57123Field
        End Get
        Set(value As Decimal)
            Me.q05A05112AA57123Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05112AA57123Specified As Boolean
        Get
            Return Me.q05A05112AA57123FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05112AA57123FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05112A-A5712-4")>
    Public Property Q05A05112AA57124 As Decimal
        Get
            Return Me.q05A05112AA57124Field
        End Get
        Set(value As Decimal)
            Me.q05A05112AA57124Field = value
        End Set
    End Property

    ''' <summary>
    ''' The setter takes any Boolean and stores it without looking at the amount. True can be set
    ''' before or after the amount is assigned; only the values both hold when serialization runs
    ''' matter.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05112AA57124Specified As Boolean
        Get
            Return Me.q05A05112AA57124FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05112AA57124FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An element that is present but empty, such as &lt;Q05A-05112A-A5712-5/&gt;, does not load as
    ''' 0. The empty text fails to parse as a Decimal, and the read fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05112A-A5712-5")>
    Public Property Q05A05112AA57125 As Decimal
        Get
            Return Me.q05A05112AA57125Field
        End Get
        Set(value As Decimal)
            Me.q05A05112AA57125Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05112AA57125Specified As Boolean
        Get
            Return Me.q05A05112AA57125FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05112AA57125FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is the first "-soma" element under the "Q05A-05112A" prefix. It has its own flag like
    ''' every other amount, and no value in this class is derived from the amounts above it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05112A-A5712-6-soma")>
    Public Property Q05A05112AA57126soma As Decimal
        Get
            ' This "-soma" amount is read and written like any other: it is stored as given, and
            ' no setter here compares it with the amounts before it.
            Return Me.q05A05112AA57126somaField
        End Get
        Set(value As Decimal)
            Me.q05A05112AA57126somaField = value
        End Set
    End Property

    ''' <summary>
    ''' The pairing depends on the exact name Q05A05112AA57126soma followed by "Specified",
    ''' including the lower-case "soma". XmlSerializer matches these member names by their exact
    ''' spelling.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05112AA57126somaSpecified As Boolean
        Get
            Return Me.q05A05112AA57126somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05112AA57126somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Under the same prefix, the element numbering restarts with "A5713".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05112A-A5713-1")>
    Public Property Q05A05112AA57131 As Decimal
        Get
            ' The value is returned as stored. After loading a file in which this element held
            ' 1250.75, this getter returns 1250.75 and Q05A05112AA57131Specified is True.
            Return Me.q05A05112AA57131Field
        End Get
        Set(value As Decimal)
            Me.q05A05112AA57131Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05112AA57131Specified As Boolean
        Get
            Return Me.q05A05112AA57131FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05112AA57131FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05112A-A5713-2")>
    Public Property Q05A05112AA57132 As Decimal
        Get
            Return Me.q05A05112AA57132Field
        End Get
        Set(value As Decimal)
            Me.q05A05112AA57132Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05112AA57132Specified As Boolean
        Get
            Return Me.q05A05112AA57132FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05112AA57132FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05112A-A5713-3")>
    Public Property Q05A05112AA57133 As Decimal
        Get
            Return Me.q05A05112AA57133Field
        End Get
        Set(value As Decimal)
            Me.q05A05112AA57133Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05112AA57133Specified As Boolean
        Get
            Return Me.q05A05112AA57133FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05112AA57133FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05112A-A5713-4")>
    Public Property Q05A05112AA57134 As Decimal
        Get
            Return Me.q05A05112AA57134Field
        End Get
        Set(value As Decimal)
            ' The setter raises no change event, so a form that displays this amount is not
            ' notified when other code assigns it.
            Me.q05A05112AA57134Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05112AA57134Specified As Boolean
        Get
            Return Me.q05A05112AA57134FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05112AA57134FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05112A-A5713-5")>
    Public Property Q05A05112AA57135 As Decimal
        Get
            Return Me.q05A05112AA57135Field
        End Get
        Set(value As Decimal)
            Me.q05A05112AA57135Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05112AA57135Specified As Boolean
        Get
            Return Me.q05A05112AA57135FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05112AA57135FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This element ends the A5713 run in the same way "A5712-6-soma" ends the A5712 run, and each
    ''' has its own flag. None of the setters here updates it when other amounts in its run change.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05112A-A5713-6-soma")>
    Public Property Q05A05112AA57136soma As Decimal
        Get
            Return Me.q05A05112AA57136somaField
        End Get
        Set(value As Decimal)
            Me.q05A05112AA57136somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05112AA57136somaSpecified As Boolean
        Get
            ' If a loaded file held this element, its flag is True afterwards. Clearing the flag
            ' before saving drops the element from the new output while the amount stays in
            ' memory.
            Return Me.q05A05112AA57136somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05112AA57136somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This string has no Specified flag. XmlSerializer omits the element when the value is
    ''' Nothing, but an empty string is still written as an empty element. Clearing the text
    ''' therefore means setting it to Nothing, not to "".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0511A-divulgacao")>
    Public Property Q05A0511Adivulgacao As String
        Get
            ' The value is returned as stored, with no trimming or length limit applied here.
            Return Me.q05A0511AdivulgacaoField
        End Get
        Set(value As String)
            ' A file containing <Q05A-0511A-divulgacao/> loads as an empty string, not Nothing, so
            ' saving again keeps the empty element; an absent element leaves Nothing and stays
            ' absent. Characters such as < and & are escaped on write and restored on read.
            Me.q05A0511AdivulgacaoField = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean is a value type, so an unset indicator is False. Without the paired flag, that False
    ''' would be written as if it had been chosen. The serializer writes the value as "true" or
    ''' "false".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0512A-indicador")>
    Public Property Q05A0512Aindicador As Boolean
        Get
            ' On read, the element text may be true, false, 1 or 0. A file holding 1 loads as True
            ' and is written back as true. Other text, such as yes, makes the read fail.
            Return Me.q05A0512AindicadorField
        End Get
        Set(value As Boolean)
            ' Assigning True here does not put the element in the output.
            ' Q05A0512AindicadorSpecified decides that, just as the flags do for the amounts.
            Me.q05A0512AindicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' Same pairing rule as the decimal flags. Reading a file where this element is absent leaves
    ''' the flag False and the indicator at False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0512AindicadorSpecified As Boolean
        Get
            ' To write an explicit false, set this flag to True while the indicator stays False.
            ' While the flag is False, nothing is written for either value of the indicator.
            Return Me.q05A0512AindicadorFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0512AindicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A new prefix, "Q05A-05121A", starts here with its own run of amounts, each paired with its
    ''' own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5714-1")>
    Public Property Q05A05121AA57141 As Decimal
        Get
            ' An amount of 3200D with its flag True is written as 3200. Reading that output back
            ' gives 3200 with the flag True again, so a save and reload keeps both halves of the
            ' pair.
            Return Me.q05A05121AA57141Field
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57141Field = value
        End Set
    End Property

    ''' <summary>
    ''' Each flag in this run is set independently: marking A5714-1 does not mark A5714-2 or any
    ''' other element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57141Specified As Boolean
        Get
            Return Me.q05A05121AA57141FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57141FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5714-2")>
    Public Property Q05A05121AA57142 As Decimal
        Get
            Return Me.q05A05121AA57142Field
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57142Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57142Specified As Boolean
        Get
            Return Me.q05A05121AA57142FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57142FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5714-3")>
    Public Property Q05A05121AA57143 As Decimal
        Get
            Return Me.q05A05121AA57143Field
        End Get
        Set(value As Decimal)
            ' Decimal arithmetic done before assignment keeps exact decimal fractions. For
            ' example, 0.1D + 0.2D stores 0.3 and is written as 0.3, which a Double sum would not
            ' give.
            Me.q05A05121AA57143Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57143Specified As Boolean
        Get
            Return Me.q05A05121AA57143FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57143FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal is a value type, so the amount is stored by value. Later changes to the variable the
    ''' caller assigned from do not reach this field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5714-4")>
    Public Property Q05A05121AA57144 As Decimal
        Get
            Return Me.q05A05121AA57144Field
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57144Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57144Specified As Boolean
        Get
            Return Me.q05A05121AA57144FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57144FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5714-5")>
    Public Property Q05A05121AA57145 As Decimal
        Get
            Return Me.q05A05121AA57145Field
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57145Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57145Specified As Boolean
        Get
            Return Me.q05A05121AA57145FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57145FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5714-6")>
    Public Property Q05A05121AA57146 As Decimal
        Get
            Return Me.q05A05121AA57146Field
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57146Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57146Specified As Boolean
        Get
            Return Me.q05A05121AA57146FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57146FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' "A5714-7" follows "A5714-6" without a gap, unlike the A5715 and A5716 runs, which begin at
    ''' -6. Each element is still reached only through its own attribute string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5714-7")>
    Public Property Q05A05121AA57147 As Decimal
        Get
            Return Me.q05A05121AA57147Field
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57147Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57147Specified As Boolean
        Get
            Return Me.q05A05121AA57147FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57147FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5714-8")>
    Public Property Q05A05121AA57148 As Decimal
        Get
            Return Me.q05A05121AA57148Field
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57148Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57148Specified As Boolean
        Get
            Return Me.q05A05121AA57148FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57148FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5714-9")>
    Public Property Q05A05121AA57149 As Decimal
        Get
            Return Me.q05A05121AA57149Field
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57149Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57149Specified As Boolean
        Get
            Return Me.q05A05121AA57149FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57149FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element name ends in "A5714-10", but the property becomes "A571410" once the hyphens are
    ''' dropped. Identifiers in this class cannot be split back into element names reliably, so go
    ''' by the attribute string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5714-10")>
    Public Property Q05A05121AA571410 As Decimal
        Get
            ' This getter belongs to "A5714-10", not to "A5714-1" followed by a 0.
            ' Q05A05121AA571410 and Q05A05121AA57141 are distinct properties, and a search by
            ' identifier prefix finds both.
            Return Me.q05A05121AA571410Field
        End Get
        Set(value As Decimal)
            Me.q05A05121AA571410Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag name is the amount name plus "Specified" with nothing in between.
    ''' Q05A05121AA571410Specified therefore pairs with Q05A05121AA571410 and not with
    ''' Q05A05121AA57141.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA571410Specified As Boolean
        Get
            Return Me.q05A05121AA571410FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA571410FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' In "A5714-11-soma" the "11" is one number, which gives the identifier "A571411soma". Keep
    ''' this attribute text exact when editing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5714-11-soma")>
    Public Property Q05A05121AA571411soma As Decimal
        Get
            ' This element closes the A5714 run. It is stored and written like entries -1 to -10,
            ' and no getter here takes its value from them.
            Return Me.q05A05121AA571411somaField
        End Get
        Set(value As Decimal)
            Me.q05A05121AA571411somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA571411somaSpecified As Boolean
        Get
            Return Me.q05A05121AA571411somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA571411somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The "A5715" run starts at "-6" rather than "-1". The element names are fixed by the
    ''' attribute strings and are not a gapless sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5715-6")>
    Public Property Q05A05121AA57156 As Decimal
        Get
            ' The identifier Q05A05121AA57156 differs from Q05A05121AA57146 by one digit. A5715-6
            ' and A5714-6 are separate elements with separate flags.
            Return Me.q05A05121AA57156Field
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57156Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57156Specified As Boolean
        Get
            Return Me.q05A05121AA57156FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57156FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5715-7")>
    Public Property Q05A05121AA57157 As Decimal
        Get
            Return Me.q05A05121AA57157Field
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57157Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57157Specified As Boolean
        Get
            Return Me.q05A05121AA57157FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57157FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5715-8")>
    Public Property Q05A05121AA57158 As Decimal
        Get
            Return Me.q05A05121AA57158Field
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57158Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57158Specified As Boolean
        Get
            Return Me.q05A05121AA57158FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57158FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Equal amounts in different elements stay independent. Setting 500D here and in
    ''' Q05A05121AA57169 writes two elements, and each appears only when its own flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5715-9")>
    Public Property Q05A05121AA57159 As Decimal
        Get
            Return Me.q05A05121AA57159Field
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57159Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57159Specified As Boolean
        Get
            Return Me.q05A05121AA57159FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57159FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same rule as for the "A5714-11-soma" element. The identifier "A571511soma" comes from
    ''' "A5715-11-soma" with the hyphens removed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5715-11-soma")>
    Public Property Q05A05121AA571511soma As Decimal
        Get
            ' The A5715-11-soma amount is returned exactly as stored. Code that totals the A5715
            ' entries has to assign its result here itself, because this getter does no
            ' arithmetic.
            Return Me.q05A05121AA571511somaField
        End Get
        Set(value As Decimal)
            Me.q05A05121AA571511somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA571511somaSpecified As Boolean
        Get
            Return Me.q05A05121AA571511somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' After a load, clearing this flag drops A5715-11-soma from the next save, while
            ' A5715-6 to A5715-9 keep their own flags.
            Me.q05A05121AA571511somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The "A5716" run also starts at "-6" and ends with an "-11-soma" element. Each element keeps
    ''' its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5716-6")>
    Public Property Q05A05121AA57166 As Decimal
        Get
            Return Me.q05A05121AA57166Field
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57166Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57166Specified As Boolean
        Get
            Return Me.q05A05121AA57166FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57166FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5716-7")>
    Public Property Q05A05121AA57167 As Decimal
        Get
            Return Me.q05A05121AA57167Field
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57167Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57167Specified As Boolean
        Get
            Return Me.q05A05121AA57167FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57167FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5716-8")>
    Public Property Q05A05121AA57168 As Decimal
        Get
            Return Me.q05A05121AA57168Field
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57168Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57168Specified As Boolean
        Get
            Return Me.q05A05121AA57168FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57168FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5716-9")>
    Public Property Q05A05121AA57169 As Decimal
        Get
            Return Me.q05A05121AA57169Field
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57169Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57169Specified As Boolean
        Get
            Return Me.q05A05121AA57169FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57169FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5716-11-soma")>
    Public Property Q05A05121AA571611soma As Decimal
        Get
            Return Me.q05A05121AA571611somaField
        End Get
        Set(value As Decimal)
            Me.q05A05121AA571611somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA571611somaSpecified As Boolean
        Get
            ' The serializer reads this getter at write time. The flag's value at that moment, not
            ' its value when the amount was assigned, decides whether the element is included.
            Return Me.q05A05121AA571611somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA571611somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' From here every element in the "A5717" run carries the "-soma" suffix. The same Specified
    ''' pairing still controls output, and nothing in this class fills these amounts from other
    ''' properties.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5717-1-soma")>
    Public Property Q05A05121AA57171soma As Decimal
        Get
            ' On a new object these amounts hold 0 and their flags are False, so a fresh save
            ' writes none of this run until flags are set one by one.
            Return Me.q05A05121AA57171somaField
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57171somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57171somaSpecified As Boolean
        Get
            Return Me.q05A05121AA57171somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57171somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5717-2-soma")>
    Public Property Q05A05121AA57172soma As Decimal
        Get
            Return Me.q05A05121AA57172somaField
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57172somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57172somaSpecified As Boolean
        Get
            Return Me.q05A05121AA57172somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57172somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5717-3-soma")>
    Public Property Q05A05121AA57173soma As Decimal
        Get
            Return Me.q05A05121AA57173somaField
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57173somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57173somaSpecified As Boolean
        Get
            Return Me.q05A05121AA57173somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57173somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5717-4-soma")>
    Public Property Q05A05121AA57174soma As Decimal
        Get
            Return Me.q05A05121AA57174somaField
        End Get
        Set(value As Decimal)
            ' Assigning the same value twice has no further effect. No change tracking marks the
            ' entry as edited.
            Me.q05A05121AA57174somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57174somaSpecified As Boolean
        Get
            Return Me.q05A05121AA57174somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57174somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5717-5-soma")>
    Public Property Q05A05121AA57175soma As Decimal
        Get
            Return Me.q05A05121AA57175somaField
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57175somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57175somaSpecified As Boolean
        Get
            Return Me.q05A05121AA57175somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57175somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5717-6-soma")>
    Public Property Q05A05121AA57176soma As Decimal
        Get
            Return Me.q05A05121AA57176somaField
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57176somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57176somaSpecified As Boolean
        Get
            ' On a loaded object, True here means the file carried A5717-6-soma. The flag stays
            ' True after the amount is changed, so an edited amount is saved without touching the
            ' flag.
            Return Me.q05A05121AA57176somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57176somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5717-7-soma")>
    Public Property Q05A05121AA57177soma As Decimal
        Get
            Return Me.q05A05121AA57177somaField
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57177somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57177somaSpecified As Boolean
        Get
            Return Me.q05A05121AA57177somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57177somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5717-8-soma")>
    Public Property Q05A05121AA57178soma As Decimal
        Get
            Return Me.q05A05121AA57178somaField
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57178somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57178somaSpecified As Boolean
        Get
            Return Me.q05A05121AA57178somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57178somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A file whose element holds 0.00 loads as 0.00 with the flag True. A save writes 0.00 back,
    ''' keeping the two-place text because the scale is preserved.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5717-9-soma")>
    Public Property Q05A05121AA57179soma As Decimal
        Get
            Return Me.q05A05121AA57179somaField
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57179somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57179somaSpecified As Boolean
        Get
            Return Me.q05A05121AA57179somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57179somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' "A5717-10-soma" becomes the identifier "A571710soma". Like the other two-digit suffixes, the
    ''' property name alone cannot show where the hyphens were.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5717-10-soma")>
    Public Property Q05A05121AA571710soma As Decimal
        Get
            ' This getter returns the A5717-10-soma amount. The A5717-1-soma amount is in
            ' Q05A05121AA57171soma, a separate property with its own flag.
            Return Me.q05A05121AA571710somaField
        End Get
        Set(value As Decimal)
            Me.q05A05121AA571710somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA571710somaSpecified As Boolean
        Get
            Return Me.q05A05121AA571710somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA571710somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This attribute and Q05A05121AA571711somaSpecified are the two names to keep in step when
    ''' editing the A5717-11-soma entry.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5717-11-soma")>
    Public Property Q05A05121AA571711soma As Decimal
        Get
            Return Me.q05A05121AA571711somaField
        End Get
        Set(value As Decimal)
            Me.q05A05121AA571711somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA571711somaSpecified As Boolean
        Get
            Return Me.q05A05121AA571711somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA571711somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The "A5718" run follows the same pattern as "A5717": each element carries the "-soma" suffix
    ''' and its own Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5718-1-soma")>
    Public Property Q05A05121AA57181soma As Decimal
        Get
            ' Values in the A5718 run are stored apart from the A5717 run even where the trailing
            ' numbers match. A5717-1-soma and A5718-1-soma are distinct elements.
            Return Me.q05A05121AA57181somaField
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57181somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57181somaSpecified As Boolean
        Get
            Return Me.q05A05121AA57181somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57181somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5718-2-soma")>
    Public Property Q05A05121AA57182soma As Decimal
        Get
            Return Me.q05A05121AA57182somaField
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57182somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this flag affects only A5718-2-soma. Loading a file in which that element was absent
    ''' leaves this flag False even if A5718-1-soma was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57182somaSpecified As Boolean
        Get
            Return Me.q05A05121AA57182somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57182somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5718-3-soma")>
    Public Property Q05A05121AA57183soma As Decimal
        Get
            Return Me.q05A05121AA57183somaField
        End Get
        Set(value As Decimal)
            ' When the flag is already True from a load, replacing the loaded amount, for example
            ' 200.00 with 180.00D, needs only this assignment.
            Me.q05A05121AA57183somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57183somaSpecified As Boolean
        Get
            Return Me.q05A05121AA57183somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57183somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5718-4-soma")>
    Public Property Q05A05121AA57184soma As Decimal
        Get
            Return Me.q05A05121AA57184somaField
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57184somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57184somaSpecified As Boolean
        Get
            Return Me.q05A05121AA57184somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57184somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5718-5-soma")>
    Public Property Q05A05121AA57185soma As Decimal
        Get
            Return Me.q05A05121AA57185somaField
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57185somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57185somaSpecified As Boolean
        Get
            Return Me.q05A05121AA57185somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57185somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5718-6-soma")>
    Public Property Q05A05121AA57186soma As Decimal
        Get
            Return Me.q05A05121AA57186somaField
        End Get
        Set(value As Decimal)
            Me.q05A05121AA57186somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57186somaSpecified As Boolean
        Get
            Return Me.q05A05121AA57186somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05121AA57186somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An amount of 1500.5D stored here is written as 1500.5 under this element name whenever the
    ''' element is included in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5718-7-soma")>
    Public Property Q05A05121AA57187soma As Decimal
        Get
            ' Returns the last stored amount, which is 0 on a new object.
            Return Me.q05A05121AA57187somaField
        End Get
        Set(value As Decimal)
            ' Any Decimal is accepted and stored without rounding, so 1500.555D keeps all three
            ' decimals in both the property and the output.
            Me.q05A05121AA57187somaField = value
        End Set
    End Property

End Class
