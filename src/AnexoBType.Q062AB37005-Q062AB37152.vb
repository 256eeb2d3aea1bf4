' Holds, for XmlSerializer, the numeric items whose elements run from "Q062A-B3700-5" to
' "Q062A-B3715-2", each as a value property paired with a Boolean Specified property. When an
' object is written, the serializer checks each flag and writes the matching value only when the
' flag is True. When a file is read, it fills in the value and sets the flag for every element it
' finds. The properties only store and return what they are given, with no checks, rounding or
' links between items, so every rule about ranges, signs, rounding and which items belong together
' rests with the code that fills the object.
Partial Public Class AnexoBType

    ''' <summary>
    ''' Each value property is paired with a Boolean of the same name plus "Specified".
    ''' XmlSerializer writes the element only when that flag is True, so a value with its flag False
    ''' never reaches the XML file. The element name is given explicitly because the hyphens in it
    ''' cannot appear in a Visual Basic identifier. Changing this string changes the XML element
    ''' name, while renaming the property does not.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3700-5")>
    Public Property Q062AB37005() As Decimal
        Get
            ' This returns the stored amount even when Q062AB37005Specified is False. A default of
            ' 0 therefore looks the same as a field that was never set, so callers must read the
            ' flag to tell the two apart.
            Return Me.q062AB37005Field
        End Get
        Set(value As Decimal)
            ' Setting the value leaves the flag unchanged. Unless Q062AB37005Specified is also set
            ' to True, even a nonzero amount is left out of the output without any error.
            Me.q062AB37005Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag from being written as an element of its own. The serializer still
    ''' pairs it with Q062AB37005 through the exact name suffix "Specified", so renaming either
    ''' property breaks the pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37005Specified() As Boolean
        Get
            ' After XmlSerializer reads a file, this is True only when the element was present in
            ' the input. That is how an element missing from the file is told apart from one
            ' holding 0.
            Return Me.q062AB37005FieldSpecified
        End Get
        Set(value As Boolean)
            ' True with a value of 0 writes the element containing "0". False omits the element
            ' whatever the value is.
            Me.q062AB37005FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Item -1 of every row is a Long, unlike items -2 to -5, which are Decimal. It is written as
    ''' digits with no decimal point, and an input file holding a fraction such as "12.5" here makes
    ''' deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3701-1")>
    Public Property Q062AB37011() As Long
        Get
            ' The range is that of Long, up to 9,223,372,036,854,775,807. Nothing here rejects
            ' negative values.
            Return Me.q062AB37011Field
        End Get
        Set(value As Long)
            ' No check happens in the setter, so any Long is accepted as given. Range or sign
            ' rules have to be applied before the value is stored.
            Me.q062AB37011Field = value
        End Set
    End Property

    ''' <summary>
    ''' Like every flag in this class, this starts False, so a freshly built object writes none of
    ''' these elements until the flags are set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37011Specified() As Boolean
        Get
            ' During a write the serializer reads this flag first and looks at Q062AB37011 only
            ' when it is True, so a stale Long left in the value does no harm while the flag stays
            ' False.
            Return Me.q062AB37011FieldSpecified
        End Get
        Set(value As Boolean)
            ' On read, a number past the Long range, such as 9223372036854775808, makes
            ' Deserialize throw an InvalidOperationException that wraps an OverflowException, so
            ' no half-filled object is returned to the caller.
            Me.q062AB37011FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimals are written in the invariant culture, so the separator is always a point whatever
    ''' the machine's regional settings. The scale is kept: 1500.70 is written as "1500.70", not
    ''' "1500.7".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3701-2")>
    Public Property Q062AB37012() As Decimal
        Get
            ' The getter rounds nothing. The element carries whatever scale the caller stored, so
            ' rounding to cents has to happen before assignment.
            Return Me.q062AB37012Field
        End Get
        Set(value As Decimal)
            ' Decimal holds 28 to 29 significant digits. Amounts are stored exactly, with none of
            ' the binary rounding that Double would bring.
            Me.q062AB37012Field = value
        End Set
    End Property

    ''' <summary>
    ''' Reading an element written with a comma as the separator, such as "1500,70", fails, because
    ''' the serializer parses only the invariant format.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37012Specified() As Boolean
        Get
            ' Flag and value are both read only when Serialize runs, so assigning the amount after
            ' raising the flag still writes the new amount; the order of the two assignments does
            ' not matter.
            Return Me.q062AB37012FieldSpecified
        End Get
        Set(value As Boolean)
            ' With this False, assigning 1500.70 to Q062AB37012 produces no Q062A-B3701-2 element
            ' at all; with it True, the same value produces the element with that text.
            Me.q062AB37012FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element names follow "Q062A-B37rr-c" and map to property names with the hyphens dropped:
    ''' "Q062A-B3701-3" becomes Q062AB37013. Rows run 01 to 15 and items 1 to 5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3701-3")>
    Public Property Q062AB37013() As Decimal
        Get
            ' Equal amounts can be written differently: 100D = 100.00D is True in Visual Basic,
            ' yet one is written as "100" and the other as "100.00", so output compared as text
            ' must match scale as well as value.
            Return Me.q062AB37013Field
        End Get
        Set(value As Decimal)
            ' A product keeps the sum of its operands' scales, so storing 1.5D * 2.00D stores
            ' 3.000, written as "3.000"; Math.Round(result, 2) before assignment brings it down to
            ' "3.00".
            Me.q062AB37013Field = value
        End Set
    End Property

    ''' <summary>
    ''' Like every Specified property, this one is linked to its value only by name, here to
    ''' Q062AB37013; the two share no code, so each has to be set on its own.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37013Specified() As Boolean
        Get
            Return Me.q062AB37013FieldSpecified
        End Get
        Set(value As Boolean)
            ' An empty element such as <Q062A-B3701-3/> cannot be read, because Decimal parsing
            ' rejects an empty string; an item with no amount has to be omitted by leaving this
            ' False, not written empty.
            Me.q062AB37013FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Items -2 to -5 of a row share one pattern. Each is a Decimal with its own flag, and one can
    ''' be written without the others.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3701-4")>
    Public Property Q062AB37014() As Decimal
        Get
            ' A quotient keeps every digit Decimal can hold: storing 10D / 3D stores
            ' 3.3333333333333333333333333333, and all of those digits are written unless the value
            ' is rounded before assignment.
            Return Me.q062AB37014Field
        End Get
        Set(value As Decimal)
            ' Math.Round on a Decimal rounds half to even by default, so Math.Round(2.345D, 2)
            ' gives 2.34 while Math.Round(2.355D, 2) gives 2.36; passing
            ' MidpointRounding.AwayFromZero makes 2.345 become 2.35.
            Me.q062AB37014Field = value
        End Set
    End Property

    ''' <summary>
    ''' XML names are matched exactly, case included, so an input element spelled "q062a-b3701-4"
    ''' does not bind to Q062AB37014 and this flag stays False after the read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37014Specified() As Boolean
        Get
            ' The serializer skips elements it does not recognise and raises its UnknownElement
            ' event rather than failing, so a misspelled name in a file shows up only as this flag
            ' remaining False.
            Return Me.q062AB37014FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this False after a read keeps the value read in but drops the element from
            ' the next write, so the item can be brought back later just by setting the flag True
            ' again.
            Me.q062AB37014FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each item has its own flag, so a row may be written in part. For example, item -5 alone can
    ''' appear while -1 to -4 stay omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3701-5")>
    Public Property Q062AB37015() As Decimal
        Get
            ' Math.Round never adds digits: Math.Round(2.3D, 2) stays 2.3 and is written as "2.3",
            ' so two fixed places in the output need a value that already has scale 2, such as
            ' 2.30D.
            Return Me.q062AB37015Field
        End Get
        Set(value As Decimal)
            ' On input the Decimal text may carry a sign, a point and surrounding white space, but
            ' an exponent such as "1E3" or a grouping separator as in "1,500.70" makes
            ' deserialization throw.
            Me.q062AB37015Field = value
        End Set
    End Property

    ''' <summary>
    ''' When written, this last item of row 3701 follows whichever of items -1 to -4 have their
    ''' flags True; items with False flags leave no gap or placeholder in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37015Specified() As Boolean
        Get
            Return Me.q062AB37015FieldSpecified
        End Get
        Set(value As Boolean)
            ' With all five flags of row 3701 False the row adds nothing to the file; with all
            ' five True it adds five elements in the order -1, -2, -3, -4, -5.
            Me.q062AB37015FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row 3702 starts with a Long item again, following the same layout as row 3701.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3702-1")>
    Public Property Q062AB37021() As Long
        Get
            ' Under Option Strict On a Decimal must be converted explicitly before it is stored
            ' here, and CLng rounds half to even: CLng(12.5D) stores 12 and CLng(13.5D) stores 14,
            ' leaving no trace of the fraction.
            Return Me.q062AB37021Field
        End Get
        Set(value As Long)
            ' CLng of a Decimal above 9,223,372,036,854,775,807, such as 10000000000000000000D,
            ' throws an OverflowException before the setter is reached, so an out-of-range amount
            ' never lands in this field.
            Me.q062AB37021Field = value
        End Set
    End Property

    ''' <summary>
    ''' A negative Long such as -42 is written as "-42". On input, Long parsing also accepts a
    ''' leading plus sign and surrounding white space, so " +42 " reads back as 42.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37021Specified() As Boolean
        Get
            Return Me.q062AB37021FieldSpecified
        End Get
        Set(value As Boolean)
            ' A read starts from a newly built object, so each item whose element is absent from
            ' the file keeps 0 and False, and only the items present get their values and flags
            ' set.
            Me.q062AB37021FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3702-2")>
    Public Property Q062AB37022() As Decimal
        Get
            ' Decimal is a value type, so the caller gets its own copy; changing the returned
            ' number leaves this item untouched, and an update has to go back through the setter.
            Return Me.q062AB37022Field
        End Get
        Set(value As Decimal)
            ' A sum keeps the larger scale of its operands: 1.5D + 0.25D stores 1.75, and 1D +
            ' 0.00D stores 1.00, written as "1.00".
            Me.q062AB37022Field = value
        End Set
    End Property

    ''' <summary>
    ''' Copying this item to another instance takes both Q062AB37022 and this flag; copying only the
    ''' value leaves the target's flag as it was, so the element may be missing, or may appear
    ''' although the source had it off.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37022Specified() As Boolean
        Get
            Return Me.q062AB37022FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37022FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Both accessors of each value property must stay public, because XmlSerializer passes over a
    ''' property it cannot write back; removing a Set would drop this element from both reading and
    ''' writing without any compile error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3702-3")>
    Public Property Q062AB37023() As Decimal
        Get
            Return Me.q062AB37023Field
        End Get
        Set(value As Decimal)
            ' The setter keeps the scale it is given, so a value read from "7.50" is stored with
            ' scale 2 and written back as "7.50", and a file passed through read and write keeps
            ' its amounts in the same form.
            Me.q062AB37023Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37023Specified() As Boolean
        Get
            Return Me.q062AB37023FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37023FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Totals across items need the flags too: adding Q062AB37024 to a sum while its flag is False
    ''' adds the stored number, which is 0 after a read but may be an old amount on a reused
    ''' instance.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3702-4")>
    Public Property Q062AB37024() As Decimal
        Get
            Return Me.q062AB37024Field
        End Get
        Set(value As Decimal)
            Me.q062AB37024Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37024Specified() As Boolean
        Get
            Return Me.q062AB37024FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37024FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3702-5")>
    Public Property Q062AB37025() As Decimal
        Get
            ' Reading keeps trailing zeros from the text, so an input of "0.000" yields a zero
            ' with scale 3, which is written out again as "0.000" rather than "0".
            Return Me.q062AB37025Field
        End Get
        Set(value As Decimal)
            ' A zero with scale, such as 0.00D, still equals 0 when compared, so the stored number
            ' cannot show whether an amount was supplied; only the flag records that.
            Me.q062AB37025Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37025Specified() As Boolean
        Get
            Return Me.q062AB37025FieldSpecified
        End Get
        Set(value As Boolean)
            ' Row 3702 ends here. When both flags are True, Q062A-B3703-1 comes right after
            ' Q062A-B3702-5, and when some flags are False the next flagged element follows
            ' directly.
            Me.q062AB37025FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Without an Order argument on the attribute, XmlSerializer writes elements in member
    ''' declaration order. Moving a property block therefore moves its element within the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3703-1")>
    Public Property Q062AB37031() As Long
        Get
            ' Long output uses no grouping and no plus sign, so 1234567 is written as "1234567" on
            ' every machine, whatever its regional settings.
            Return Me.q062AB37031Field
        End Get
        Set(value As Long)
            Me.q062AB37031Field = value
        End Set
    End Property

    ''' <summary>
    ''' Raising this flag while Q062AB37031 still holds a number from earlier work writes that
    ''' number, so when an object is reused, each flag change and its value assignment belong
    ''' together.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37031Specified() As Boolean
        Get
            Return Me.q062AB37031FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37031FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element text comes from Decimal formatting because the property is Decimal; as a Double,
    ''' the sum 0.1 + 0.2 would be written as "0.30000000000000004", while 0.1D + 0.2D is written as
    ''' "0.3".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3703-2")>
    Public Property Q062AB37032() As Decimal
        Get
            Return Me.q062AB37032Field
        End Get
        Set(value As Decimal)
            Me.q062AB37032Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37032Specified() As Boolean
        Get
            Return Me.q062AB37032FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37032FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3703-3")>
    Public Property Q062AB37033() As Decimal
        Get
            ' Widening a Long to Decimal is exact, so comparing this row's -1 item with its
            ' Decimal items, as in CDec(Q062AB37031) > Q062AB37033, loses nothing even at the Long
            ' maximum.
            Return Me.q062AB37033Field
        End Get
        Set(value As Decimal)
            Me.q062AB37033Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37033Specified() As Boolean
        Get
            Return Me.q062AB37033FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37033FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3703-4")>
    Public Property Q062AB37034() As Decimal
        Get
            Return Me.q062AB37034Field
        End Get
        Set(value As Decimal)
            ' Adding Decimals can overflow: Decimal.MaxValue, 79228162514264337593543950335, plus
            ' 1 throws an OverflowException, so a total built from several items fails before any
            ' value reaches this setter.
            Me.q062AB37034Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37034Specified() As Boolean
        Get
            Return Me.q062AB37034FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37034FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3703-5")>
    Public Property Q062AB37035() As Decimal
        Get
            Return Me.q062AB37035Field
        End Get
        Set(value As Decimal)
            ' Decimal.MaxValue is written in full as "79228162514264337593543950335", so element
            ' text can run to 29 digits plus a sign and a point, and a reader of the file has to
            ' allow for that length.
            Me.q062AB37035Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37035Specified() As Boolean
        Get
            Return Me.q062AB37035FieldSpecified
        End Get
        Set(value As Boolean)
            ' Row 3703 closes here. Its five flags are independent Booleans, so the row can be
            ' written whole, in part or not at all.
            Me.q062AB37035FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The same Long-then-four-Decimals layout continues through every row. Property names end in
    ''' the row's last two digits followed by the item digit.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3704-1")>
    Public Property Q062AB37041() As Long
        Get
            ' Long arithmetic is checked by default in Visual Basic: Long.MaxValue + 1 throws an
            ' OverflowException, so a -1 item computed from others fails loudly instead of
            ' wrapping to a negative number.
            Return Me.q062AB37041Field
        End Get
        Set(value As Long)
            Me.q062AB37041Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37041Specified() As Boolean
        Get
            Return Me.q062AB37041FieldSpecified
        End Get
        Set(value As Boolean)
            ' A flag can be set from a condition in one step, for example Q062AB37041Specified =
            ' (Q062AB37041 <> 0), which writes the item only when it is nonzero and leaves zero
            ' amounts out of the file.
            Me.q062AB37041FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3704-2")>
    Public Property Q062AB37042() As Decimal
        Get
            Return Me.q062AB37042Field
        End Get
        Set(value As Decimal)
            Me.q062AB37042Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37042Specified() As Boolean
        Get
            Return Me.q062AB37042FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37042FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3704-3")>
    Public Property Q062AB37043() As Decimal
        Get
            Return Me.q062AB37043Field
        End Get
        Set(value As Decimal)
            ' No item in the row is computed from another; any total or relation between
            ' Q062AB37043 and its neighbours has to be worked out and assigned by the caller.
            Me.q062AB37043Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37043Specified() As Boolean
        Get
            Return Me.q062AB37043FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37043FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3704-4")>
    Public Property Q062AB37044() As Decimal
        Get
            Return Me.q062AB37044Field
        End Get
        Set(value As Decimal)
            ' A value read from a file keeps the exact digits of the element text, so "1500.7" and
            ' "1500.70" read into equal numbers but are each written back in their own form.
            Me.q062AB37044Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37044Specified() As Boolean
        Get
            Return Me.q062AB37044FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37044FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3704-5")>
    Public Property Q062AB37045() As Decimal
        Get
            Return Me.q062AB37045Field
        End Get
        Set(value As Decimal)
            Me.q062AB37045Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37045Specified() As Boolean
        Get
            Return Me.q062AB37045FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37045FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this row's values while leaving every flag False writes none of the row's elements.
    ''' This behaves the same as never assigning them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3705-1")>
    Public Property Q062AB37051() As Long
        Get
            ' Reading a Long never rounds: text "7" gives 7, while "7.0" fails like any other
            ' fraction, so files written by other tools must use plain digits for every -1 item.
            Return Me.q062AB37051Field
        End Get
        Set(value As Long)
            Me.q062AB37051Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37051Specified() As Boolean
        Get
            Return Me.q062AB37051FieldSpecified
        End Get
        Set(value As Boolean)
            ' Leaving this flag False hides row 3705's -1 item even when its Long holds a nonzero
            ' number such as 15; the number stays readable in code but is absent from the file.
            Me.q062AB37051FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3705-2")>
    Public Property Q062AB37052() As Decimal
        Get
            Return Me.q062AB37052Field
        End Get
        Set(value As Decimal)
            Me.q062AB37052Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37052Specified() As Boolean
        Get
            Return Me.q062AB37052FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37052FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3705-3")>
    Public Property Q062AB37053() As Decimal
        Get
            Return Me.q062AB37053Field
        End Get
        Set(value As Decimal)
            ' Rounding each part before storing changes totals: two items of 0.125 rounded
            ' separately give 0.12 each under half-to-even, a sum of 0.24, while rounding their
            ' sum of 0.250 gives 0.25.
            Me.q062AB37053Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37053Specified() As Boolean
        Get
            Return Me.q062AB37053FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37053FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3705-4")>
    Public Property Q062AB37054() As Decimal
        Get
            Return Me.q062AB37054Field
        End Get
        Set(value As Decimal)
            Me.q062AB37054Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37054Specified() As Boolean
        Get
            Return Me.q062AB37054FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37054FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3705-5")>
    Public Property Q062AB37055() As Decimal
        Get
            Return Me.q062AB37055Field
        End Get
        Set(value As Decimal)
            ' Math.Truncate drops the fraction without rounding, so Math.Truncate(2.999D) stores 2
            ' while Math.Round(2.999D) stores 3; the choice decides the amount written.
            Me.q062AB37055Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37055Specified() As Boolean
        Get
            Return Me.q062AB37055FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37055FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A reused instance keeps earlier values and flags. Clearing a row means setting its flags
    ''' back to False, not just its values to 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3706-1")>
    Public Property Q062AB37061() As Long
        Get
            ' Comparing this Long with a Decimal item widens it to Decimal, so Q062AB37061 =
            ' Q062AB37062 holds for 5 and 5.00 even though the second is written with two decimal
            ' places.
            Return Me.q062AB37061Field
        End Get
        Set(value As Long)
            Me.q062AB37061Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37061Specified() As Boolean
        Get
            Return Me.q062AB37061FieldSpecified
        End Get
        Set(value As Boolean)
            ' Because the flag is plain storage, toggling it many times costs nothing and leaves
            ' no history; only the last value assigned before Serialize runs counts.
            Me.q062AB37061FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3706-2")>
    Public Property Q062AB37062() As Decimal
        Get
            Return Me.q062AB37062Field
        End Get
        Set(value As Decimal)
            Me.q062AB37062Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37062Specified() As Boolean
        Get
            Return Me.q062AB37062FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37062FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3706-3")>
    Public Property Q062AB37063() As Decimal
        Get
            Return Me.q062AB37063Field
        End Get
        Set(value As Decimal)
            ' Subtracting equal amounts, such as 5.00D - 5.00D, gives 0.00 with scale 2, which
            ' compares equal to 0 but is written as "0.00" when flagged.
            Me.q062AB37063Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37063Specified() As Boolean
        Get
            Return Me.q062AB37063FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37063FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3706-4")>
    Public Property Q062AB37064() As Decimal
        Get
            Return Me.q062AB37064Field
        End Get
        Set(value As Decimal)
            ' Splitting an amount leaves a remainder: 100D / 3D rounded to 33.33 three times adds
            ' up to 99.99, so any cent left over has to be placed by the caller before assignment.
            Me.q062AB37064Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37064Specified() As Boolean
        Get
            Return Me.q062AB37064FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37064FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3706-5")>
    Public Property Q062AB37065() As Decimal
        Get
            Return Me.q062AB37065Field
        End Get
        Set(value As Decimal)
            ' A value such as 1234.5D is written as "1234.5" with no grouping separator, which
            ' matches what Decimal parsing accepts when the file is read back.
            Me.q062AB37065Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37065Specified() As Boolean
        Get
            Return Me.q062AB37065FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37065FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Flag and value are two separate properties, so a reader that looks only at the value cannot
    ''' tell an omitted element from an explicit 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3707-1")>
    Public Property Q062AB37071() As Long
        Get
            ' A Long read back from a file keeps no leading zeros: text "007" reads as 7 and is
            ' written back as "7", so the digit count of the input is not kept.
            Return Me.q062AB37071Field
        End Get
        Set(value As Long)
            Me.q062AB37071Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37071Specified() As Boolean
        Get
            Return Me.q062AB37071FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37071FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3707-2")>
    Public Property Q062AB37072() As Decimal
        Get
            Return Me.q062AB37072Field
        End Get
        Set(value As Decimal)
            Me.q062AB37072Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37072Specified() As Boolean
        Get
            Return Me.q062AB37072FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37072FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3707-3")>
    Public Property Q062AB37073() As Decimal
        Get
            Return Me.q062AB37073Field
        End Get
        Set(value As Decimal)
            ' New Decimal(150, 0, 0, False, 2) builds 1.50, since the last argument is the scale;
            ' storing such a value is one way to fix the number of places written.
            Me.q062AB37073Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37073Specified() As Boolean
        Get
            Return Me.q062AB37073FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37073FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3707-4")>
    Public Property Q062AB37074() As Decimal
        Get
            Return Me.q062AB37074Field
        End Get
        Set(value As Decimal)
            ' Decimal.Parse of user-entered text follows the current culture unless told
            ' otherwise, so "1.500,70" typed under a culture that uses a comma for decimals
            ' becomes 1500.70 and is written as "1500.70".
            Me.q062AB37074Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37074Specified() As Boolean
        Get
            Return Me.q062AB37074FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37074FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3707-5")>
    Public Property Q062AB37075() As Decimal
        Get
            Return Me.q062AB37075Field
        End Get
        Set(value As Decimal)
            Me.q062AB37075Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37075Specified() As Boolean
        Get
            Return Me.q062AB37075FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37075FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The name pattern must stay in step with the element string. Q062AB37081 pairs only with
    ''' "Q062A-B3708-1", and an edit to one without the other makes the two disagree.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3708-1")>
    Public Property Q062AB37081() As Long
        Get
            ' An Integer widens to Long without loss, so a value such as 2147483647 is stored
            ' exactly and written as "2147483647".
            Return Me.q062AB37081Field
        End Get
        Set(value As Long)
            Me.q062AB37081Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37081Specified() As Boolean
        Get
            Return Me.q062AB37081FieldSpecified
        End Get
        Set(value As Boolean)
            ' The flag has no link to the rest of its row; turning on Q062A-B3708-1 does not turn
            ' on Q062A-B3708-2 through Q062A-B3708-5.
            Me.q062AB37081FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3708-2")>
    Public Property Q062AB37082() As Decimal
        Get
            Return Me.q062AB37082Field
        End Get
        Set(value As Decimal)
            Me.q062AB37082Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37082Specified() As Boolean
        Get
            Return Me.q062AB37082FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37082FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3708-3")>
    Public Property Q062AB37083() As Decimal
        Get
            Return Me.q062AB37083Field
        End Get
        Set(value As Decimal)
            ' Assigning one object's Q062AB37083 to another's carries the same digits and scale,
            ' so both write identical text once their flags also match.
            Me.q062AB37083Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37083Specified() As Boolean
        Get
            Return Me.q062AB37083FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37083FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3708-4")>
    Public Property Q062AB37084() As Decimal
        Get
            Return Me.q062AB37084Field
        End Get
        Set(value As Decimal)
            Me.q062AB37084Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37084Specified() As Boolean
        Get
            Return Me.q062AB37084FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37084FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3708-5")>
    Public Property Q062AB37085() As Decimal
        Get
            Return Me.q062AB37085Field
        End Get
        Set(value As Decimal)
            ' Any sign is accepted here; a credit stored as -0.01D is written as "-0.01", and
            ' reading that text back restores the same value and scale.
            Me.q062AB37085Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37085Specified() As Boolean
        Get
            Return Me.q062AB37085FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37085FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The Long item here follows the same rules as every -1 item: no fraction on input, and digits
    ''' only on output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3709-1")>
    Public Property Q062AB37091() As Long
        Get
            Return Me.q062AB37091Field
        End Get
        Set(value As Long)
            ' Long items hold whole numbers only, so an amount with cents cannot be kept here;
            ' CLng(12.99D) stores 13, losing the fraction before it is ever written.
            Me.q062AB37091Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37091Specified() As Boolean
        Get
            Return Me.q062AB37091FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37091FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3709-2")>
    Public Property Q062AB37092() As Decimal
        Get
            Return Me.q062AB37092Field
        End Get
        Set(value As Decimal)
            Me.q062AB37092Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37092Specified() As Boolean
        Get
            Return Me.q062AB37092FieldSpecified
        End Get
        Set(value As Boolean)
            ' The flags are separate members, not an array, so code that sets row 3709 in a loop
            ' has to reach each one by name, for example through reflection on the pattern of
            ' names.
            Me.q062AB37092FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3709-3")>
    Public Property Q062AB37093() As Decimal
        Get
            Return Me.q062AB37093Field
        End Get
        Set(value As Decimal)
            Me.q062AB37093Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37093Specified() As Boolean
        Get
            Return Me.q062AB37093FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37093FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3709-4")>
    Public Property Q062AB37094() As Decimal
        Get
            Return Me.q062AB37094Field
        End Get
        Set(value As Decimal)
            ' Decimal equality ignores scale, so 2.5D.Equals(2.50D) is True; only formatting or
            ' the scale held in Decimal.GetBits tells the two apart.
            Me.q062AB37094Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37094Specified() As Boolean
        Get
            Return Me.q062AB37094FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37094FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3709-5")>
    Public Property Q062AB37095() As Decimal
        Get
            Return Me.q062AB37095Field
        End Get
        Set(value As Decimal)
            Me.q062AB37095Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37095Specified() As Boolean
        Get
            Return Me.q062AB37095FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37095FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' From row 3710 on, the row number has two digits of its own. Q062AB37101 is read as row 3710
    ''' item 1 and comes from "Q062A-B3710-1", not from row 371.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3710-1")>
    Public Property Q062AB37101() As Long
        Get
            ' Code that builds these property names as text must pad the row to two digits, giving
            ' Q062AB37091 for row 3709 item 1 and Q062AB37101 for row 3710 item 1.
            Return Me.q062AB37101Field
        End Get
        Set(value As Long)
            Me.q062AB37101Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37101Specified() As Boolean
        Get
            Return Me.q062AB37101FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37101FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A negative Decimal is written with a leading minus sign, such as "-250.00". Nothing in this
    ''' class blocks it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3710-2")>
    Public Property Q062AB37102() As Decimal
        Get
            Return Me.q062AB37102Field
        End Get
        Set(value As Decimal)
            ' Math.Abs(-250.00D) gives 250.00 with its scale kept, so taking the size of an amount
            ' before storing it does not change how many places are written.
            Me.q062AB37102Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37102Specified() As Boolean
        Get
            Return Me.q062AB37102FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37102FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3710-3")>
    Public Property Q062AB37103() As Decimal
        Get
            Return Me.q062AB37103Field
        End Get
        Set(value As Decimal)
            Me.q062AB37103Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37103Specified() As Boolean
        Get
            Return Me.q062AB37103FieldSpecified
        End Get
        Set(value As Boolean)
            ' When reading, an element with a minus sign sets this flag True and stores the
            ' negative amount as it stands; no sign check happens on the read path either.
            Me.q062AB37103FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3710-4")>
    Public Property Q062AB37104() As Decimal
        Get
            Return Me.q062AB37104Field
        End Get
        Set(value As Decimal)
            Me.q062AB37104Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37104Specified() As Boolean
        Get
            Return Me.q062AB37104FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37104FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3710-5")>
    Public Property Q062AB37105() As Decimal
        Get
            Return Me.q062AB37105Field
        End Get
        Set(value As Decimal)
            ' Math.Round(248.5D) gives 248 and Math.Round(249.5D) gives 250, both with scale 0, so
            ' either is written without a decimal point.
            Me.q062AB37105Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37105Specified() As Boolean
        Get
            Return Me.q062AB37105FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37105FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row 3711 keeps the layout of the earlier rows. Its -1 item is a Long and its flags start
    ''' False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3711-1")>
    Public Property Q062AB37111() As Long
        Get
            Return Me.q062AB37111Field
        End Get
        Set(value As Long)
            ' Long.Parse rejects "1,234" unless NumberStyles.AllowThousands is passed, so grouped
            ' user input has to be parsed that way or cleaned before it is stored here.
            Me.q062AB37111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37111Specified() As Boolean
        Get
            Return Me.q062AB37111FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37111FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3711-2")>
    Public Property Q062AB37112() As Decimal
        Get
            Return Me.q062AB37112Field
        End Get
        Set(value As Decimal)
            Me.q062AB37112Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37112Specified() As Boolean
        Get
            Return Me.q062AB37112FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37112FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3711-3")>
    Public Property Q062AB37113() As Decimal
        Get
            Return Me.q062AB37113Field
        End Get
        Set(value As Decimal)
            Me.q062AB37113Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37113Specified() As Boolean
        Get
            Return Me.q062AB37113FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37113FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3711-4")>
    Public Property Q062AB37114() As Decimal
        Get
            Return Me.q062AB37114Field
        End Get
        Set(value As Decimal)
            ' Math.Ceiling and Math.Floor return Decimals with scale 0, so Math.Ceiling(12.01D)
            ' stores 13 and is written as "13", with no places after the point.
            Me.q062AB37114Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37114Specified() As Boolean
        Get
            Return Me.q062AB37114FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37114FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3711-5")>
    Public Property Q062AB37115() As Decimal
        Get
            Return Me.q062AB37115Field
        End Get
        Set(value As Decimal)
            Me.q062AB37115Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37115Specified() As Boolean
        Get
            Return Me.q062AB37115FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37115FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' For row 3712, Q062AB37121 maps to "Q062A-B3712-1". The final digit is the item and the two
    ''' before it are the row.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3712-1")>
    Public Property Q062AB37121() As Long
        Get
            Return Me.q062AB37121Field
        End Get
        Set(value As Long)
            ' Incrementing in place, as in Q062AB37121 += 1, reads through the getter and writes
            ' through the setter, and leaves Q062AB37121Specified untouched.
            Me.q062AB37121Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37121Specified() As Boolean
        Get
            Return Me.q062AB37121FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37121FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3712-2")>
    Public Property Q062AB37122() As Decimal
        Get
            Return Me.q062AB37122Field
        End Get
        Set(value As Decimal)
            ' Compound assignment works the same for Decimals: Q062AB37122 += 0.05D reads the
            ' amount, adds, and stores the result with the larger scale, so 1.5 becomes 1.55.
            Me.q062AB37122Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37122Specified() As Boolean
        Get
            Return Me.q062AB37122FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37122FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3712-3")>
    Public Property Q062AB37123() As Decimal
        Get
            Return Me.q062AB37123Field
        End Get
        Set(value As Decimal)
            Me.q062AB37123Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37123Specified() As Boolean
        Get
            Return Me.q062AB37123FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37123FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3712-4")>
    Public Property Q062AB37124() As Decimal
        Get
            Return Me.q062AB37124Field
        End Get
        Set(value As Decimal)
            ' Multiplying by a rate leaves extra places: 200.00D * 0.075D stores 15.00000, scale
            ' 5, and is written that way unless rounded first.
            Me.q062AB37124Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37124Specified() As Boolean
        Get
            Return Me.q062AB37124FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37124FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3712-5")>
    Public Property Q062AB37125() As Decimal
        Get
            Return Me.q062AB37125Field
        End Get
        Set(value As Decimal)
            Me.q062AB37125Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37125Specified() As Boolean
        Get
            Return Me.q062AB37125FieldSpecified
        End Get
        Set(value As Boolean)
            ' Absent items stay False after a read and present ones become True, so a file read in
            ' and written back keeps exactly the set of row 3712 elements it started with.
            Me.q062AB37125FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning a value to one item of row 3713 does not affect the flags of the other items in
    ''' the row.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3713-1")>
    Public Property Q062AB37131() As Long
        Get
            Return Me.q062AB37131Field
        End Get
        Set(value As Long)
            Me.q062AB37131Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37131Specified() As Boolean
        Get
            Return Me.q062AB37131FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37131FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3713-2")>
    Public Property Q062AB37132() As Decimal
        Get
            Return Me.q062AB37132Field
        End Get
        Set(value As Decimal)
            ' Decimal scale tops out at 28, so 1D / 7D stores 0.1428571428571428571428571429 with
            ' its last digit already rounded, and that full string is what Q062A-B3713-2 carries.
            Me.q062AB37132Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37132Specified() As Boolean
        Get
            Return Me.q062AB37132FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37132FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3713-3")>
    Public Property Q062AB37133() As Decimal
        Get
            Return Me.q062AB37133Field
        End Get
        Set(value As Decimal)
            Me.q062AB37133Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37133Specified() As Boolean
        Get
            Return Me.q062AB37133FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37133FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3713-4")>
    Public Property Q062AB37134() As Decimal
        Get
            Return Me.q062AB37134Field
        End Get
        Set(value As Decimal)
            Me.q062AB37134Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37134Specified() As Boolean
        Get
            Return Me.q062AB37134FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37134FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3713-5")>
    Public Property Q062AB37135() As Decimal
        Get
            Return Me.q062AB37135Field
        End Get
        Set(value As Decimal)
            Me.q062AB37135Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37135Specified() As Boolean
        Get
            Return Me.q062AB37135FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37135FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row 3714 follows the same rules. Each element is written only when its own Specified flag is
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3714-1")>
    Public Property Q062AB37141() As Long
        Get
            Return Me.q062AB37141Field
        End Get
        Set(value As Long)
            Me.q062AB37141Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37141Specified() As Boolean
        Get
            Return Me.q062AB37141FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37141FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3714-2")>
    Public Property Q062AB37142() As Decimal
        Get
            Return Me.q062AB37142Field
        End Get
        Set(value As Decimal)
            Me.q062AB37142Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37142Specified() As Boolean
        Get
            Return Me.q062AB37142FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37142FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3714-3")>
    Public Property Q062AB37143() As Decimal
        Get
            Return Me.q062AB37143Field
        End Get
        Set(value As Decimal)
            ' Rounding to whole units changes the text: Math.Round(1500.70D) stores 1501, written
            ' as "1501", while the unrounded value would be written as "1500.70".
            Me.q062AB37143Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37143Specified() As Boolean
        Get
            Return Me.q062AB37143FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37143FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3714-4")>
    Public Property Q062AB37144() As Decimal
        Get
            Return Me.q062AB37144Field
        End Get
        Set(value As Decimal)
            Me.q062AB37144Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37144Specified() As Boolean
        Get
            Return Me.q062AB37144FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37144FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3714-5")>
    Public Property Q062AB37145() As Decimal
        Get
            Return Me.q062AB37145Field
        End Get
        Set(value As Decimal)
            ' Decimal.Parse of user text such as "  42.10  " trims the white space and keeps scale
            ' 2, so the stored value is written as "42.10" without the spaces.
            Me.q062AB37145Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37145Specified() As Boolean
        Get
            Return Me.q062AB37145FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q062AB37145FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row 3715 keeps the pattern. Q062AB37151 is a Long mapped to "Q062A-B3715-1".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3715-1")>
    Public Property Q062AB37151() As Long
        Get
            Return Me.q062AB37151Field
        End Get
        Set(value As Long)
            ' The serializer stores each value it reads through this setter, so a breakpoint here
            ' catches every value Q062AB37151 receives, from callers and from deserialization
            ' alike.
            Me.q062AB37151Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37151Specified() As Boolean
        Get
            Return Me.q062AB37151FieldSpecified
        End Get
        Set(value As Boolean)
            ' Likewise the serializer sets this flag through its setter when Q062A-B3715-1 is
            ' read, so a breakpoint here shows exactly when the item is marked present.
            Me.q062AB37151FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q062AB37152 is a Decimal mapped to "Q062A-B3715-2". Its scale is kept on output and it is
    ''' parsed in the invariant format on input.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3715-2")>
    Public Property Q062AB37152() As Decimal
        Get
            Return Me.q062AB37152Field
        End Get
        Set(value As Decimal)
            ' Q062A-B3715-2 is the last element this code maps; when its flag is True, it is
            ' written after every flagged item declared before it.
            Me.q062AB37152Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37152Specified() As Boolean
        Get
            Return Me.q062AB37152FieldSpecified
        End Get
        Set(value As Boolean)
            ' When this flag is True on an object read from a file, the element was present there,
            ' and writing the object back reproduces Q062A-B3715-2 with the same digits it was
            ' read with.
            Me.q062AB37152FieldSpecified = value
        End Set
    End Property

End Class
