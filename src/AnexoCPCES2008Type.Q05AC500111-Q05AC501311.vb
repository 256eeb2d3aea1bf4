' Maps a block of XML elements, named Q05A-C5001-1-1 through Q05A-C5013-1-1, onto typed properties
' that XmlSerializer reads and writes. Each value property has a Boolean partner ending in
' Specified, marked XmlIgnore; XmlSerializer treats that partner as a presence flag. It writes the
' element only when the flag is True and sets the flag to True when the element is read. The
' setters only store a value, so code that fills the object must set the value and its flag
' together, or the element is dropped from the output. Option Strict Off lets wider numbers be
' assigned to the Short properties, with the range checked only at run time.
Option Strict Off
Option Explicit On

Partial Public Class AnexoCPCES2008Type

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5001-1-1")> _
    Public Property Q05AC500111() As Short
        Get
            ' Returns the stored Short as is; with nothing read or assigned it is 0, which looks
            ' the same as an explicit 0 unless Q05AC500111Specified is checked.
            Return Me.q05AC500111Field
        End Get
        Set(value As Short)
            ' Storing here leaves Q05AC500111Specified unchanged, so assigning 5 with no other
            ' step still produces no Q05A-C5001-1-1 element on serialization.
            Me.q05AC500111Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500111Specified() As Boolean
        Get
            ' XmlSerializer reads this flag before writing Q05A-C5001-1-1; False leaves the
            ' element out entirely rather than writing it as 0.
            Return Me.q05AC500111FieldSpecified
        End Get
        Set(value As Boolean)
            ' Deserialization sets this to True when Q05A-C5001-1-1 appears in the input; setting
            ' it False in code suppresses the element even when the value is non-zero.
            Me.q05AC500111FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5001-1-2")> _
    Public Property Q05AC500112() As Short
        Get
            ' Short limits the element to -32768 through 32767; an input text of 40000 makes
            ' deserialization fail instead of being clipped.
            Return Me.q05AC500112Field
        End Get
        Set(value As Short)
            ' Under Option Strict Off an Integer argument is narrowed here implicitly, so passing
            ' 70000 raises an overflow at run time rather than a compile error.
            Me.q05AC500112Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500112Specified() As Boolean
        Get
            ' XmlSerializer finds this flag by the value property's name plus the suffix
            ' Specified, so renaming either one alone breaks the pairing.
            Return Me.q05AC500112FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing this flag removes Q05A-C5001-1-2 from the output without touching the
            ' stored number.
            Me.q05AC500112FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5001-1-3")> _
    Public Property Q05AC500113() As Short
        Get
            ' Short is a value type, so the caller gets a copy; changing that copy does not change
            ' what is stored.
            Return Me.q05AC500113Field
        End Get
        Set(value As Short)
            ' No range or sign check happens here; -1 is stored and serialized like any other
            ' Short.
            Me.q05AC500113Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500113Specified() As Boolean
        Get
            ' A new instance starts with this False, so an untouched object serializes with no
            ' Q05A-C5001-1-3 element.
            Return Me.q05AC500113FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting True while the value is still 0 makes the output contain the element with
            ' text 0.
            Me.q05AC500113FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5001-2")> _
    Public Property Q05AC50012() As Decimal
        Get
            ' Decimal keeps the element's digits exactly, so 1234.56 read from XML comes back as
            ' 1234.56 with no binary rounding.
            Return Me.q05AC50012Field
        End Get
        Set(value As Decimal)
            ' XmlSerializer writes Decimal in invariant format, so 1234.5 is emitted with a dot
            ' whatever the thread culture; input text such as 1234,5 fails to parse.
            Me.q05AC50012Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50012Specified() As Boolean
        Get
            ' An empty Q05A-C5001-2 element in the input is not read as 0; it fails number
            ' parsing, so this flag is never reached as True for it.
            Return Me.q05AC50012FieldSpecified
        End Get
        Set(value As Boolean)
            ' Copying this object by hand needs both this flag and Q05AC50012, otherwise the copy
            ' silently drops or invents the element.
            Me.q05AC50012FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5001-3")> _
    Public Property Q05AC50013() As Decimal
        Get
            ' Returns the Decimal last stored, whether it came from the setter or from reading
            ' Q05A-C5001-3.
            Return Me.q05AC50013Field
        End Get
        Set(value As Decimal)
            ' Trailing zeros are kept by Decimal, so 2.50 and 2.5 compare equal but can be written
            ' back with different text.
            Me.q05AC50013Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50013Specified() As Boolean
        Get
            ' The XmlIgnore attribute stops this Boolean from becoming an element of its own;
            ' XmlSerializer still uses it as the presence test.
            Return Me.q05AC50013FieldSpecified
        End Get
        Set(value As Boolean)
            ' Deserialization only ever sets this to True; a missing element leaves it at whatever
            ' the new instance held, which is False.
            Me.q05AC50013FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5001-5")> _
    Public Property Q05AC50015() As Decimal
        Get
            ' Exponent forms such as 1E3 are not accepted for Decimal elements, so Q05A-C5001-5
            ' must hold plain digits with an optional sign and point.
            Return Me.q05AC50015Field
        End Get
        Set(value As Decimal)
            ' The value is stored unrounded; any rounding to a fixed number of decimals has to
            ' happen before this call.
            Me.q05AC50015Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50015Specified() As Boolean
        Get
            ' Reports whether Q05A-C5001-5 will be written; code reading the object should test
            ' this before trusting a 0 in Q05AC50015.
            Return Me.q05AC50015FieldSpecified
        End Get
        Set(value As Boolean)
            ' Flag and value are independent fields, so resetting the flag to False keeps the old
            ' amount ready if the flag is set again.
            Me.q05AC50015FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5002-1-1")> _
    Public Property Q05AC500211() As Short
        Get
            ' Each C5002 Short follows the same pattern as C5001: 0 with the flag False means the
            ' element was absent.
            Return Me.q05AC500211Field
        End Get
        Set(value As Short)
            ' Storing a new number does not mark it present; Q05AC500211Specified must also be set
            ' to True to reach the XML.
            Me.q05AC500211Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500211Specified() As Boolean
        Get
            ' Checked by XmlSerializer per element, so each of the three Short items in C5002 can
            ' be present or absent independently.
            Return Me.q05AC500211FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set to True by the reader only when Q05A-C5002-1-1 is found under the name given in
            ' the XmlElement attribute.
            Me.q05AC500211FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5002-1-2")> _
    Public Property Q05AC500212() As Short
        Get
            ' A fractional input text such as 3.0 is rejected for this Short element instead of
            ' being truncated to 3.
            Return Me.q05AC500212Field
        End Get
        Set(value As Short)
            ' With Option Strict Off a Double argument like 2.5 is converted by banker's rounding
            ' to 2 before storing.
            Me.q05AC500212Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500212Specified() As Boolean
        Get
            ' Presence flag for Q05A-C5002-1-2; the element name with hyphens comes from the
            ' attribute, not from the property name.
            Return Me.q05AC500212FieldSpecified
        End Get
        Set(value As Boolean)
            ' Turning this on is the only way code-built data makes Q05A-C5002-1-2 appear in the
            ' output.
            Me.q05AC500212FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5002-1-3")> _
    Public Property Q05AC500213() As Short
        Get
            ' Returns a copy of the stored Short; no lazy loading or computation happens on read.
            Return Me.q05AC500213Field
        End Get
        Set(value As Short)
            ' Leading plus signs and surrounding whitespace in the XML text are accepted when
            ' reading, but the stored value is just the number.
            Me.q05AC500213Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500213Specified() As Boolean
        Get
            ' False on a freshly built instance; XmlSerializer omits Q05A-C5002-1-3 until this is
            ' True.
            Return Me.q05AC500213FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this without a value writes 0, which a consumer cannot tell from a real
            ' zero.
            Me.q05AC500213FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5002-2")> _
    Public Property Q05AC50022() As Decimal
        Get
            ' Decimal covers roughly plus or minus 7.9E28 with 28 to 29 significant digits, far
            ' beyond typical currency amounts.
            Return Me.q05AC50022Field
        End Get
        Set(value As Decimal)
            ' The setter accepts negatives, so -10.5 is stored and written as -10.5 with no sign
            ' check.
            Me.q05AC50022Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50022Specified() As Boolean
        Get
            ' The reader sets this when Q05A-C5002-2 is present, which lets a consumer separate an
            ' explicit 0.00 from a missing value.
            Return Me.q05AC50022FieldSpecified
        End Get
        Set(value As Boolean)
            ' Writing False here hides Q05A-C5002-2 on output while the number stays in the field.
            Me.q05AC50022FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5002-3")> _
    Public Property Q05AC50023() As Decimal
        Get
            ' Returns the stored amount for Q05A-C5002-3 exactly as last set or read.
            Return Me.q05AC50023Field
        End Get
        Set(value As Decimal)
            ' No relation to the other C5002 amounts is enforced here; totals or cross-checks must
            ' be applied by the caller.
            Me.q05AC50023Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50023Specified() As Boolean
        Get
            ' Both this flag and its value must be true and set for Q05A-C5002-3 to appear in the
            ' serialized XML.
            Return Me.q05AC50023FieldSpecified
        End Get
        Set(value As Boolean)
            ' XmlSerializer assigns this during reading, so a round trip keeps presence: absent
            ' in, absent out.
            Me.q05AC50023FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5002-5")> _
    Public Property Q05AC50025() As Decimal
        Get
            ' Values for Q05A-C5002-5 come back as read, including any scale such as 100.00.
            Return Me.q05AC50025Field
        End Get
        Set(value As Decimal)
            ' Under Option Strict Off a String argument like "12.3" is converted with the current
            ' culture here, unlike the invariant parsing used for XML.
            Me.q05AC50025Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50025Specified() As Boolean
        Get
            ' Omitting the element when this is False keeps the output free of placeholder zeros
            ' for Q05A-C5002-5.
            Return Me.q05AC50025FieldSpecified
        End Get
        Set(value As Boolean)
            ' The setter does not validate consistency with Q05AC50025, so True with an unset
            ' value serializes 0.
            Me.q05AC50025FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5003-1-1")> _
    Public Property Q05AC500311() As Short
        Get
            ' C5003 starts the same triple of Short items; a return of 0 with the flag False means
            ' nothing was read.
            Return Me.q05AC500311Field
        End Get
        Set(value As Short)
            ' The stored value persists until overwritten; reading into a new instance does not
            ' clear an old one, since each read builds its own object.
            Me.q05AC500311Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500311Specified() As Boolean
        Get
            ' Checked once per serialization pass; changing it afterwards has no effect on XML
            ' already written.
            Return Me.q05AC500311FieldSpecified
        End Get
        Set(value As Boolean)
            ' The reader flips this to True only on a matching Q05A-C5003-1-1 element name,
            ' compared case-sensitively as XML requires.
            Me.q05AC500311FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5003-1-2")> _
    Public Property Q05AC500312() As Short
        Get
            ' Element text 32767 reads fine, while 32768 overflows Short and aborts the whole
            ' deserialization call.
            Return Me.q05AC500312Field
        End Get
        Set(value As Short)
            ' With implicit conversion, passing a Long of 100 stores 100; only out-of-range values
            ' fail.
            Me.q05AC500312Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500312Specified() As Boolean
        Get
            ' This flag alone decides whether Q05A-C5003-1-2 is emitted; the value's size or sign
            ' plays no part.
            Return Me.q05AC500312FieldSpecified
        End Get
        Set(value As Boolean)
            ' Keep this paired with Q05AC500312 when mapping from another source so absent inputs
            ' stay absent.
            Me.q05AC500312FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5003-1-3")> _
    Public Property Q05AC500313() As Short
        Get
            ' Returns the Short for Q05A-C5003-1-3, or 0 if neither a read nor an assignment
            ' touched it.
            Return Me.q05AC500313Field
        End Get
        Set(value As Short)
            ' Assignment overwrites any value read earlier from XML without changing the presence
            ' flag.
            Me.q05AC500313Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500313Specified() As Boolean
        Get
            ' XmlSerializer writes nothing for Q05A-C5003-1-3 while this is False, not even an
            ' empty tag.
            Return Me.q05AC500313FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set by deserialization when present; code that builds output must set it explicitly.
            Me.q05AC500313FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5003-2")> _
    Public Property Q05AC50032() As Decimal
        Get
            ' A Decimal round trip keeps the exact digits read, so 0.1 stays 0.1 rather than a
            ' binary approximation.
            Return Me.q05AC50032Field
        End Get
        Set(value As Decimal)
            ' Stores the amount without rounding; values with more decimal places than a report
            ' expects pass through unchanged.
            Me.q05AC50032Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50032Specified() As Boolean
        Get
            ' Lets a consumer tell an explicit 0 in Q05A-C5003-2 from an omitted element.
            Return Me.q05AC50032FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting True before assigning the amount works too; only the state at serialization
            ' time matters.
            Me.q05AC50032FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5003-3")> _
    Public Property Q05AC50033() As Decimal
        Get
            ' Returns the stored Decimal; Decimal is a value type, so the result is a copy.
            Return Me.q05AC50033Field
        End Get
        Set(value As Decimal)
            ' Any Decimal is accepted, including 0 and negatives; limits must be enforced by the
            ' caller.
            Me.q05AC50033Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50033Specified() As Boolean
        Get
            ' Evaluated by XmlSerializer by the Specified naming convention; no code here calls it
            ' directly.
            Return Me.q05AC50033FieldSpecified
        End Get
        Set(value As Boolean)
            ' Becomes True on read only if Q05A-C5003-3 parsed successfully; a bad number fails
            ' the whole read instead.
            Me.q05AC50033FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5003-5")> _
    Public Property Q05AC50035() As Decimal
        Get
            ' Returns the Q05A-C5003-5 amount exactly as stored.
            Return Me.q05AC50035Field
        End Get
        Set(value As Decimal)
            ' Under Option Strict Off an Object holding a numeric type is converted at run time
            ' here; a non-numeric Object raises an invalid cast.
            Me.q05AC50035Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50035Specified() As Boolean
        Get
            ' With this False the value in Q05AC50035 is ignored by the serializer, whatever it
            ' holds.
            Return Me.q05AC50035FieldSpecified
        End Get
        Set(value As Boolean)
            ' Presence must be set per element; setting flags on other C5003 items does not affect
            ' this one.
            Me.q05AC50035FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5004-1-1")> _
    Public Property Q05AC500411() As Short
        Get
            ' Same Short pattern for C5004; reading 0 is only meaningful when Q05AC500411Specified
            ' is True.
            Return Me.q05AC500411Field
        End Get
        Set(value As Short)
            ' Storing a value leaves Q05AC500411Specified as it was, so both need assigning for
            ' output.
            Me.q05AC500411Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500411Specified() As Boolean
        Get
            ' Each Short item in C5004 carries its own flag, so one can be written while its
            ' neighbours are omitted.
            Return Me.q05AC500411FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set True by the reader when Q05A-C5004-1-1 is present; otherwise stays False on the
            ' new instance.
            Me.q05AC500411FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5004-1-2")> _
    Public Property Q05AC500412() As Short
        Get
            ' Element text such as -5 reads as -5; only text outside -32768 to 32767 or with a
            ' fraction fails.
            Return Me.q05AC500412Field
        End Get
        Set(value As Short)
            ' Under Option Strict Off passing a Decimal 7.5 rounds to 8 via banker's rounding
            ' before storing.
            Me.q05AC500412Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500412Specified() As Boolean
        Get
            ' XmlSerializer skips Q05A-C5004-1-2 entirely when this is False.
            Return Me.q05AC500412FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing this is enough to suppress the element; the stored number need not be
            ' reset.
            Me.q05AC500412FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5004-1-3")> _
    Public Property Q05AC500413() As Short
        Get
            ' Returns the Short for Q05A-C5004-1-3 unchanged.
            Return Me.q05AC500413Field
        End Get
        Set(value As Short)
            ' No event or side effect follows assignment; other properties are not recalculated.
            Me.q05AC500413Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500413Specified() As Boolean
        Get
            ' Default False, so an object left blank for this item gives XML without
            ' Q05A-C5004-1-3.
            Return Me.q05AC500413FieldSpecified
        End Get
        Set(value As Boolean)
            ' The reader sets this; if it is True after reading, Q05AC500413 holds the value from
            ' the input.
            Me.q05AC500413FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5004-2")> _
    Public Property Q05AC50042() As Decimal
        Get
            ' Decimal amount for Q05A-C5004-2, exact to the digits given in the XML.
            Return Me.q05AC50042Field
        End Get
        Set(value As Decimal)
            ' Values such as 1000 and 1000.00 are stored with different scale and may serialize
            ' with different text.
            Me.q05AC50042Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50042Specified() As Boolean
        Get
            ' Tested by XmlSerializer before writing Q05A-C5004-2.
            Return Me.q05AC50042FieldSpecified
        End Get
        Set(value As Boolean)
            ' Keep this True only when Q05AC50042 holds real data, since a True flag with default
            ' 0 writes 0.
            Me.q05AC50042FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5004-3")> _
    Public Property Q05AC50043() As Decimal
        Get
            ' Returns the Q05A-C5004-3 amount as last stored.
            Return Me.q05AC50043Field
        End Get
        Set(value As Decimal)
            ' Stored as given; currency rounding or sign rules are not applied here.
            Me.q05AC50043Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50043Specified() As Boolean
        Get
            ' Separates an omitted Q05A-C5004-3 from one written as 0.
            Return Me.q05AC50043FieldSpecified
        End Get
        Set(value As Boolean)
            ' The serializer writes this element only while this flag is True at the moment of
            ' writing.
            Me.q05AC50043FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5004-5")> _
    Public Property Q05AC50045() As Decimal
        Get
            ' Returns the Q05A-C5004-5 amount, 0 by default.
            Return Me.q05AC50045Field
        End Get
        Set(value As Decimal)
            ' A string like "1.234,56" passed in under a comma-decimal culture converts using that
            ' culture, unlike XML reading.
            Me.q05AC50045Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50045Specified() As Boolean
        Get
            ' Presence flag for Q05A-C5004-5, ignored as an element thanks to XmlIgnore.
            Return Me.q05AC50045FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set on reading; when building data in code, assign it together with Q05AC50045.
            Me.q05AC50045FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5005-1-1")> _
    Public Property Q05AC500511() As Short
        Get
            ' C5005 repeats the triple of Shorts; a 0 here is ambiguous without
            ' Q05AC500511Specified.
            Return Me.q05AC500511Field
        End Get
        Set(value As Short)
            ' Setting the value alone does not produce Q05A-C5005-1-1 in the output.
            Me.q05AC500511Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500511Specified() As Boolean
        Get
            ' XmlSerializer checks this flag for Q05A-C5005-1-1 on each serialization.
            Return Me.q05AC500511FieldSpecified
        End Get
        Set(value As Boolean)
            ' Becomes True when the reader finds the element with this exact hyphenated name.
            Me.q05AC500511FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5005-1-2")> _
    Public Property Q05AC500512() As Short
        Get
            ' Range is -32768 to 32767; 50000 in the input aborts deserialization.
            Return Me.q05AC500512Field
        End Get
        Set(value As Short)
            ' Implicit narrowing applies under Option Strict Off, so 1.5 becomes 2 and 2.5 becomes
            ' 2.
            Me.q05AC500512Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500512Specified() As Boolean
        Get
            ' Controls emission of Q05A-C5005-1-2 independent of its stored value.
            Return Me.q05AC500512FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing it hides the element while keeping the number for later use.
            Me.q05AC500512FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5005-1-3")> _
    Public Property Q05AC500513() As Short
        Get
            ' Returns the Short for Q05A-C5005-1-3.
            Return Me.q05AC500513Field
        End Get
        Set(value As Short)
            ' Assigning overwrites anything read earlier from XML.
            Me.q05AC500513Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500513Specified() As Boolean
        Get
            ' False on a new instance; the element stays out until this is set.
            Return Me.q05AC500513FieldSpecified
        End Get
        Set(value As Boolean)
            ' True together with the default value writes 0 into Q05A-C5005-1-3.
            Me.q05AC500513FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5005-2")> _
    Public Property Q05AC50052() As Decimal
        Get
            ' Exact Decimal for Q05A-C5005-2, with no binary rounding on read.
            Return Me.q05AC50052Field
        End Get
        Set(value As Decimal)
            ' No validation runs; negative and zero amounts are stored alike.
            Me.q05AC50052Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50052Specified() As Boolean
        Get
            ' Tells a consumer whether Q05A-C5005-2 existed in the source XML.
            Return Me.q05AC50052FieldSpecified
        End Get
        Set(value As Boolean)
            ' Must be set for the amount to appear; the setter above does not touch it.
            Me.q05AC50052FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5005-3")> _
    Public Property Q05AC50053() As Decimal
        Get
            ' Returns the stored Q05A-C5005-3 amount.
            Return Me.q05AC50053Field
        End Get
        Set(value As Decimal)
            ' Stored verbatim; any scale such as 3 decimal places is kept.
            Me.q05AC50053Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50053Specified() As Boolean
        Get
            ' Checked by the serializer; False means Q05A-C5005-3 is omitted.
            Return Me.q05AC50053FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set on read when present; keep in step with Q05AC50053 when building data.
            Me.q05AC50053FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5005-5")> _
    Public Property Q05AC50055() As Decimal
        Get
            ' Returns the Q05A-C5005-5 amount.
            Return Me.q05AC50055Field
        End Get
        Set(value As Decimal)
            ' Exponent text like 2E2 is rejected on read, so only plain decimals reach this setter
            ' from XML.
            Me.q05AC50055Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50055Specified() As Boolean
        Get
            ' Presence flag for Q05A-C5005-5.
            Return Me.q05AC50055FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting False suppresses the element without clearing the amount.
            Me.q05AC50055FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5006-1-1")> _
    Public Property Q05AC500611() As Short
        Get
            ' C5006 starts another Short triple; 0 is the default when nothing was set.
            Return Me.q05AC500611Field
        End Get
        Set(value As Short)
            ' The value and Q05AC500611Specified are separate; set both for output.
            Me.q05AC500611Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500611Specified() As Boolean
        Get
            ' Decides whether Q05A-C5006-1-1 is written.
            Return Me.q05AC500611FieldSpecified
        End Get
        Set(value As Boolean)
            ' The reader sets this when the element is present in the input.
            Me.q05AC500611FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5006-1-2")> _
    Public Property Q05AC500612() As Short
        Get
            ' Values outside the Short range in the XML cause the read to fail.
            Return Me.q05AC500612Field
        End Get
        Set(value As Short)
            ' Integer arguments are narrowed implicitly; 40000 overflows here at run time.
            Me.q05AC500612Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500612Specified() As Boolean
        Get
            ' Controls presence of Q05A-C5006-1-2 in the output.
            Return Me.q05AC500612FieldSpecified
        End Get
        Set(value As Boolean)
            ' Can be cleared to omit the element while keeping the stored value.
            Me.q05AC500612FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5006-1-3")> _
    Public Property Q05AC500613() As Short
        Get
            ' Returns the Short for Q05A-C5006-1-3.
            Return Me.q05AC500613Field
        End Get
        Set(value As Short)
            ' Stored with no range or sign check beyond the Short type itself.
            Me.q05AC500613Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500613Specified() As Boolean
        Get
            ' Default False, so this element is omitted until marked present.
            Return Me.q05AC500613FieldSpecified
        End Get
        Set(value As Boolean)
            ' True with value 0 writes a literal 0 element.
            Me.q05AC500613FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5006-2")> _
    Public Property Q05AC50062() As Decimal
        Get
            ' Exact Decimal for Q05A-C5006-2.
            Return Me.q05AC50062Field
        End Get
        Set(value As Decimal)
            ' Stored unrounded, including negative values.
            Me.q05AC50062Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50062Specified() As Boolean
        Get
            ' Distinguishes an explicit 0 in Q05A-C5006-2 from an absent element.
            Return Me.q05AC50062FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set on read; set it in code whenever Q05AC50062 is filled.
            Me.q05AC50062FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5006-3")> _
    Public Property Q05AC50063() As Decimal
        Get
            ' Returns the Q05A-C5006-3 amount.
            Return Me.q05AC50063Field
        End Get
        Set(value As Decimal)
            ' No link to other C5006 amounts is checked here.
            Me.q05AC50063Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50063Specified() As Boolean
        Get
            ' Presence flag the serializer consults for Q05A-C5006-3.
            Return Me.q05AC50063FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing it omits the element on the next serialization.
            Me.q05AC50063FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5006-5")> _
    Public Property Q05AC50065() As Decimal
        Get
            ' Returns the Q05A-C5006-5 amount.
            Return Me.q05AC50065Field
        End Get
        Set(value As Decimal)
            ' Any Decimal is accepted; limits belong to the caller.
            Me.q05AC50065Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50065Specified() As Boolean
        Get
            ' Controls whether Q05A-C5006-5 is written.
            Return Me.q05AC50065FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set by the reader on presence; otherwise False.
            Me.q05AC50065FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5007-1-1")> _
    Public Property Q05AC500711() As Short
        Get
            ' C5007 Short triple begins; 0 with the flag False means absent.
            Return Me.q05AC500711Field
        End Get
        Set(value As Short)
            ' Assignment alone does not mark Q05A-C5007-1-1 present.
            Me.q05AC500711Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500711Specified() As Boolean
        Get
            ' Checked by XmlSerializer before writing Q05A-C5007-1-1.
            Return Me.q05AC500711FieldSpecified
        End Get
        Set(value As Boolean)
            ' Turns True on read only for a matching element.
            Me.q05AC500711FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5007-1-2")> _
    Public Property Q05AC500712() As Short
        Get
            ' Text with a fraction such as 4.0 fails to read into this Short.
            Return Me.q05AC500712Field
        End Get
        Set(value As Short)
            ' Implicit narrowing from wider types applies, with overflow past 32767.
            Me.q05AC500712Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500712Specified() As Boolean
        Get
            ' Controls output of Q05A-C5007-1-2.
            Return Me.q05AC500712FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing hides the element; the value is kept.
            Me.q05AC500712FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5007-1-3")> _
    Public Property Q05AC500713() As Short
        Get
            ' Returns the Short for Q05A-C5007-1-3.
            Return Me.q05AC500713Field
        End Get
        Set(value As Short)
            ' Overwrites the previous value without changing presence.
            Me.q05AC500713Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500713Specified() As Boolean
        Get
            ' False by default, so the element is left out.
            Return Me.q05AC500713FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set True to write the element, even with value 0.
            Me.q05AC500713FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5007-2")> _
    Public Property Q05AC50072() As Decimal
        Get
            ' Exact Decimal for Q05A-C5007-2.
            Return Me.q05AC50072Field
        End Get
        Set(value As Decimal)
            ' No rounding or range rule beyond Decimal's own.
            Me.q05AC50072Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50072Specified() As Boolean
        Get
            ' Lets readers tell absent from zero for Q05A-C5007-2.
            Return Me.q05AC50072FieldSpecified
        End Get
        Set(value As Boolean)
            ' Keep in step with Q05AC50072 when building output.
            Me.q05AC50072FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5007-3")> _
    Public Property Q05AC50073() As Decimal
        Get
            ' Returns the Q05A-C5007-3 amount.
            Return Me.q05AC50073Field
        End Get
        Set(value As Decimal)
            ' Stored as given, scale included.
            Me.q05AC50073Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50073Specified() As Boolean
        Get
            ' Serializer presence test for Q05A-C5007-3.
            Return Me.q05AC50073FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set on read; False omits the element on write.
            Me.q05AC50073FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5007-5")> _
    Public Property Q05AC50075() As Decimal
        Get
            ' Returns the Q05A-C5007-5 amount.
            Return Me.q05AC50075Field
        End Get
        Set(value As Decimal)
            ' Accepts negatives and zero without checks.
            Me.q05AC50075Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50075Specified() As Boolean
        Get
            ' Controls whether Q05A-C5007-5 appears.
            Return Me.q05AC50075FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set by the reader when the element is found.
            Me.q05AC50075FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5008-1-1")> _
    Public Property Q05AC500811() As Short
        Get
            ' C5008 Short triple; same presence rules as the groups above.
            Return Me.q05AC500811Field
        End Get
        Set(value As Short)
            ' Setting the value does not mark Q05A-C5008-1-1 present.
            Me.q05AC500811Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500811Specified() As Boolean
        Get
            ' Checked before Q05A-C5008-1-1 is written.
            Return Me.q05AC500811FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set True on read when the element exists.
            Me.q05AC500811FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5008-1-2")> _
    Public Property Q05AC500812() As Short
        Get
            ' Short range limits apply; 32768 in the XML fails the read.
            Return Me.q05AC500812Field
        End Get
        Set(value As Short)
            ' Implicit narrowing runs under Option Strict Off.
            Me.q05AC500812Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500812Specified() As Boolean
        Get
            ' Controls emission of Q05A-C5008-1-2.
            Return Me.q05AC500812FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clear to omit, leaving the value intact.
            Me.q05AC500812FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5008-1-3")> _
    Public Property Q05AC500813() As Short
        Get
            ' Returns the Short for Q05A-C5008-1-3.
            Return Me.q05AC500813Field
        End Get
        Set(value As Short)
            ' Stored without checks beyond the Short type.
            Me.q05AC500813Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500813Specified() As Boolean
        Get
            ' Default False keeps the element out.
            Return Me.q05AC500813FieldSpecified
        End Get
        Set(value As Boolean)
            ' True with no value set writes 0.
            Me.q05AC500813FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5008-2")> _
    Public Property Q05AC50082() As Decimal
        Get
            ' Exact Decimal for Q05A-C5008-2.
            Return Me.q05AC50082Field
        End Get
        Set(value As Decimal)
            ' Stored unrounded.
            Me.q05AC50082Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50082Specified() As Boolean
        Get
            ' Absent-versus-zero flag for Q05A-C5008-2.
            Return Me.q05AC50082FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set alongside Q05AC50082 when building data.
            Me.q05AC50082FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5008-3")> _
    Public Property Q05AC50083() As Decimal
        Get
            ' Returns the Q05A-C5008-3 amount.
            Return Me.q05AC50083Field
        End Get
        Set(value As Decimal)
            ' No cross-check with sibling amounts.
            Me.q05AC50083Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50083Specified() As Boolean
        Get
            ' Presence test for Q05A-C5008-3.
            Return Me.q05AC50083FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing it omits the element on write.
            Me.q05AC50083FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5008-5")> _
    Public Property Q05AC50085() As Decimal
        Get
            ' Returns the Q05A-C5008-5 amount.
            Return Me.q05AC50085Field
        End Get
        Set(value As Decimal)
            ' Accepts any Decimal value.
            Me.q05AC50085Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50085Specified() As Boolean
        Get
            ' Controls output of Q05A-C5008-5.
            Return Me.q05AC50085FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set by the reader on presence.
            Me.q05AC50085FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5009-1-1")> _
    Public Property Q05AC500911() As Short
        Get
            ' C5009 Short triple; 0 with no flag means not supplied.
            Return Me.q05AC500911Field
        End Get
        Set(value As Short)
            ' Needs Q05AC500911Specified set as well to be written.
            Me.q05AC500911Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500911Specified() As Boolean
        Get
            ' Checked before writing Q05A-C5009-1-1.
            Return Me.q05AC500911FieldSpecified
        End Get
        Set(value As Boolean)
            ' True after reading only if the element was present.
            Me.q05AC500911FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5009-1-2")> _
    Public Property Q05AC500912() As Short
        Get
            ' Out-of-range or fractional text fails the read.
            Return Me.q05AC500912Field
        End Get
        Set(value As Short)
            ' Implicit narrowing may overflow past 32767.
            Me.q05AC500912Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500912Specified() As Boolean
        Get
            ' Controls output of Q05A-C5009-1-2.
            Return Me.q05AC500912FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clear to omit while keeping the value.
            Me.q05AC500912FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5009-1-3")> _
    Public Property Q05AC500913() As Short
        Get
            ' Returns the Short for Q05A-C5009-1-3.
            Return Me.q05AC500913Field
        End Get
        Set(value As Short)
            ' Overwrites without touching presence.
            Me.q05AC500913Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC500913Specified() As Boolean
        Get
            ' False by default, so the element is omitted.
            Return Me.q05AC500913FieldSpecified
        End Get
        Set(value As Boolean)
            ' True writes the element, even as 0.
            Me.q05AC500913FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5009-2")> _
    Public Property Q05AC50092() As Decimal
        Get
            ' Exact Decimal for Q05A-C5009-2.
            Return Me.q05AC50092Field
        End Get
        Set(value As Decimal)
            ' Stored unrounded, negatives allowed.
            Me.q05AC50092Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50092Specified() As Boolean
        Get
            ' Separates absent from zero for Q05A-C5009-2.
            Return Me.q05AC50092FieldSpecified
        End Get
        Set(value As Boolean)
            ' Keep paired with Q05AC50092.
            Me.q05AC50092FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5009-3")> _
    Public Property Q05AC50093() As Decimal
        Get
            ' Returns the Q05A-C5009-3 amount.
            Return Me.q05AC50093Field
        End Get
        Set(value As Decimal)
            ' Stored as given.
            Me.q05AC50093Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50093Specified() As Boolean
        Get
            ' Presence test for Q05A-C5009-3.
            Return Me.q05AC50093FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set on read; False omits on write.
            Me.q05AC50093FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5009-5")> _
    Public Property Q05AC50095() As Decimal
        Get
            ' Returns the Q05A-C5009-5 amount.
            Return Me.q05AC50095Field
        End Get
        Set(value As Decimal)
            ' No validation beyond Decimal.
            Me.q05AC50095Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50095Specified() As Boolean
        Get
            ' Controls whether Q05A-C5009-5 is written.
            Return Me.q05AC50095FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set by the reader on presence.
            Me.q05AC50095FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5010-1-1")> _
    Public Property Q05AC501011() As Short
        Get
            ' C5010 Short triple; same rules as earlier groups.
            Return Me.q05AC501011Field
        End Get
        Set(value As Short)
            ' Does not mark Q05A-C5010-1-1 present.
            Me.q05AC501011Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC501011Specified() As Boolean
        Get
            ' Checked before writing Q05A-C5010-1-1.
            Return Me.q05AC501011FieldSpecified
        End Get
        Set(value As Boolean)
            ' True after a read that found the element.
            Me.q05AC501011FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5010-1-2")> _
    Public Property Q05AC501012() As Short
        Get
            ' Short range applies on read.
            Return Me.q05AC501012Field
        End Get
        Set(value As Short)
            ' Implicit narrowing applies on assignment.
            Me.q05AC501012Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC501012Specified() As Boolean
        Get
            ' Controls output of Q05A-C5010-1-2.
            Return Me.q05AC501012FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clear to omit the element.
            Me.q05AC501012FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5010-1-3")> _
    Public Property Q05AC501013() As Short
        Get
            ' Returns the Short for Q05A-C5010-1-3.
            Return Me.q05AC501013Field
        End Get
        Set(value As Short)
            ' Stored without extra checks.
            Me.q05AC501013Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC501013Specified() As Boolean
        Get
            ' Default False omits the element.
            Return Me.q05AC501013FieldSpecified
        End Get
        Set(value As Boolean)
            ' True writes it, even as 0.
            Me.q05AC501013FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5010-2")> _
    Public Property Q05AC50102() As Decimal
        Get
            ' Exact Decimal for Q05A-C5010-2.
            Return Me.q05AC50102Field
        End Get
        Set(value As Decimal)
            ' Stored unrounded.
            Me.q05AC50102Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50102Specified() As Boolean
        Get
            ' Absent-versus-zero flag for Q05A-C5010-2.
            Return Me.q05AC50102FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set together with Q05AC50102.
            Me.q05AC50102FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5010-3")> _
    Public Property Q05AC50103() As Decimal
        Get
            ' Returns the Q05A-C5010-3 amount.
            Return Me.q05AC50103Field
        End Get
        Set(value As Decimal)
            ' No sibling cross-check.
            Me.q05AC50103Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50103Specified() As Boolean
        Get
            ' Presence test for Q05A-C5010-3.
            Return Me.q05AC50103FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clear to omit on write.
            Me.q05AC50103FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5010-5")> _
    Public Property Q05AC50105() As Decimal
        Get
            ' Returns the Q05A-C5010-5 amount.
            Return Me.q05AC50105Field
        End Get
        Set(value As Decimal)
            ' Any Decimal is accepted.
            Me.q05AC50105Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50105Specified() As Boolean
        Get
            ' Controls output of Q05A-C5010-5.
            Return Me.q05AC50105FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set on read when present.
            Me.q05AC50105FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5011-1-1")> _
    Public Property Q05AC501111() As Short
        Get
            ' C5011 Short triple; 0 without the flag means absent.
            Return Me.q05AC501111Field
        End Get
        Set(value As Short)
            ' Needs its Specified flag too for output.
            Me.q05AC501111Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC501111Specified() As Boolean
        Get
            ' Checked before writing Q05A-C5011-1-1.
            Return Me.q05AC501111FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set True by a read that finds it.
            Me.q05AC501111FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5011-1-2")> _
    Public Property Q05AC501112() As Short
        Get
            ' Short range and whole-number text required on read.
            Return Me.q05AC501112Field
        End Get
        Set(value As Short)
            ' Implicit narrowing may overflow.
            Me.q05AC501112Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC501112Specified() As Boolean
        Get
            ' Controls output of Q05A-C5011-1-2.
            Return Me.q05AC501112FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clear to omit while keeping the value.
            Me.q05AC501112FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5011-1-3")> _
    Public Property Q05AC501113() As Short
        Get
            ' Returns the Short for Q05A-C5011-1-3.
            Return Me.q05AC501113Field
        End Get
        Set(value As Short)
            ' Overwrites without touching presence.
            Me.q05AC501113Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC501113Specified() As Boolean
        Get
            ' Default False omits the element.
            Return Me.q05AC501113FieldSpecified
        End Get
        Set(value As Boolean)
            ' True writes it, even as 0.
            Me.q05AC501113FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5011-2")> _
    Public Property Q05AC50112() As Decimal
        Get
            ' Exact Decimal for Q05A-C5011-2.
            Return Me.q05AC50112Field
        End Get
        Set(value As Decimal)
            ' Stored unrounded.
            Me.q05AC50112Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50112Specified() As Boolean
        Get
            ' Absent-versus-zero flag for Q05A-C5011-2.
            Return Me.q05AC50112FieldSpecified
        End Get
        Set(value As Boolean)
            ' Keep paired with Q05AC50112.
            Me.q05AC50112FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5011-3")> _
    Public Property Q05AC50113() As Decimal
        Get
            ' Returns the Q05A-C5011-3 amount.
            Return Me.q05AC50113Field
        End Get
        Set(value As Decimal)
            ' Stored as given.
            Me.q05AC50113Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50113Specified() As Boolean
        Get
            ' Presence test for Q05A-C5011-3.
            Return Me.q05AC50113FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clear to omit on write.
            Me.q05AC50113FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5011-5")> _
    Public Property Q05AC50115() As Decimal
        Get
            ' Returns the Q05A-C5011-5 amount.
            Return Me.q05AC50115Field
        End Get
        Set(value As Decimal)
            ' No validation beyond Decimal.
            Me.q05AC50115Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50115Specified() As Boolean
        Get
            ' Controls output of Q05A-C5011-5.
            Return Me.q05AC50115FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set by the reader on presence.
            Me.q05AC50115FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5012-1-1")> _
    Public Property Q05AC501211() As Short
        Get
            ' C5012 Short triple; same presence rules.
            Return Me.q05AC501211Field
        End Get
        Set(value As Short)
            ' Does not mark Q05A-C5012-1-1 present.
            Me.q05AC501211Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC501211Specified() As Boolean
        Get
            ' Checked before writing Q05A-C5012-1-1.
            Return Me.q05AC501211FieldSpecified
        End Get
        Set(value As Boolean)
            ' True after a read that found it.
            Me.q05AC501211FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5012-1-2")> _
    Public Property Q05AC501212() As Short
        Get
            ' Short range applies on read.
            Return Me.q05AC501212Field
        End Get
        Set(value As Short)
            ' Implicit narrowing applies here.
            Me.q05AC501212Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC501212Specified() As Boolean
        Get
            ' Controls output of Q05A-C5012-1-2.
            Return Me.q05AC501212FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clear to omit the element.
            Me.q05AC501212FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5012-1-3")> _
    Public Property Q05AC501213() As Short
        Get
            ' Returns the Short for Q05A-C5012-1-3.
            Return Me.q05AC501213Field
        End Get
        Set(value As Short)
            ' Stored without extra checks.
            Me.q05AC501213Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC501213Specified() As Boolean
        Get
            ' Default False omits it.
            Return Me.q05AC501213FieldSpecified
        End Get
        Set(value As Boolean)
            ' True writes it, even as 0.
            Me.q05AC501213FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5012-2")> _
    Public Property Q05AC50122() As Decimal
        Get
            ' Exact Decimal for Q05A-C5012-2.
            Return Me.q05AC50122Field
        End Get
        Set(value As Decimal)
            ' Stored unrounded.
            Me.q05AC50122Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50122Specified() As Boolean
        Get
            ' Absent-versus-zero flag for Q05A-C5012-2.
            Return Me.q05AC50122FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set together with Q05AC50122.
            Me.q05AC50122FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5012-3")> _
    Public Property Q05AC50123() As Decimal
        Get
            ' Returns the Q05A-C5012-3 amount.
            Return Me.q05AC50123Field
        End Get
        Set(value As Decimal)
            ' No sibling cross-check.
            Me.q05AC50123Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50123Specified() As Boolean
        Get
            ' Presence test for Q05A-C5012-3.
            Return Me.q05AC50123FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clear to omit on write.
            Me.q05AC50123FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5012-5")> _
    Public Property Q05AC50125() As Decimal
        Get
            ' Returns the Q05A-C5012-5 amount.
            Return Me.q05AC50125Field
        End Get
        Set(value As Decimal)
            ' Any Decimal is accepted.
            Me.q05AC50125Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC50125Specified() As Boolean
        Get
            ' Controls output of Q05A-C5012-5.
            Return Me.q05AC50125FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set on read when present.
            Me.q05AC50125FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5013-1-1")> _
    Public Property Q05AC501311() As Short
        Get
            ' Short for Q05A-C5013-1-1, with the same 0-means-absent caveat unless its flag is
            ' True.
            Return Me.q05AC501311Field
        End Get
        Set(value As Short)
            ' Assigning here alone leaves Q05A-C5013-1-1 out of the output.
            Me.q05AC501311Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05AC501311Specified() As Boolean
        Get
            ' XmlSerializer writes Q05A-C5013-1-1 only while this is True.
            Return Me.q05AC501311FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set True by reading when the element is present; set it in code when filling
            ' Q05AC501311.
            Me.q05AC501311FieldSpecified = value
        End Set
    End Property

End Class
