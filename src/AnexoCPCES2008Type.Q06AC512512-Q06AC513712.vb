' Maps a fixed run of numeric fields to and from XML elements through XmlSerializer, covering the
' elements from Q06A-C5125-1-2 through Q06A-C5137-1-2. Groups C5126 to C5136 each hold three
' whole-number quantities stored as Short and three amounts stored as Decimal. C5125 starts at its
' -1-2 column and C5137 ends after its -1-2 column. Every value property is paired with a Boolean
' Specified property that decides whether its element is written, and each accessor only reads or
' writes its own backing field, with no checks, conversions or links between members. Calling code
' sets values and flags before Serialize, and Deserialize fills both from the elements it finds.
Partial Public Class AnexoCPCES2008Type

    ''' <summary>
    ''' The XML element name is the attribute string, not the property name. The property name is
    ''' that string with the hyphens removed, so "Q06A-C5125-1-2" becomes Q06AC512512. To match a
    ''' field to the filing layout, search for the attribute string. If the element name has to
    ''' change, change only that string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5125-1-2")>
    Public Property Q06AC512512() As Short
        Get
            ' This returns the stored number whether or not the paired Specified flag is set. A
            ' Short cannot be Nothing, so an unset field reads as 0 and looks the same as a real
            ' zero. Only the flag tells them apart.
            Return Me.q06AC512512Field
        End Get
        Set(value As Short)
            ' Assigning a value does not set Q06AC512512Specified. Code that fills this field must
            ' also set the flag to True. Otherwise XmlSerializer leaves the element out and the
            ' value never reaches the filing.
            Me.q06AC512512Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer pairs a public Boolean named as a field plus "Specified" with that field. It
    ''' writes the field's element only while the flag is True. XmlIgnore stops the flag itself from
    ''' being written as an element. If either member of the pair is renamed, the match breaks
    ''' without a compile error, and the field is then written on every serialization, even as 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512512Specified() As Boolean
        Get
            ' After Deserialize, this reads True exactly when the element was present in the input
            ' XML. When the element is absent the flag keeps its previous value, which is False on
            ' a new instance.
            Return Me.q06AC512512FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting False hides the element on the next Serialize but keeps the stored number.
            ' Setting True again later brings the old value back. Reset the value as well if it
            ' must not reappear.
            Me.q06AC512512FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A Short holds -32768 to 32767. An out-of-range number fails at conversion before it reaches
    ''' this setter; for example, CShort(40000) throws OverflowException, so range errors surface in
    ''' the calling code.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5125-1-3")>
    Public Property Q06AC512513() As Short
        Get
            ' Both accessors must stay public. XmlSerializer skips a property without a public
            ' setter, so removing Set would drop this element from both writing and reading.
            Return Me.q06AC512513Field
        End Get
        Set(value As Short)
            ' Negative numbers are stored and written as given. No sign or range rule is applied
            ' here, so any such check has to happen before assignment.
            Me.q06AC512513Field = value
        End Set
    End Property

    ''' <summary>
    ''' A flagged value of 0 is written as an element containing "0", which differs from leaving the
    ''' element out. Use the flag, not the value, to mean "not filled in".
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512513Specified() As Boolean
        Get
            ' Setting the flag to True without ever assigning the value writes "0", because the
            ' field still holds the Short default.
            Return Me.q06AC512513FieldSpecified
        End Get
        Set(value As Boolean)
            ' The setters only store, and XmlSerializer reads the value and the flag only when
            ' Serialize runs. So the order in which calling code sets the two does not matter:
            ' flag first and value second gives the same XML as the reverse, as long as both
            ' happen before the call.
            Me.q06AC512513FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal keeps decimal fractions exact; with Double, 0.1 + 0.2 gives 0.30000000000000004.
    ''' XmlSerializer writes Decimal with the invariant culture, so the separator is always "." and
    ''' there is no digit grouping, whatever the Windows regional settings.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5125-2")>
    Public Property Q06AC51252() As Decimal
        Get
            ' The stored scale is kept on output. 1234.50D is written as "1234.50" and 1234.5D as
            ' "1234.5", although the two compare equal. Round or normalise before assignment if
            ' the filing expects a fixed number of places.
            Return Me.q06AC51252Field
        End Get
        Set(value As Decimal)
            ' Nothing is rounded here: 10.005D is stored and written as "10.005". Decimal allows
            ' 28 to 29 significant digits and a magnitude up to about 7.9 × 10^28. Arithmetic
            ' beyond that throws OverflowException in the caller, not here.
            Me.q06AC51252Field = value
        End Set
    End Property

    ''' <summary>
    ''' The amount is written only while this flag is True. An amount of 0D with the flag True is
    ''' written as "0", and 0.00D as "0.00".
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51252Specified() As Boolean
        Get
            ' An element present in the input with the text "0" loads as 0D with this flag True. A
            ' load-and-save cycle therefore writes the explicit zero again instead of dropping it,
            ' and only an element that was absent stays unflagged.
            Return Me.q06AC51252FieldSpecified
        End Get
        Set(value As Boolean)
            ' When copying a field from one instance to another, copy this flag together with the
            ' amount. Copying only the amount leaves the target's flag at whatever it held before,
            ' so on a new target the copied figure is left out of the XML without any error.
            Me.q06AC51252FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' When reading, the element text must parse as a decimal number. An empty element, or text
    ''' such as "1.234,56", makes Deserialize throw InvalidOperationException with the parse error
    ''' as its inner exception.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5125-3")>
    Public Property Q06AC51253() As Decimal
        Get
            ' Leading and trailing white space in the element text is accepted on reading.
            ' Exponent forms such as "1E3" are rejected.
            Return Me.q06AC51253Field
        End Get
        Set(value As Decimal)
            ' A negative amount is written with a leading minus and no grouping, for example
            ' -1500.25D becomes "-1500.25".
            Me.q06AC51253Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore also applies to reading. An input element named like this property is not mapped
    ''' to it, so only the deserializer's own Specified handling or calling code ever sets this
    ''' flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51253Specified() As Boolean
        Get
            Return Me.q06AC51253FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51253FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' To write a fixed two places, round and then add a zero with that scale, because Decimal
    ''' addition keeps the larger scale. Math.Round(1234.5D, 2) + 0.00D gives 1234.50D, written
    ''' "1234.50". Math.Round(10.005D, 2) + 0.00D gives 10.00D, because Math.Round sends a midpoint
    ''' to the even digit by default.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5125-4")>
    Public Property Q06AC51254() As Decimal
        Get
            ' The getter returns the stored amount even when the flag is False. Code that totals a
            ' column must test the flag first, or a hidden amount still adds in: store 250D, flag
            ' it, clear the flag, and the getter still returns 250D.
            Return Me.q06AC51254Field
        End Get
        Set(value As Decimal)
            ' Text read from the filing keeps its scale. "12.300" loads as 12.300D and is written
            ' back as "12.300", so a load-and-save cycle does not reformat amounts.
            Me.q06AC51254Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51254Specified() As Boolean
        Get
            ' Under Option Strict On a Double literal such as 1.1 cannot be assigned to this
            ' Decimal property, because Double to Decimal is a narrowing conversion. Write 1.1D
            ' instead, which is also exact, while Option Strict Off converts through Double first.
            Return Me.q06AC51254FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51254FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row 5126 repeats the same layout. Three Short quantities sit under -1-1, -1-2 and -1-3, then
    ''' three Decimal amounts under -2, -3 and -4, each with its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5126-1-1")>
    Public Property Q06AC512611() As Short
        Get
            ' Quantity fields hold whole numbers only. VB conversion to Short rounds half to even,
            ' so CShort(2.5) is 2 and CShort(3.5) is 4. Round explicitly before assignment if
            ' another rule is wanted.
            Return Me.q06AC512611Field
        End Get
        Set(value As Short)
            ' VB adds two Short values as Short and throws OverflowException when the sum passes
            ' 32767, so 30000S + 5000S fails before any assignment. Summing in Integer, as CInt(a)
            ' + CInt(b) giving 35000, avoids that throw, but the total then needs its own range
            ' check before it can go back into a Short field.
            Me.q06AC512611Field = value
        End Set
    End Property

    ''' <summary>
    ''' Each flag is independent of the others. A row can have some columns flagged and others not,
    ''' and nothing here keeps the six flags of a row consistent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512611Specified() As Boolean
        Get
            ' Clearing a whole group means setting each of its six flags to False, and no member
            ' here does that in one step. The values stay stored, so the group reappears as it was
            ' if its flags are set True again. Setting each value to 0 and each flag to False
            ' returns the group to the state of a new instance.
            Return Me.q06AC512611FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC512611FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' On reading, text outside the Short range, such as "70000", or with a fraction, such as
    ''' "1.5", makes Deserialize throw. The whole document then fails to load, not just this field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5126-1-2")>
    Public Property Q06AC512612() As Short
        Get
            ' Reading accepts a leading sign and leading zeros, so "+7" and "007" both load as 7S,
            ' but writing gives "7". Unlike the Decimal amounts, whose scale survives a
            ' load-and-save cycle, a quantity's original text is not kept.
            Return Me.q06AC512612Field
        End Get
        Set(value As Short)
            ' The full Short range works both ways: -32768S is written as "-32768" and read back
            ' unchanged, while "32768" in the input fails. Text with a decimal point fails even
            ' when the fraction is zero, so "1.0" cannot load into this field.
            Me.q06AC512612Field = value
        End Set
    End Property

    ''' <summary>
    ''' An empty Q06A-C5126-1-2 element has no digits to parse, so Deserialize throws instead of
    ''' reading 0 or leaving the flag False. Leaving the element out is the only way for the input
    ''' to keep this field unset.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512612Specified() As Boolean
        Get
            ' A constant that fits, such as 5, can be assigned directly because VB narrows
            ' constant expressions at compile time. A constant such as 40000 is rejected by the
            ' compiler as not representable in Short, which catches out-of-range literals before
            ' run time.
            Return Me.q06AC512612FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC512612FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A new instance serializes with none of these elements, because every flag starts False. A
    ''' row appears in the filing only after its values and flags have been set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5126-1-3")>
    Public Property Q06AC512613() As Short
        Get
            ' VB's / operator on two Short values returns a Double, so 7S / 2S is 3.5 and has to
            ' pass through CShort, which gives 4. The \ operator stays in whole numbers and gives
            ' 3S. Choose the operator deliberately when deriving one quantity from others.
            Return Me.q06AC512613Field
        End Get
        Set(value As Short)
            Me.q06AC512613Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512613Specified() As Boolean
        Get
            Return Me.q06AC512613FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC512613FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Every XmlElement name in the class must be unique. A block copied from another group with
    ''' its name string left unchanged makes the XmlSerializer constructor throw
    ''' InvalidOperationException, so the clash shows up the first time a serializer for this type
    ''' is built, not at compile time.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5126-2")>
    Public Property Q06AC51262() As Decimal
        Get
            Return Me.q06AC51262Field
        End Get
        Set(value As Decimal)
            ' Sums and products keep Decimal scale, which then shows in the output: 1.10D + 2.20D
            ' gives 3.30D, written "3.30", and 1.5D * 2D gives 3.0D, written "3.0". An amount
            ' computed in code may therefore carry more or fewer places than one typed in.
            Me.q06AC51262Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51262Specified() As Boolean
        Get
            Return Me.q06AC51262FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51262FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Division can fill every available digit: 10D / 3D stores 3.3333333333333333333333333333, and
    ''' that whole string is written because nothing here rounds. Round any quotient to the places
    ''' the filing uses before assignment.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5126-3")>
    Public Property Q06AC51263() As Decimal
        Get
            Return Me.q06AC51263Field
        End Get
        Set(value As Decimal)
            ' An amount arriving as Double has already lost decimal exactness. CDec on a Double
            ' keeps at most 15 significant digits, so CDec(0.1 + 0.2) gives 0.3D, but a Double
            ' with more digits than that is cut. Keep calculations in Decimal from the start where
            ' exact fractions matter.
            Me.q06AC51263Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51263Specified() As Boolean
        Get
            Return Me.q06AC51263FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51263FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Math.Round on Decimal rounds a midpoint to the even digit unless told otherwise:
    ''' Math.Round(2.345D, 2) gives 2.34D and Math.Round(2.355D, 2) gives 2.36D. Passing
    ''' MidpointRounding.AwayFromZero gives 2.35D for the first case.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5126-4")>
    Public Property Q06AC51264() As Decimal
        Get
            Return Me.q06AC51264Field
        End Get
        Set(value As Decimal)
            Me.q06AC51264Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51264Specified() As Boolean
        Get
            Return Me.q06AC51264FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51264FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading matches elements by name only. If this string is changed, files written with the old
    ''' name still load without error: the old element is treated as unknown and skipped, so this
    ''' quantity stays 0 with its flag False. Check flags after loading older files.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5127-1-1")>
    Public Property Q06AC512711() As Short
        Get
            Return Me.q06AC512711Field
        End Get
        Set(value As Short)
            Me.q06AC512711Field = value
        End Set
    End Property

    ''' <summary>
    ''' The match behind this flag is exact and case-sensitive, as XML names are. An element spelled
    ''' q06a-c5127-1-1 does not match Q06A-C5127-1-1, so it is skipped and this flag stays False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512711Specified() As Boolean
        Get
            Return Me.q06AC512711FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC512711FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5127-1-2")>
    Public Property Q06AC512712() As Short
        Get
            Return Me.q06AC512712Field
        End Get
        Set(value As Short)
            ' A zero reached by arithmetic keeps its scale: 1.50D - 1.50D gives 0.00D, written
            ' "0.00" when flagged, while an untouched field holds 0D and is written "0".
            Me.q06AC512712Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512712Specified() As Boolean
        Get
            Return Me.q06AC512712FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC512712FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5127-1-3")>
    Public Property Q06AC512713() As Short
        Get
            Return Me.q06AC512713Field
        End Get
        Set(value As Short)
            Me.q06AC512713Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512713Specified() As Boolean
        Get
            Return Me.q06AC512713FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC512713FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Strings converted with CDec or CShort follow the current culture, so the same text can give
    ''' different numbers on machines with different regional settings. Decimal.Parse(text,
    ''' CultureInfo.InvariantCulture) reads "1234.56" the same everywhere and matches the format
    ''' XmlSerializer writes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5127-2")>
    Public Property Q06AC51272() As Decimal
        Get
            Return Me.q06AC51272Field
        End Get
        Set(value As Decimal)
            Me.q06AC51272Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51272Specified() As Boolean
        Get
            Return Me.q06AC51272FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51272FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5127-3")>
    Public Property Q06AC51273() As Decimal
        Get
            Return Me.q06AC51273Field
        End Get
        Set(value As Decimal)
            ' Multiplying by a fraction adds places: 1234.56D * 0.23D gives 283.9488D, and all
            ' four places are written unless the result is rounded before it is stored here.
            Me.q06AC51273Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51273Specified() As Boolean
        Get
            Return Me.q06AC51273FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51273FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5127-4")>
    Public Property Q06AC51274() As Decimal
        Get
            Return Me.q06AC51274Field
        End Get
        Set(value As Decimal)
            Me.q06AC51274Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51274Specified() As Boolean
        Get
            Return Me.q06AC51274FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51274FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal equality ignores scale: 12.300D = 12.3D is True, although the two are written as
    ''' "12.300" and "12.3". A change check that compares with = misses an edit that only changes
    ''' the number of places, even though the XML text differs.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5128-1-1")>
    Public Property Q06AC512811() As Short
        Get
            Return Me.q06AC512811Field
        End Get
        Set(value As Short)
            Me.q06AC512811Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512811Specified() As Boolean
        Get
            Return Me.q06AC512811FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC512811FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5128-1-2")>
    Public Property Q06AC512812() As Short
        Get
            Return Me.q06AC512812Field
        End Get
        Set(value As Short)
            Me.q06AC512812Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512812Specified() As Boolean
        Get
            Return Me.q06AC512812FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC512812FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5128-1-3")>
    Public Property Q06AC512813() As Short
        Get
            Return Me.q06AC512813Field
        End Get
        Set(value As Short)
            Me.q06AC512813Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512813Specified() As Boolean
        Get
            Return Me.q06AC512813FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC512813FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Short widens to Decimal without loss, so a quantity can be multiplied into an amount
    ''' directly: 3S * 12.50D gives 37.50D. The reverse needs CShort, which rounds, so CShort(12.5D)
    ''' gives 12, and it throws OverflowException for a value such as 40000D.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5128-2")>
    Public Property Q06AC51282() As Decimal
        Get
            Return Me.q06AC51282Field
        End Get
        Set(value As Decimal)
            Me.q06AC51282Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51282Specified() As Boolean
        Get
            Return Me.q06AC51282FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51282FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5128-3")>
    Public Property Q06AC51283() As Decimal
        Get
            Return Me.q06AC51283Field
        End Get
        Set(value As Decimal)
            Me.q06AC51283Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51283Specified() As Boolean
        Get
            Return Me.q06AC51283FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51283FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5128-4")>
    Public Property Q06AC51284() As Decimal
        Get
            Return Me.q06AC51284Field
        End Get
        Set(value As Decimal)
            Me.q06AC51284Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51284Specified() As Boolean
        Get
            Return Me.q06AC51284FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51284FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No relation between the three amounts of a group, or between its amounts and its quantities,
    ''' is computed or checked here. If the columns must add up or agree, that rule has to live in
    ''' calling code, because these setters accept any combination.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5129-1-1")>
    Public Property Q06AC512911() As Short
        Get
            Return Me.q06AC512911Field
        End Get
        Set(value As Short)
            Me.q06AC512911Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512911Specified() As Boolean
        Get
            Return Me.q06AC512911FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC512911FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5129-1-2")>
    Public Property Q06AC512912() As Short
        Get
            Return Me.q06AC512912Field
        End Get
        Set(value As Short)
            Me.q06AC512912Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512912Specified() As Boolean
        Get
            Return Me.q06AC512912FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC512912FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5129-1-3")>
    Public Property Q06AC512913() As Short
        Get
            Return Me.q06AC512913Field
        End Get
        Set(value As Short)
            Me.q06AC512913Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512913Specified() As Boolean
        Get
            Return Me.q06AC512913FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC512913FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Display formatting differs from the serialized text. Under an en-US culture
    ''' 1234.5D.ToString("N2") gives "1,234.50" with grouping, while the XML holds "1234.5". Display
    ''' strings fed back through CDec do not give the same amount on every culture.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5129-2")>
    Public Property Q06AC51292() As Decimal
        Get
            Return Me.q06AC51292Field
        End Get
        Set(value As Decimal)
            Me.q06AC51292Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51292Specified() As Boolean
        Get
            Return Me.q06AC51292FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51292FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5129-3")>
    Public Property Q06AC51293() As Decimal
        Get
            Return Me.q06AC51293Field
        End Get
        Set(value As Decimal)
            Me.q06AC51293Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51293Specified() As Boolean
        Get
            Return Me.q06AC51293FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51293FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5129-4")>
    Public Property Q06AC51294() As Decimal
        Get
            Return Me.q06AC51294Field
        End Get
        Set(value As Decimal)
            Me.q06AC51294Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51294Specified() As Boolean
        Get
            Return Me.q06AC51294FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51294FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Math.Abs(-32768S) throws OverflowException, because 32768 does not fit in a Short, and
    ''' negating -32768S throws the same way. Widen to Integer first when the magnitude of a stored
    ''' quantity is needed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5130-1-1")>
    Public Property Q06AC513011() As Short
        Get
            Return Me.q06AC513011Field
        End Get
        Set(value As Short)
            Me.q06AC513011Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC513011Specified() As Boolean
        Get
            Return Me.q06AC513011FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC513011FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5130-1-2")>
    Public Property Q06AC513012() As Short
        Get
            Return Me.q06AC513012Field
        End Get
        Set(value As Short)
            Me.q06AC513012Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC513012Specified() As Boolean
        Get
            Return Me.q06AC513012FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC513012FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5130-1-3")>
    Public Property Q06AC513013() As Short
        Get
            Return Me.q06AC513013Field
        End Get
        Set(value As Short)
            Me.q06AC513013Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC513013Specified() As Boolean
        Get
            Return Me.q06AC513013FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC513013FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Since 0 is both the unset value and a real amount, a test for a non-zero entry needs both
    ''' parts: Q06AC51302Specified AndAlso Q06AC51302 &lt;&gt; 0D. Testing only the amount treats a
    ''' flagged zero as empty, and testing only the flag treats it as a figure.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5130-2")>
    Public Property Q06AC51302() As Decimal
        Get
            Return Me.q06AC51302Field
        End Get
        Set(value As Decimal)
            Me.q06AC51302Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51302Specified() As Boolean
        Get
            Return Me.q06AC51302FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51302FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5130-3")>
    Public Property Q06AC51303() As Decimal
        Get
            Return Me.q06AC51303Field
        End Get
        Set(value As Decimal)
            Me.q06AC51303Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51303Specified() As Boolean
        Get
            Return Me.q06AC51303FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51303FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5130-4")>
    Public Property Q06AC51304() As Decimal
        Get
            Return Me.q06AC51304Field
        End Get
        Set(value As Decimal)
            Me.q06AC51304Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51304Specified() As Boolean
        Get
            Return Me.q06AC51304FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51304FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The getters have no side effects, so serializing the same unchanged instance twice gives
    ''' identical XML, and reading properties while building other output does not change what is
    ''' written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5131-1-1")>
    Public Property Q06AC513111() As Short
        Get
            Return Me.q06AC513111Field
        End Get
        Set(value As Short)
            Me.q06AC513111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC513111Specified() As Boolean
        Get
            Return Me.q06AC513111FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC513111FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5131-1-2")>
    Public Property Q06AC513112() As Short
        Get
            Return Me.q06AC513112Field
        End Get
        Set(value As Short)
            Me.q06AC513112Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC513112Specified() As Boolean
        Get
            Return Me.q06AC513112FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC513112FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5131-1-3")>
    Public Property Q06AC513113() As Short
        Get
            Return Me.q06AC513113Field
        End Get
        Set(value As Short)
            Me.q06AC513113Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC513113Specified() As Boolean
        Get
            Return Me.q06AC513113FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC513113FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal extremes are written in full, with no exponent: Decimal.MaxValue becomes
    ''' "79228162514264337593543950335" and Decimal.MinValue the same digits with a leading minus.
    ''' Text that long still loads, so the largest amounts round-trip exactly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5131-2")>
    Public Property Q06AC51312() As Decimal
        Get
            Return Me.q06AC51312Field
        End Get
        Set(value As Decimal)
            Me.q06AC51312Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51312Specified() As Boolean
        Get
            Return Me.q06AC51312FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51312FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5131-3")>
    Public Property Q06AC51313() As Decimal
        Get
            Return Me.q06AC51313Field
        End Get
        Set(value As Decimal)
            Me.q06AC51313Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51313Specified() As Boolean
        Get
            Return Me.q06AC51313FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51313FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5131-4")>
    Public Property Q06AC51314() As Decimal
        Get
            Return Me.q06AC51314Field
        End Get
        Set(value As Decimal)
            Me.q06AC51314Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51314Specified() As Boolean
        Get
            Return Me.q06AC51314FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51314FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Quantities are written as plain digits with a minus for negatives and no grouping, so 12345S
    ''' becomes "12345" and -5S becomes "-5". On reading, surrounding white space is accepted, so "
    ''' 12 " loads as 12S.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5132-1-1")>
    Public Property Q06AC513211() As Short
        Get
            Return Me.q06AC513211Field
        End Get
        Set(value As Short)
            Me.q06AC513211Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC513211Specified() As Boolean
        Get
            Return Me.q06AC513211FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC513211FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5132-1-2")>
    Public Property Q06AC513212() As Short
        Get
            Return Me.q06AC513212Field
        End Get
        Set(value As Short)
            Me.q06AC513212Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC513212Specified() As Boolean
        Get
            Return Me.q06AC513212FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC513212FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5132-1-3")>
    Public Property Q06AC513213() As Short
        Get
            Return Me.q06AC513213Field
        End Get
        Set(value As Short)
            Me.q06AC513213Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC513213Specified() As Boolean
        Get
            Return Me.q06AC513213FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC513213FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A leading plus sign is accepted on reading, so "+12.5" loads as 12.5D, but it is written
    ''' back as "12.5" because positive amounts are never written with a sign.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5132-2")>
    Public Property Q06AC51322() As Decimal
        Get
            Return Me.q06AC51322Field
        End Get
        Set(value As Decimal)
            Me.q06AC51322Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51322Specified() As Boolean
        Get
            Return Me.q06AC51322FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51322FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5132-3")>
    Public Property Q06AC51323() As Decimal
        Get
            Return Me.q06AC51323Field
        End Get
        Set(value As Decimal)
            Me.q06AC51323Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51323Specified() As Boolean
        Get
            Return Me.q06AC51323FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51323FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5132-4")>
    Public Property Q06AC51324() As Decimal
        Get
            Return Me.q06AC51324Field
        End Get
        Set(value As Decimal)
            Me.q06AC51324Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51324Specified() As Boolean
        Get
            Return Me.q06AC51324FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51324FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each accessor reads and writes only the backing field named after it. A block copied from
    ''' another group that keeps the old field name makes two properties share one stored value, so
    ''' setting one changes the other without any error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5133-1-1")>
    Public Property Q06AC513311() As Short
        Get
            Return Me.q06AC513311Field
        End Get
        Set(value As Short)
            Me.q06AC513311Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC513311Specified() As Boolean
        Get
            Return Me.q06AC513311FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC513311FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5133-1-2")>
    Public Property Q06AC513312() As Short
        Get
            Return Me.q06AC513312Field
        End Get
        Set(value As Short)
            Me.q06AC513312Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC513312Specified() As Boolean
        Get
            Return Me.q06AC513312FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC513312FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5133-1-3")>
    Public Property Q06AC513313() As Short
        Get
            Return Me.q06AC513313Field
        End Get
        Set(value As Short)
            Me.q06AC513313Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC513313Specified() As Boolean
        Get
            Return Me.q06AC513313FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC513313FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5133-2")>
    Public Property Q06AC51332() As Decimal
        Get
            Return Me.q06AC51332Field
        End Get
        Set(value As Decimal)
            Me.q06AC51332Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51332Specified() As Boolean
        Get
            Return Me.q06AC51332FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51332FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5133-3")>
    Public Property Q06AC51333() As Decimal
        Get
            Return Me.q06AC51333Field
        End Get
        Set(value As Decimal)
            Me.q06AC51333Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51333Specified() As Boolean
        Get
            Return Me.q06AC51333FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51333FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5133-4")>
    Public Property Q06AC51334() As Decimal
        Get
            Return Me.q06AC51334Field
        End Get
        Set(value As Decimal)
            Me.q06AC51334Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51334Specified() As Boolean
        Get
            Return Me.q06AC51334FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51334FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An amount whose integer part has more than 29 digits cannot be stored, so such text makes
    ''' Deserialize throw InvalidOperationException with an OverflowException inside, and the whole
    ''' document fails to load.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5134-1-1")>
    Public Property Q06AC513411() As Short
        Get
            Return Me.q06AC513411Field
        End Get
        Set(value As Short)
            Me.q06AC513411Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC513411Specified() As Boolean
        Get
            Return Me.q06AC513411FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC513411FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5134-1-2")>
    Public Property Q06AC513412() As Short
        Get
            Return Me.q06AC513412Field
        End Get
        Set(value As Short)
            Me.q06AC513412Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC513412Specified() As Boolean
        Get
            Return Me.q06AC513412FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC513412FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5134-1-3")>
    Public Property Q06AC513413() As Short
        Get
            Return Me.q06AC513413Field
        End Get
        Set(value As Short)
            Me.q06AC513413Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC513413Specified() As Boolean
        Get
            Return Me.q06AC513413FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC513413FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5134-2")>
    Public Property Q06AC51342() As Decimal
        Get
            Return Me.q06AC51342Field
        End Get
        Set(value As Decimal)
            Me.q06AC51342Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51342Specified() As Boolean
        Get
            Return Me.q06AC51342FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51342FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5134-3")>
    Public Property Q06AC51343() As Decimal
        Get
            Return Me.q06AC51343Field
        End Get
        Set(value As Decimal)
            Me.q06AC51343Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51343Specified() As Boolean
        Get
            Return Me.q06AC51343FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51343FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5134-4")>
    Public Property Q06AC51344() As Decimal
        Get
            Return Me.q06AC51344Field
        End Get
        Set(value As Decimal)
            Me.q06AC51344Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51344Specified() As Boolean
        Get
            Return Me.q06AC51344FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51344FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Before assigning from Integer data, testing n &lt; Short.MinValue OrElse n &gt;
    ''' Short.MaxValue lets the caller report which field is out of range; a plain CShort(n) throws
    ''' OverflowException without naming the field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5135-1-1")>
    Public Property Q06AC513511() As Short
        Get
            Return Me.q06AC513511Field
        End Get
        Set(value As Short)
            Me.q06AC513511Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC513511Specified() As Boolean
        Get
            Return Me.q06AC513511FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC513511FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5135-1-2")>
    Public Property Q06AC513512() As Short
        Get
            Return Me.q06AC513512Field
        End Get
        Set(value As Short)
            Me.q06AC513512Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC513512Specified() As Boolean
        Get
            Return Me.q06AC513512FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC513512FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5135-1-3")>
    Public Property Q06AC513513() As Short
        Get
            Return Me.q06AC513513Field
        End Get
        Set(value As Short)
            Me.q06AC513513Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC513513Specified() As Boolean
        Get
            Return Me.q06AC513513FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC513513FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal.Truncate drops the fraction toward zero, so Decimal.Truncate(-7.9D) gives -7D, while
    ''' Math.Floor(-7.9D) gives -8D. Choose between them before storing whole-unit amounts, since
    ''' the setter keeps whatever arrives.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5135-2")>
    Public Property Q06AC51352() As Decimal
        Get
            Return Me.q06AC51352Field
        End Get
        Set(value As Decimal)
            Me.q06AC51352Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51352Specified() As Boolean
        Get
            Return Me.q06AC51352FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51352FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5135-3")>
    Public Property Q06AC51353() As Decimal
        Get
            Return Me.q06AC51353Field
        End Get
        Set(value As Decimal)
            Me.q06AC51353Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51353Specified() As Boolean
        Get
            Return Me.q06AC51353FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51353FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5135-4")>
    Public Property Q06AC51354() As Decimal
        Get
            Return Me.q06AC51354Field
        End Get
        Set(value As Decimal)
            Me.q06AC51354Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51354Specified() As Boolean
        Get
            Return Me.q06AC51354FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51354FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Passing this property ByRef in VB copies the value in and writes it back through the setter
    ''' when the called method returns, so a helper that updates its argument does change the stored
    ''' quantity. The flag is not touched by that copy-back.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5136-1-1")>
    Public Property Q06AC513611() As Short
        Get
            Return Me.q06AC513611Field
        End Get
        Set(value As Short)
            Me.q06AC513611Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC513611Specified() As Boolean
        Get
            Return Me.q06AC513611FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC513611FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5136-1-2")>
    Public Property Q06AC513612() As Short
        Get
            Return Me.q06AC513612Field
        End Get
        Set(value As Short)
            Me.q06AC513612Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC513612Specified() As Boolean
        Get
            Return Me.q06AC513612FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC513612FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5136-1-3")>
    Public Property Q06AC513613() As Short
        Get
            Return Me.q06AC513613Field
        End Get
        Set(value As Short)
            Me.q06AC513613Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC513613Specified() As Boolean
        Get
            Return Me.q06AC513613FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC513613FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Compound assignment such as Q06AC51362 += 1.5D runs the getter, adds, and then runs the
    ''' setter. It works on an unflagged amount too, and the flag must still be set for the result
    ''' to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5136-2")>
    Public Property Q06AC51362() As Decimal
        Get
            Return Me.q06AC51362Field
        End Get
        Set(value As Decimal)
            Me.q06AC51362Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51362Specified() As Boolean
        Get
            Return Me.q06AC51362FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51362FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5136-3")>
    Public Property Q06AC51363() As Decimal
        Get
            Return Me.q06AC51363Field
        End Get
        Set(value As Decimal)
            Me.q06AC51363Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51363Specified() As Boolean
        Get
            Return Me.q06AC51363FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51363FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5136-4")>
    Public Property Q06AC51364() As Decimal
        Get
            Return Me.q06AC51364Field
        End Get
        Set(value As Decimal)
            Me.q06AC51364Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51364Specified() As Boolean
        Get
            Return Me.q06AC51364FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC51364FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' VB identifiers ignore case, so q06ac513711 in code compiles to this property, while the
    ''' string in the attribute must match the XML element name exactly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5137-1-1")>
    Public Property Q06AC513711() As Short
        Get
            Return Me.q06AC513711Field
        End Get
        Set(value As Short)
            Me.q06AC513711Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC513711Specified() As Boolean
        Get
            Return Me.q06AC513711FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC513711FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5137-1-2")>
    Public Property Q06AC513712() As Short
        Get
            Return Me.q06AC513712Field
        End Get
        Set(value As Short)
            Me.q06AC513712Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC513712Specified() As Boolean
        Get
            Return Me.q06AC513712FieldSpecified
        End Get
        Set(value As Boolean)
            ' After Deserialize, a caller can tell whether a group was complete in the input only
            ' by checking each of its flags; nothing in this class records completeness or counts
            ' the flagged columns.
            Me.q06AC513712FieldSpecified = value
        End Set
    End Property

End Class
