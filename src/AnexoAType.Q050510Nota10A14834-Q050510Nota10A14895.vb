' Maps a run of decimal entries of AnexoAType to the XML elements "Q05-0510-Nota10-A1483-4"
' through "Q05-0510-Nota10-A1489-5" for System.Xml.Serialization. Each entry is a pair of
' properties: a Decimal bound to one element by XmlElementAttribute, and a Boolean "...Specified"
' property marked XmlIgnore. XmlSerializer reads that flag to decide whether to write the element,
' and sets it to True when the element appears in the input. Both properties only read and write
' their backing fields, with no validation, rounding or cross-entry computation, and that includes
' the "-soma" entries. To emit a value, callers set it and then set its Specified flag to True,
' because the value setter leaves the flag alone.
Partial Public Class AnexoAType

    ''' <summary>
    ''' Binds the value to the element "Q05-0510-Nota10-A1483-4". The property name is that text
    ''' with its hyphens removed, so code that looks entries up by element name must use this
    ''' attribute string. Because Decimal is a value type, a missing element and an element holding
    ''' 0 both leave this at 0, and only the Specified flag tells them apart.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1483-4")>
    Public Property Q050510Nota10A14834 As Decimal
        Get
            ' Returns the stored field with no fallback. When nothing was read or assigned, that
            ' is the Decimal default 0, so check Q050510Nota10A14834Specified before treating 0 as
            ' a real entry.
            Return Me.q050510Nota10A14834Field
        End Get
        Set(value As Decimal)
            ' Stores the value as given, with no range check or rounding, and does not touch the
            ' Specified flag. Assigning 12.5 here alone still leaves the element out of serialized
            ' output.
            Me.q050510Nota10A14834Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore stops XmlSerializer from writing this flag as an element of its own. The
    ''' serializer instead pairs it, through the "Specified" name suffix, with Q050510Nota10A14834,
    ''' and writes that element only while this returns True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14834Specified As Boolean
        Get
            ' When XmlSerializer reads input that contains "Q05-0510-Nota10-A1483-4", it sets this
            ' to True, so the flag reports that the element was present, not that its value is
            ' non-zero.
            Return Me.q050510Nota10A14834FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting False after a value was assigned drops the element from the next
            ' serialization without clearing the stored Decimal, so the getter still returns the
            ' old number.
            Me.q050510Nota10A14834FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Trace: assigning Q050510Nota10A14835 = 250D and Q050510Nota10A14835Specified = True makes
    ''' XmlSerializer write &lt;Q05-0510-Nota10-A1483-5&gt;250&lt;/Q05-0510-Nota10-A1483-5&gt;. The
    ''' number is formatted with the invariant culture, so "." is the decimal separator whatever the
    ''' machine locale.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1483-5")>
    Public Property Q050510Nota10A14835 As Decimal
        Get
            Return Me.q050510Nota10A14835Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14835Field = value
        End Set
    End Property

    ''' <summary>
    ''' The two assignments can come in either order, because neither setter reads the other
    ''' property. Only the state at the moment of serialization counts.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14835Specified As Boolean
        Get
            Return Me.q050510Nota10A14835FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14835FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading &lt;Q05-0510-Nota10-A1483-6&gt;0&lt;/Q05-0510-Nota10-A1483-6&gt; gives 0 with
    ''' Specified True, while leaving the element out gives 0 with Specified False. Code that totals
    ''' or reports these entries should test the flag to keep the two cases apart.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1483-6")>
    Public Property Q050510Nota10A14836 As Decimal
        Get
            Return Me.q050510Nota10A14836Field
        End Get
        Set(value As Decimal)
            ' Negative numbers are stored and written back unchanged; for example, -3.2
            ' round-trips as "-3.2". Nothing here limits the sign.
            Me.q050510Nota10A14836Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14836Specified As Boolean
        Get
            Return Me.q050510Nota10A14836FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14836FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer parses element text as xsd:decimal. A leading sign and a "." point are
    ''' accepted, but text such as "1,000" or "1E3" is rejected, and the whole Deserialize call then
    ''' throws InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1483-7")>
    Public Property Q050510Nota10A14837 As Decimal
        Get
            Return Me.q050510Nota10A14837Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14837Field = value
        End Set
    End Property

    ''' <summary>
    ''' An empty element such as &lt;Q05-0510-Nota10-A1483-7/&gt; does not produce 0 with this flag
    ''' True. Its empty text cannot be parsed as a decimal, so reading fails instead.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14837Specified As Boolean
        Get
            Return Me.q050510Nota10A14837FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14837FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal keeps the scale of the parsed text: "1.50" is stored with two decimal places and
    ''' written back as "1.50", although it compares equal to 1.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1483-8")>
    Public Property Q050510Nota10A14838 As Decimal
        Get
            Return Me.q050510Nota10A14838Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14838Field = value
        End Set
    End Property

    ''' <summary>
    ''' Each flag belongs to exactly one value. Setting this True does not mark neighbouring entries
    ''' such as A1483-7 or A1483-9-soma for output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14838Specified As Boolean
        Get
            Return Me.q050510Nota10A14838FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14838FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element name ends in "-soma", and the property keeps that suffix as "soma". Apart from
    ''' the name, this entry works like the others, with its own value and Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1483-9-soma")>
    Public Property Q050510Nota10A14839soma As Decimal
        Get
            Return Me.q050510Nota10A14839somaField
        End Get
        Set(value As Decimal)
            ' Stores whatever is assigned. No other property of this class feeds this entry, so
            ' its value is exactly what the caller or the parsed XML put there.
            Me.q050510Nota10A14839somaField = value
        End Set
    End Property

    ''' <summary>
    ''' If this stays False, the A1483-9-soma element is omitted even when every other A1483 entry
    ''' is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14839somaSpecified As Boolean
        Get
            Return Me.q050510Nota10A14839somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14839somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A148310 is group 1483, item 10, as the attribute "Q05-0510-Nota10-A1483-10" shows. The
    ''' hyphen-free name alone could also be read as group 14831, item 0, so renames and lookups
    ''' must go by the attribute text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1483-10")>
    Public Property Q050510Nota10A148310 As Decimal
        Get
            Return Me.q050510Nota10A148310Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A148310Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q050510Nota10A148310 only through the exact name prefix. A typo in either name
    ''' breaks the pairing, and XmlSerializer then stops consulting the flag for that element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A148310Specified As Boolean
        Get
            Return Me.q050510Nota10A148310FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A148310FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group A1484 starts here with item 1 and runs through item 10, in the same value-then-flag
    ''' layout. The element names differ only in their last number, and item 9 again carries
    ''' "-soma".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1484-1")>
    Public Property Q050510Nota10A14841 As Decimal
        Get
            Return Me.q050510Nota10A14841Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14841Field = value
        End Set
    End Property

    ''' <summary>
    ''' While this returns False, "Q05-0510-Nota10-A1484-1" is left out of the output, even if the
    ''' value was read from XML earlier and later edited.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14841Specified As Boolean
        Get
            Return Me.q050510Nota10A14841FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14841FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A number outside the Decimal range, with 29 or more integer digits beyond about 7.9E28,
    ''' fails on reading with an overflow, which Deserialize reports wrapped in
    ''' InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1484-2")>
    Public Property Q050510Nota10A14842 As Decimal
        Get
            Return Me.q050510Nota10A14842Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14842Field = value
        End Set
    End Property

    ''' <summary>
    ''' Set together with Q050510Nota10A14842. A True flag with an untouched value writes the
    ''' element with text "0".
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14842Specified As Boolean
        Get
            Return Me.q050510Nota10A14842FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14842FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' White space around the element text is accepted on reading: " 42 " parses as 42, because
    ''' xsd:decimal parsing allows leading and trailing white space.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1484-3")>
    Public Property Q050510Nota10A14843 As Decimal
        Get
            Return Me.q050510Nota10A14843Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14843Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14843Specified As Boolean
        Get
            Return Me.q050510Nota10A14843FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14843FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' To drop A1484-4 from the output, set Q050510Nota10A14844Specified to False. To also forget
    ''' the number, set this value back to 0 as well.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1484-4")>
    Public Property Q050510Nota10A14844 As Decimal
        Get
            Return Me.q050510Nota10A14844Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14844Field = value
        End Set
    End Property

    ''' <summary>
    ''' Both the flag and the value have public setters, so any caller can change whether A1484-4 is
    ''' written. No check inside the class ties the flag to the value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14844Specified As Boolean
        Get
            Return Me.q050510Nota10A14844FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14844FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Copying this entry to another AnexoAType needs both properties. Copying only
    ''' Q050510Nota10A14845 leaves the target flag as it was, so the value may silently go
    ''' unwritten.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1484-5")>
    Public Property Q050510Nota10A14845 As Decimal
        Get
            Return Me.q050510Nota10A14845Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14845Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14845Specified As Boolean
        Get
            Return Me.q050510Nota10A14845FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14845FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer reaches these accessors by reflection. Renaming the property keeps the XML the
    ''' same as long as the attribute string stays, but the name of its Specified partner must still
    ''' be this name plus "Specified".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1484-6")>
    Public Property Q050510Nota10A14846 As Decimal
        Get
            Return Me.q050510Nota10A14846Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14846Field = value
        End Set
    End Property

    ''' <summary>
    ''' Renaming this without renaming Q050510Nota10A14846 to match breaks the pairing described
    ''' above, and the element would then be written every time.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14846Specified As Boolean
        Get
            Return Me.q050510Nota10A14846FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14846FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05-0510-Nota10-A1484-7". The getter and setter touch only the field, so reading
    ''' the property has no side effects and can be repeated freely.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1484-7")>
    Public Property Q050510Nota10A14847 As Decimal
        Get
            Return Me.q050510Nota10A14847Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14847Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14847Specified As Boolean
        Get
            Return Me.q050510Nota10A14847FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14847FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05-0510-Nota10-A1484-8", the last plain item of the group before the "-soma"
    ''' entry.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1484-8")>
    Public Property Q050510Nota10A14848 As Decimal
        Get
            Return Me.q050510Nota10A14848Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14848Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14848Specified As Boolean
        Get
            Return Me.q050510Nota10A14848FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14848FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The "-soma" entry of group A1484. Like the A1483 one, it is stored as assigned and has its
    ''' own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1484-9-soma")>
    Public Property Q050510Nota10A14849soma As Decimal
        Get
            Return Me.q050510Nota10A14849somaField
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14849somaField = value
        End Set
    End Property

    ''' <summary>
    ''' A deserialized document that lacks A1484-9-soma leaves this False, so round-tripping does
    ''' not invent the element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14849somaSpecified As Boolean
        Get
            Return Me.q050510Nota10A14849somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14849somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A148410 maps to "Q05-0510-Nota10-A1484-10", meaning group 1484, item 10. The trailing "10"
    ''' is one item number, not the digits "1" and "0" of separate parts.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1484-10")>
    Public Property Q050510Nota10A148410 As Decimal
        Get
            Return Me.q050510Nota10A148410Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A148410Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A148410Specified As Boolean
        Get
            Return Me.q050510Nota10A148410FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A148410FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group A1485 starts here and mirrors A1484 item for item, from "-1" to "-10" with "-9-soma"
    ''' in ninth place.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1485-1")>
    Public Property Q050510Nota10A14851 As Decimal
        Get
            Return Me.q050510Nota10A14851Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14851Field = value
        End Set
    End Property

    ''' <summary>
    ''' Whenever the element "Q05-0510-Nota10-A1485-1" is parsed, this flips to True. Its text must
    ''' still be a valid decimal, or the whole read fails.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14851Specified As Boolean
        Get
            Return Me.q050510Nota10A14851FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14851FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05-0510-Nota10-A1485-2". The getter returns the full Decimal with no rounding, so
    ''' display formatting is left to callers.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1485-2")>
    Public Property Q050510Nota10A14852 As Decimal
        Get
            Return Me.q050510Nota10A14852Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14852Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14852Specified As Boolean
        Get
            Return Me.q050510Nota10A14852FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14852FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Trace: parsing &lt;Q05-0510-Nota10-A1485-3&gt;-0.75&lt;/Q05-0510-Nota10-A1485-3&gt; stores
    ''' -0.75 here and sets Q050510Nota10A14853Specified to True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1485-3")>
    Public Property Q050510Nota10A14853 As Decimal
        Get
            Return Me.q050510Nota10A14853Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14853Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14853Specified As Boolean
        Get
            Return Me.q050510Nota10A14853FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14853FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05-0510-Nota10-A1485-4". A value assigned with many decimal places, such as
    ''' 1.23456789, is written with all of them, since nothing here rounds.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1485-4")>
    Public Property Q050510Nota10A14854 As Decimal
        Get
            Return Me.q050510Nota10A14854Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14854Field = value
        End Set
    End Property

    ''' <summary>
    ''' Serializing writes A1485-4 only while this is True. Assigning the value does not change
    ''' that.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14854Specified As Boolean
        Get
            Return Me.q050510Nota10A14854FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14854FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05-0510-Nota10-A1485-5". A True flag with an untouched value writes "0", which a
    ''' reader of the XML cannot tell from an explicit zero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1485-5")>
    Public Property Q050510Nota10A14855 As Decimal
        Get
            Return Me.q050510Nota10A14855Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14855Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14855Specified As Boolean
        Get
            Return Me.q050510Nota10A14855FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14855FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05-0510-Nota10-A1485-6", handled the same way as its neighbours. Only the
    ''' attribute text changes from entry to entry.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1485-6")>
    Public Property Q050510Nota10A14856 As Decimal
        Get
            Return Me.q050510Nota10A14856Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14856Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14856Specified As Boolean
        Get
            Return Me.q050510Nota10A14856FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14856FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05-0510-Nota10-A1485-7". A reader that meets an unexpected element name does not
    ''' fill this property, so the attribute string must match the input exactly, including case and
    ''' hyphens.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1485-7")>
    Public Property Q050510Nota10A14857 As Decimal
        Get
            Return Me.q050510Nota10A14857Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14857Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14857Specified As Boolean
        Get
            Return Me.q050510Nota10A14857FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14857FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05-0510-Nota10-A1485-8". Leading zeros in the text, as in "007", parse to 7 and
    ''' are written back as "7".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1485-8")>
    Public Property Q050510Nota10A14858 As Decimal
        Get
            Return Me.q050510Nota10A14858Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14858Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14858Specified As Boolean
        Get
            Return Me.q050510Nota10A14858FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14858FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The "-soma" entry of group A1485. Its value is independent of A1485-1 through A1485-8 and is
    ''' neither derived from them nor checked against them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1485-9-soma")>
    Public Property Q050510Nota10A14859soma As Decimal
        Get
            Return Me.q050510Nota10A14859somaField
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14859somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the A1485 "-soma" entry. It is not raised automatically when the other A1485
    ''' entries are set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14859somaSpecified As Boolean
        Get
            Return Me.q050510Nota10A14859somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14859somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A148510 is group 1485, item 10, as the attribute "Q05-0510-Nota10-A1485-10" confirms.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1485-10")>
    Public Property Q050510Nota10A148510 As Decimal
        Get
            Return Me.q050510Nota10A148510Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A148510Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A148510Specified As Boolean
        Get
            Return Me.q050510Nota10A148510FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A148510FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group A1486 starts here, with the same ten-item layout as A1484 and A1485.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1486-1")>
    Public Property Q050510Nota10A14861 As Decimal
        Get
            Return Me.q050510Nota10A14861Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14861Field = value
        End Set
    End Property

    ''' <summary>
    ''' Paired with Q050510Nota10A14861. While False, the A1486-1 element is skipped on output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14861Specified As Boolean
        Get
            Return Me.q050510Nota10A14861FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14861FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05-0510-Nota10-A1486-2". A plus sign in the input, as in "+5", is accepted by the
    ''' decimal parser and written back as "5".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1486-2")>
    Public Property Q050510Nota10A14862 As Decimal
        Get
            Return Me.q050510Nota10A14862Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14862Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14862Specified As Boolean
        Get
            Return Me.q050510Nota10A14862FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14862FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05-0510-Nota10-A1486-3". Assigning a value after deserialization replaces the
    ''' parsed one, and the flag stays True from the read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1486-3")>
    Public Property Q050510Nota10A14863 As Decimal
        Get
            Return Me.q050510Nota10A14863Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14863Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14863Specified As Boolean
        Get
            Return Me.q050510Nota10A14863FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14863FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05-0510-Nota10-A1486-4". Setting Q050510Nota10A14864Specified to True is what
    ''' makes the value reach the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1486-4")>
    Public Property Q050510Nota10A14864 As Decimal
        Get
            Return Me.q050510Nota10A14864Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14864Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14864Specified As Boolean
        Get
            Return Me.q050510Nota10A14864FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14864FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05-0510-Nota10-A1486-5". Trace: value 0.5 with the flag True writes "0.5", and
    ''' with the flag False writes nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1486-5")>
    Public Property Q050510Nota10A14865 As Decimal
        Get
            Return Me.q050510Nota10A14865Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14865Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14865Specified As Boolean
        Get
            Return Me.q050510Nota10A14865FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14865FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05-0510-Nota10-A1486-6". Because a Decimal cannot hold Nothing, clearing this
    ''' entry means clearing its flag, not the value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1486-6")>
    Public Property Q050510Nota10A14866 As Decimal
        Get
            Return Me.q050510Nota10A14866Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14866Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14866Specified As Boolean
        Get
            Return Me.q050510Nota10A14866FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14866FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05-0510-Nota10-A1486-7". It is stored and returned exactly as assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1486-7")>
    Public Property Q050510Nota10A14867 As Decimal
        Get
            Return Me.q050510Nota10A14867Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14867Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14867Specified As Boolean
        Get
            Return Me.q050510Nota10A14867FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14867FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05-0510-Nota10-A1486-8", the last plain item before the A1486 "-soma" entry.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1486-8")>
    Public Property Q050510Nota10A14868 As Decimal
        Get
            Return Me.q050510Nota10A14868Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14868Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14868Specified As Boolean
        Get
            Return Me.q050510Nota10A14868FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14868FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The "-soma" entry of group A1486. It is kept separately from items 1 to 8 and written only
    ''' when its own flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1486-9-soma")>
    Public Property Q050510Nota10A14869soma As Decimal
        Get
            Return Me.q050510Nota10A14869somaField
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14869somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14869somaSpecified As Boolean
        Get
            Return Me.q050510Nota10A14869somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14869somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A148610 is group 1486, item 10, going by the attribute "Q05-0510-Nota10-A1486-10".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1486-10")>
    Public Property Q050510Nota10A148610 As Decimal
        Get
            Return Me.q050510Nota10A148610Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A148610Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A148610Specified As Boolean
        Get
            Return Me.q050510Nota10A148610FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A148610FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group A1487 starts here and follows the same numbering and pairing as the groups before it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1487-1")>
    Public Property Q050510Nota10A14871 As Decimal
        Get
            Return Me.q050510Nota10A14871Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14871Field = value
        End Set
    End Property

    ''' <summary>
    ''' True after reading "Q05-0510-Nota10-A1487-1", and False otherwise unless a caller sets it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14871Specified As Boolean
        Get
            Return Me.q050510Nota10A14871FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14871FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1487-2")>
    Public Property Q050510Nota10A14872 As Decimal
        Get
            Return Me.q050510Nota10A14872Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14872Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14872Specified As Boolean
        Get
            Return Me.q050510Nota10A14872FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14872FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05-0510-Nota10-A1487-3". Text with a trailing point, such as "3.", is accepted as
    ''' 3 by the decimal parser.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1487-3")>
    Public Property Q050510Nota10A14873 As Decimal
        Get
            Return Me.q050510Nota10A14873Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14873Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14873Specified As Boolean
        Get
            Return Me.q050510Nota10A14873FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14873FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1487-4")>
    Public Property Q050510Nota10A14874 As Decimal
        Get
            Return Me.q050510Nota10A14874Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14874Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14874Specified As Boolean
        Get
            Return Me.q050510Nota10A14874FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14874FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05-0510-Nota10-A1487-5". A value assigned as 5.00D keeps its two decimal places
    ''' and is written as "5.00".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1487-5")>
    Public Property Q050510Nota10A14875 As Decimal
        Get
            Return Me.q050510Nota10A14875Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14875Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14875Specified As Boolean
        Get
            Return Me.q050510Nota10A14875FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14875FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1487-6")>
    Public Property Q050510Nota10A14876 As Decimal
        Get
            Return Me.q050510Nota10A14876Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14876Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14876Specified As Boolean
        Get
            Return Me.q050510Nota10A14876FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14876FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05-0510-Nota10-A1487-7". As with every entry, writing it requires the matching
    ''' Specified flag to be True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1487-7")>
    Public Property Q050510Nota10A14877 As Decimal
        Get
            Return Me.q050510Nota10A14877Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14877Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14877Specified As Boolean
        Get
            Return Me.q050510Nota10A14877FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14877FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1487-8")>
    Public Property Q050510Nota10A14878 As Decimal
        Get
            Return Me.q050510Nota10A14878Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14878Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14878Specified As Boolean
        Get
            Return Me.q050510Nota10A14878FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14878FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The "-soma" entry of group A1487, with an independent value and an independent flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1487-9-soma")>
    Public Property Q050510Nota10A14879soma As Decimal
        Get
            Return Me.q050510Nota10A14879somaField
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14879somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14879somaSpecified As Boolean
        Get
            Return Me.q050510Nota10A14879somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14879somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A148710 maps to "Q05-0510-Nota10-A1487-10", meaning group 1487, item 10.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1487-10")>
    Public Property Q050510Nota10A148710 As Decimal
        Get
            Return Me.q050510Nota10A148710Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A148710Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A148710Specified As Boolean
        Get
            Return Me.q050510Nota10A148710FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A148710FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group A1488 starts here and repeats the ten-item pattern, with "-9-soma" as its ninth
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1488-1")>
    Public Property Q050510Nota10A14881 As Decimal
        Get
            Return Me.q050510Nota10A14881Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14881Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14881Specified As Boolean
        Get
            Return Me.q050510Nota10A14881FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14881FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1488-2")>
    Public Property Q050510Nota10A14882 As Decimal
        Get
            Return Me.q050510Nota10A14882Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14882Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14882Specified As Boolean
        Get
            Return Me.q050510Nota10A14882FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14882FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05-0510-Nota10-A1488-3". A number with more significant digits than Decimal can
    ''' hold is rounded while it is parsed, so the stored value may differ slightly from the text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1488-3")>
    Public Property Q050510Nota10A14883 As Decimal
        Get
            Return Me.q050510Nota10A14883Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14883Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14883Specified As Boolean
        Get
            Return Me.q050510Nota10A14883FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14883FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1488-4")>
    Public Property Q050510Nota10A14884 As Decimal
        Get
            Return Me.q050510Nota10A14884Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14884Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14884Specified As Boolean
        Get
            Return Me.q050510Nota10A14884FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14884FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05-0510-Nota10-A1488-5". Reading text with a thousands separator such as "1,500"
    ''' fails, because the decimal parser accepts only a sign, digits and one ".".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1488-5")>
    Public Property Q050510Nota10A14885 As Decimal
        Get
            Return Me.q050510Nota10A14885Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14885Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14885Specified As Boolean
        Get
            Return Me.q050510Nota10A14885FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14885FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1488-6")>
    Public Property Q050510Nota10A14886 As Decimal
        Get
            Return Me.q050510Nota10A14886Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14886Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14886Specified As Boolean
        Get
            Return Me.q050510Nota10A14886FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14886FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05-0510-Nota10-A1488-7". The value and its flag are independent fields, so they
    ''' can disagree until a caller sets both.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1488-7")>
    Public Property Q050510Nota10A14887 As Decimal
        Get
            Return Me.q050510Nota10A14887Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14887Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14887Specified As Boolean
        Get
            Return Me.q050510Nota10A14887FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14887FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1488-8")>
    Public Property Q050510Nota10A14888 As Decimal
        Get
            Return Me.q050510Nota10A14888Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14888Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14888Specified As Boolean
        Get
            Return Me.q050510Nota10A14888FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14888FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The "-soma" entry of group A1488. Like the earlier ones, it is not computed from items 1 to
    ''' 8.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1488-9-soma")>
    Public Property Q050510Nota10A14889soma As Decimal
        Get
            Return Me.q050510Nota10A14889somaField
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14889somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14889somaSpecified As Boolean
        Get
            Return Me.q050510Nota10A14889somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14889somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A148810 is group 1488, item 10, as set by the attribute "Q05-0510-Nota10-A1488-10".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1488-10")>
    Public Property Q050510Nota10A148810 As Decimal
        Get
            Return Me.q050510Nota10A148810Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A148810Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A148810Specified As Boolean
        Get
            Return Me.q050510Nota10A148810FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A148810FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group A1489 starts here. Only items 1 to 5 appear in this group, and none of them has a
    ''' "-soma" suffix.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1489-1")>
    Public Property Q050510Nota10A14891 As Decimal
        Get
            Return Me.q050510Nota10A14891Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14891Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14891Specified As Boolean
        Get
            Return Me.q050510Nota10A14891FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14891FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05-0510-Nota10-A1489-2", paired with Q050510Nota10A14892Specified as above.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1489-2")>
    Public Property Q050510Nota10A14892 As Decimal
        Get
            Return Me.q050510Nota10A14892Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14892Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14892Specified As Boolean
        Get
            Return Me.q050510Nota10A14892FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14892FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05-0510-Nota10-A1489-3". Reading it sets both this value and its flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1489-3")>
    Public Property Q050510Nota10A14893 As Decimal
        Get
            Return Me.q050510Nota10A14893Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14893Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14893Specified As Boolean
        Get
            Return Me.q050510Nota10A14893FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14893FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05-0510-Nota10-A1489-4". The value is written only while
    ''' Q050510Nota10A14894Specified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1489-4")>
    Public Property Q050510Nota10A14894 As Decimal
        Get
            Return Me.q050510Nota10A14894Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14894Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14894Specified As Boolean
        Get
            Return Me.q050510Nota10A14894FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14894FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q05-0510-Nota10-A1489-5". Like every other entry here, it is a plain stored Decimal
    ''' with no derived value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1489-5")>
    Public Property Q050510Nota10A14895 As Decimal
        Get
            Return Me.q050510Nota10A14895Field
        End Get
        Set(value As Decimal)
            Me.q050510Nota10A14895Field = value
        End Set
    End Property

    ''' <summary>
    ''' The Specified flag for the A1489-5 entry. Leaving it False omits "Q05-0510-Nota10-A1489-5"
    ''' from the output, whatever value is stored.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14895Specified As Boolean
        Get
            Return Me.q050510Nota10A14895FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050510Nota10A14895FieldSpecified = value
        End Set
    End Property

End Class
