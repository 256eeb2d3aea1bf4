' Holds one Decimal amount and one Boolean presence flag for each numbered element in the C6020 to
' C6024 runs under Q08-084 and the C6025 and C6026 runs under Q08-085, so that XmlSerializer can
' write and read them. Each amount is mapped to a hyphenated element name by its
' XmlElementAttribute. Each flag carries the amount's name plus Specified and tells the serializer
' whether that element takes part. Every getter and setter only reads or writes its own backing
' field, so the pairs share no state and impose no call order. The one exception is that an
' element appears in the output only when both its amount and its flag have been set.
Partial Public Class AnexoCPCES2008Type

    ''' <summary>
    ''' XmlSerializer pairs a Boolean named XxxSpecified with the property Xxx. While this flag is
    ''' False, the C6020-13 element is left out of the written XML, whatever amount is stored.
    ''' XmlIgnore keeps the flag itself from being written as an element of its own.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602013Specified As Boolean
        Get
            ' The getter returns the stored flag as it is. Nothing here ties its value to whatever
            ' the C6020-13 amount holds.
            Return Me.q08084C602013FieldSpecified
        End Get
        Set
            ' The flag has a public setter, so XmlSerializer can set it to True itself when it
            ' finds the C6020-13 element while reading. A flag the serializer could not assign
            ' would stay False after every read.
            Me.q08084C602013FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' A VB identifier cannot contain hyphens, so the property name drops them and the attribute
    ''' string supplies the real element name. Renaming the property does not change the XML, but
    ''' editing the string does.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6020-14")> Public Property Q08084C602014() As Decimal
        Get
            ' Decimal is a value type, so the getter hands back a copy. Changing the returned
            ' value in a local variable leaves the stored amount as it was.
            Return Me.q08084C602014Field
        End Get
        Set
            ' Assigning an amount here does not touch Q08084C602014Specified. A caller that fills
            ' this field must also set the flag to True, or the amount, even a nonzero one, is
            ' never written.
            Me.q08084C602014Field = Value
        End Set
    End Property

    ''' <summary>
    ''' On reading a file, the serializer sets this to True only when the element is present. When
    ''' it is absent, the flag stays False and the amount keeps the Decimal default of 0. So 0 with
    ''' False means not filled in, while 0 with True writes an explicit zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602014Specified As Boolean
        Get
            Return Me.q08084C602014FieldSpecified
        End Get
        Set
            ' A new instance starts with this flag False, like every other flag here. Serializing
            ' an object that nobody has filled in therefore writes none of these elements.
            Me.q08084C602014FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' None of these attributes sets an Order, so the elements are written in member order as
    ''' reflection returns it. Moving these declarations can change the sequence of elements in the
    ''' output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6020-15")> Public Property Q08084C602015() As Decimal
        Get
            ' On reading, text with surrounding white space, such as " 250.00 ", is still accepted
            ' because XmlConvert allows leading and trailing white space. The stored amount is
            ' then 250.00 with a scale of 2.
            Return Me.q08084C602015Field
        End Get
        Set
            ' Assigning the Integer 250 widens it implicitly to a Decimal with a scale of 0. It is
            ' written as "250", with no decimal point added.
            Me.q08084C602015Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting this to True without ever assigning Q08084C602015 writes the element with the value
    ''' 0, because the amount starts at the Decimal default.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602015Specified As Boolean
        Get
            Return Me.q08084C602015FieldSpecified
        End Get
        Set
            ' The setter stores the flag and raises no event. Other code learns of a change only
            ' by reading the property again.
            Me.q08084C602015FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The C6021 run begins here. Like the other C602x runs under Q08-084, it is numbered 1 to 15,
    ''' and each number has one amount and one flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6021-1")> Public Property Q08084C60211() As Decimal
        Get
            Return Me.q08084C60211Field
        End Get
        Set
            ' Assigning Nothing to this Decimal property stores 0 rather than clearing anything.
            ' The element still appears while its flag is True.
            Me.q08084C60211Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Each pair stands alone. Filling C6021-1 does not mark any other field in the run as filled
    ''' in.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60211Specified As Boolean
        Get
            Return Me.q08084C60211FieldSpecified
        End Get
        Set
            ' XmlSerializer builds its mapping from public read-write members. The getter and
            ' setter of both the amount and this flag must stay public, or the pair is no longer
            ' read and written as described.
            Me.q08084C60211FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Decimals are written through XmlConvert in invariant form, whatever the Windows regional
    ''' settings on the machine running the form. For example, 1234.5 is written as "1234.5" and
    ''' never as "1234,5".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6021-2")> Public Property Q08084C60212() As Decimal
        Get
            ' XmlConvert never uses exponent notation for a Decimal. Even the largest value,
            ' 79228162514264337593543950335, is written digit for digit.
            Return Me.q08084C60212Field
        End Get
        Set
            ' Decimal equality ignores scale, so 1234.5 = 1234.50 is True. Code that compares old
            ' and new amounts will not notice that change, even though the written text differs.
            Me.q08084C60212Field = Value
        End Set
    End Property

    ''' <summary>
    ''' The scale of the Decimal is kept on output. An amount stored as 1234.50 is written as
    ''' "1234.50", while 1234.5 is written as "1234.5".
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60212Specified As Boolean
        Get
            ' Reading keeps the scale too. A file holding "1234.50" yields 1234.50, and writing
            ' the object again produces "1234.50", so a read-then-write round trip keeps the text
            ' unchanged.
            Return Me.q08084C60212FieldSpecified
        End Get
        Set
            Me.q08084C60212FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' On reading, a value that is not a valid decimal, such as "12,5", makes Deserialize fail with
    ''' an InvalidOperationException. A value outside the Decimal range of about plus or minus
    ''' 7.9E28 fails the same way.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6021-3")> Public Property Q08084C60213() As Decimal
        Get
            ' Text that parses but has more digits than a Decimal can hold is rounded rather than
            ' rejected. A value with 30 decimal places therefore reads back with fewer.
            Return Me.q08084C60213Field
        End Get
        Set
            Me.q08084C60213Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Like every flag here, this one is paired with its amount only by name. Its position among
    ''' the members has no effect on the pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60213Specified As Boolean
        Get
            Return Me.q08084C60213FieldSpecified
        End Get
        Set
            Me.q08084C60213FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' On reading, a C6021-4 value in exponent form, such as "1E3", is not accepted, and
    ''' Deserialize fails. The parse allows only a sign, digits, a decimal point and surrounding
    ''' white space.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6021-4")> Public Property Q08084C60214() As Decimal
        Get
            ' A negative amount such as -75.25 is written as "-75.25". On reading, a leading plus,
            ' as in "+75.25", is accepted, stored as 75.25 and written back without the plus.
            Return Me.q08084C60214Field
        End Get
        Set
            ' The setter accepts any Decimal, including negative amounts and amounts with any
            ' number of decimal places. It applies no rounding before the value is written.
            Me.q08084C60214Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Reading a file that contains C6021-4 sets this flag to True even when the text is "0".
    ''' Writing that object again repeats the zero element instead of dropping it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60214Specified As Boolean
        Get
            Return Me.q08084C60214FieldSpecified
        End Get
        Set
            Me.q08084C60214FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Element names in XML are case-sensitive. An element spelled "q08-084-c6021-5" in a file does
    ''' not match this attribute, so the serializer skips it as unknown, and the amount stays 0 with
    ''' its flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6021-5")> Public Property Q08084C60215() As Decimal
        Get
            Return Me.q08084C60215Field
        End Get
        Set
            ' Leading zeros are dropped on reading. "007.50" becomes 7.50 and is written back as
            ' "7.50".
            Me.q08084C60215Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60215Specified As Boolean
        Get
            Return Me.q08084C60215FieldSpecified
        End Get
        Set
            Me.q08084C60215FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Because no attribute here sets an Order, reading does not insist on declaration order. A
    ''' file that lists C6021-6 before C6021-5 still fills both pairs.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6021-6")> Public Property Q08084C60216() As Decimal
        Get
            Return Me.q08084C60216Field
        End Get
        Set
            ' Decimal arithmetic that goes beyond the Decimal range throws OverflowException in
            ' the caller before this setter runs. The setter therefore never receives an
            ' out-of-range amount.
            Me.q08084C60216Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60216Specified As Boolean
        Get
            Return Me.q08084C60216FieldSpecified
        End Get
        Set
            Me.q08084C60216FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Decimal maps to the XML Schema type xs:decimal. In a schema generated from this class,
    ''' C6021-7 carries minOccurs 0 because of its Specified flag, and the flag itself, being
    ''' ignored, is absent from the schema.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6021-7")> Public Property Q08084C60217() As Decimal
        Get
            Return Me.q08084C60217Field
        End Get
        Set
            Me.q08084C60217Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60217Specified As Boolean
        Get
            Return Me.q08084C60217FieldSpecified
        End Get
        Set
            Me.q08084C60217FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Scale is kept even for zero. An amount of 0.00 with its flag True is written as "0.00", not
    ''' "0".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6021-8")> Public Property Q08084C60218() As Decimal
        Get
            Return Me.q08084C60218Field
        End Get
        Set
            ' Amounts computed before assignment carry their scale into the output. For example,
            ' 1.10 * 1.10 gives 1.2100, and C6021-8 is written as "1.2100".
            Me.q08084C60218Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60218Specified As Boolean
        Get
            Return Me.q08084C60218FieldSpecified
        End Get
        Set
            Me.q08084C60218FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Division fills the available places. 10 / 3 as Decimals stores
    ''' 3.3333333333333333333333333333, and all 28 decimal places are written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6021-9")> Public Property Q08084C60219() As Decimal
        Get
            Return Me.q08084C60219Field
        End Get
        Set
            ' Decimal sums of decimal fractions are exact, so 0.1 + 0.2 stores exactly 0.3 and
            ' writes "0.3".
            Me.q08084C60219Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60219Specified As Boolean
        Get
            Return Me.q08084C60219FieldSpecified
        End Get
        Set
            ' Assigning Nothing to this Boolean flag stores False, which leaves C6021-9 out of the
            ' output.
            Me.q08084C60219FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Without hyphens, the property name Q08084C602110 could equally be read as C6021-10 or as
    ''' C602-110. Only the attribute string decides which element is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6021-10")> Public Property Q08084C602110() As Decimal
        Get
            Return Me.q08084C602110Field
        End Get
        Set
            Me.q08084C602110Field = Value
        End Set
    End Property

    ''' <summary>
    ''' The flag name follows the property name exactly. If the property is renamed, this flag must
    ''' be renamed to match, or the serializer stops pairing them and always writes the element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602110Specified As Boolean
        Get
            Return Me.q08084C602110FieldSpecified
        End Get
        Set
            Me.q08084C602110FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' These properties are instance members, not Shared. Each object has its own set of amounts
    ''' and flags, and filling one object leaves every other object unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6021-11")> Public Property Q08084C602111() As Decimal
        Get
            Return Me.q08084C602111Field
        End Get
        Set
            ' Converting a Double with CDec before assigning rounds it to 15 significant digits.
            ' CDec(0.1R + 0.2R) gives 0.3, even though the Double sum is not exactly 0.3.
            Me.q08084C602111Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602111Specified As Boolean
        Get
            Return Me.q08084C602111FieldSpecified
        End Get
        Set
            Me.q08084C602111FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6021-12")> Public Property Q08084C602112() As Decimal
        Get
            Return Me.q08084C602112Field
        End Get
        Set
            Me.q08084C602112Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602112Specified As Boolean
        Get
            Return Me.q08084C602112FieldSpecified
        End Get
        Set
            Me.q08084C602112FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6021-13")> Public Property Q08084C602113() As Decimal
        Get
            Return Me.q08084C602113Field
        End Get
        Set
            Me.q08084C602113Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602113Specified As Boolean
        Get
            Return Me.q08084C602113FieldSpecified
        End Get
        Set
            Me.q08084C602113FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6021-14")> Public Property Q08084C602114() As Decimal
        Get
            Return Me.q08084C602114Field
        End Get
        Set
            Me.q08084C602114Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602114Specified As Boolean
        Get
            Return Me.q08084C602114FieldSpecified
        End Get
        Set
            Me.q08084C602114FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the last entry of the C6021 run. The next element starts the C6022 run at number 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6021-15")> Public Property Q08084C602115() As Decimal
        Get
            Return Me.q08084C602115Field
        End Get
        Set
            Me.q08084C602115Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602115Specified As Boolean
        Get
            Return Me.q08084C602115FieldSpecified
        End Get
        Set
            Me.q08084C602115FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The C6022 run begins here, also numbered 1 to 15. Property names from different runs can
    ''' share a prefix, such as Q08084C60221 here and Q08084C602210 further down, so the attribute
    ''' string is the reliable key.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6022-1")> Public Property Q08084C60221() As Decimal
        Get
            ' When writing, the serializer checks Q08084C60221Specified first and reads this
            ' getter only when the flag is True.
            Return Me.q08084C60221Field
        End Get
        Set
            Me.q08084C60221Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60221Specified As Boolean
        Get
            Return Me.q08084C60221FieldSpecified
        End Get
        Set
            Me.q08084C60221FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The number of C6022 elements written equals the number of True flags in the run. For
    ''' example, setting only the flags for C6022-1, C6022-2 and C6022-5 writes exactly three of its
    ''' elements, whatever the other twelve amounts hold.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6022-2")> Public Property Q08084C60222() As Decimal
        Get
            Return Me.q08084C60222Field
        End Get
        Set
            Me.q08084C60222Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60222Specified As Boolean
        Get
            Return Me.q08084C60222FieldSpecified
        End Get
        Set
            Me.q08084C60222FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' An amount of 42.10 with its flag True is written as element text, as
    ''' &lt;Q08-084-C6022-3&gt;42.10&lt;/Q08-084-C6022-3&gt;, with no attribute carrying the value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6022-3")> Public Property Q08084C60223() As Decimal
        Get
            Return Me.q08084C60223Field
        End Get
        Set
            Me.q08084C60223Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60223Specified As Boolean
        Get
            Return Me.q08084C60223FieldSpecified
        End Get
        Set
            Me.q08084C60223FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6022-4")> Public Property Q08084C60224() As Decimal
        Get
            Return Me.q08084C60224Field
        End Get
        Set
            ' XmlConvert adds no thousands separators. 1234567.89 is written as "1234567.89".
            Me.q08084C60224Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60224Specified As Boolean
        Get
            Return Me.q08084C60224FieldSpecified
        End Get
        Set
            Me.q08084C60224FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6022-5")> Public Property Q08084C60225() As Decimal
        Get
            Return Me.q08084C60225Field
        End Get
        Set
            ' Unlike the XML output, calling ToString on the amount follows the current culture.
            ' On a machine that uses a comma decimal separator, the displayed text can differ from
            ' the file text.
            Me.q08084C60225Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60225Specified As Boolean
        Get
            Return Me.q08084C60225FieldSpecified
        End Get
        Set
            Me.q08084C60225FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Reading is culture-independent as well. "1234.5" in the file parses to 1234.5 even where the
    ''' regional decimal separator is a comma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6022-6")> Public Property Q08084C60226() As Decimal
        Get
            Return Me.q08084C60226Field
        End Get
        Set
            Me.q08084C60226Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60226Specified As Boolean
        Get
            Return Me.q08084C60226FieldSpecified
        End Get
        Set
            Me.q08084C60226FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6022-7")> Public Property Q08084C60227() As Decimal
        Get
            Return Me.q08084C60227Field
        End Get
        Set
            ' XmlConvert.ToDecimal parses the same invariant form the serializer reads. CDec on a
            ' string follows the current culture instead, so the two need not agree for the same
            ' text.
            Me.q08084C60227Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60227Specified As Boolean
        Get
            Return Me.q08084C60227FieldSpecified
        End Get
        Set
            Me.q08084C60227FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6022-8")> Public Property Q08084C60228() As Decimal
        Get
            Return Me.q08084C60228Field
        End Get
        Set
            Me.q08084C60228Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60228Specified As Boolean
        Get
            Return Me.q08084C60228FieldSpecified
        End Get
        Set
            Me.q08084C60228FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Hyphens are legal inside XML names, and this name starts with a letter, so the attribute
    ''' string can serve directly as the element name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6022-9")> Public Property Q08084C60229() As Decimal
        Get
            Return Me.q08084C60229Field
        End Get
        Set
            Me.q08084C60229Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60229Specified As Boolean
        Get
            Return Me.q08084C60229FieldSpecified
        End Get
        Set
            Me.q08084C60229FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Q08084C602210 is element C6022-10, not element C6022-1 with a trailing zero. The attribute
    ''' string is what fixes the name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6022-10")> Public Property Q08084C602210() As Decimal
        Get
            Return Me.q08084C602210Field
        End Get
        Set
            ' On reading, a value with no digit before the point, such as ".5", is accepted as 0.5
            ' and written back as "0.5".
            Me.q08084C602210Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602210Specified As Boolean
        Get
            Return Me.q08084C602210FieldSpecified
        End Get
        Set
            Me.q08084C602210FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6022-11")> Public Property Q08084C602211() As Decimal
        Get
            Return Me.q08084C602211Field
        End Get
        Set
            Me.q08084C602211Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602211Specified As Boolean
        Get
            Return Me.q08084C602211FieldSpecified
        End Get
        Set
            Me.q08084C602211FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6022-12")> Public Property Q08084C602212() As Decimal
        Get
            Return Me.q08084C602212Field
        End Get
        Set
            Me.q08084C602212Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602212Specified As Boolean
        Get
            Return Me.q08084C602212FieldSpecified
        End Get
        Set
            Me.q08084C602212FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Deserialize builds a new object rather than updating an existing one. Amounts already held
    ''' in another instance are not merged with what the file contains.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6022-13")> Public Property Q08084C602213() As Decimal
        Get
            Return Me.q08084C602213Field
        End Get
        Set
            Me.q08084C602213Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602213Specified As Boolean
        Get
            Return Me.q08084C602213FieldSpecified
        End Get
        Set
            Me.q08084C602213FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6022-14")> Public Property Q08084C602214() As Decimal
        Get
            Return Me.q08084C602214Field
        End Get
        Set
            Me.q08084C602214Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602214Specified As Boolean
        Get
            Return Me.q08084C602214FieldSpecified
        End Get
        Set
            Me.q08084C602214FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6022-15")> Public Property Q08084C602215() As Decimal
        Get
            Return Me.q08084C602215Field
        End Get
        Set
            Me.q08084C602215Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602215Specified As Boolean
        Get
            Return Me.q08084C602215FieldSpecified
        End Get
        Set
            Me.q08084C602215FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The C6023 run begins here, numbered 1 to 15 with the same amount-and-flag layout.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6023-1")> Public Property Q08084C60231() As Decimal
        Get
            ' The getter and setter do nothing but access the field, so neither can throw for any
            ' Decimal value.
            Return Me.q08084C60231Field
        End Get
        Set
            Me.q08084C60231Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60231Specified As Boolean
        Get
            Return Me.q08084C60231FieldSpecified
        End Get
        Set
            Me.q08084C60231FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6023-2")> Public Property Q08084C60232() As Decimal
        Get
            Return Me.q08084C60232Field
        End Get
        Set
            ' The amount and its flag can be set in either order. The output depends only on their
            ' values at the moment Serialize runs.
            Me.q08084C60232Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60232Specified As Boolean
        Get
            Return Me.q08084C60232FieldSpecified
        End Get
        Set
            Me.q08084C60232FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' A caller that rounds with Math.Round before assigning gets the default midpoint rule, which
    ''' rounds to the even number: 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6023-3")> Public Property Q08084C60233() As Decimal
        Get
            Return Me.q08084C60233Field
        End Get
        Set
            Me.q08084C60233Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60233Specified As Boolean
        Get
            Return Me.q08084C60233FieldSpecified
        End Get
        Set
            Me.q08084C60233FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6023-4")> Public Property Q08084C60234() As Decimal
        Get
            Return Me.q08084C60234Field
        End Get
        Set
            ' Math.Round(value, 2) limits the decimal places but does not pad them. 1234.5 stays
            ' 1234.5 and is written as "1234.5", not "1234.50".
            Me.q08084C60234Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60234Specified As Boolean
        Get
            Return Me.q08084C60234FieldSpecified
        End Get
        Set
            Me.q08084C60234FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6023-5")> Public Property Q08084C60235() As Decimal
        Get
            Return Me.q08084C60235Field
        End Get
        Set
            Me.q08084C60235Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60235Specified As Boolean
        Get
            Return Me.q08084C60235FieldSpecified
        End Get
        Set
            Me.q08084C60235FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Amounts derived by division need not return to their start. (1 / 3) * 3 as Decimals gives
    ''' 0.9999999999999999999999999999, and that is the text written for C6023-6.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6023-6")> Public Property Q08084C60236() As Decimal
        Get
            Return Me.q08084C60236Field
        End Get
        Set
            Me.q08084C60236Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60236Specified As Boolean
        Get
            Return Me.q08084C60236FieldSpecified
        End Get
        Set
            Me.q08084C60236FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6023-7")> Public Property Q08084C60237() As Decimal
        Get
            Return Me.q08084C60237Field
        End Get
        Set
            Me.q08084C60237Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60237Specified As Boolean
        Get
            Return Me.q08084C60237FieldSpecified
        End Get
        Set
            Me.q08084C60237FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6023-8")> Public Property Q08084C60238() As Decimal
        Get
            Return Me.q08084C60238Field
        End Get
        Set
            Me.q08084C60238Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60238Specified As Boolean
        Get
            Return Me.q08084C60238FieldSpecified
        End Get
        Set
            Me.q08084C60238FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6023-9")> Public Property Q08084C60239() As Decimal
        Get
            Return Me.q08084C60239Field
        End Get
        Set
            Me.q08084C60239Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60239Specified As Boolean
        Get
            Return Me.q08084C60239FieldSpecified
        End Get
        Set
            Me.q08084C60239FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The two-digit suffix 10 follows 9 in the attribute string. In the property name, it simply
    ''' appends to the run number with nothing to separate them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6023-10")> Public Property Q08084C602310() As Decimal
        Get
            Return Me.q08084C602310Field
        End Get
        Set
            Me.q08084C602310Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602310Specified As Boolean
        Get
            Return Me.q08084C602310FieldSpecified
        End Get
        Set
            Me.q08084C602310FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6023-11")> Public Property Q08084C602311() As Decimal
        Get
            Return Me.q08084C602311Field
        End Get
        Set
            Me.q08084C602311Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602311Specified As Boolean
        Get
            Return Me.q08084C602311FieldSpecified
        End Get
        Set
            Me.q08084C602311FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6023-12")> Public Property Q08084C602312() As Decimal
        Get
            Return Me.q08084C602312Field
        End Get
        Set
            Me.q08084C602312Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602312Specified As Boolean
        Get
            Return Me.q08084C602312FieldSpecified
        End Get
        Set
            Me.q08084C602312FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6023-13")> Public Property Q08084C602313() As Decimal
        Get
            Return Me.q08084C602313Field
        End Get
        Set
            Me.q08084C602313Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602313Specified As Boolean
        Get
            Return Me.q08084C602313FieldSpecified
        End Get
        Set
            Me.q08084C602313FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6023-14")> Public Property Q08084C602314() As Decimal
        Get
            Return Me.q08084C602314Field
        End Get
        Set
            Me.q08084C602314Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602314Specified As Boolean
        Get
            Return Me.q08084C602314FieldSpecified
        End Get
        Set
            Me.q08084C602314FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6023-15")> Public Property Q08084C602315() As Decimal
        Get
            Return Me.q08084C602315Field
        End Get
        Set
            Me.q08084C602315Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602315Specified As Boolean
        Get
            Return Me.q08084C602315FieldSpecified
        End Get
        Set
            Me.q08084C602315FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The C6024 run begins here. It is the last run under the Q08-084 prefix and is numbered 1 to
    ''' 15.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6024-1")> Public Property Q08084C60241() As Decimal
        Get
            Return Me.q08084C60241Field
        End Get
        Set
            Me.q08084C60241Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60241Specified As Boolean
        Get
            Return Me.q08084C60241FieldSpecified
        End Get
        Set
            Me.q08084C60241FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6024-2")> Public Property Q08084C60242() As Decimal
        Get
            Return Me.q08084C60242Field
        End Get
        Set
            Me.q08084C60242Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60242Specified As Boolean
        Get
            Return Me.q08084C60242FieldSpecified
        End Get
        Set
            Me.q08084C60242FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6024-3")> Public Property Q08084C60243() As Decimal
        Get
            Return Me.q08084C60243Field
        End Get
        Set
            Me.q08084C60243Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60243Specified As Boolean
        Get
            Return Me.q08084C60243FieldSpecified
        End Get
        Set
            Me.q08084C60243FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6024-4")> Public Property Q08084C60244() As Decimal
        Get
            Return Me.q08084C60244Field
        End Get
        Set
            Me.q08084C60244Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60244Specified As Boolean
        Get
            Return Me.q08084C60244FieldSpecified
        End Get
        Set
            Me.q08084C60244FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6024-5")> Public Property Q08084C60245() As Decimal
        Get
            Return Me.q08084C60245Field
        End Get
        Set
            Me.q08084C60245Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60245Specified As Boolean
        Get
            Return Me.q08084C60245FieldSpecified
        End Get
        Set
            Me.q08084C60245FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6024-6")> Public Property Q08084C60246() As Decimal
        Get
            Return Me.q08084C60246Field
        End Get
        Set
            Me.q08084C60246Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60246Specified As Boolean
        Get
            Return Me.q08084C60246FieldSpecified
        End Get
        Set
            Me.q08084C60246FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6024-7")> Public Property Q08084C60247() As Decimal
        Get
            Return Me.q08084C60247Field
        End Get
        Set
            Me.q08084C60247Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60247Specified As Boolean
        Get
            Return Me.q08084C60247FieldSpecified
        End Get
        Set
            Me.q08084C60247FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' When Deserialize fails on one bad amount, the call throws and returns no object. The amounts
    ''' read before the bad element are not available to the caller.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6024-8")> Public Property Q08084C60248() As Decimal
        Get
            Return Me.q08084C60248Field
        End Get
        Set
            Me.q08084C60248Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60248Specified As Boolean
        Get
            Return Me.q08084C60248FieldSpecified
        End Get
        Set
            Me.q08084C60248FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6024-9")> Public Property Q08084C60249() As Decimal
        Get
            Return Me.q08084C60249Field
        End Get
        Set
            Me.q08084C60249Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C60249Specified As Boolean
        Get
            Return Me.q08084C60249FieldSpecified
        End Get
        Set
            Me.q08084C60249FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The InvalidOperationException from a failed read gives the line and position in the XML. Its
    ''' InnerException holds the FormatException or OverflowException raised by parsing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6024-10")> Public Property Q08084C602410() As Decimal
        Get
            Return Me.q08084C602410Field
        End Get
        Set
            Me.q08084C602410Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602410Specified As Boolean
        Get
            Return Me.q08084C602410FieldSpecified
        End Get
        Set
            Me.q08084C602410FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6024-11")> Public Property Q08084C602411() As Decimal
        Get
            Return Me.q08084C602411Field
        End Get
        Set
            Me.q08084C602411Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602411Specified As Boolean
        Get
            Return Me.q08084C602411FieldSpecified
        End Get
        Set
            Me.q08084C602411FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Multiplying by a Decimal with trailing zeros raises the scale. 1234.5 * 1.00 gives 1234.500,
    ''' which is written as "1234.500".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6024-12")> Public Property Q08084C602412() As Decimal
        Get
            Return Me.q08084C602412Field
        End Get
        Set
            Me.q08084C602412Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602412Specified As Boolean
        Get
            Return Me.q08084C602412FieldSpecified
        End Get
        Set
            Me.q08084C602412FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6024-13")> Public Property Q08084C602413() As Decimal
        Get
            Return Me.q08084C602413Field
        End Get
        Set
            Me.q08084C602413Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602413Specified As Boolean
        Get
            Return Me.q08084C602413FieldSpecified
        End Get
        Set
            Me.q08084C602413FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6024-14")> Public Property Q08084C602414() As Decimal
        Get
            Return Me.q08084C602414Field
        End Get
        Set
            Me.q08084C602414Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602414Specified As Boolean
        Get
            Return Me.q08084C602414FieldSpecified
        End Get
        Set
            Me.q08084C602414FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the last element under Q08-084. From here on, the element prefix becomes Q08-085.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6024-15")> Public Property Q08084C602415() As Decimal
        Get
            Return Me.q08084C602415Field
        End Get
        Set
            Me.q08084C602415Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08084C602415Specified As Boolean
        Get
            Return Me.q08084C602415FieldSpecified
        End Get
        Set
            Me.q08084C602415FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Under the Q08-085 prefix, each run is numbered only 1 to 5, not 1 to 15. Because these
    ''' suffixes are single digits, the property names here have no ambiguous endings.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6025-1")> Public Property Q08085C60251() As Decimal
        Get
            Return Me.q08085C60251Field
        End Get
        Set
            Me.q08085C60251Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Clearing a flag does not reset its amount. The amount stays in memory and appears in the
    ''' output again as soon as the flag is set back to True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08085C60251Specified As Boolean
        Get
            Return Me.q08085C60251FieldSpecified
        End Get
        Set
            Me.q08085C60251FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' On reading, text with a space inside the digits ("1 234"), a currency symbol ("$12") or
    ''' parentheses for a negative ("(12)") is rejected, and Deserialize fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6025-2")> Public Property Q08085C60252() As Decimal
        Get
            Return Me.q08085C60252Field
        End Get
        Set
            Me.q08085C60252Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08085C60252Specified As Boolean
        Get
            Return Me.q08085C60252FieldSpecified
        End Get
        Set
            Me.q08085C60252FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6025-3")> Public Property Q08085C60253() As Decimal
        Get
            Return Me.q08085C60253Field
        End Get
        Set
            Me.q08085C60253Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08085C60253Specified As Boolean
        Get
            Return Me.q08085C60253FieldSpecified
        End Get
        Set
            Me.q08085C60253FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6025-4")> Public Property Q08085C60254() As Decimal
        Get
            Return Me.q08085C60254Field
        End Get
        Set
            Me.q08085C60254Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08085C60254Specified As Boolean
        Get
            Return Me.q08085C60254FieldSpecified
        End Get
        Set
            Me.q08085C60254FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6025-5")> Public Property Q08085C60255() As Decimal
        Get
            Return Me.q08085C60255Field
        End Get
        Set
            Me.q08085C60255Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08085C60255Specified As Boolean
        Get
            Return Me.q08085C60255FieldSpecified
        End Get
        Set
            Me.q08085C60255FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The C6026 run begins here, also numbered 1 to 5. It is the last run in this part of the
    ''' class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6026-1")> Public Property Q08085C60261() As Decimal
        Get
            Return Me.q08085C60261Field
        End Get
        Set
            Me.q08085C60261Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08085C60261Specified As Boolean
        Get
            Return Me.q08085C60261FieldSpecified
        End Get
        Set
            Me.q08085C60261FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Serialize only reads these properties. Writing an object to XML changes neither amounts nor
    ''' flags, so the same object gives identical output each time as long as no setter runs between
    ''' calls.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6026-2")> Public Property Q08085C60262() As Decimal
        Get
            Return Me.q08085C60262Field
        End Get
        Set
            Me.q08085C60262Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08085C60262Specified As Boolean
        Get
            Return Me.q08085C60262FieldSpecified
        End Get
        Set
            Me.q08085C60262FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6026-3")> Public Property Q08085C60263() As Decimal
        Get
            Return Me.q08085C60263Field
        End Get
        Set
            Me.q08085C60263Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08085C60263Specified As Boolean
        Get
            Return Me.q08085C60263FieldSpecified
        End Get
        Set
            Me.q08085C60263FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6026-4")> Public Property Q08085C60264() As Decimal
        Get
            Return Me.q08085C60264Field
        End Get
        Set
            Me.q08085C60264Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08085C60264Specified As Boolean
        Get
            Return Me.q08085C60264FieldSpecified
        End Get
        Set
            Me.q08085C60264FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Serialize reads each amount at the moment it writes it. Changing C6026-5 afterwards does not
    ''' alter XML already written, and the next Serialize call picks up the new value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6026-5")> Public Property Q08085C60265() As Decimal
        Get
            Return Me.q08085C60265Field
        End Get
        Set
            Me.q08085C60265Field = Value
        End Set
    End Property

    ''' <summary>
    ''' The same rule holds for the final pair as for every other: the element is written only while
    ''' this flag is True, and after reading it is True only if the element was present in the file.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> Public Property Q08085C60265Specified As Boolean
        Get
            Return Me.q08085C60265FieldSpecified
        End Get
        Set
            Me.q08085C60265FieldSpecified = Value
        End Set
    End Property

End Class
