' Holds one block of cells of a tabular form as properties that XmlSerializer binds to XML,
' running from column 4 of row 3671 to column 1 of row 3686. Each cell is a value property, Long
' for column 1 and Decimal for the other columns, mapped to a hyphenated element name and paired
' with a Boolean Specified property. XmlSerializer reads the Specified property to decide whether
' to write the element, and sets it to True when it reads the element. Every accessor only reads
' or writes its own backing field, with no validation, rounding or cross-cell logic, so all rules
' live in the serializer and in the calling code. To put a cell into the XML, a caller assigns the
' value and sets its flag to True. To read a cell, it checks the flag before trusting the value.
Partial Public Class AnexoBType

    ''' <summary>
    ''' The element name holds hyphens, which a Visual Basic identifier cannot, so the XML name
    ''' lives only in this attribute. The property name can change without changing the XML, as long
    ''' as its Specified partner is renamed with it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3671-4")>
    Public Property Q062AB36714() As Decimal
        Get
            ' Decimal is a value type, so the getter returns a copy, and changing the returned
            ' number does nothing to this instance until it is assigned back through the setter. A
            ' compound statement such as cell.Q062AB36714 += 10D reads, adds and writes back, and
            ' it leaves the flag as it was.
            Return Me.q062AB36714Field
        End Get
        Set
            ' Assigning a value does not touch the matching Specified flag. A caller that fills in
            ' an amount must also set the flag to True, or the amount is silently dropped from the
            ' XML.
            Me.q062AB36714Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer pairs this flag with Q062AB36714 by the exact name plus "Specified". When the
    ''' flag is True the element is written, and when it is False the element is left out. On
    ''' reading, the serializer sets the flag to True when the element is present. If either name
    ''' changes on its own, the pairing is lost and the Decimal is written on every serialization,
    ''' zero or not.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36714Specified() As Boolean
        Get
            ' A Decimal cannot be Nothing, so a missing element reads back as 0 with this flag
            ' False. Code reading a return must test the flag to tell an empty cell from a
            ' declared zero.
            Return Me.q062AB36714FieldSpecified
        End Get
        Set
            ' Clearing the flag while leaving a value in the field keeps the old amount in memory
            ' but leaves it out of the output. Clearing the flag alone is enough to omit the
            ' element.
            Me.q062AB36714FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Column 5 of row 3671 has the same Decimal shape as column 4. On reading, XmlConvert accepts
    ''' a leading sign and a decimal point but no grouping separator or exponent. So 1234.56 loads,
    ''' while 1,234.56 or 1.2E3 make deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3671-5")>
    Public Property Q062AB36715() As Decimal
        Get
            ' The serializer formats the returned Decimal itself, and the text depends on the
            ' value's scale as well as its size. 10.25D + 0.25D yields 10.50 with two decimal
            ' places and is written as 10.50, while 10.5D is written as 10.5.
            Return Me.q062AB36715Field
        End Get
        Set
            ' Any Decimal is stored unchanged, whether negative, zero or carrying many decimal
            ' places. The result of 1D / 3D would be stored, and later written, with all 28 of its
            ' fractional digits.
            Me.q062AB36715Field = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean fields start False, so on a new AnexoBType none of these elements is written until
    ''' its flag is set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36715Specified() As Boolean
        Get
            ' The getter returns whatever the caller or the serializer last stored in the flag
            ' field. It does not look at whether the amount is non-zero.
            Return Me.q062AB36715FieldSpecified
        End Get
        Set
            ' Setting this flag to True without assigning a value writes the field's current
            ' content. On a new instance that content is 0, so the XML then shows an explicit zero
            ' for this cell.
            Me.q062AB36715FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Column 1 of each row is a Long, while columns 2 to 5 are Decimal. An element here holding a
    ''' fractional number, such as 1.5, makes deserialization fail instead of being rounded.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3672-1")>
    Public Property Q062AB36721() As Long
        Get
            ' The count comes back as a copy of a Long, whose range runs from -9223372036854775808
            ' to 9223372036854775807. The serializer writes it as plain digits with an optional
            ' minus sign and no grouping.
            Return Me.q062AB36721Field
        End Get
        Set
            ' Under Option Strict Off, assigning a Decimal here converts it with banker's
            ' rounding, so 2.5D stores 2 and 3.5D stores 4. Under Option Strict On the caller must
            ' convert explicitly, for example with CLng, which rounds the same way.
            Me.q062AB36721Field = value
        End Set
    End Property

    ''' <summary>
    ''' For a count the same rule holds: a missing element leaves 0 here and the flag False, so a
    ''' reported count of zero needs the flag set to True to appear in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36721Specified() As Boolean
        Get
            ' XmlConvert parses input text 007 as 7, and the getter then returns 7. A round trip
            ' therefore writes 7, and the original text of the element is not kept.
            Return Me.q062AB36721FieldSpecified
        End Get
        Set
            ' The XmlIgnore attribute on this property keeps the flag from becoming an element of
            ' its own. Without it, a Q062AB36721Specified element would be written next to the
            ' count.
            Me.q062AB36721FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal values are written and read through XmlConvert with the invariant culture. The
    ''' decimal separator in the XML is therefore always a period, whatever the machine's regional
    ''' settings, so 1234,56 typed under a comma locale becomes 1234.56.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3672-2")>
    Public Property Q062AB36722() As Decimal
        Get
            ' On a round trip a leading plus sign and leading zeros are dropped. Input text
            ' +010.50 is read as the Decimal 10.50, returned here, and written back as 10.50.
            Return Me.q062AB36722Field
        End Get
        Set
            ' Storing the amount does not touch Q062AB36722Specified. The amount and the flag can
            ' be assigned in either order, because neither is checked until serialization.
            Me.q062AB36722Field = value
        End Set
    End Property

    ''' <summary>
    ''' The pairing works because this property is public, is typed Boolean and carries the value
    ''' property's name plus Specified. The XmlIgnore attribute stops the serializer from treating
    ''' it as data while it still acts as the presence switch.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36722Specified() As Boolean
        Get
            Return Me.q062AB36722FieldSpecified
        End Get
        Set
            Me.q062AB36722FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer binds only properties it can both get and set. Removing the Set accessor of a
    ''' value property like this one would make the serializer skip that amount both when writing
    ''' and when reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3672-3")>
    Public Property Q062AB36723() As Decimal
        Get
            Return Me.q062AB36723Field
        End Get
        Set
            ' Assignment only copies the Decimal into the field. No event is raised and no other
            ' cell is recalculated, so any figure derived from this amount has to be updated by
            ' the caller.
            Me.q062AB36723Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36723Specified() As Boolean
        Get
            ' Code that totals row 3672 can test each flag and add only the amounts whose flags
            ' are True. With flags True, False, True, True for columns 2 to 5 and values 100, 0,
            ' 25.5 and 4, the sum is 129.5. The column whose flag is False adds nothing, whatever
            ' its field holds.
            Return Me.q062AB36723FieldSpecified
        End Get
        Set
            Me.q062AB36723FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element name in the attribute, not the property's place in the class, decides which
    ''' element this property binds to when reading. Moving the property within the class keeps that
    ''' binding.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3672-4")>
    Public Property Q062AB36724() As Decimal
        Get
            Return Me.q062AB36724Field
        End Get
        Set
            ' Rounding to cents before assignment has to handle midpoints. Math.Round(2.345D, 2)
            ' gives 2.34, because it rounds to even by default. Math.Round(2.345D, 2,
            ' MidpointRounding.AwayFromZero) gives 2.35.
            Me.q062AB36724Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36724Specified() As Boolean
        Get
            ' An empty element such as <Q062A-B3672-4/> in the input is not read as absent. Its
            ' empty text cannot be parsed as a Decimal, so deserialization fails instead of
            ' leaving this flag False.
            Return Me.q062AB36724FieldSpecified
        End Get
        Set
            Me.q062AB36724FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3672-5")>
    Public Property Q062AB36725() As Decimal
        Get
            Return Me.q062AB36725Field
        End Get
        Set
            ' The text is written from the Decimal and parsed back into a Decimal without passing
            ' through Double. Within Decimal's 28 to 29 significant digits, a round trip therefore
            ' adds no binary rounding.
            Me.q062AB36725Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36725Specified() As Boolean
        Get
            Return Me.q062AB36725FieldSpecified
        End Get
        Set
            Me.q062AB36725FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row 3673 repeats the row 3672 layout: a Long count in column 1 and Decimal amounts in
    ''' columns 2 to 5, each with its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3673-1")>
    Public Property Q062AB36731() As Long
        Get
            ' A Long count is read without any decimal point. Input text 12.0 is rejected even
            ' though it is numerically whole, while 12 loads and is written back as 12.
            Return Me.q062AB36731Field
        End Get
        Set
            ' An Integer widens to Long without an explicit conversion, so counts computed in
            ' Integer arithmetic can be assigned directly. An Integer computation that overflows
            ' does so before its result reaches this setter.
            Me.q062AB36731Field = value
        End Set
    End Property

    ''' <summary>
    ''' Each flag covers only its own element. Setting the count's flag does not cause the amounts
    ''' of the same row to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36731Specified() As Boolean
        Get
            Return Me.q062AB36731FieldSpecified
        End Get
        Set
            Me.q062AB36731FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3673-2")>
    Public Property Q062AB36732() As Decimal
        Get
            Return Me.q062AB36732Field
        End Get
        Set
            ' To copy this cell from another AnexoBType, copy both the value and
            ' Q062AB36732Specified. Copying the value alone leaves the target's flag as it was, so
            ' an amount copied onto a new object is not written.
            Me.q062AB36732Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36732Specified() As Boolean
        Get
            ' Returning the cell to the state of a new object takes two assignments: the amount
            ' back to 0 and this flag to False. Either assignment alone leaves the object
            ' different from a freshly created one.
            Return Me.q062AB36732FieldSpecified
        End Get
        Set
            Me.q062AB36732FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3673-3")>
    Public Property Q062AB36733() As Decimal
        Get
            ' Visual Basic names are not case sensitive, so the property Q062AB36733 and its field
            ' q062AB36733Field differ only by the Field suffix. A rename that dropped the suffix
            ' would make the two names collide.
            Return Me.q062AB36733Field
        End Get
        Set
            Me.q062AB36733Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36733Specified() As Boolean
        Get
            Return Me.q062AB36733FieldSpecified
        End Get
        Set
            ' Deriving the flag from the value, as in Q062AB36733Specified = (amount <> 0), drops
            ' declared zeros from the XML. A filled-in zero and an empty cell hold the same
            ' number.
            Me.q062AB36733FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3673-4")>
    Public Property Q062AB36734() As Decimal
        Get
            Return Me.q062AB36734Field
        End Get
        Set
            ' Filling a cell takes two separate field stores, one for the value and one for the
            ' flag, with no locking around them. An object still being filled on one thread is not
            ' in a consistent state for serializing on another.
            Me.q062AB36734Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36734Specified() As Boolean
        Get
            Return Me.q062AB36734FieldSpecified
        End Get
        Set
            Me.q062AB36734FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3673-5")>
    Public Property Q062AB36735() As Decimal
        Get
            Return Me.q062AB36735Field
        End Get
        Set
            ' A negative amount such as -1500.75 is written with a leading minus sign and read
            ' back with the same sign and scale.
            Me.q062AB36735Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36735Specified() As Boolean
        Get
            Return Me.q062AB36735FieldSpecified
        End Get
        Set
            Me.q062AB36735FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' In row 3674 the five flags are independent, so any subset of the row's columns can appear in
    ''' the XML, and a partly filled row is written exactly as flagged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3674-1")>
    Public Property Q062AB36741() As Long
        Get
            Return Me.q062AB36741Field
        End Get
        Set
            ' The field is Long, so values above 2147483647 fit here. Code that copies such a
            ' count into an Integer throws OverflowException under Visual Basic's default overflow
            ' checking.
            Me.q062AB36741Field = value
        End Set
    End Property

    ''' <summary>
    ''' A negative count is accepted by the Long type and serialized as written, because nothing in
    ''' these properties limits the range.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36741Specified() As Boolean
        Get
            Return Me.q062AB36741FieldSpecified
        End Get
        Set
            Me.q062AB36741FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3674-2")>
    Public Property Q062AB36742() As Decimal
        Get
            ' The getter has no side effects. The serializer or any caller may read it any number
            ' of times and gets the last stored amount each time.
            Return Me.q062AB36742Field
        End Get
        Set
            Me.q062AB36742Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36742Specified() As Boolean
        Get
            Return Me.q062AB36742FieldSpecified
        End Get
        Set
            ' When cells are filled from a source that may lack some entries, setting each flag in
            ' the same branch that assigns its value keeps the two in step. A flag set outside
            ' that branch publishes whatever the field already holds, often 0.
            Me.q062AB36742FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3674-3")>
    Public Property Q062AB36743() As Decimal
        Get
            Return Me.q062AB36743Field
        End Get
        Set
            ' Decimal keeps scale through arithmetic. 10.125D * 2D stores 20.250, which is written
            ' with three decimals, so the scale shows in the output as well as the magnitude.
            Me.q062AB36743Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36743Specified() As Boolean
        Get
            Return Me.q062AB36743FieldSpecified
        End Get
        Set
            Me.q062AB36743FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3674-4")>
    Public Property Q062AB36744() As Decimal
        Get
            Return Me.q062AB36744Field
        End Get
        Set
            ' Rounding never adds digits: Math.Round(7.1D, 2) leaves 7.1 with one decimal place.
            ' To get two decimals in the XML, the caller can raise the scale itself, since 7.1D +
            ' 0.00D gives 7.10.
            Me.q062AB36744Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36744Specified() As Boolean
        Get
            Return Me.q062AB36744FieldSpecified
        End Get
        Set
            Me.q062AB36744FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3674-5")>
    Public Property Q062AB36745() As Decimal
        Get
            Return Me.q062AB36745Field
        End Get
        Set
            Me.q062AB36745Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36745Specified() As Boolean
        Get
            Return Me.q062AB36745FieldSpecified
        End Get
        Set
            Me.q062AB36745FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row 3675 follows the same pattern. A count of 0 appears in the XML only when this flag is
    ''' True, and is otherwise absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3675-1")>
    Public Property Q062AB36751() As Long
        Get
            ' A count whose flag is False reads as 0. A comparison between counts of different
            ' rows, such as Q062AB36751 against Q062AB36741, therefore treats an absent cell as
            ' zero unless both flags are tested first.
            Return Me.q062AB36751Field
        End Get
        Set
            Me.q062AB36751Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36751Specified() As Boolean
        Get
            Return Me.q062AB36751FieldSpecified
        End Get
        Set
            Me.q062AB36751FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal amounts keep the sign and digits they are given. This class does no rounding, so any
    ''' rounding to cents has to happen before assignment.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3675-2")>
    Public Property Q062AB36752() As Decimal
        Get
            Return Me.q062AB36752Field
        End Get
        Set
            Me.q062AB36752Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36752Specified() As Boolean
        Get
            ' Decimal equality ignores scale, so 10.5D = 10.50D is True even though the two are
            ' written differently. A check for whether an amount changed does not notice a change
            ' of scale alone.
            Return Me.q062AB36752FieldSpecified
        End Get
        Set
            Me.q062AB36752FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3675-3")>
    Public Property Q062AB36753() As Decimal
        Get
            Return Me.q062AB36753Field
        End Get
        Set
            ' Input text 0.00 is stored as a zero with scale 2 and sets the flag True. Writing it
            ' back gives 0.00, not 0.
            Me.q062AB36753Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36753Specified() As Boolean
        Get
            Return Me.q062AB36753FieldSpecified
        End Get
        Set
            Me.q062AB36753FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3675-4")>
    Public Property Q062AB36754() As Decimal
        Get
            Return Me.q062AB36754Field
        End Get
        Set
            Me.q062AB36754Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36754Specified() As Boolean
        Get
            Return Me.q062AB36754FieldSpecified
        End Get
        Set
            Me.q062AB36754FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3675-5")>
    Public Property Q062AB36755() As Decimal
        Get
            Return Me.q062AB36755Field
        End Get
        Set
            Me.q062AB36755Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36755Specified() As Boolean
        Get
            Return Me.q062AB36755FieldSpecified
        End Get
        Set
            Me.q062AB36755FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row 3676: Long count in column 1, Decimal amounts in columns 2 to 5, with a flag for each.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3676-1")>
    Public Property Q062AB36761() As Long
        Get
            Return Me.q062AB36761Field
        End Get
        Set
            Me.q062AB36761Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36761Specified() As Boolean
        Get
            Return Me.q062AB36761FieldSpecified
        End Get
        Set
            Me.q062AB36761FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3676-2")>
    Public Property Q062AB36762() As Decimal
        Get
            Return Me.q062AB36762Field
        End Get
        Set
            ' Decimal.MaxValue, 79228162514264337593543950335, can be stored here. Its 29 digits
            ' are written with no exponent, which is the form the reader accepts.
            Me.q062AB36762Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36762Specified() As Boolean
        Get
            Return Me.q062AB36762FieldSpecified
        End Get
        Set
            Me.q062AB36762FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3676-3")>
    Public Property Q062AB36763() As Decimal
        Get
            Return Me.q062AB36763Field
        End Get
        Set
            ' Decimal arithmetic that goes past the type's range throws OverflowException in the
            ' caller. A value that has reached this setter is always a valid Decimal.
            Me.q062AB36763Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36763Specified() As Boolean
        Get
            Return Me.q062AB36763FieldSpecified
        End Get
        Set
            Me.q062AB36763FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3676-4")>
    Public Property Q062AB36764() As Decimal
        Get
            Return Me.q062AB36764Field
        End Get
        Set
            Me.q062AB36764Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36764Specified() As Boolean
        Get
            Return Me.q062AB36764FieldSpecified
        End Get
        Set
            Me.q062AB36764FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3676-5")>
    Public Property Q062AB36765() As Decimal
        Get
            Return Me.q062AB36765Field
        End Get
        Set
            Me.q062AB36765Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36765Specified() As Boolean
        Get
            Return Me.q062AB36765FieldSpecified
        End Get
        Set
            Me.q062AB36765FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row 3677 uses the same layout. When the XML is read back, the value and the flag are both
    ''' set from the element, so a round trip keeps the present and absent state of each cell.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3677-1")>
    Public Property Q062AB36771() As Long
        Get
            Return Me.q062AB36771Field
        End Get
        Set
            Me.q062AB36771Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36771Specified() As Boolean
        Get
            Return Me.q062AB36771FieldSpecified
        End Get
        Set
            Me.q062AB36771FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3677-2")>
    Public Property Q062AB36772() As Decimal
        Get
            Return Me.q062AB36772Field
        End Get
        Set
            ' Neighbouring names differ by a single digit, so a wrong pairing is easy to miss.
            ' Setting Q062AB36773Specified after assigning Q062AB36772 = 50D writes 0 for column 3
            ' and leaves the 50 out of the XML.
            Me.q062AB36772Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36772Specified() As Boolean
        Get
            Return Me.q062AB36772FieldSpecified
        End Get
        Set
            Me.q062AB36772FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3677-3")>
    Public Property Q062AB36773() As Decimal
        Get
            Return Me.q062AB36773Field
        End Get
        Set
            Me.q062AB36773Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36773Specified() As Boolean
        Get
            Return Me.q062AB36773FieldSpecified
        End Get
        Set
            Me.q062AB36773FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3677-4")>
    Public Property Q062AB36774() As Decimal
        Get
            Return Me.q062AB36774Field
        End Get
        Set
            Me.q062AB36774Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36774Specified() As Boolean
        Get
            Return Me.q062AB36774FieldSpecified
        End Get
        Set
            Me.q062AB36774FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3677-5")>
    Public Property Q062AB36775() As Decimal
        Get
            Return Me.q062AB36775Field
        End Get
        Set
            Me.q062AB36775Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36775Specified() As Boolean
        Get
            Return Me.q062AB36775FieldSpecified
        End Get
        Set
            Me.q062AB36775FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row 3678 follows the same pattern. Setting a value later does not reset a flag that
    ''' deserialization already set to True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3678-1")>
    Public Property Q062AB36781() As Long
        Get
            Return Me.q062AB36781Field
        End Get
        Set
            Me.q062AB36781Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36781Specified() As Boolean
        Get
            Return Me.q062AB36781FieldSpecified
        End Get
        Set
            Me.q062AB36781FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3678-2")>
    Public Property Q062AB36782() As Decimal
        Get
            Return Me.q062AB36782Field
        End Get
        Set
            ' Decimal has no NaN or infinity, so every stored amount has a finite text form.
            ' Writing this cell cannot fail because of its value.
            Me.q062AB36782Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36782Specified() As Boolean
        Get
            Return Me.q062AB36782FieldSpecified
        End Get
        Set
            Me.q062AB36782FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3678-3")>
    Public Property Q062AB36783() As Decimal
        Get
            Return Me.q062AB36783Field
        End Get
        Set
            Me.q062AB36783Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36783Specified() As Boolean
        Get
            Return Me.q062AB36783FieldSpecified
        End Get
        Set
            Me.q062AB36783FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3678-4")>
    Public Property Q062AB36784() As Decimal
        Get
            Return Me.q062AB36784Field
        End Get
        Set
            Me.q062AB36784Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36784Specified() As Boolean
        Get
            Return Me.q062AB36784FieldSpecified
        End Get
        Set
            Me.q062AB36784FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3678-5")>
    Public Property Q062AB36785() As Decimal
        Get
            Return Me.q062AB36785Field
        End Get
        Set
            Me.q062AB36785Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36785Specified() As Boolean
        Get
            Return Me.q062AB36785FieldSpecified
        End Get
        Set
            Me.q062AB36785FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row 3679: count in column 1, amounts in columns 2 to 5, each optional through its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3679-1")>
    Public Property Q062AB36791() As Long
        Get
            Return Me.q062AB36791Field
        End Get
        Set
            Me.q062AB36791Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36791Specified() As Boolean
        Get
            Return Me.q062AB36791FieldSpecified
        End Get
        Set
            Me.q062AB36791FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3679-2")>
    Public Property Q062AB36792() As Decimal
        Get
            Return Me.q062AB36792Field
        End Get
        Set
            ' Converting a Double or Single into this property with CDec throws OverflowException
            ' for NaN, for infinity and for values beyond the Decimal range. Such failures surface
            ' at assignment, not at serialization.
            Me.q062AB36792Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36792Specified() As Boolean
        Get
            Return Me.q062AB36792FieldSpecified
        End Get
        Set
            Me.q062AB36792FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3679-3")>
    Public Property Q062AB36793() As Decimal
        Get
            Return Me.q062AB36793Field
        End Get
        Set
            Me.q062AB36793Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36793Specified() As Boolean
        Get
            Return Me.q062AB36793FieldSpecified
        End Get
        Set
            Me.q062AB36793FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3679-4")>
    Public Property Q062AB36794() As Decimal
        Get
            Return Me.q062AB36794Field
        End Get
        Set
            Me.q062AB36794Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36794Specified() As Boolean
        Get
            Return Me.q062AB36794FieldSpecified
        End Get
        Set
            Me.q062AB36794FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3679-5")>
    Public Property Q062AB36795() As Decimal
        Get
            Return Me.q062AB36795Field
        End Get
        Set
            Me.q062AB36795Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36795Specified() As Boolean
        Get
            Return Me.q062AB36795FieldSpecified
        End Get
        Set
            Me.q062AB36795FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row 3680 uses the same layout. The element name holds the row and column as the last two
    ''' hyphen-separated parts, so Q062A-B3680-3 is row 3680, column 3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3680-1")>
    Public Property Q062AB36801() As Long
        Get
            Return Me.q062AB36801Field
        End Get
        Set
            Me.q062AB36801Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36801Specified() As Boolean
        Get
            Return Me.q062AB36801FieldSpecified
        End Get
        Set
            Me.q062AB36801FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Property names join the four-digit row and the one-digit column. Q062AB36802 is row 3680,
    ''' column 2, not row 36802, so code that looks up a cell by name has to build it from both
    ''' parts.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3680-2")>
    Public Property Q062AB36802() As Decimal
        Get
            Return Me.q062AB36802Field
        End Get
        Set
            Me.q062AB36802Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36802Specified() As Boolean
        Get
            Return Me.q062AB36802FieldSpecified
        End Get
        Set
            Me.q062AB36802FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3680-3")>
    Public Property Q062AB36803() As Decimal
        Get
            Return Me.q062AB36803Field
        End Get
        Set
            Me.q062AB36803Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36803Specified() As Boolean
        Get
            Return Me.q062AB36803FieldSpecified
        End Get
        Set
            Me.q062AB36803FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3680-4")>
    Public Property Q062AB36804() As Decimal
        Get
            Return Me.q062AB36804Field
        End Get
        Set
            Me.q062AB36804Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36804Specified() As Boolean
        Get
            Return Me.q062AB36804FieldSpecified
        End Get
        Set
            Me.q062AB36804FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3680-5")>
    Public Property Q062AB36805() As Decimal
        Get
            Return Me.q062AB36805Field
        End Get
        Set
            Me.q062AB36805Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36805Specified() As Boolean
        Get
            Return Me.q062AB36805FieldSpecified
        End Get
        Set
            Me.q062AB36805FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row 3681 follows the same pattern. When adding or renaming a property in this block, copy
    ''' the attribute text exactly, because the element name is matched character for character when
    ''' reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3681-1")>
    Public Property Q062AB36811() As Long
        Get
            Return Me.q062AB36811Field
        End Get
        Set
            Me.q062AB36811Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36811Specified() As Boolean
        Get
            Return Me.q062AB36811FieldSpecified
        End Get
        Set
            Me.q062AB36811FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' By default, XmlSerializer skips input elements it does not recognise and raises its
    ''' unknown-node events instead of failing. An element whose name differs by case or by a
    ''' look-alike dash character is passed over, and this cell stays absent with its flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3681-2")>
    Public Property Q062AB36812() As Decimal
        Get
            Return Me.q062AB36812Field
        End Get
        Set
            Me.q062AB36812Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36812Specified() As Boolean
        Get
            Return Me.q062AB36812FieldSpecified
        End Get
        Set
            Me.q062AB36812FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3681-3")>
    Public Property Q062AB36813() As Decimal
        Get
            Return Me.q062AB36813Field
        End Get
        Set
            Me.q062AB36813Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36813Specified() As Boolean
        Get
            Return Me.q062AB36813FieldSpecified
        End Get
        Set
            Me.q062AB36813FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3681-4")>
    Public Property Q062AB36814() As Decimal
        Get
            Return Me.q062AB36814Field
        End Get
        Set
            Me.q062AB36814Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36814Specified() As Boolean
        Get
            Return Me.q062AB36814FieldSpecified
        End Get
        Set
            Me.q062AB36814FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3681-5")>
    Public Property Q062AB36815() As Decimal
        Get
            Return Me.q062AB36815Field
        End Get
        Set
            Me.q062AB36815Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36815Specified() As Boolean
        Get
            Return Me.q062AB36815FieldSpecified
        End Get
        Set
            Me.q062AB36815FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row 3682: Long in column 1, Decimal in columns 2 to 5, each paired with a Specified flag
    ''' that must move with it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3682-1")>
    Public Property Q062AB36821() As Long
        Get
            Return Me.q062AB36821Field
        End Get
        Set
            Me.q062AB36821Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36821Specified() As Boolean
        Get
            Return Me.q062AB36821FieldSpecified
        End Get
        Set
            Me.q062AB36821FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Giving two properties the same element name makes the XmlSerializer constructor throw
    ''' InvalidOperationException for this type. A copied attribute that was not edited for its new
    ''' row or column is reported when the serializer is built, not when it is used.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3682-2")>
    Public Property Q062AB36822() As Decimal
        Get
            Return Me.q062AB36822Field
        End Get
        Set
            Me.q062AB36822Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36822Specified() As Boolean
        Get
            Return Me.q062AB36822FieldSpecified
        End Get
        Set
            Me.q062AB36822FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3682-3")>
    Public Property Q062AB36823() As Decimal
        Get
            Return Me.q062AB36823Field
        End Get
        Set
            Me.q062AB36823Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36823Specified() As Boolean
        Get
            Return Me.q062AB36823FieldSpecified
        End Get
        Set
            Me.q062AB36823FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3682-4")>
    Public Property Q062AB36824() As Decimal
        Get
            Return Me.q062AB36824Field
        End Get
        Set
            Me.q062AB36824Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36824Specified() As Boolean
        Get
            Return Me.q062AB36824FieldSpecified
        End Get
        Set
            Me.q062AB36824FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3682-5")>
    Public Property Q062AB36825() As Decimal
        Get
            Return Me.q062AB36825Field
        End Get
        Set
            Me.q062AB36825Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36825Specified() As Boolean
        Get
            Return Me.q062AB36825FieldSpecified
        End Get
        Set
            Me.q062AB36825FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row 3683 uses the same layout. A column-1 value outside the Long range in the XML makes
    ''' deserialization fail and is never clamped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3683-1")>
    Public Property Q062AB36831() As Long
        Get
            Return Me.q062AB36831Field
        End Get
        Set
            Me.q062AB36831Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36831Specified() As Boolean
        Get
            Return Me.q062AB36831FieldSpecified
        End Get
        Set
            Me.q062AB36831FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3683-2")>
    Public Property Q062AB36832() As Decimal
        Get
            ' A test such as amount = 0D is also True for 0.00, and it says nothing about
            ' presence. Only the flag separates a declared zero from a cell the input never held.
            Return Me.q062AB36832Field
        End Get
        Set
            Me.q062AB36832Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36832Specified() As Boolean
        Get
            Return Me.q062AB36832FieldSpecified
        End Get
        Set
            Me.q062AB36832FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3683-3")>
    Public Property Q062AB36833() As Decimal
        Get
            Return Me.q062AB36833Field
        End Get
        Set
            Me.q062AB36833Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36833Specified() As Boolean
        Get
            Return Me.q062AB36833FieldSpecified
        End Get
        Set
            Me.q062AB36833FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3683-4")>
    Public Property Q062AB36834() As Decimal
        Get
            Return Me.q062AB36834Field
        End Get
        Set
            Me.q062AB36834Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36834Specified() As Boolean
        Get
            Return Me.q062AB36834FieldSpecified
        End Get
        Set
            Me.q062AB36834FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3683-5")>
    Public Property Q062AB36835() As Decimal
        Get
            Return Me.q062AB36835Field
        End Get
        Set
            Me.q062AB36835Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36835Specified() As Boolean
        Get
            Return Me.q062AB36835FieldSpecified
        End Get
        Set
            Me.q062AB36835FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row 3684 follows the same pattern. Leaving every flag of a row False omits the whole row
    ''' from the XML, with no empty elements written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3684-1")>
    Public Property Q062AB36841() As Long
        Get
            ' A row with no elements in the input reads back as 0 from all five value getters and
            ' False from all five flags. That is the same state as on a new object.
            Return Me.q062AB36841Field
        End Get
        Set
            Me.q062AB36841Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36841Specified() As Boolean
        Get
            Return Me.q062AB36841FieldSpecified
        End Get
        Set
            Me.q062AB36841FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3684-2")>
    Public Property Q062AB36842() As Decimal
        Get
            Return Me.q062AB36842Field
        End Get
        Set
            Me.q062AB36842Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36842Specified() As Boolean
        Get
            Return Me.q062AB36842FieldSpecified
        End Get
        Set
            Me.q062AB36842FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3684-3")>
    Public Property Q062AB36843() As Decimal
        Get
            Return Me.q062AB36843Field
        End Get
        Set
            Me.q062AB36843Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36843Specified() As Boolean
        Get
            Return Me.q062AB36843FieldSpecified
        End Get
        Set
            Me.q062AB36843FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3684-4")>
    Public Property Q062AB36844() As Decimal
        Get
            Return Me.q062AB36844Field
        End Get
        Set
            Me.q062AB36844Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36844Specified() As Boolean
        Get
            Return Me.q062AB36844FieldSpecified
        End Get
        Set
            Me.q062AB36844FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3684-5")>
    Public Property Q062AB36845() As Decimal
        Get
            Return Me.q062AB36845Field
        End Get
        Set
            Me.q062AB36845Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36845Specified() As Boolean
        Get
            Return Me.q062AB36845FieldSpecified
        End Get
        Set
            Me.q062AB36845FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row 3685: count in column 1 and amounts in columns 2 to 5, with the same pairing rule for
    ''' each.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3685-1")>
    Public Property Q062AB36851() As Long
        Get
            Return Me.q062AB36851Field
        End Get
        Set
            ' A Long cannot hold Nothing. Assigning the literal Nothing here stores 0, so an
            ' absent count from the caller's data has to be expressed by leaving the flag False.
            Me.q062AB36851Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36851Specified() As Boolean
        Get
            Return Me.q062AB36851FieldSpecified
        End Get
        Set
            Me.q062AB36851FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3685-2")>
    Public Property Q062AB36852() As Decimal
        Get
            Return Me.q062AB36852Field
        End Get
        Set
            Me.q062AB36852Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36852Specified() As Boolean
        Get
            Return Me.q062AB36852FieldSpecified
        End Get
        Set
            Me.q062AB36852FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3685-3")>
    Public Property Q062AB36853() As Decimal
        Get
            Return Me.q062AB36853Field
        End Get
        Set
            Me.q062AB36853Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36853Specified() As Boolean
        Get
            Return Me.q062AB36853FieldSpecified
        End Get
        Set
            Me.q062AB36853FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3685-4")>
    Public Property Q062AB36854() As Decimal
        Get
            Return Me.q062AB36854Field
        End Get
        Set
            Me.q062AB36854Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36854Specified() As Boolean
        Get
            Return Me.q062AB36854FieldSpecified
        End Get
        Set
            Me.q062AB36854FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3685-5")>
    Public Property Q062AB36855() As Decimal
        Get
            Return Me.q062AB36855Field
        End Get
        Set
            Me.q062AB36855Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36855Specified() As Boolean
        Get
            Return Me.q062AB36855FieldSpecified
        End Get
        Set
            Me.q062AB36855FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row 3686 begins here with its Long count in column 1, paired with its flag like the rows
    ''' above.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3686-1")>
    Public Property Q062AB36861() As Long
        Get
            Return Me.q062AB36861Field
        End Get
        Set
            ' The full Long range survives a round trip. -9223372036854775808 is stored, written
            ' as those 20 characters, and read back as the same value.
            Me.q062AB36861Field = value
        End Set
    End Property

    ''' <summary>
    ''' As with the other counts, this flag alone decides whether Q062A-B3686-1 is written. The Long
    ''' value has no effect on that.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36861Specified() As Boolean
        Get
            Return Me.q062AB36861FieldSpecified
        End Get
        Set
            Me.q062AB36861FieldSpecified = value
        End Set
    End Property
End Class
