' Holds 73 decimal amounts of one XML form block. XmlSerializer binds each amount to a hyphenated
' element name, and each amount is paired with a Boolean flag that decides whether its element
' appears. XmlSerializer finds the pairs by reflection. When writing, it emits an amount only
' while its flag is True; when reading, it stores the parsed amount and raises the flag for each
' element it finds. The two stores of a pair share nothing else, so code that fills the form has
' to set both the amount and its flag before serializing, in either order. Apart from this
' pairing, the properties are independent plain stores with no validation, rounding or events.
Imports System.Xml.Serialization

Partial Public Class AnexoBType

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3815-8")>
    Public Property Q063AB38158() As Decimal
        Get
            ' Until the setter runs this returns 0, the Decimal default. A zero read here can mean
            ' "entered as 0" or "never entered", so callers must check Q063AB38158Specified to
            ' tell the two apart.
            Return Me.q063AB38158Field
        End Get
        Set(value As Decimal)
            ' This stores the amount only. It does not set Q063AB38158Specified, so a value
            ' assigned here is left out of the serialized XML until the flag is also set to True.
            ' Any form binding or import code that writes the amount must raise the flag too.
            Me.q063AB38158Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38158Specified() As Boolean
        Get
            ' XmlSerializer pairs this flag with Q063AB38158 purely by name: the member name
            ' followed by "Specified". When the flag is False, the element "Q063A-B3815-8" is not
            ' written at all. Renaming either property breaks the pairing without any error, and
            ' the element is then always written, 0 included.
            Return Me.q063AB38158FieldSpecified
        End Get
        Set(value As Boolean)
            ' During deserialization XmlSerializer sets this to True when the "Q063A-B3815-8"
            ' element is present in the input. An absent element leaves it False and the amount at
            ' 0. XmlIgnore keeps the flag itself from becoming an element of its own.
            Me.q063AB38158FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3815-9")>
    Public Property Q063AB38159() As Decimal
        Get
            ' The property name is the element name with the hyphens removed: "Q063A-B3815-9"
            ' becomes Q063AB38159. Only the string in XmlElementAttribute decides the XML name, so
            ' that string must match the schema exactly. The property name can change without
            ' affecting the output.
            Return Me.q063AB38159Field
        End Get
        Set(value As Decimal)
            ' XmlSerializer writes Decimal values in invariant form, with a dot as the separator
            ' and no grouping. For example, 1234.5 is written as "1234.5" whatever the Windows
            ' regional settings are. No rounding or range check happens here, so negative values
            ' and any number of decimal places pass through unchanged.
            Me.q063AB38159Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38159Specified() As Boolean
        Get
            ' Decimal cannot hold Nothing, so whether "Q063A-B3815-9" was given has to be kept in
            ' this separate Boolean. The amount alone has no way to record absence.
            Return Me.q063AB38159FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this back to False drops the element from the next serialization but keeps
            ' the stored amount. Clearing a field therefore needs only the flag, and reading the
            ' amount afterwards still returns the old number.
            Me.q063AB38159FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3816-1")>
    Public Property Q063AB38161() As Decimal
        Get
            ' Q063AB38161 follows element "Q063A-B3816-1". The element names in this class run in
            ' groups of nine suffixes, -1 to -9, so the property names skip numbers ending in 0.
            ' Q063AB38169 is followed by Q063AB38171, not Q063AB38170.
            Return Me.q063AB38161Field
        End Get
        Set(value As Decimal)
            ' Setting the flag to True without ever assigning the amount writes "0" for
            ' "Q063A-B3816-1". An explicit zero and an untouched field only differ in output while
            ' the flag is False.
            Me.q063AB38161Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38161Specified() As Boolean
        Get
            ' The flag has no tie to the amount's value. A nonzero amount with this flag False
            ' produces no element, and a zero amount with it True produces "0".
            Return Me.q063AB38161FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting the flag first and the amount afterwards gives the same XML as the reverse
            ' order, because neither setter reads the other store. Only the two values held when
            ' Serialize runs count.
            Me.q063AB38161FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3816-2")>
    Public Property Q063AB38162() As Decimal
        Get
            ' Hyphens are legal in XML element names but not in Visual Basic identifiers. That is
            ' why "Q063A-B3816-2" has to be given in XmlElementAttribute and cannot come from the
            ' property name.
            Return Me.q063AB38162Field
        End Get
        Set(value As Decimal)
            ' If the input holds "Q063A-B3816-2" with empty or non-numeric text,
            ' XmlSerializer.Deserialize fails with an InvalidOperationException instead of calling
            ' this setter with a default. A partly filled document does not load.
            Me.q063AB38162Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38162Specified() As Boolean
        Get
            ' Example: with Q063AB38162 at 1500 and this flag True, the output holds
            ' <Q063A-B3816-2>1500</Q063A-B3816-2>. With the flag False, the 1500 stays in memory
            ' and the element is left out.
            Return Me.q063AB38162FieldSpecified
        End Get
        Set(value As Boolean)
            ' This and every other flag must be kept in step with its amount by whatever fills the
            ' form. The class itself never sets a flag when an amount changes.
            Me.q063AB38162FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3816-3")>
    Public Property Q063AB38163() As Decimal
        Get
            ' Decimal is a value type, so this getter hands back a copy. Changing that copy in a
            ' local variable leaves the stored amount as it was until it is assigned back through
            ' the setter.
            Return Me.q063AB38163Field
        End Get
        Set(value As Decimal)
            ' A number outside the Decimal range cannot reach this setter. Converting it first,
            ' for example CDec(1E30), throws OverflowException in the calling code before any
            ' assignment happens.
            Me.q063AB38163Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38163Specified() As Boolean
        Get
            ' This getter returns only the stored Boolean and does not look at Q063AB38163, so the
            ' amount's value cannot switch "Q063A-B3816-3" on or off through it.
            Return Me.q063AB38163FieldSpecified
        End Get
        Set(value As Boolean)
            ' A document holding <Q063A-B3816-3>0</Q063A-B3816-3> loads as amount 0 with this flag
            ' True. Saving it again therefore writes the zero element instead of dropping it.
            Me.q063AB38163FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3816-4")>
    Public Property Q063AB38164() As Decimal
        Get
            ' Decimal keeps the scale it was given: 12.50D and 12.5D compare equal, yet ToString
            ' shows 12.50 and 12.5. The decimal places shown later depend on how the caller
            ' produced the value.
            Return Me.q063AB38164Field
        End Get
        Set(value As Decimal)
            ' No rounding happens here: 10D / 3D arrives as 3.3333333333333333333333333333 and is
            ' stored with all 28 decimal places.
            Me.q063AB38164Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38164Specified() As Boolean
        Get
            ' A caller totalling amounts can skip any whose flag is False. An untouched amount
            ' adds 0 anyway, but one whose flag was cleared keeps its old figure. Enter 40, set
            ' the flag back to False, and a sum over all amounts still counts the 40.
            Return Me.q063AB38164FieldSpecified
        End Get
        Set(value As Boolean)
            ' Assigning False here is what removes "Q063A-B3816-4" from the output. Assigning 0 to
            ' Q063AB38164 instead keeps the element and writes 0 while the flag stays True.
            Me.q063AB38164FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3816-5")>
    Public Property Q063AB38165() As Decimal
        Get
            ' Each amount and its flag are two independent stores. Copying only the amounts from
            ' one instance to another leaves the target's flags as they were, so the copy may
            ' serialize a different set of elements.
            Return Me.q063AB38165Field
        End Get
        Set(value As Decimal)
            ' Negative amounts are stored as given. With the flag True, -250.75 is written as
            ' -250.75, with the minus sign first and a dot as the separator.
            Me.q063AB38165Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38165Specified() As Boolean
        Get
            ' XmlSerializer reads this flag at serialization time, not when the amount is set.
            ' Toggling it just before writing is enough to include or omit "Q063A-B3816-5".
            Return Me.q063AB38165FieldSpecified
        End Get
        Set(value As Boolean)
            ' Assigning Nothing to this Boolean stores False, so it drops "Q063A-B3816-5" from the
            ' output just as an explicit False does.
            Me.q063AB38165FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3816-6")>
    Public Property Q063AB38166() As Decimal
        Get
            ' "Q063A-B3816-6" maps to this name by dropping both hyphens: Q063A, B3816 and 6
            ' joined give Q063AB38166.
            Return Me.q063AB38166Field
        End Get
        Set(value As Decimal)
            ' Assigning Nothing to a Decimal stores 0, not an empty value, and leaves
            ' Q063AB38166Specified as it was. With that flag True, the element is still written,
            ' now as 0.
            Me.q063AB38166Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38166Specified() As Boolean
        Get
            ' Reading the flag has no side effect, so XmlSerializer and callers can check it any
            ' number of times without changing what gets written.
            Return Me.q063AB38166FieldSpecified
        End Get
        Set(value As Boolean)
            ' Deserialize fills a loaded object through this public setter and the amount's
            ' setter. Both properties have to stay public read/write for XmlSerializer to restore
            ' the pair.
            Me.q063AB38166FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3816-7")>
    Public Property Q063AB38167() As Decimal
        Get
            Return Me.q063AB38167Field
        End Get
        Set(value As Decimal)
            ' Integer and Long values widen to Decimal implicitly, so assigning 5 stores exactly
            ' 5. A Double such as 0.1 is a narrowing conversion, so under Option Strict On it
            ' needs CDec before it reaches this setter.
            Me.q063AB38167Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38167Specified() As Boolean
        Get
            ' With this flag True, "Q063A-B3816-7" is written even when Q063AB38167 is negative or
            ' zero. The flag decides presence, and the amount decides only the text.
            Return Me.q063AB38167FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38167FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3816-8")>
    Public Property Q063AB38168() As Decimal
        Get
            Return Me.q063AB38168Field
        End Get
        Set(value As Decimal)
            ' A Double converted with CDec keeps at most 15 significant digits, so CDec(1 / 3)
            ' stores 0.333333333333333. By contrast, 1D / 3D computed in Decimal stores 28 threes.
            Me.q063AB38168Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38168Specified() As Boolean
        Get
            Return Me.q063AB38168FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38168FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3816-9")>
    Public Property Q063AB38169() As Decimal
        Get
            Return Me.q063AB38169Field
        End Get
        Set(value As Decimal)
            ' The largest amount this setter can receive is Decimal.MaxValue,
            ' 79228162514264337593543950335, and the smallest nonzero magnitude is
            ' 0.0000000000000000000000000001. Both are stored exactly.
            Me.q063AB38169Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38169Specified() As Boolean
        Get
            Return Me.q063AB38169FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38169FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3817-1")>
    Public Property Q063AB38171() As Decimal
        Get
            ' "Q063A-B3817-1" maps to Q063AB38171, the first member of the 3817 group. The same -1
            ' to -9 pattern continues through 3822.
            Return Me.q063AB38171Field
        End Get
        Set(value As Decimal)
            ' Summing the amounts of this class in Decimal throws OverflowException once the total
            ' passes Decimal.MaxValue, rather than wrapping round to a wrong figure.
            Me.q063AB38171Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38171Specified() As Boolean
        Get
            ' Like every Specified property here, this is excluded from XML by XmlIgnore. Removing
            ' that attribute would make XmlSerializer also emit a "Q063AB38171Specified" element
            ' the schema does not define.
            Return Me.q063AB38171FieldSpecified
        End Get
        Set(value As Boolean)
            ' On loading, this flag turns True as soon as "Q063A-B3817-1" is read, whatever number
            ' the element holds, including 0 or a negative value.
            Me.q063AB38171FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3817-2")>
    Public Property Q063AB38172() As Decimal
        Get
            Return Me.q063AB38172Field
        End Get
        Set(value As Decimal)
            ' Loading parses element text by fixed invariant rules, not by the machine's culture.
            ' "1234.5" loads, while "1234,5" or "1,234.5" is rejected and makes Deserialize fail.
            Me.q063AB38172Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38172Specified() As Boolean
        Get
            Return Me.q063AB38172FieldSpecified
        End Get
        Set(value As Boolean)
            ' Resetting the form means clearing both stores of each pair. Setting all 73 flags to
            ' False hides every element, but the amounts keep their figures and reappear as soon
            ' as a flag is raised again.
            Me.q063AB38172FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3817-3")>
    Public Property Q063AB38173() As Decimal
        Get
            Return Me.q063AB38173Field
        End Get
        Set(value As Decimal)
            ' Exponent notation is rejected on both sides of this setter. Decimal.Parse("1E3")
            ' with its default style throws FormatException, and an element text of 1E3 for
            ' "Q063A-B3817-3" is not accepted when loading.
            Me.q063AB38173Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38173Specified() As Boolean
        Get
            Return Me.q063AB38173FieldSpecified
        End Get
        Set(value As Boolean)
            ' Example round trip: set Q063AB38173 to 99.99 and this flag to True, serialize, then
            ' deserialize into a new object. The pair comes back as 99.99 and True.
            Me.q063AB38173FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3817-4")>
    Public Property Q063AB38174() As Decimal
        Get
            Return Me.q063AB38174Field
        End Get
        Set(value As Decimal)
            ' Decimal.Parse with default settings follows the current culture, so "1,5" becomes 15
            ' under an English culture and 1.5 under one that writes a decimal comma. The
            ' conversion done before this setter decides which value arrives.
            Me.q063AB38174Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38174Specified() As Boolean
        Get
            Return Me.q063AB38174FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38174FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3817-5")>
    Public Property Q063AB38175() As Decimal
        Get
            Return Me.q063AB38175Field
        End Get
        Set(value As Decimal)
            ' Multiplying a stored amount, for example by 100 to get cents, throws
            ' OverflowException if the result passes Decimal.MaxValue. The setter itself cannot
            ' receive such a value.
            Me.q063AB38175Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38175Specified() As Boolean
        Get
            Return Me.q063AB38175FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38175FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3817-6")>
    Public Property Q063AB38176() As Decimal
        Get
            Return Me.q063AB38176Field
        End Get
        Set(value As Decimal)
            ' A caller that rounds with Math.Round(2.345D, 2) gets 2.34, because the default
            ' rounding goes to the even digit; passing MidpointRounding.AwayFromZero gives 2.35.
            ' This setter stores whichever result it is handed.
            Me.q063AB38176Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38176Specified() As Boolean
        Get
            Return Me.q063AB38176FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38176FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3817-7")>
    Public Property Q063AB38177() As Decimal
        Get
            Return Me.q063AB38177Field
        End Get
        Set(value As Decimal)
            Me.q063AB38177Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38177Specified() As Boolean
        Get
            ' With Q063AB38177 at -0.01 and this flag True, the output is
            ' <Q063A-B3817-7>-0.01</Q063A-B3817-7>. A small negative amount is kept as it is and
            ' is not turned into 0.
            Return Me.q063AB38177FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38177FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3817-8")>
    Public Property Q063AB38178() As Decimal
        Get
            Return Me.q063AB38178Field
        End Get
        Set(value As Decimal)
            Me.q063AB38178Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38178Specified() As Boolean
        Get
            ' Element "Q063A-B3817-8" takes its presence from this flag. A caller comparing two
            ' instances has to compare flags as well as amounts, since equal amounts with
            ' different flags produce different XML.
            Return Me.q063AB38178FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38178FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3817-9")>
    Public Property Q063AB38179() As Decimal
        Get
            ' Q063AB38179 is the last of the nine 3817 amounts; the following property maps to
            ' "Q063A-B3818-1".
            Return Me.q063AB38179Field
        End Get
        Set(value As Decimal)
            Me.q063AB38179Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38179Specified() As Boolean
        Get
            Return Me.q063AB38179FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing this flag and saving leaves "Q063A-B3817-9" out of the new XML even if the
            ' source document contained it. A load, clear and save therefore removes the field
            ' from the written document.
            Me.q063AB38179FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3818-1")>
    Public Property Q063AB38181() As Decimal
        Get
            ' Element "Q063A-B3818-1". As with all amounts in this class, 0 is returned until a
            ' value is assigned or read from XML.
            Return Me.q063AB38181Field
        End Get
        Set(value As Decimal)
            ' Assigning 1234567.89 stores those nine digits with a scale of 2, and ToString gives
            ' back 1234567.89 unchanged. Decimal holds 28 or 29 significant digits exactly.
            Me.q063AB38181Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38181Specified() As Boolean
        Get
            ' Just after a load, this flag is True only if "Q063A-B3818-1" was present in the
            ' input, so it records which fields the source document held.
            Return Me.q063AB38181FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38181FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3818-2")>
    Public Property Q063AB38182() As Decimal
        Get
            Return Me.q063AB38182Field
        End Get
        Set(value As Decimal)
            ' The setter accepts 0.00D, which ToString shows as 0.00 yet which compares equal to
            ' 0. A test such as Q063AB38182 = 0 cannot tell the two apart.
            Me.q063AB38182Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38182Specified() As Boolean
        Get
            Return Me.q063AB38182FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38182FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3818-3")>
    Public Property Q063AB38183() As Decimal
        Get
            Return Me.q063AB38183Field
        End Get
        Set(value As Decimal)
            ' Nothing in this class links Q063AB38183 to other amounts, so totals and cross-field
            ' rules for the form have to be computed by the caller.
            Me.q063AB38183Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38183Specified() As Boolean
        Get
            ' Example: flag True and amount 3 gives <Q063A-B3818-3>3</Q063A-B3818-3>. No decimal
            ' point is added to a whole number stored without scale.
            Return Me.q063AB38183FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38183FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3818-4")>
    Public Property Q063AB38184() As Decimal
        Get
            Return Me.q063AB38184Field
        End Get
        Set(value As Decimal)
            ' Writing a new amount here while the flag is False changes nothing in the XML. Once
            ' the flag is raised, the latest amount is the one written.
            Me.q063AB38184Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38184Specified() As Boolean
        Get
            Return Me.q063AB38184FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38184FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3818-5")>
    Public Property Q063AB38185() As Decimal
        Get
            Return Me.q063AB38185Field
        End Get
        Set(value As Decimal)
            ' Decimal arithmetic assigned here is stored exactly: 19.99D * 3 gives 59.97, with no
            ' binary rounding error to clean up.
            Me.q063AB38185Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38185Specified() As Boolean
        Get
            Return Me.q063AB38185FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38185FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3818-6")>
    Public Property Q063AB38186() As Decimal
        Get
            ' Element "Q063A-B3818-6" maps to Q063AB38186: the prefix Q063A, then B3818, then the
            ' suffix 6.
            Return Me.q063AB38186Field
        End Get
        Set(value As Decimal)
            Me.q063AB38186Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38186Specified() As Boolean
        Get
            ' The flag getter does not compare Q063AB38186 with zero, so a nonzero amount does not
            ' make "Q063A-B3818-6" appear by itself.
            Return Me.q063AB38186FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38186FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3818-7")>
    Public Property Q063AB38187() As Decimal
        Get
            Return Me.q063AB38187Field
        End Get
        Set(value As Decimal)
            Me.q063AB38187Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38187Specified() As Boolean
        Get
            Return Me.q063AB38187FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this flag to True on an object loaded without "Q063A-B3818-7" adds that
            ' element with text 0 on the next save, because the load left the amount at 0.
            Me.q063AB38187FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3818-8")>
    Public Property Q063AB38188() As Decimal
        Get
            Return Me.q063AB38188Field
        End Get
        Set(value As Decimal)
            ' Copying one amount into another property, for example Q063AB38188 = Q063AB38187,
            ' moves only the number. The source flag is not copied, so presence in the XML has to
            ' be carried over separately.
            Me.q063AB38188Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38188Specified() As Boolean
        Get
            Return Me.q063AB38188FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38188FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3818-9")>
    Public Property Q063AB38189() As Decimal
        Get
            ' Q063AB38189 closes the 3818 group; the next property maps to "Q063A-B3819-1".
            Return Me.q063AB38189Field
        End Get
        Set(value As Decimal)
            Me.q063AB38189Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38189Specified() As Boolean
        Get
            Return Me.q063AB38189FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38189FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3819-1")>
    Public Property Q063AB38191() As Decimal
        Get
            ' Element "Q063A-B3819-1". Deserializing a document that lacks it leaves this at 0 and
            ' its flag False. A second serialization therefore still omits it, so load-and-save
            ' does not add empty fields.
            Return Me.q063AB38191Field
        End Get
        Set(value As Decimal)
            Me.q063AB38191Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38191Specified() As Boolean
        Get
            Return Me.q063AB38191FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38191FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3819-2")>
    Public Property Q063AB38192() As Decimal
        Get
            Return Me.q063AB38192Field
        End Get
        Set(value As Decimal)
            ' Example: 250D + 0.75D assigned here stores 250.75 with a scale of 2, and while the
            ' flag is True it is written as 250.75.
            Me.q063AB38192Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38192Specified() As Boolean
        Get
            Return Me.q063AB38192FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38192FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3819-3")>
    Public Property Q063AB38193() As Decimal
        Get
            Return Me.q063AB38193Field
        End Get
        Set(value As Decimal)
            Me.q063AB38193Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38193Specified() As Boolean
        Get
            Return Me.q063AB38193FieldSpecified
        End Get
        Set(value As Boolean)
            ' Flags and amounts of different properties do not share storage, so setting
            ' Q063AB38193Specified affects "Q063A-B3819-3" and no neighbouring element.
            Me.q063AB38193FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3819-4")>
    Public Property Q063AB38194() As Decimal
        Get
            Return Me.q063AB38194Field
        End Get
        Set(value As Decimal)
            ' A value assigned as 100 and one computed as 100.00D both equal 100 in comparisons.
            ' The second keeps two decimal places, however, and is written as 100.00.
            Me.q063AB38194Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38194Specified() As Boolean
        Get
            Return Me.q063AB38194FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38194FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3819-5")>
    Public Property Q063AB38195() As Decimal
        Get
            Return Me.q063AB38195Field
        End Get
        Set(value As Decimal)
            Me.q063AB38195Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38195Specified() As Boolean
        Get
            ' Before serializing, a caller can count how many of the 73 flags are True to learn
            ' how many amount elements the output will hold.
            Return Me.q063AB38195FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38195FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3819-6")>
    Public Property Q063AB38196() As Decimal
        Get
            Return Me.q063AB38196Field
        End Get
        Set(value As Decimal)
            ' Repeated additions stay exact: adding 0.01D one hundred times to an amount of 0
            ' stores exactly 1.00.
            Me.q063AB38196Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38196Specified() As Boolean
        Get
            Return Me.q063AB38196FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38196FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3819-7")>
    Public Property Q063AB38197() As Decimal
        Get
            Return Me.q063AB38197Field
        End Get
        Set(value As Decimal)
            ' Because the setter only assigns, it cannot throw. A bad number in "Q063A-B3819-7"
            ' makes Deserialize fail while parsing the text, before this setter is reached.
            Me.q063AB38197Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38197Specified() As Boolean
        Get
            Return Me.q063AB38197FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38197FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3819-8")>
    Public Property Q063AB38198() As Decimal
        Get
            Return Me.q063AB38198Field
        End Get
        Set(value As Decimal)
            Me.q063AB38198Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38198Specified() As Boolean
        Get
            ' Example: with Q063AB38198 at 42 and this flag True, the output contains
            ' <Q063A-B3819-8>42</Q063A-B3819-8>. Setting the flag False before the next Serialize
            ' call removes that element without touching the 42.
            Return Me.q063AB38198FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38198FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3819-9")>
    Public Property Q063AB38199() As Decimal
        Get
            ' Q063AB38199 ends the 3819 group. The next property maps to "Q063A-B3820-1", and the
            ' 0 in its name Q063AB38201 comes from the group number, not from the suffix.
            Return Me.q063AB38199Field
        End Get
        Set(value As Decimal)
            Me.q063AB38199Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38199Specified() As Boolean
        Get
            Return Me.q063AB38199FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38199FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3820-1")>
    Public Property Q063AB38201() As Decimal
        Get
            ' Element "Q063A-B3820-1". Amounts are Decimal rather than Double, so a value such as
            ' 0.1 is stored and written back exactly, without binary rounding.
            Return Me.q063AB38201Field
        End Get
        Set(value As Decimal)
            ' Adding 0.1D ten times to 0 stores exactly 1.0 here, whereas the same sum in Double
            ' comes out as 0.9999999999999999.
            Me.q063AB38201Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38201Specified() As Boolean
        Get
            Return Me.q063AB38201FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38201FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3820-2")>
    Public Property Q063AB38202() As Decimal
        Get
            Return Me.q063AB38202Field
        End Get
        Set(value As Decimal)
            Me.q063AB38202Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38202Specified() As Boolean
        Get
            Return Me.q063AB38202FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38202FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3820-3")>
    Public Property Q063AB38203() As Decimal
        Get
            Return Me.q063AB38203Field
        End Get
        Set(value As Decimal)
            ' The setter does not compare the new value with the old one. Assigning 12.5 over
            ' 12.50 therefore changes the stored scale and with it the written text, although the
            ' two values compare equal.
            Me.q063AB38203Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38203Specified() As Boolean
        Get
            Return Me.q063AB38203FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38203FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3820-4")>
    Public Property Q063AB38204() As Decimal
        Get
            Return Me.q063AB38204Field
        End Get
        Set(value As Decimal)
            Me.q063AB38204Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38204Specified() As Boolean
        Get
            Return Me.q063AB38204FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38204FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3820-5")>
    Public Property Q063AB38205() As Decimal
        Get
            Return Me.q063AB38205Field
        End Get
        Set(value As Decimal)
            Me.q063AB38205Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38205Specified() As Boolean
        Get
            Return Me.q063AB38205FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38205FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3820-6")>
    Public Property Q063AB38206() As Decimal
        Get
            ' Element "Q063A-B3820-6": the property name puts the group digits 3820 and the suffix
            ' 6 side by side, giving the 38206 in Q063AB38206.
            Return Me.q063AB38206Field
        End Get
        Set(value As Decimal)
            Me.q063AB38206Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38206Specified() As Boolean
        Get
            Return Me.q063AB38206FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38206FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3820-7")>
    Public Property Q063AB38207() As Decimal
        Get
            Return Me.q063AB38207Field
        End Get
        Set(value As Decimal)
            ' An amount such as 1000000.5 is stored with all eight significant digits.
            ' Decimal.ToString has no exponent form, so it yields 1000000.5 rather than scientific
            ' notation.
            Me.q063AB38207Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38207Specified() As Boolean
        Get
            Return Me.q063AB38207FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38207FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3820-8")>
    Public Property Q063AB38208() As Decimal
        Get
            Return Me.q063AB38208Field
        End Get
        Set(value As Decimal)
            Me.q063AB38208Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38208Specified() As Boolean
        Get
            Return Me.q063AB38208FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38208FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3820-9")>
    Public Property Q063AB38209() As Decimal
        Get
            ' Q063AB38209 ends the 3820 group; "Q063A-B3821-1" comes next, as Q063AB38211.
            Return Me.q063AB38209Field
        End Get
        Set(value As Decimal)
            Me.q063AB38209Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38209Specified() As Boolean
        Get
            Return Me.q063AB38209FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38209FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3821-1")>
    Public Property Q063AB38211() As Decimal
        Get
            ' Element "Q063A-B3821-1". Assigning the same value twice has no side effect; the
            ' setter only stores it.
            Return Me.q063AB38211Field
        End Get
        Set(value As Decimal)
            Me.q063AB38211Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38211Specified() As Boolean
        Get
            Return Me.q063AB38211FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38211FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3821-2")>
    Public Property Q063AB38212() As Decimal
        Get
            Return Me.q063AB38212Field
        End Get
        Set(value As Decimal)
            ' The property takes negative amounts as readily as positive ones. For example, 100D -
            ' 120.5D gives -20.5, which is stored and written with a leading minus sign.
            Me.q063AB38212Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38212Specified() As Boolean
        Get
            Return Me.q063AB38212FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38212FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3821-3")>
    Public Property Q063AB38213() As Decimal
        Get
            Return Me.q063AB38213Field
        End Get
        Set(value As Decimal)
            Me.q063AB38213Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38213Specified() As Boolean
        Get
            Return Me.q063AB38213FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38213FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3821-4")>
    Public Property Q063AB38214() As Decimal
        Get
            Return Me.q063AB38214Field
        End Get
        Set(value As Decimal)
            ' Integer widening covers this setter too. Assigning 2147483647, the Integer maximum,
            ' stores it exactly, and so does the Long maximum 9223372036854775807, both well
            ' inside the Decimal range.
            Me.q063AB38214Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38214Specified() As Boolean
        Get
            Return Me.q063AB38214FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38214FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3821-5")>
    Public Property Q063AB38215() As Decimal
        Get
            Return Me.q063AB38215Field
        End Get
        Set(value As Decimal)
            Me.q063AB38215Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38215Specified() As Boolean
        Get
            Return Me.q063AB38215FieldSpecified
        End Get
        Set(value As Boolean)
            ' A loaded object keeps this flag True for "Q063A-B3821-5" until code sets it to
            ' False. Later changes to the amount alone do not clear it.
            Me.q063AB38215FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3821-6")>
    Public Property Q063AB38216() As Decimal
        Get
            Return Me.q063AB38216Field
        End Get
        Set(value As Decimal)
            Me.q063AB38216Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38216Specified() As Boolean
        Get
            Return Me.q063AB38216FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38216FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3821-7")>
    Public Property Q063AB38217() As Decimal
        Get
            Return Me.q063AB38217Field
        End Get
        Set(value As Decimal)
            ' Dividing an amount by zero in Decimal throws DivideByZeroException in the caller.
            ' Decimal has no Infinity or NaN, so no such value can be assigned here.
            Me.q063AB38217Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38217Specified() As Boolean
        Get
            Return Me.q063AB38217FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38217FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3821-8")>
    Public Property Q063AB38218() As Decimal
        Get
            Return Me.q063AB38218Field
        End Get
        Set(value As Decimal)
            Me.q063AB38218Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38218Specified() As Boolean
        Get
            Return Me.q063AB38218FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38218FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3821-9")>
    Public Property Q063AB38219() As Decimal
        Get
            Return Me.q063AB38219Field
        End Get
        Set(value As Decimal)
            Me.q063AB38219Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38219Specified() As Boolean
        Get
            Return Me.q063AB38219FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38219FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3822-1")>
    Public Property Q063AB38221() As Decimal
        Get
            ' Element "Q063A-B3822-1", the first of the 3822 group. The group runs through -9
            ' before 3823 starts.
            Return Me.q063AB38221Field
        End Get
        Set(value As Decimal)
            ' Example: after Q063AB38221 = 18.6D and Q063AB38221Specified = True, the element is
            ' written as <Q063A-B3822-1>18.6</Q063A-B3822-1>.
            Me.q063AB38221Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38221Specified() As Boolean
        Get
            Return Me.q063AB38221FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38221FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3822-2")>
    Public Property Q063AB38222() As Decimal
        Get
            Return Me.q063AB38222Field
        End Get
        Set(value As Decimal)
            Me.q063AB38222Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38222Specified() As Boolean
        Get
            Return Me.q063AB38222FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38222FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3822-3")>
    Public Property Q063AB38223() As Decimal
        Get
            Return Me.q063AB38223Field
        End Get
        Set(value As Decimal)
            Me.q063AB38223Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38223Specified() As Boolean
        Get
            Return Me.q063AB38223FieldSpecified
        End Get
        Set(value As Boolean)
            ' Nothing ties this flag to the amount's sign or size. With this flag True and
            ' Q063AB38223 at -5, the output writes -5 for "Q063A-B3822-3".
            Me.q063AB38223FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3822-4")>
    Public Property Q063AB38224() As Decimal
        Get
            Return Me.q063AB38224Field
        End Get
        Set(value As Decimal)
            Me.q063AB38224Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38224Specified() As Boolean
        Get
            Return Me.q063AB38224FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38224FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3822-5")>
    Public Property Q063AB38225() As Decimal
        Get
            Return Me.q063AB38225Field
        End Get
        Set(value As Decimal)
            ' Converting text with Decimal.Parse("  12.5 ") succeeds, since the default style
            ' allows leading and trailing white space, and the setter receives 12.5.
            Me.q063AB38225Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38225Specified() As Boolean
        Get
            Return Me.q063AB38225FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38225FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3822-6")>
    Public Property Q063AB38226() As Decimal
        Get
            Return Me.q063AB38226Field
        End Get
        Set(value As Decimal)
            Me.q063AB38226Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38226Specified() As Boolean
        Get
            Return Me.q063AB38226FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38226FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3822-7")>
    Public Property Q063AB38227() As Decimal
        Get
            Return Me.q063AB38227Field
        End Get
        Set(value As Decimal)
            ' Assigning Decimal.MinValue, -79228162514264337593543950335, is accepted as well; the
            ' setter puts no lower bound on amounts.
            Me.q063AB38227Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38227Specified() As Boolean
        Get
            Return Me.q063AB38227FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38227FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3822-8")>
    Public Property Q063AB38228() As Decimal
        Get
            Return Me.q063AB38228Field
        End Get
        Set(value As Decimal)
            Me.q063AB38228Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38228Specified() As Boolean
        Get
            Return Me.q063AB38228FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38228FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3822-9")>
    Public Property Q063AB38229() As Decimal
        Get
            ' Q063AB38229 ends the 3822 group; the next property, Q063AB38231, maps to
            ' "Q063A-B3823-1".
            Return Me.q063AB38229Field
        End Get
        Set(value As Decimal)
            Me.q063AB38229Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38229Specified() As Boolean
        Get
            Return Me.q063AB38229FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38229FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3823-1")>
    Public Property Q063AB38231() As Decimal
        Get
            ' Element "Q063A-B3823-1". The 3823 group in this class ends at -8 (Q063AB38238), one
            ' short of the full -1 to -9 run of the earlier groups.
            Return Me.q063AB38231Field
        End Get
        Set(value As Decimal)
            ' Example: with its flag True, 75.5D is written as
            ' <Q063A-B3823-1>75.5</Q063A-B3823-1>. The same 75.5 with the flag False writes
            ' nothing for this element.
            Me.q063AB38231Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38231Specified() As Boolean
        Get
            Return Me.q063AB38231FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38231FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3823-2")>
    Public Property Q063AB38232() As Decimal
        Get
            Return Me.q063AB38232Field
        End Get
        Set(value As Decimal)
            Me.q063AB38232Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38232Specified() As Boolean
        Get
            Return Me.q063AB38232FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38232FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3823-3")>
    Public Property Q063AB38233() As Decimal
        Get
            Return Me.q063AB38233Field
        End Get
        Set(value As Decimal)
            ' Amounts loaded from XML keep the scale of their text, so "80.00" comes back as 80.00
            ' and is written out again with both zeros.
            Me.q063AB38233Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38233Specified() As Boolean
        Get
            Return Me.q063AB38233FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38233FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3823-4")>
    Public Property Q063AB38234() As Decimal
        Get
            Return Me.q063AB38234Field
        End Get
        Set(value As Decimal)
            Me.q063AB38234Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38234Specified() As Boolean
        Get
            Return Me.q063AB38234FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38234FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3823-5")>
    Public Property Q063AB38235() As Decimal
        Get
            Return Me.q063AB38235Field
        End Get
        Set(value As Decimal)
            ' Assigning the sum of two amounts from this class stores an exact Decimal total with
            ' the larger of the two scales. For example, Q063AB38231 at 75.5 plus Q063AB38232 at
            ' 4.25 gives 79.75.
            Me.q063AB38235Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38235Specified() As Boolean
        Get
            Return Me.q063AB38235FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38235FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3823-6")>
    Public Property Q063AB38236() As Decimal
        Get
            Return Me.q063AB38236Field
        End Get
        Set(value As Decimal)
            Me.q063AB38236Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38236Specified() As Boolean
        Get
            Return Me.q063AB38236FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38236FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3823-7")>
    Public Property Q063AB38237() As Decimal
        Get
            Return Me.q063AB38237Field
        End Get
        Set(value As Decimal)
            ' The getter of Q063AB38237 returns exactly the Decimal last assigned or loaded,
            ' because the property does no conversion in either direction.
            Me.q063AB38237Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38237Specified() As Boolean
        Get
            Return Me.q063AB38237FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38237FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3823-8")>
    Public Property Q063AB38238() As Decimal
        Get
            ' Q063AB38238 maps to "Q063A-B3823-8", the last amount in this class.
            Return Me.q063AB38238Field
        End Get
        Set(value As Decimal)
            ' Example: Q063AB38238 = 0.0000000000000000000000000001D, the smallest positive
            ' Decimal, is stored exactly. While its flag is True, it is written with all 28
            ' decimal places.
            Me.q063AB38238Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063AB38238Specified() As Boolean
        Get
            ' The last flag here follows the same rule as the rest: False means "Q063A-B3823-8" is
            ' absent from the output regardless of the stored amount.
            Return Me.q063AB38238FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063AB38238FieldSpecified = value
        End Set
    End Property
End Class
