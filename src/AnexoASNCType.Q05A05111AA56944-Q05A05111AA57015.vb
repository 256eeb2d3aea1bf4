' Holds a block of 65 optional decimal amounts that XmlSerializer reads from and writes to XML
' elements whose names, such as "Q05A-05111A-A5694-4", contain hyphens and so cannot serve as
' property names. Each amount is a Decimal property bound to its element by XmlElement and paired
' with an XmlIgnore Boolean whose name adds "Specified". The serializer consults that Boolean to
' decide whether the element exists. The pairs share no state: each getter and setter only reads
' or writes its own backing field, with no validation, rounding or totals. Callers set a value and
' its flag before serializing, and after deserializing they read the flag to learn which amounts
' the file carried.
Partial Public Class AnexoASNCType

    ''' <summary>
    ''' Each amount and its Specified flag form a pair that XmlSerializer links by member name:
    ''' a Boolean property called the value property's name plus "Specified" decides whether the
    ''' element is written at all. Renaming either property without the other breaks the link
    ''' silently. The value is then always written, with 0 wherever nothing was entered.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5694-4")>
    Public Property Q05A05111AA56944() As Decimal
        Get
            ' Decimal is a value type and cannot be Nothing. An amount that was never filled
            ' in reads back as 0 here, exactly like a real zero. The Specified flag is the
            ' only way to tell "left blank" from "entered as 0".
            Return Me.q05A05111AA56944Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning an amount does not set its Specified flag. A caller that sets only the
            ' value gets no element in the output, and the number is dropped without any
            ' error. Both must be set, for example Q05A05111AA56944 = 1500.25D and then
            ' Q05A05111AA56944Specified = True.
            Me.q05A05111AA56944Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself from being written as an element of its own. Without it,
    ''' the serializer would emit a Boolean element next to the amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56944Specified() As Boolean
        Get
            ' On reading, the serializer sets this to True only when the element is present in
            ' the file. When the element is absent, the flag stays False and the amount stays
            ' 0. Code that loads a saved declaration should test this flag before treating the
            ' amount as entered.
            Return Me.q05A05111AA56944FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting this to False while the amount is non-zero omits the element on the next
            ' write. The stored number stays in memory but does not reach the file. Setting it
            ' to True with the amount still at its default writes an explicit 0.
            Me.q05A05111AA56944FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The XmlElement name is the only link to the file's element. Without it the serializer would
    ''' write and expect an element called Q05A05111AA56945, so output would no longer match the
    ''' format, and input using the hyphenated name would leave this amount at 0 with its flag
    ''' False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5694-5")>
    Public Property Q05A05111AA56945() As Decimal
        Get
            ' The getter hands back the stored Decimal exactly as it was set, with no rounding:
            ' after Q05A05111AA56945 = 12.345D it returns 12.345.
            Return Me.q05A05111AA56945Field
        End Get
        Set(ByVal value As Decimal)
            ' No range check is made, so negative amounts pass straight through: assigning -200D
            ' stores -200, and once the flag is True the element text is written as "-200".
            Me.q05A05111AA56945Field = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer looks at this flag only when Serialize runs, so the amount and the flag can
    ''' be set in either order. What counts is the pair's state at that moment: setting the flag,
    ''' then changing the amount, then serializing writes the latest amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56945Specified() As Boolean
        Get
            ' Reading the flag has no side effect and concerns only this pair.
            ' Q05A05111AA56945Specified = True leaves Q05A05111AA56946Specified unchanged, so each
            ' of the 65 pairs has to be switched on by itself.
            Return Me.q05A05111AA56945FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' To mark this amount blank again, setting the flag to False is enough for the file.
            ' Also storing 0 keeps in-memory readers, who see only the getter, from picking up a
            ' value the output no longer holds.
            Me.q05A05111AA56945FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer turns the Decimal into text with invariant-culture rules, so the separator is
    ''' a period whatever the thread's culture. 1234.5D is written as "1234.5", not "1234,5", even
    ''' on a machine set to a comma locale.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5694-6")>
    Public Property Q05A05111AA56946() As Decimal
        Get
            ' Decimal keeps the scale it was given, and the written text follows it. 1500.50D is
            ' written as "1500.50" and 1500.5D as "1500.5", although the two compare as equal in
            ' code.
            Return Me.q05A05111AA56946Field
        End Get
        Set(ByVal value As Decimal)
            ' Zero behaves the same way: storing 0D with the flag True writes "0", while 0.00D
            ' writes "0.00". Code that expects identical text for equal amounts must fix the scale
            ' before assigning.
            Me.q05A05111AA56946Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56946Specified() As Boolean
        Get
            ' On reading, element text that is not a plain decimal number makes Deserialize throw
            ' an InvalidOperationException; it does not quietly leave the flag False. "12,5" with
            ' a comma and "1E3" with an exponent are both rejected, while surrounding spaces, as
            ' in " 12.5 ", are accepted.
            Return Me.q05A05111AA56946FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Because the flag alone decides presence, an object can hold a non-zero amount that
            ' the file never sees. A caller that adds up amounts straight from the getters should
            ' skip pairs whose flag is False; otherwise the total includes values absent from the
            ' output.
            Me.q05A05111AA56946FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XML names are case-sensitive, so an element spelled with different letter case, such as a
    ''' lower-case "q05a-05111a-a5694-7", does not match on reading. XmlSerializer skips unknown
    ''' elements by default, so the amount stays at 0 and its flag stays False, with no error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5694-7")>
    Public Property Q05A05111AA56947() As Decimal
        Get
            ' Decimal holds 28 to 29 significant digits, and its largest value is near 7.9E28.
            ' Element text beyond that range causes an overflow during Deserialize, which surfaces
            ' as an InvalidOperationException rather than as a clipped value.
            Return Me.q05A05111AA56947Field
        End Get
        Set(ByVal value As Decimal)
            ' With Option Strict On, a Double cannot be assigned here without a conversion such as
            ' CDec, because Double to Decimal is a narrowing conversion. An Integer such as 1500
            ' widens to 1500D implicitly.
            Me.q05A05111AA56947Field = value
        End Set
    End Property

    ''' <summary>
    ''' Copying an amount from one object to another needs both members of the pair. Copying
    ''' Q05A05111AA56947 alone leaves the target's Q05A05111AA56947Specified as it was, so the
    ''' copied number may stay out of the target's output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56947Specified() As Boolean
        Get
            Return Me.q05A05111AA56947FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' A loaded object round-trips. An element read as "10.00" comes back with this flag
            ' True and the amount at scale two, so serializing it again writes "10.00", not "10".
            Me.q05A05111AA56947FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Within group 5694 the element names in this block run only from suffix -4 to -9. This pair's
    ''' -8 is therefore followed by just one more before group 5695 starts.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5694-8")>
    Public Property Q05A05111AA56948() As Decimal
        Get
            Return Me.q05A05111AA56948Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56948Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56948Specified() As Boolean
        Get
            Return Me.q05A05111AA56948FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting this flag back to True after a False brings back whatever amount was stored
            ' before. The old number reappears in the next output unless the amount is also reset.
            Me.q05A05111AA56948FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This -9 element closes group 5694. Property names in a group differ only in their final
    ''' digit, which equals the suffix after the last hyphen.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5694-9")>
    Public Property Q05A05111AA56949() As Decimal
        Get
            Return Me.q05A05111AA56949Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning the amount again simply overwrites the field, whether or not the flag is
            ' set. Nothing records which assignment came last, or whether the value came from a
            ' file or from code.
            Me.q05A05111AA56949Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56949Specified() As Boolean
        Get
            ' After Deserialize, this flag is the only record of whether the element appeared; the
            ' element's text is not kept. Details other than the decimal's scale are lost on the
            ' next write: "+5" reads as 5 and is written back as "5".
            Return Me.q05A05111AA56949FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56949FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The last group of the element name steps from 5694 to 5695 here, and the suffix restarts
    ''' at 1. The property name follows by simply dropping the hyphens: "Q05A-05111A-A5695-1"
    ''' becomes Q05A05111AA56951. The same value-plus-flag rules as the first pair apply to
    ''' every pair below.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5695-1")>
    Public Property Q05A05111AA56951() As Decimal
        Get
            Return Me.q05A05111AA56951Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56951Field = value
        End Set
    End Property

    ''' <summary>
    ''' Like every flag in the block, this one has its own field. Code that walks the pairs by
    ''' reflection must pair each Decimal with the Boolean named after it plus "Specified", looked
    ''' up by name, not with whichever property comes next.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56951Specified() As Boolean
        Get
            Return Me.q05A05111AA56951FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56951FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' When code needs the element name for a property, reading its XmlElementAttribute.ElementName
    ''' gives the exact string the serializer uses, including the hyphens. Rebuilding the name by
    ''' hand from Q05A05111AA56952 risks a mismatch.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5695-2")>
    Public Property Q05A05111AA56952() As Decimal
        Get
            Return Me.q05A05111AA56952Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56952Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56952Specified() As Boolean
        Get
            Return Me.q05A05111AA56952FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56952FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 5695, suffix -3, maps to Q05A05111AA56953. For every pair in this block, the last
    ''' digit of the property name is the suffix and the four digits before it are the group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5695-3")>
    Public Property Q05A05111AA56953() As Decimal
        Get
            Return Me.q05A05111AA56953Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56953Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56953Specified() As Boolean
        Get
            Return Me.q05A05111AA56953FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56953FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Because the value is a plain Decimal, arithmetic on it stays exact for amounts within its 28
    ''' or so digits: 0.1D + 0.2D equals 0.3D, which the same sum in Double does not.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5695-4")>
    Public Property Q05A05111AA56954() As Decimal
        Get
            Return Me.q05A05111AA56954Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56954Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56954Specified() As Boolean
        Get
            Return Me.q05A05111AA56954FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' When the flag is set from input, deriving it from whether a value was supplied,
            ' rather than from whether the amount is non-zero, keeps an entered 0 in the output.
            Me.q05A05111AA56954FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5695-5")>
    Public Property Q05A05111AA56955() As Decimal
        Get
            Return Me.q05A05111AA56955Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56955Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56955Specified() As Boolean
        Get
            Return Me.q05A05111AA56955FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56955FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' On reading, elements are matched by name, not by position. An input that lists this -6
    ''' element before -5 still fills the right property and sets the right flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5695-6")>
    Public Property Q05A05111AA56956() As Decimal
        Get
            Return Me.q05A05111AA56956Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56956Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56956Specified() As Boolean
        Get
            Return Me.q05A05111AA56956FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56956FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No member here relates one amount to another. If one element must equal a sum or difference
    ''' of others, the caller computes that figure and assigns it, flag included.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5695-7")>
    Public Property Q05A05111AA56957() As Decimal
        Get
            Return Me.q05A05111AA56957Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56957Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56957Specified() As Boolean
        Get
            Return Me.q05A05111AA56957FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56957FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Changing the string in this attribute, even by one digit, moves the amount to a different
    ''' element name in files written afterwards. Files using the old name then load with this flag
    ''' False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5695-8")>
    Public Property Q05A05111AA56958() As Decimal
        Get
            Return Me.q05A05111AA56958Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56958Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56958Specified() As Boolean
        Get
            Return Me.q05A05111AA56958FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56958FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This element closes group 5695. The pairs in a group carry identical code that differs only
    ''' in the digits of their names, so an edit meant for one pair must change the attribute, both
    ''' property names and both field references together.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5695-9")>
    Public Property Q05A05111AA56959() As Decimal
        Get
            Return Me.q05A05111AA56959Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56959Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56959Specified() As Boolean
        Get
            Return Me.q05A05111AA56959FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56959FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 5696 starts here with suffix -1 again. As in group 5695, the property name is the
    ''' group followed by the suffix, which gives 56961.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5696-1")>
    Public Property Q05A05111AA56961() As Decimal
        Get
            Return Me.q05A05111AA56961Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56961Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56961Specified() As Boolean
        Get
            Return Me.q05A05111AA56961FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56961FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5696-2")>
    Public Property Q05A05111AA56962() As Decimal
        Get
            Return Me.q05A05111AA56962Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56962Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56962Specified() As Boolean
        Get
            Return Me.q05A05111AA56962FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56962FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An amount such as 999999.99D is held exactly, because Decimal does no binary rounding. The
    ''' text written is "999999.99", and reading it back yields the identical number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5696-3")>
    Public Property Q05A05111AA56963() As Decimal
        Get
            Return Me.q05A05111AA56963Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56963Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56963Specified() As Boolean
        Get
            Return Me.q05A05111AA56963FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56963FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5696-4")>
    Public Property Q05A05111AA56964() As Decimal
        Get
            Return Me.q05A05111AA56964Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56964Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56964Specified() As Boolean
        Get
            Return Me.q05A05111AA56964FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56964FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An object whose 65 flags are all False writes none of this block's elements, whatever
    ''' amounts it holds in memory.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5696-5")>
    Public Property Q05A05111AA56965() As Decimal
        Get
            Return Me.q05A05111AA56965Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56965Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56965Specified() As Boolean
        Get
            Return Me.q05A05111AA56965FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56965FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5696-6")>
    Public Property Q05A05111AA56966() As Decimal
        Get
            Return Me.q05A05111AA56966Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56966Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56966Specified() As Boolean
        Get
            Return Me.q05A05111AA56966FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56966FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning Nothing to this Decimal in VB stores 0, since Nothing for a value type is its
    ''' default. It does not clear the flag, so if the flag was True the element is still written,
    ''' with "0".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5696-7")>
    Public Property Q05A05111AA56967() As Decimal
        Get
            Return Me.q05A05111AA56967Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56967Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56967Specified() As Boolean
        Get
            Return Me.q05A05111AA56967FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56967FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5696-8")>
    Public Property Q05A05111AA56968() As Decimal
        Get
            Return Me.q05A05111AA56968Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56968Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56968Specified() As Boolean
        Get
            Return Me.q05A05111AA56968FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56968FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Two objects that write the same XML can still differ in an amount whose flag is False. A
    ''' field-by-field comparison of pairs should compare amounts only where the flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5696-9")>
    Public Property Q05A05111AA56969() As Decimal
        Get
            Return Me.q05A05111AA56969Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56969Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56969Specified() As Boolean
        Get
            Return Me.q05A05111AA56969FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56969FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 5697 begins, and the naming rule set out for group 5695 holds unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5697-1")>
    Public Property Q05A05111AA56971() As Decimal
        Get
            Return Me.q05A05111AA56971Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56971Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56971Specified() As Boolean
        Get
            Return Me.q05A05111AA56971FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56971FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5697-2")>
    Public Property Q05A05111AA56972() As Decimal
        Get
            Return Me.q05A05111AA56972Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56972Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56972Specified() As Boolean
        Get
            Return Me.q05A05111AA56972FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56972FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal division keeps up to 28 or so digits, so an amount computed as 100D / 3D stores a
    ''' long run of 3s and is written with all of them. Rounding, for example with Math.Round(x, 2),
    ''' has to happen before the assignment.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5697-3")>
    Public Property Q05A05111AA56973() As Decimal
        Get
            Return Me.q05A05111AA56973Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56973Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56973Specified() As Boolean
        Get
            Return Me.q05A05111AA56973FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56973FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5697-4")>
    Public Property Q05A05111AA56974() As Decimal
        Get
            Return Me.q05A05111AA56974Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56974Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56974Specified() As Boolean
        Get
            Return Me.q05A05111AA56974FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56974FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5697-5")>
    Public Property Q05A05111AA56975() As Decimal
        Get
            Return Me.q05A05111AA56975Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56975Field = value
        End Set
    End Property

    ''' <summary>
    ''' Math.Round on a Decimal uses banker's rounding unless told otherwise. Math.Round(2.345D, 2)
    ''' gives 2.34, while MidpointRounding.AwayFromZero gives 2.35, and the choice changes the text
    ''' written for this element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56975Specified() As Boolean
        Get
            Return Me.q05A05111AA56975FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56975FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5697-6")>
    Public Property Q05A05111AA56976() As Decimal
        Get
            Return Me.q05A05111AA56976Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56976Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56976Specified() As Boolean
        Get
            Return Me.q05A05111AA56976FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56976FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5697-7")>
    Public Property Q05A05111AA56977() As Decimal
        Get
            Return Me.q05A05111AA56977Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56977Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56977Specified() As Boolean
        Get
            Return Me.q05A05111AA56977FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56977FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5697-8")>
    Public Property Q05A05111AA56978() As Decimal
        Get
            Return Me.q05A05111AA56978Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56978Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56978Specified() As Boolean
        Get
            Return Me.q05A05111AA56978FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56978FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5697-9")>
    Public Property Q05A05111AA56979() As Decimal
        Get
            Return Me.q05A05111AA56979Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56979Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56979Specified() As Boolean
        Get
            Return Me.q05A05111AA56979FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56979FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 5698 restarts the suffix at -1. A search for every use of one amount should cover both
    ''' the property name and the hyphenated element text, since the two spellings differ.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5698-1")>
    Public Property Q05A05111AA56981() As Decimal
        Get
            Return Me.q05A05111AA56981Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56981Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56981Specified() As Boolean
        Get
            Return Me.q05A05111AA56981FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56981FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5698-2")>
    Public Property Q05A05111AA56982() As Decimal
        Get
            Return Me.q05A05111AA56982Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56982Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56982Specified() As Boolean
        Get
            Return Me.q05A05111AA56982FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56982FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5698-3")>
    Public Property Q05A05111AA56983() As Decimal
        Get
            Return Me.q05A05111AA56983Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56983Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56983Specified() As Boolean
        Get
            Return Me.q05A05111AA56983FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56983FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5698-4")>
    Public Property Q05A05111AA56984() As Decimal
        Get
            Return Me.q05A05111AA56984Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56984Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56984Specified() As Boolean
        Get
            Return Me.q05A05111AA56984FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56984FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A value read from a file is not checked again when code assigns a new one. A later
    ''' assignment replaces the loaded number, while the flag keeps the True that reading gave it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5698-5")>
    Public Property Q05A05111AA56985() As Decimal
        Get
            Return Me.q05A05111AA56985Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56985Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56985Specified() As Boolean
        Get
            Return Me.q05A05111AA56985FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56985FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5698-6")>
    Public Property Q05A05111AA56986() As Decimal
        Get
            Return Me.q05A05111AA56986Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56986Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56986Specified() As Boolean
        Get
            Return Me.q05A05111AA56986FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56986FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5698-7")>
    Public Property Q05A05111AA56987() As Decimal
        Get
            Return Me.q05A05111AA56987Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56987Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56987Specified() As Boolean
        Get
            Return Me.q05A05111AA56987FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56987FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5698-8")>
    Public Property Q05A05111AA56988() As Decimal
        Get
            Return Me.q05A05111AA56988Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56988Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56988Specified() As Boolean
        Get
            Return Me.q05A05111AA56988FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56988FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5698-9")>
    Public Property Q05A05111AA56989() As Decimal
        Get
            Return Me.q05A05111AA56989Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56989Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56989Specified() As Boolean
        Get
            Return Me.q05A05111AA56989FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56989FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 5699 begins here. After its -9 element comes group 5700, whose zero digits are kept in
    ''' the property names.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5699-1")>
    Public Property Q05A05111AA56991() As Decimal
        Get
            Return Me.q05A05111AA56991Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56991Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56991Specified() As Boolean
        Get
            Return Me.q05A05111AA56991FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56991FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5699-2")>
    Public Property Q05A05111AA56992() As Decimal
        Get
            Return Me.q05A05111AA56992Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56992Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56992Specified() As Boolean
        Get
            Return Me.q05A05111AA56992FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56992FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5699-3")>
    Public Property Q05A05111AA56993() As Decimal
        Get
            Return Me.q05A05111AA56993Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56993Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56993Specified() As Boolean
        Get
            Return Me.q05A05111AA56993FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56993FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5699-4")>
    Public Property Q05A05111AA56994() As Decimal
        Get
            Return Me.q05A05111AA56994Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56994Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56994Specified() As Boolean
        Get
            Return Me.q05A05111AA56994FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56994FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Leading zeros in the integer part are accepted on reading: "007.50" reads as 7.50 and is
    ''' written back as "7.50".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5699-5")>
    Public Property Q05A05111AA56995() As Decimal
        Get
            Return Me.q05A05111AA56995Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56995Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56995Specified() As Boolean
        Get
            Return Me.q05A05111AA56995FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56995FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5699-6")>
    Public Property Q05A05111AA56996() As Decimal
        Get
            Return Me.q05A05111AA56996Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56996Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56996Specified() As Boolean
        Get
            Return Me.q05A05111AA56996FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56996FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5699-7")>
    Public Property Q05A05111AA56997() As Decimal
        Get
            Return Me.q05A05111AA56997Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56997Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56997Specified() As Boolean
        Get
            Return Me.q05A05111AA56997FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56997FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5699-8")>
    Public Property Q05A05111AA56998() As Decimal
        Get
            Return Me.q05A05111AA56998Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56998Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56998Specified() As Boolean
        Get
            Return Me.q05A05111AA56998FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56998FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This element closes group 5699. Every name from 5694 through 5699 shares the text
    ''' Q05A-05111A-A56, and from the next pair onward that becomes Q05A-05111A-A57.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5699-9")>
    Public Property Q05A05111AA56999() As Decimal
        Get
            Return Me.q05A05111AA56999Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA56999Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA56999Specified() As Boolean
        Get
            Return Me.q05A05111AA56999FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA56999FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Here the group crosses from 5699 to 5700. The zeros are kept when the hyphens are
    ''' dropped: "Q05A-05111A-A5700-1" becomes Q05A05111AA57001, not Q05A05111AA5701. A property
    ''' added later must keep all four digits of the group so that its name still matches the
    ''' pattern.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5700-1")>
    Public Property Q05A05111AA57001() As Decimal
        Get
            Return Me.q05A05111AA57001Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57001Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57001Specified() As Boolean
        Get
            Return Me.q05A05111AA57001FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57001FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 5700, suffix -2, maps to Q05A05111AA57002. The digits 5700 and 2 run straight
    ''' together, so this name differs from the -1 pair only in its last digit.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5700-2")>
    Public Property Q05A05111AA57002() As Decimal
        Get
            Return Me.q05A05111AA57002Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57002Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57002Specified() As Boolean
        Get
            Return Me.q05A05111AA57002FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57002FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5700-3")>
    Public Property Q05A05111AA57003() As Decimal
        Get
            Return Me.q05A05111AA57003Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57003Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57003Specified() As Boolean
        Get
            Return Me.q05A05111AA57003FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57003FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5700-4")>
    Public Property Q05A05111AA57004() As Decimal
        Get
            Return Me.q05A05111AA57004Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57004Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57004Specified() As Boolean
        Get
            Return Me.q05A05111AA57004FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57004FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The set accessors in this block raise no change notification. A view or cache that shows
    ''' these amounts must be refreshed by the code that assigns them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5700-5")>
    Public Property Q05A05111AA57005() As Decimal
        Get
            Return Me.q05A05111AA57005Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57005Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57005Specified() As Boolean
        Get
            Return Me.q05A05111AA57005FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57005FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5700-6")>
    Public Property Q05A05111AA57006() As Decimal
        Get
            Return Me.q05A05111AA57006Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57006Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57006Specified() As Boolean
        Get
            Return Me.q05A05111AA57006FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57006FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5700-7")>
    Public Property Q05A05111AA57007() As Decimal
        Get
            Return Me.q05A05111AA57007Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57007Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57007Specified() As Boolean
        Get
            Return Me.q05A05111AA57007FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57007FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5700-8")>
    Public Property Q05A05111AA57008() As Decimal
        Get
            Return Me.q05A05111AA57008Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57008Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57008Specified() As Boolean
        Get
            Return Me.q05A05111AA57008FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57008FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This element closes group 5700. Group 5701 that follows is shorter in this block and stops
    ''' at suffix -5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5700-9")>
    Public Property Q05A05111AA57009() As Decimal
        Get
            Return Me.q05A05111AA57009Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57009Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57009Specified() As Boolean
        Get
            Return Me.q05A05111AA57009FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57009FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 5701, suffix -1, becomes Q05A05111AA57011, with two 1s side by side. Splitting such a
    ''' name back into group and suffix must take off only the final digit.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5701-1")>
    Public Property Q05A05111AA57011() As Decimal
        Get
            Return Me.q05A05111AA57011Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57011Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57011Specified() As Boolean
        Get
            Return Me.q05A05111AA57011FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57011FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5701-2")>
    Public Property Q05A05111AA57012() As Decimal
        Get
            Return Me.q05A05111AA57012Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57012Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57012Specified() As Boolean
        Get
            Return Me.q05A05111AA57012FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57012FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5701-3")>
    Public Property Q05A05111AA57013() As Decimal
        Get
            Return Me.q05A05111AA57013Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57013Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57013Specified() As Boolean
        Get
            Return Me.q05A05111AA57013FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57013FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' When many pairs are filled at once, a helper that takes a nullable Decimal and sets both the
    ''' amount and the flag from HasValue keeps every pair consistent, so none is left with only one
    ''' half set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5701-4")>
    Public Property Q05A05111AA57014() As Decimal
        Get
            Return Me.q05A05111AA57014Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57014Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57014Specified() As Boolean
        Get
            Return Me.q05A05111AA57014FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57014FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last pair in the block. A new amount added here needs three pieces: the
    ''' XmlElement name exactly as the format spells it, a Decimal property, and a matching
    ''' XmlIgnore Boolean property named with the "Specified" suffix.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5701-5")>
    Public Property Q05A05111AA57015() As Decimal
        Get
            Return Me.q05A05111AA57015Field
        End Get
        Set(ByVal value As Decimal)
            ' This setter, like all the others, stores the value without touching the flag.
            ' Filling in this last amount still requires Q05A05111AA57015Specified = True before
            ' it reaches the output.
            Me.q05A05111AA57015Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05111AA57015Specified() As Boolean
        Get
            Return Me.q05A05111AA57015FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' This last flag is also a plain field write. Setting it True on an object that was
            ' loaded without this element produces an element holding whatever amount the code has
            ' stored.
            Me.q05A05111AA57015FieldSpecified = value
        End Set
    End Property
End Class
