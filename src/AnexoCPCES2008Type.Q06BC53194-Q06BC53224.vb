' Holds numeric cells of one annex as public properties that XmlSerializer reads and writes,
' covering row 5319 from column 4 to 22, columns 1-1 to 22 of rows 5320 and 5321, and the start of
' row 5322. Each cell is a value property bound to a hyphenated element name by
' XmlElementAttribute, paired with a Boolean Specified property that decides whether the element
' is written and records whether it was read. Data moves only between XML text and the backing
' fields; no property computes, validates or refers to another. Callers must set a value and its
' flag together, in either order, before serializing.
Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type
    
    ''' <summary>
    ''' Each value in this annex is a pair of members: a value property that names its XML element
    ''' through this attribute, and a Boolean companion ending in Specified. The element names
    ''' contain hyphens, which a VB identifier cannot, so the attribute string is the only link
    ''' between property and element. Renaming the property leaves the XML unchanged. Editing the
    ''' string changes which element is written and which one is read back, so files written before
    ''' and after the edit no longer round-trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5319-4")>  _
    Public Property Q06BC53194() As Decimal
        Get
            ' The getter returns the stored amount whether or not the Specified flag is set.
            ' Decimal defaults to 0, so a 0 here can mean an explicit zero or an element that was
            ' never present. Check the Specified flag to tell them apart.
            Return Me.q06BC53194Field
        End Get
        Set
            ' Assigning a value does not set the Specified flag. A caller that stores 1500.75 and
            ' leaves the flag False gets no element at all on the next serialization, and no error
            ' is raised. Any Decimal is accepted here, including negatives; no range check is made
            ' at this point.
            Me.q06BC53194Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer pairs this flag with the value property purely by name: the value property's
    ''' name followed by Specified. XmlIgnore stops the flag itself from being written as an
    ''' element. If either name changes so they no longer match, the pairing is lost. The value
    ''' element is then written on every serialization, zeros included.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC53194Specified() As Boolean
        Get
            ' After deserialization this is True only if the element was present in the input. An
            ' absent element leaves it False and the value at 0.
            Return Me.q06BC53194FieldSpecified
        End Get
        Set
            ' Setting True without assigning a value writes the element with 0. Setting False on
            ' an object read from a file drops that element the next time the object is written,
            ' while the stored value stays in memory.
            Me.q06BC53194FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The same pair pattern runs through every column of this row. Each pair is independent, so
    ''' any subset of columns may be written and the rest omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5319-5")>  _
    Public Property Q06BC53195() As Decimal
        Get
            ' On read, the element text must be a valid decimal. An empty element such as
            ' <Q06B-C5319-5/> cannot be converted and makes deserialization fail rather than yield
            ' 0.
            Return Me.q06BC53195Field
        End Get
        Set
            ' Value and flag are two separate assignments with no locking. Another thread using
            ' the same instance can see the new value with the old flag, or the reverse.
            Me.q06BC53195Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' On writing, XmlSerializer checks this flag before emitting Q06B-C5319-5 and skips the
    ''' element when it is False. On reading, it sets the flag to True after the element text
    ''' converts, so a pair loaded from input that contains the element comes back with both parts
    ''' set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC53195Specified() As Boolean
        Get
            ' Returns the stored flag unchanged; reading it has no side effect, so a display can
            ' test it to show an empty cell rather than a 0.
            Return Me.q06BC53195FieldSpecified
        End Get
        Set
            ' Clearing the flag is the only way to leave out a column that holds a nonzero amount;
            ' setting the value to 0 instead still writes the element, with 0 as its text.
            Me.q06BC53195FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal text is read and written with invariant formatting, independent of the thread
    ''' culture. 1234.5 is written as 1234.5, never with a comma, and a comma in the input is
    ''' rejected. The scale is kept, so 1234.50 is written with both decimals. Decimal holds
    ''' base-ten fractions exactly, so an amount such as 0.10 picks up no binary rounding error when
    ''' summed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5319-6")>  _
    Public Property Q06BC53196() As Decimal
        Get
            ' A value read as 1234.50 keeps its two decimals: ToString gives 1234.50, yet 1234.50
            ' = 1234.5 compares True, so equality tests ignore the scale that the written text
            ' preserves.
            Return Me.q06BC53196Field
        End Get
        Set
            ' Decimal addition keeps the larger scale of its operands, so storing 1.50 + 2.5 puts
            ' 4.00 here and 4.00 is written. Decimal.Round(amount, 2) caps the decimals before
            ' assigning; by default it rounds halves to even, so 2.345 becomes 2.34, while
            ' MidpointRounding.AwayFromZero gives 2.35.
            Me.q06BC53196Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Copying column 6 to another instance means copying both the amount and this flag; copying
    ''' only the amount leaves it held in memory on the target but absent from that object's output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC53196Specified() As Boolean
        Get
            Return Me.q06BC53196FieldSpecified
        End Get
        Set
            Me.q06BC53196FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element names match exactly and case-sensitively. An input element spelled q06b-c5319-7 or
    ''' Q06B-C5319-07 does not bind here; XmlSerializer hands unmatched elements to its
    ''' UnknownElement event rather than failing, so this value stays 0 and its flag False with no
    ''' exception.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5319-7")>  _
    Public Property Q06BC53197() As Decimal
        Get
            ' Input text must have the xs:decimal form: an optional sign, digits and at most one
            ' point. Exponent forms such as 1E3 and group separators make the whole
            ' deserialization fail, not just this column.
            Return Me.q06BC53197Field
        End Get
        Set
            ' Negative amounts are written with a leading minus, so storing -250.00 writes
            ' -250.00; the setter accepts the sign for every column alike.
            Me.q06BC53197Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC53197Specified() As Boolean
        Get
            Return Me.q06BC53197FieldSpecified
        End Get
        Set
            Me.q06BC53197FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An integer part larger than Decimal can hold, about 7.9 × 10^28, raises an overflow during
    ''' conversion and makes deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5319-8")>  _
    Public Property Q06BC53198() As Decimal
        Get
            ' Returns the field directly, so two reads with no write in between agree, and right
            ' after deserialization it holds exactly the converted element text.
            Return Me.q06BC53198Field
        End Get
        Set
            Me.q06BC53198Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC53198Specified() As Boolean
        Get
            Return Me.q06BC53198FieldSpecified
        End Get
        Set
            Me.q06BC53198FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5319-9")>  _
    Public Property Q06BC53199() As Decimal
        Get
            ' Summing one column across rows stays exact in Decimal: if Q06BC53199, Q06BC53209 and
            ' Q06BC53219 hold 0.10, 0.20 and 0.30, their sum is 0.60 with no binary residue.
            Return Me.q06BC53199Field
        End Get
        Set
            ' Nothing records whether a column changed since it was read; assigning the same value
            ' again leaves no trace, so detecting edits requires comparing with a saved copy.
            Me.q06BC53199Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC53199Specified() As Boolean
        Get
            Return Me.q06BC53199FieldSpecified
        End Get
        Set
            Me.q06BC53199FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06BC531910 is row 5319 column 10, but the name runs row and column together with no
    ''' separator, so only the attribute string shows where 5319 ends and 10 begins.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5319-10")>  _
    Public Property Q06BC531910() As Decimal
        Get
            Return Me.q06BC531910Field
        End Get
        Set
            Me.q06BC531910Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC531910Specified() As Boolean
        Get
            ' Like every Specified getter here, this returns what was last set or read; it is
            ' never derived from the value, so a nonzero amount can sit behind a False flag.
            Return Me.q06BC531910FieldSpecified
        End Get
        Set
            Me.q06BC531910FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' From column 11 to 13 the property names carry an extra trailing 1. Q06BC5319111 reads and
    ''' writes Q06B-C5319-11, not an element ending in 111. To locate a column, search by the
    ''' attribute string, not by the property name. The same holds for columns 11 to 13 of the other
    ''' rows.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5319-11")>  _
    Public Property Q06BC5319111() As Decimal
        Get
            ' Code that builds property names from row and column, for instance for reflection,
            ' must append the extra 1 for columns 11 to 13: joining 5319 and 11 gives Q06BC531911,
            ' not this property's name.
            Return Me.q06BC5319111Field
        End Get
        Set
            Me.q06BC5319111Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC5319111Specified() As Boolean
        Get
            Return Me.q06BC5319111FieldSpecified
        End Get
        Set
            Me.q06BC5319111FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' As with column 11, the property name ends in 121 while the element is Q06B-C5319-12.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5319-12")>  _
    Public Property Q06BC5319121() As Decimal
        Get
            ' Q06BC5319121 returns the element Q06B-C5319-12; code joining 5319 and 12 would build
            ' Q06BC531912, a different name.
            Return Me.q06BC5319121Field
        End Get
        Set
            Me.q06BC5319121Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC5319121Specified() As Boolean
        Get
            Return Me.q06BC5319121FieldSpecified
        End Get
        Set
            Me.q06BC5319121FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The property ending in 131 maps to element Q06B-C5319-13.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5319-13")>  _
    Public Property Q06BC5319131() As Decimal
        Get
            Return Me.q06BC5319131Field
        End Get
        Set
            ' A lookup from column number to property name for this row needs entries 11 to
            ' Q06BC5319111, 12 to Q06BC5319121 and 13 to Q06BC5319131, with plain concatenation
            ' for every other column.
            Me.q06BC5319131Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC5319131Specified() As Boolean
        Get
            Return Me.q06BC5319131FieldSpecified
        End Get
        Set
            Me.q06BC5319131FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' From column 14 on, property names again follow the element numbers directly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5319-14")>  _
    Public Property Q06BC531914() As Decimal
        Get
            ' Between columns the element name changes only in its final number, so copying an
            ' attribute line for a new column and leaving that number unedited makes two
            ' properties claim one element, and XmlSerializer then refuses the type when the
            ' serializer is built.
            Return Me.q06BC531914Field
        End Get
        Set
            Me.q06BC531914Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC531914Specified() As Boolean
        Get
            Return Me.q06BC531914FieldSpecified
        End Get
        Set
            Me.q06BC531914FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5319-15")>  _
    Public Property Q06BC531915() As Decimal
        Get
            Return Me.q06BC531915Field
        End Get
        Set
            ' Division fills the available decimals: 1 / 3 stores 0.3333333333333333333333333333,
            ' 28 decimal places, and every digit is written. Round first when the output should
            ' carry a fixed precision.
            Me.q06BC531915Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC531915Specified() As Boolean
        Get
            Return Me.q06BC531915FieldSpecified
        End Get
        Set
            Me.q06BC531915FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5319-16")>  _
    Public Property Q06BC531916() As Decimal
        Get
            Return Me.q06BC531916Field
        End Get
        Set
            Me.q06BC531916Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC531916Specified() As Boolean
        Get
            Return Me.q06BC531916FieldSpecified
        End Get
        Set
            Me.q06BC531916FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5319-17")>  _
    Public Property Q06BC531917() As Decimal
        Get
            Return Me.q06BC531917Field
        End Get
        Set
            ' The setter checks nothing against other columns, so any relation between cells of a
            ' row, such as one holding the total of others, is not kept by this class and has to
            ' be checked by the caller.
            Me.q06BC531917Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC531917Specified() As Boolean
        Get
            Return Me.q06BC531917FieldSpecified
        End Get
        Set
            Me.q06BC531917FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5319-18")>  _
    Public Property Q06BC531918() As Decimal
        Get
            ' Multiplication adds the scales of its operands: 1500.75 * 0.23 stores 345.1725 with
            ' four decimals, and all four are written unless the product is rounded first.
            Return Me.q06BC531918Field
        End Get
        Set
            Me.q06BC531918Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC531918Specified() As Boolean
        Get
            Return Me.q06BC531918FieldSpecified
        End Get
        Set
            ' Clearing this flag does not zero the value, so setting it back to True later writes
            ' the amount that was held before, not 0.
            Me.q06BC531918FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5319-19")>  _
    Public Property Q06BC531919() As Decimal
        Get
            Return Me.q06BC531919Field
        End Get
        Set
            Me.q06BC531919Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC531919Specified() As Boolean
        Get
            ' Because the flag is the only record of presence, code that merges two instances
            ' should take the value from whichever side has this flag True, not from whichever
            ' value is nonzero.
            Return Me.q06BC531919FieldSpecified
        End Get
        Set
            Me.q06BC531919FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5319-20")>  _
    Public Property Q06BC531920() As Decimal
        Get
            Return Me.q06BC531920Field
        End Get
        Set
            ' Assigning from a Double goes through a conversion that keeps at most 15 significant
            ' digits: CDec(0.1 + 0.2) stores 0.3, but a Double holding 1234567.891234567 arrives
            ' as 1234567.89123457. Computing in Decimal from the start avoids that loss.
            Me.q06BC531920Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC531920Specified() As Boolean
        Get
            Return Me.q06BC531920FieldSpecified
        End Get
        Set
            Me.q06BC531920FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5319-21")>  _
    Public Property Q06BC531921() As Decimal
        Get
            Return Me.q06BC531921Field
        End Get
        Set
            Me.q06BC531921Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC531921Specified() As Boolean
        Get
            Return Me.q06BC531921FieldSpecified
        End Get
        Set
            Me.q06BC531921FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5319-22")>  _
    Public Property Q06BC531922() As Decimal
        Get
            Return Me.q06BC531922Field
        End Get
        Set
            ' Q06B-C5319-22 is the last column of row 5319; the next member opens row 5320 with a
            ' Short, so a loop over columns 4 to 22 of this row handles only Decimal values.
            Me.q06BC531922Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC531922Specified() As Boolean
        Get
            Return Me.q06BC531922FieldSpecified
        End Get
        Set
            Me.q06BC531922FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 5320 opens with three whole-number members typed Short, unlike the Decimal amounts that
    ''' follow. Short holds -32768 to 32767. An input element of 40000, or a fractional text such as
    ''' 12.5, cannot be converted and makes deserialization fail. A wider number converted into this
    ''' property raises OverflowException at the conversion, before the value is stored.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5320-1-1")>  _
    Public Property Q06BC532011() As Short
        Get
            ' Adding two Short members gives a Short in VB, so 20000 + 20000 raises
            ' OverflowException under the default overflow checking; widen before summing, as in
            ' CInt(Q06BC532011) + Q06BC532012.
            Return Me.q06BC532011Field
        End Get
        Set
            ' CShort rounds a fraction to the nearest even integer at a midpoint: CShort(12.5)
            ' stores 12 and CShort(13.5) stores 14. With Option Strict Off an implicit assignment
            ' from Decimal or Double rounds the same way, so a fraction vanishes here without
            ' error, while the same 12.5 in input text fails the read.
            Me.q06BC532011Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A Short 0 with this flag True is written as an element with text 0; the flag decides
    ''' presence exactly as it does for the Decimal cells.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532011Specified() As Boolean
        Get
            Return Me.q06BC532011FieldSpecified
        End Get
        Set
            Me.q06BC532011FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the second of the three Short members of this row, with the same range limit.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5320-1-2")>  _
    Public Property Q06BC532012() As Short
        Get
            ' Math.Abs on a Short holding -32768 raises OverflowException because 32768 is outside
            ' the range; code that normalises signs must widen first.
            Return Me.q06BC532012Field
        End Get
        Set
            ' Short input text may carry a leading sign, so +12 reads as 12, but a decimal point
            ' or a group separator, as in 1,000, makes deserialization fail.
            Me.q06BC532012Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532012Specified() As Boolean
        Get
            Return Me.q06BC532012FieldSpecified
        End Get
        Set
            Me.q06BC532012FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last Short member. The next element, Q06B-C5320-2, switches back to Decimal, so
    ''' code that copies a row generically must handle both types.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5320-1-3")>  _
    Public Property Q06BC532013() As Short
        Get
            Return Me.q06BC532013Field
        End Get
        Set
            ' Widening this Short to Decimal for arithmetic with the amounts that follow is exact;
            ' narrowing a Decimal result back into it rounds and range-checks as CShort does.
            Me.q06BC532013Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532013Specified() As Boolean
        Get
            Return Me.q06BC532013FieldSpecified
        End Get
        Set
            Me.q06BC532013FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06BC53202 is row 5320 column 2 and Q06BC53212 further down is row 5321 column 2; the row
    ''' and column digits run together, so read the attribute string to tell which cell a name
    ''' refers to.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5320-2")>  _
    Public Property Q06BC53202() As Decimal
        Get
            Return Me.q06BC53202Field
        End Get
        Set
            Me.q06BC53202Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC53202Specified() As Boolean
        Get
            Return Me.q06BC53202FieldSpecified
        End Get
        Set
            Me.q06BC53202FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5320-3")>  _
    Public Property Q06BC53203() As Decimal
        Get
            Return Me.q06BC53203Field
        End Get
        Set
            Me.q06BC53203Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC53203Specified() As Boolean
        Get
            Return Me.q06BC53203FieldSpecified
        End Get
        Set
            Me.q06BC53203FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5320-4")>  _
    Public Property Q06BC53204() As Decimal
        Get
            Return Me.q06BC53204Field
        End Get
        Set
            ' Assigning Nothing here stores 0, as for any value type in VB, and leaves the
            ' Specified flag unchanged, so it does not remove the element from the output.
            Me.q06BC53204Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC53204Specified() As Boolean
        Get
            Return Me.q06BC53204FieldSpecified
        End Get
        Set
            Me.q06BC53204FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5320-5")>  _
    Public Property Q06BC53205() As Decimal
        Get
            Return Me.q06BC53205Field
        End Get
        Set
            ' Row 5320 column 5 lines up with Q06BC53195 in row 5319 and Q06BC53215 in row 5321;
            ' apart from the renamed columns 11 to 13, the column number is whatever follows the
            ' four row digits.
            Me.q06BC53205Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC53205Specified() As Boolean
        Get
            Return Me.q06BC53205FieldSpecified
        End Get
        Set
            Me.q06BC53205FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5320-6")>  _
    Public Property Q06BC53206() As Decimal
        Get
            Return Me.q06BC53206Field
        End Get
        Set
            ' XmlSerializer stores each element through this setter while reading, so any check or
            ' side effect added here would also run for every element loaded from input.
            Me.q06BC53206Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC53206Specified() As Boolean
        Get
            Return Me.q06BC53206FieldSpecified
        End Get
        Set
            Me.q06BC53206FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5320-7")>  _
    Public Property Q06BC53207() As Decimal
        Get
            Return Me.q06BC53207Field
        End Get
        Set
            ' Zero can carry a scale: storing 0D writes 0, while 1.25 - 1.25 leaves 0.00 and
            ' writes 0.00; the two compare equal.
            Me.q06BC53207Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC53207Specified() As Boolean
        Get
            Return Me.q06BC53207FieldSpecified
        End Get
        Set
            Me.q06BC53207FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5320-8")>  _
    Public Property Q06BC53208() As Decimal
        Get
            Return Me.q06BC53208Field
        End Get
        Set
            ' Decimal.MaxValue + 1 raises OverflowException during the addition, before any setter
            ' runs, so an overflowing computation never reaches the stored amount.
            Me.q06BC53208Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC53208Specified() As Boolean
        Get
            ' To list which cells will appear in the output, read the Specified flags rather than
            ' the values: a cell holding 0 with its flag True is written, one holding 500 with its
            ' flag False is not.
            Return Me.q06BC53208FieldSpecified
        End Get
        Set
            Me.q06BC53208FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5320-9")>  _
    Public Property Q06BC53209() As Decimal
        Get
            Return Me.q06BC53209Field
        End Get
        Set
            Me.q06BC53209Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC53209Specified() As Boolean
        Get
            Return Me.q06BC53209FieldSpecified
        End Get
        Set
            Me.q06BC53209FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Column 10 keeps the plain name Q06BC532010. From column 11 to 13 the plain names Q06BC532011
    ''' to Q06BC532013 already belong to the Short elements 1-1 to 1-3 above, and the extra trailing
    ''' 1 keeps the two sets apart; renaming any of them must keep all six names distinct.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5320-10")>  _
    Public Property Q06BC532010() As Decimal
        Get
            Return Me.q06BC532010Field
        End Get
        Set
            Me.q06BC532010Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532010Specified() As Boolean
        Get
            Return Me.q06BC532010FieldSpecified
        End Get
        Set
            Me.q06BC532010FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Column 11 of row 5320: property Q06BC5320111 maps to element Q06B-C5320-11.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5320-11")>  _
    Public Property Q06BC5320111() As Decimal
        Get
            ' This Decimal and the Short Q06BC532011 differ by one final digit; a slip between
            ' them still compiles in a Decimal expression because Short widens implicitly, so the
            ' wrong cell is read without warning.
            Return Me.q06BC5320111Field
        End Get
        Set
            Me.q06BC5320111Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC5320111Specified() As Boolean
        Get
            Return Me.q06BC5320111FieldSpecified
        End Get
        Set
            Me.q06BC5320111FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Property Q06BC5320121 maps to element Q06B-C5320-12.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5320-12")>  _
    Public Property Q06BC5320121() As Decimal
        Get
            ' In the same way Q06BC532012 names the Short of element 1-2, and using it in place of
            ' this property compiles silently wherever a Decimal is expected.
            Return Me.q06BC5320121Field
        End Get
        Set
            Me.q06BC5320121Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC5320121Specified() As Boolean
        Get
            Return Me.q06BC5320121FieldSpecified
        End Get
        Set
            Me.q06BC5320121FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Property Q06BC5320131 maps to element Q06B-C5320-13.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5320-13")>  _
    Public Property Q06BC5320131() As Decimal
        Get
            ' A plain text search for Q06BC532013 also matches Q06BC5320131 here, since the
            ' shorter name is a prefix of this one; search with whole-word matching.
            Return Me.q06BC5320131Field
        End Get
        Set
            Me.q06BC5320131Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC5320131Specified() As Boolean
        Get
            Return Me.q06BC5320131FieldSpecified
        End Get
        Set
            Me.q06BC5320131FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5320-14")>  _
    Public Property Q06BC532014() As Decimal
        Get
            Return Me.q06BC532014Field
        End Get
        Set
            Me.q06BC532014Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532014Specified() As Boolean
        Get
            Return Me.q06BC532014FieldSpecified
        End Get
        Set
            Me.q06BC532014FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5320-15")>  _
    Public Property Q06BC532015() As Decimal
        Get
            Return Me.q06BC532015Field
        End Get
        Set
            ' The setter takes a Decimal, so text typed with a comma decimal separator has to be
            ' parsed by the caller with that culture first; the invariant rule applies only to
            ' text that XmlSerializer converts.
            Me.q06BC532015Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532015Specified() As Boolean
        Get
            Return Me.q06BC532015FieldSpecified
        End Get
        Set
            Me.q06BC532015FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5320-16")>  _
    Public Property Q06BC532016() As Decimal
        Get
            Return Me.q06BC532016Field
        End Get
        Set
            Me.q06BC532016Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532016Specified() As Boolean
        Get
            Return Me.q06BC532016FieldSpecified
        End Get
        Set
            Me.q06BC532016FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5320-17")>  _
    Public Property Q06BC532017() As Decimal
        Get
            Return Me.q06BC532017Field
        End Get
        Set
            Me.q06BC532017Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532017Specified() As Boolean
        Get
            Return Me.q06BC532017FieldSpecified
        End Get
        Set
            Me.q06BC532017FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5320-18")>  _
    Public Property Q06BC532018() As Decimal
        Get
            ' Comparing two instances cell by cell should compare the Specified flags as well as
            ' the values, since two objects with equal amounts can still produce different XML.
            Return Me.q06BC532018Field
        End Get
        Set
            Me.q06BC532018Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532018Specified() As Boolean
        Get
            Return Me.q06BC532018FieldSpecified
        End Get
        Set
            Me.q06BC532018FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5320-19")>  _
    Public Property Q06BC532019() As Decimal
        Get
            ' XmlSerializer writes 0.1 as 0.1 and 0.10 as 0.10, so two outputs with equal amounts
            ' may differ as text; compare them after reading, not as strings.
            Return Me.q06BC532019Field
        End Get
        Set
            Me.q06BC532019Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532019Specified() As Boolean
        Get
            Return Me.q06BC532019FieldSpecified
        End Get
        Set
            Me.q06BC532019FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5320-20")>  _
    Public Property Q06BC532020() As Decimal
        Get
            ' A Decimal keeps its sign and scale through a write and a read: -0.50 stored here
            ' comes back as -0.50.
            Return Me.q06BC532020Field
        End Get
        Set
            Me.q06BC532020Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532020Specified() As Boolean
        Get
            Return Me.q06BC532020FieldSpecified
        End Get
        Set
            Me.q06BC532020FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5320-21")>  _
    Public Property Q06BC532021() As Decimal
        Get
            Return Me.q06BC532021Field
        End Get
        Set
            Me.q06BC532021Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532021Specified() As Boolean
        Get
            Return Me.q06BC532021FieldSpecified
        End Get
        Set
            Me.q06BC532021FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5320-22")>  _
    Public Property Q06BC532022() As Decimal
        Get
            Return Me.q06BC532022Field
        End Get
        Set
            ' Q06B-C5320-22 closes row 5320; row 5321 that follows has the same 24 value
            ' properties with the same types in the same column order.
            Me.q06BC532022Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532022Specified() As Boolean
        Get
            Return Me.q06BC532022FieldSpecified
        End Get
        Set
            Me.q06BC532022FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 5321 repeats the layout of row 5320: three Short members, then Decimal columns 2 to 22.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5321-1-1")>  _
    Public Property Q06BC532111() As Short
        Get
            ' Q06BC532111 reads like a run of digits but means row 5321, element 1-1; it is a
            ' Short like its counterpart Q06BC532011 in row 5320.
            Return Me.q06BC532111Field
        End Get
        Set
            Me.q06BC532111Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' As in row 5320, a freshly loaded object reports True here only when the input held
    ''' Q06B-C5321-1-1.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532111Specified() As Boolean
        Get
            Return Me.q06BC532111FieldSpecified
        End Get
        Set
            Me.q06BC532111FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5321-1-2")>  _
    Public Property Q06BC532112() As Short
        Get
            Return Me.q06BC532112Field
        End Get
        Set
            Me.q06BC532112Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532112Specified() As Boolean
        Get
            Return Me.q06BC532112FieldSpecified
        End Get
        Set
            Me.q06BC532112FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5321-1-3")>  _
    Public Property Q06BC532113() As Short
        Get
            Return Me.q06BC532113Field
        End Get
        Set
            Me.q06BC532113Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532113Specified() As Boolean
        Get
            Return Me.q06BC532113FieldSpecified
        End Get
        Set
            Me.q06BC532113FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5321-2")>  _
    Public Property Q06BC53212() As Decimal
        Get
            Return Me.q06BC53212Field
        End Get
        Set
            ' Copying row 5320 into row 5321 pairs Q06BC53202 with this property and Q06BC5320111
            ' with Q06BC5321111; each copy should carry the matching Specified flag as well, or
            ' the copied cell is not written.
            Me.q06BC53212Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC53212Specified() As Boolean
        Get
            Return Me.q06BC53212FieldSpecified
        End Get
        Set
            Me.q06BC53212FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5321-3")>  _
    Public Property Q06BC53213() As Decimal
        Get
            Return Me.q06BC53213Field
        End Get
        Set
            ' Nothing here depends on another column, so cells of this row may be set in any
            ' order, and a partially filled row serializes as only its flagged columns.
            Me.q06BC53213Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC53213Specified() As Boolean
        Get
            Return Me.q06BC53213FieldSpecified
        End Get
        Set
            Me.q06BC53213FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5321-4")>  _
    Public Property Q06BC53214() As Decimal
        Get
            Return Me.q06BC53214Field
        End Get
        Set
            Me.q06BC53214Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC53214Specified() As Boolean
        Get
            Return Me.q06BC53214FieldSpecified
        End Get
        Set
            Me.q06BC53214FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5321-5")>  _
    Public Property Q06BC53215() As Decimal
        Get
            Return Me.q06BC53215Field
        End Get
        Set
            Me.q06BC53215Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC53215Specified() As Boolean
        Get
            Return Me.q06BC53215FieldSpecified
        End Get
        Set
            Me.q06BC53215FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5321-6")>  _
    Public Property Q06BC53216() As Decimal
        Get
            Return Me.q06BC53216Field
        End Get
        Set
            ' Rounding a whole row to two decimals means rounding each Decimal property
            ' separately; the three Short cells at the start of the row need no rounding.
            Me.q06BC53216Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC53216Specified() As Boolean
        Get
            Return Me.q06BC53216FieldSpecified
        End Get
        Set
            Me.q06BC53216FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5321-7")>  _
    Public Property Q06BC53217() As Decimal
        Get
            Return Me.q06BC53217Field
        End Get
        Set
            Me.q06BC53217Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC53217Specified() As Boolean
        Get
            Return Me.q06BC53217FieldSpecified
        End Get
        Set
            Me.q06BC53217FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5321-8")>  _
    Public Property Q06BC53218() As Decimal
        Get
            Return Me.q06BC53218Field
        End Get
        Set
            Me.q06BC53218Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC53218Specified() As Boolean
        Get
            Return Me.q06BC53218FieldSpecified
        End Get
        Set
            Me.q06BC53218FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5321-9")>  _
    Public Property Q06BC53219() As Decimal
        Get
            Return Me.q06BC53219Field
        End Get
        Set
            Me.q06BC53219Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC53219Specified() As Boolean
        Get
            Return Me.q06BC53219FieldSpecified
        End Get
        Set
            Me.q06BC53219FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5321-10")>  _
    Public Property Q06BC532110() As Decimal
        Get
            Return Me.q06BC532110Field
        End Get
        Set
            ' Q06BC532110 is row 5321 column 10; its row 5320 counterpart is Q06BC532010 and its
            ' row 5319 counterpart is Q06BC531910.
            Me.q06BC532110Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532110Specified() As Boolean
        Get
            Return Me.q06BC532110FieldSpecified
        End Get
        Set
            Me.q06BC532110FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06BC5321111 maps to Q06B-C5321-11; the names of columns 12 and 13 below follow the same
    ''' pattern.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5321-11")>  _
    Public Property Q06BC5321111() As Decimal
        Get
            ' This Decimal and the Short Q06BC532111 at the start of the row differ by one
            ' trailing 1, the same pitfall as in row 5320.
            Return Me.q06BC5321111Field
        End Get
        Set
            Me.q06BC5321111Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC5321111Specified() As Boolean
        Get
            Return Me.q06BC5321111FieldSpecified
        End Get
        Set
            Me.q06BC5321111FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5321-12")>  _
    Public Property Q06BC5321121() As Decimal
        Get
            Return Me.q06BC5321121Field
        End Get
        Set
            Me.q06BC5321121Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC5321121Specified() As Boolean
        Get
            Return Me.q06BC5321121FieldSpecified
        End Get
        Set
            Me.q06BC5321121FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5321-13")>  _
    Public Property Q06BC5321131() As Decimal
        Get
            ' The Decimal at column 13 and the Short Q06BC532113 differ only in the final 1, so a
            ' text search for the Short's name also lands on this property.
            Return Me.q06BC5321131Field
        End Get
        Set
            Me.q06BC5321131Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC5321131Specified() As Boolean
        Get
            Return Me.q06BC5321131FieldSpecified
        End Get
        Set
            Me.q06BC5321131FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5321-14")>  _
    Public Property Q06BC532114() As Decimal
        Get
            Return Me.q06BC532114Field
        End Get
        Set
            Me.q06BC532114Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532114Specified() As Boolean
        Get
            Return Me.q06BC532114FieldSpecified
        End Get
        Set
            Me.q06BC532114FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5321-15")>  _
    Public Property Q06BC532115() As Decimal
        Get
            Return Me.q06BC532115Field
        End Get
        Set
            Me.q06BC532115Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532115Specified() As Boolean
        Get
            Return Me.q06BC532115FieldSpecified
        End Get
        Set
            Me.q06BC532115FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5321-16")>  _
    Public Property Q06BC532116() As Decimal
        Get
            Return Me.q06BC532116Field
        End Get
        Set
            ' Because each setter only stores its argument, restoring a row from a snapshot is a
            ' plain assignment of each value and each flag, in any order.
            Me.q06BC532116Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532116Specified() As Boolean
        Get
            Return Me.q06BC532116FieldSpecified
        End Get
        Set
            Me.q06BC532116FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5321-17")>  _
    Public Property Q06BC532117() As Decimal
        Get
            Return Me.q06BC532117Field
        End Get
        Set
            Me.q06BC532117Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532117Specified() As Boolean
        Get
            Return Me.q06BC532117FieldSpecified
        End Get
        Set
            Me.q06BC532117FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5321-18")>  _
    Public Property Q06BC532118() As Decimal
        Get
            Return Me.q06BC532118Field
        End Get
        Set
            ' Values assigned here are not checked against the kind of cell: a negative, a
            ' fraction or a very large amount is stored and written as given.
            Me.q06BC532118Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532118Specified() As Boolean
        Get
            Return Me.q06BC532118FieldSpecified
        End Get
        Set
            Me.q06BC532118FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5321-19")>  _
    Public Property Q06BC532119() As Decimal
        Get
            Return Me.q06BC532119Field
        End Get
        Set
            Me.q06BC532119Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532119Specified() As Boolean
        Get
            Return Me.q06BC532119FieldSpecified
        End Get
        Set
            Me.q06BC532119FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5321-20")>  _
    Public Property Q06BC532120() As Decimal
        Get
            Return Me.q06BC532120Field
        End Get
        Set
            Me.q06BC532120Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532120Specified() As Boolean
        Get
            Return Me.q06BC532120FieldSpecified
        End Get
        Set
            Me.q06BC532120FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5321-21")>  _
    Public Property Q06BC532121() As Decimal
        Get
            Return Me.q06BC532121Field
        End Get
        Set
            Me.q06BC532121Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532121Specified() As Boolean
        Get
            Return Me.q06BC532121FieldSpecified
        End Get
        Set
            Me.q06BC532121FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5321-22")>  _
    Public Property Q06BC532122() As Decimal
        Get
            Return Me.q06BC532122Field
        End Get
        Set
            ' Q06B-C5321-22 closes row 5321; the next member opens row 5322 with the same three
            ' Short cells.
            Me.q06BC532122Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532122Specified() As Boolean
        Get
            Return Me.q06BC532122FieldSpecified
        End Get
        Set
            Me.q06BC532122FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 5322 starts with the same three Short members as rows 5320 and 5321, with the same range
    ''' limit.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5322-1-1")>  _
    Public Property Q06BC532211() As Short
        Get
            ' As with the other Short cells, the stored value comes back exactly; only converting
            ' input text or doing arithmetic on it can fail.
            Return Me.q06BC532211Field
        End Get
        Set
            Me.q06BC532211Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532211Specified() As Boolean
        Get
            Return Me.q06BC532211FieldSpecified
        End Get
        Set
            Me.q06BC532211FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5322-1-2")>  _
    Public Property Q06BC532212() As Short
        Get
            Return Me.q06BC532212Field
        End Get
        Set
            ' Storing Short.MaxValue, 32767, is allowed, but adding 1 to it in a Short expression
            ' raises OverflowException before the setter is reached.
            Me.q06BC532212Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532212Specified() As Boolean
        Get
            Return Me.q06BC532212FieldSpecified
        End Get
        Set
            Me.q06BC532212FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5322-1-3")>  _
    Public Property Q06BC532213() As Short
        Get
            Return Me.q06BC532213Field
        End Get
        Set
            Me.q06BC532213Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC532213Specified() As Boolean
        Get
            Return Me.q06BC532213FieldSpecified
        End Get
        Set
            Me.q06BC532213FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Decimal columns of row 5322 start here. They have the same invariant formatting as the
    ''' other amounts, and an empty element fails here too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5322-2")>  _
    Public Property Q06BC53222() As Decimal
        Get
            Return Me.q06BC53222Field
        End Get
        Set
            ' Row 5322 column 2 aligns with Q06BC53202 and Q06BC53212 in the rows above, so a
            ' column-wise check over rows 5320 to 5322 reads those three properties together.
            Me.q06BC53222Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC53222Specified() As Boolean
        Get
            Return Me.q06BC53222FieldSpecified
        End Get
        Set
            Me.q06BC53222FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5322-3")>  _
    Public Property Q06BC53223() As Decimal
        Get
            Return Me.q06BC53223Field
        End Get
        Set
            ' Q06BC53223 is row 5322 column 3; the same column in row 5321 is Q06BC53213, one
            ' digit of the row number apart.
            Me.q06BC53223Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06BC53223Specified() As Boolean
        Get
            Return Me.q06BC53223FieldSpecified
        End Get
        Set
            Me.q06BC53223FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5322-4")>  _
    Public Property Q06BC53224() As Decimal
        Get
            ' Q06BC53224 is row 5322 column 4, the counterpart of Q06BC53194 at the top of this
            ' class, which is row 5319 column 4.
            Return Me.q06BC53224Field
        End Get
        Set
            ' Like every setter here, this one stores its argument unchanged: the amount written
            ' for Q06B-C5322-4 is exactly the Decimal last assigned, scale included, whenever the
            ' element is written.
            Me.q06BC53224Field = value
        End Set
    End Property
    
End Class
