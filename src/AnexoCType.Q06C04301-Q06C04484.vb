' Holds 76 declared amounts of AnexoCType for XmlSerializer, each kept as a Decimal next to a
' Boolean that says whether the amount is present. When writing, the serializer reads each flag
' and emits the matching element only when that flag is true. When reading, it parses the element
' text into the amount and sets the flag. No code here computes, checks or relates one amount to
' another, so every pair is an independent store with no shared state. Callers own the pairing:
' set an amount and its flag together before serializing, and read the flags after loading to
' learn which cells the file held.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization


Partial Public Class AnexoCType
    
    ''' <summary>
    ''' Each declared amount is a Decimal paired with a Boolean flag. Decimal defaults to 0, so
    ''' the amount alone cannot tell an undeclared cell from a declared zero; the flag carries
    ''' that difference. There are 76 amounts: element names Q06-C0430-1 through Q06-C0448-4,
    ''' with suffixes 1 to 4 for each code from 0430 to 0448 (19 codes × 4 = 76). A property
    ''' name is its element name with the hyphens removed, because hyphens are not allowed in
    ''' identifiers. For example, "Q06-C0437-2" becomes Q06C04372.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0430-1")>  _
    Public Property Q06C04301() As Decimal
        Get
            ' Returned exactly as stored, with no rounding, sign or range check. The value
            ' written is whatever scale and sign the caller supplied. XmlSerializer writes
            ' Decimal with invariant formatting, so the separator is always a period, whatever
            ' the machine's culture: 1500.75 is written as "1500.75".
            Return Me.q06C04301Field
        End Get
        Set
            ' Setting the amount leaves the matching Specified flag unchanged. A caller that
            ' sets only the value and leaves the flag false gets no element in the output,
            ' with no error. Set both whenever an amount is declared, and clear the flag to
            ' withdraw it.
            Me.q06C04301Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer still finds it by its
    ''' name, the amount's property name plus "Specified", and uses it to decide whether to
    ''' write Q06-C0430-1. False omits the element entirely; true writes it even when the amount
    ''' is 0. If either property is renamed and the pair no longer matches, nothing fails: the
    ''' element is then written every time, with 0 for unset amounts. The same rule holds for
    ''' every Specified property below.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04301Specified() As Boolean
        Get
            ' The getter has no side effects, so the serializer can read it any number of
            ' times during a write.
            Return Me.q06C04301FieldSpecified
        End Get
        Set
            ' When a filing is read back, XmlSerializer sets this flag to true for each
            ' element it finds. A loaded instance therefore reports which amounts were present
            ' in the file. An absent element leaves the flag false and the amount 0.
            Me.q06C04301FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' With no Order set on these attributes, the elements are written following the member
    ''' order of this class. Keep each pair in its current position in the sequence, or the
    ''' output may no longer match the element sequence the filing expects.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0430-2")>  _
    Public Property Q06C04302() As Decimal
        Get
            ' Decimal keeps the scale it was given, and the serializer writes that scale as it is.
            ' An amount of 100.5 is written as "100.5", while 100.50 is written as "100.50",
            ' although the two compare equal in code. Fix the number of decimals before assigning
            ' if the file must show a fixed format.
            Return Me.q06C04302Field
        End Get
        Set
            ' Any rounding is the caller's job and must happen before this assignment. For
            ' example, Math.Round(2.345D, 2) returns 2.34 under the default to-even midpoint rule,
            ' while Math.Round(2.345D, 2, MidpointRounding.AwayFromZero) returns 2.35. Whichever
            ' value arrives here is stored and written unchanged.
            Me.q06C04302Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04302Specified() As Boolean
        Get
            ' Reads only the flag of Q06-C0430-2, which is not tied to the flag of any other cell.
            ' One row can therefore be partly declared, for example with cells 1 and 3 written
            ' while cells 2 and 4 are omitted.
            Return Me.q06C04302FieldSpecified
        End Get
        Set
            ' Clearing this flag leaves Q06C04302 holding its last amount. If the flag is later
            ' set back to true, that old amount reappears in the output, so also assign 0 when a
            ' withdrawn cell is meant to come back as 0.
            Me.q06C04302FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element names are matched exactly, including case, when a file is read. An element spelled
    ''' q06-c0430-3 or Q06-C0430-03 does not bind here, so Q06C04303 stays 0 and its flag stays
    ''' false.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0430-3")>  _
    Public Property Q06C04303() As Decimal
        Get
            ' Decimal is a value type, so the caller receives a copy. Changing that copy alters
            ' nothing that will be serialized until it is assigned back through the setter.
            Return Me.q06C04303Field
        End Get
        Set
            Me.q06C04303Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04303Specified() As Boolean
        Get
            ' On reading, text the invariant parser rejects, such as "1,5" with a comma or "1E3"
            ' with an exponent, makes Deserialize throw an InvalidOperationException that wraps
            ' the parse error, and no partly filled instance is returned.
            Return Me.q06C04303FieldSpecified
        End Get
        Set
            Me.q06C04303FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' With only the flags of Q06-C0430-2 and Q06-C0430-4 set, those two elements are written next
    ''' to each other, and nothing in the output marks that cells 1 and 3 were skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0430-4")>  _
    Public Property Q06C04304() As Decimal
        Get
            Return Me.q06C04304Field
        End Get
        Set
            ' Decimal holds values up to 79228162514264337593543950335 in magnitude. Arithmetic
            ' that would exceed that throws OverflowException inside the caller's expression,
            ' before this setter runs, so the field never receives an overflowed amount.
            Me.q06C04304Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04304Specified() As Boolean
        Get
            Return Me.q06C04304FieldSpecified
        End Get
        Set
            Me.q06C04304FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06-C0431-1 to Q06-C0431-4, mapped to Q06C04311 to Q06C04314. Each pair follows the same
    ''' presence rule as Q06-C0430.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0431-1")>  _
    Public Property Q06C04311() As Decimal
        Get
            ' When written, a Decimal never switches to exponent notation, so 0.0000001 appears as
            ' "0.0000001" and a large amount appears with all of its digits.
            Return Me.q06C04311Field
        End Get
        Set
            Me.q06C04311Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore applies to reading too. An input element named Q06C04311Specified is not bound to
    ''' this flag, which becomes true only when Q06-C0431-1 itself is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04311Specified() As Boolean
        Get
            Return Me.q06C04311FieldSpecified
        End Get
        Set
            ' Deserialize builds a fresh instance whose flags start false. On an instance the
            ' caller keeps and edits, however, a flag set earlier stays true until code clears it,
            ' even if the amount is meanwhile set back to 0.
            Me.q06C04311FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0431-2")>  _
    Public Property Q06C04312() As Decimal
        Get
            Return Me.q06C04312Field
        End Get
        Set
            ' Parsing keeps the scale of the file text, so "75.10" loads as 75.10 and is written
            ' back as "75.10". A read-then-write round trip therefore reproduces these digits.
            Me.q06C04312Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04312Specified() As Boolean
        Get
            Return Me.q06C04312FieldSpecified
        End Get
        Set
            Me.q06C04312FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0431-3")>  _
    Public Property Q06C04313() As Decimal
        Get
            ' White space around the number is accepted when reading, so " 42.00 " loads as 42.00.
            ' Group separators are not accepted: "1,000" or "1 000" fails the whole Deserialize
            ' call.
            Return Me.q06C04313Field
        End Get
        Set
            Me.q06C04313Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04313Specified() As Boolean
        Get
            Return Me.q06C04313FieldSpecified
        End Get
        Set
            Me.q06C04313FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0431-4")>  _
    Public Property Q06C04314() As Decimal
        Get
            ' The = operator on Decimal ignores scale, so 12.5 = 12.50 is True even though the two
            ' are written as "12.5" and "12.50". Comparing amounts does not tell whether the file
            ' text will change.
            Return Me.q06C04314Field
        End Get
        Set
            Me.q06C04314Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04314Specified() As Boolean
        Get
            Return Me.q06C04314FieldSpecified
        End Get
        Set
            Me.q06C04314FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06-C0432-1 to Q06-C0432-4, mapped to Q06C04321 to Q06C04324. Each is written only when
    ''' its Specified flag is true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0432-1")>  _
    Public Property Q06C04321() As Decimal
        Get
            ' AnexoCType is a class, so two variables that refer to one instance share these
            ' amounts and flags. A change to Q06C04321 through either variable is what both will
            ' serialize.
            Return Me.q06C04321Field
        End Get
        Set
            Me.q06C04321Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04321Specified() As Boolean
        Get
            ' Setting the flag before or after the amount gives the same output, as long as both
            ' assignments are made before Serialize reads them.
            Return Me.q06C04321FieldSpecified
        End Get
        Set
            Me.q06C04321FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0432-2")>  _
    Public Property Q06C04322() As Decimal
        Get
            Return Me.q06C04322Field
        End Get
        Set
            ' Reading "+150" is accepted and stores 150, but writing it back yields "150" without
            ' the plus sign. The text of this cell can change on a round trip although its value
            ' does not.
            Me.q06C04322Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04322Specified() As Boolean
        Get
            Return Me.q06C04322FieldSpecified
        End Get
        Set
            Me.q06C04322FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0432-3")>  _
    Public Property Q06C04323() As Decimal
        Get
            Return Me.q06C04323Field
        End Get
        Set
            Me.q06C04323Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A false flag does not hide the amount from code: Q06C04323 still returns the last value
    ''' stored. Code that reads amounts has to check the flag whenever absence matters.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04323Specified() As Boolean
        Get
            Return Me.q06C04323FieldSpecified
        End Get
        Set
            Me.q06C04323FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0432-4")>  _
    Public Property Q06C04324() As Decimal
        Get
            Return Me.q06C04324Field
        End Get
        Set
            Me.q06C04324Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04324Specified() As Boolean
        Get
            Return Me.q06C04324FieldSpecified
        End Get
        Set
            Me.q06C04324FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06-C0433-1 to Q06-C0433-4, mapped to Q06C04331 to Q06C04334. Each is written only when
    ''' its Specified flag is true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0433-1")>  _
    Public Property Q06C04331() As Decimal
        Get
            ' A total over a row reads all four amounts, whatever their flags. After a load that
            ' is harmless, because absent cells hold 0: with 100, absent, 20.5 and absent, the sum
            ' is 120.5. A cell whose flag was cleared without resetting its amount still adds its
            ' old value.
            Return Me.q06C04331Field
        End Get
        Set
            Me.q06C04331Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04331Specified() As Boolean
        Get
            Return Me.q06C04331FieldSpecified
        End Get
        Set
            Me.q06C04331FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0433-2")>  _
    Public Property Q06C04332() As Decimal
        Get
            ' A number in the file beyond Decimal's range, such as 79228162514264337593543950336,
            ' cannot be stored. Deserialize throws an InvalidOperationException rather than
            ' clamping the amount.
            Return Me.q06C04332Field
        End Get
        Set
            Me.q06C04332Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04332Specified() As Boolean
        Get
            Return Me.q06C04332FieldSpecified
        End Get
        Set
            ' An element with no matching property, for example Q06-C0433-5, is skipped by
            ' XmlSerializer by default and reported only through its UnknownElement event. Such an
            ' element is dropped by a read-then-write.
            Me.q06C04332FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0433-3")>  _
    Public Property Q06C04333() As Decimal
        Get
            Return Me.q06C04333Field
        End Get
        Set
            Me.q06C04333Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04333Specified() As Boolean
        Get
            Return Me.q06C04333FieldSpecified
        End Get
        Set
            Me.q06C04333FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0433-4")>  _
    Public Property Q06C04334() As Decimal
        Get
            ' Integer and Long values widen to Decimal without loss, so assigning 500 stores 500
            ' with no decimals, and it is written as "500".
            Return Me.q06C04334Field
        End Get
        Set
            Me.q06C04334Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04334Specified() As Boolean
        Get
            Return Me.q06C04334FieldSpecified
        End Get
        Set
            Me.q06C04334FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06-C0434-1 to Q06-C0434-4, mapped to Q06C04341 to Q06C04344. Each is written only when
    ''' its Specified flag is true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0434-1")>  _
    Public Property Q06C04341() As Decimal
        Get
            ' The getter does no formatting. A stored 1234.5 comes back as 1234.5, and showing it
            ' as "1234.50" with ToString("F2") is a display choice that does not alter the
            ' serialized text.
            Return Me.q06C04341Field
        End Get
        Set
            Me.q06C04341Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04341Specified() As Boolean
        Get
            Return Me.q06C04341FieldSpecified
        End Get
        Set
            ' Assigning the flag the value it already holds changes nothing, so setting
            ' Q06C04341Specified to True on every edit of the amount has no further effect.
            Me.q06C04341FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0434-2")>  _
    Public Property Q06C04342() As Decimal
        Get
            Return Me.q06C04342Field
        End Get
        Set
            Me.q06C04342Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04342Specified() As Boolean
        Get
            Return Me.q06C04342FieldSpecified
        End Get
        Set
            Me.q06C04342FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0434-3")>  _
    Public Property Q06C04343() As Decimal
        Get
            Return Me.q06C04343Field
        End Get
        Set
            ' On a newly constructed instance this amount is 0 and its flag is false, so the cell
            ' contributes nothing to the output until code sets the flag.
            Me.q06C04343Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04343Specified() As Boolean
        Get
            Return Me.q06C04343FieldSpecified
        End Get
        Set
            Me.q06C04343FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0434-4")>  _
    Public Property Q06C04344() As Decimal
        Get
            ' Decimal arithmetic carries scale into the result. For example, 10.00 * 1.5 gives
            ' 15.000, which is stored and written as "15.000" unless it is rounded first.
            Return Me.q06C04344Field
        End Get
        Set
            Me.q06C04344Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04344Specified() As Boolean
        Get
            Return Me.q06C04344FieldSpecified
        End Get
        Set
            Me.q06C04344FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06-C0435-1 to Q06-C0435-4, mapped to Q06C04351 to Q06C04354. Each is written only when
    ''' its Specified flag is true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0435-1")>  _
    Public Property Q06C04351() As Decimal
        Get
            ' Negative amounts survive a round trip with their sign: -87.25 is written as "-87.25"
            ' and parsed back to -87.25.
            Return Me.q06C04351Field
        End Get
        Set
            Me.q06C04351Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04351Specified() As Boolean
        Get
            Return Me.q06C04351FieldSpecified
        End Get
        Set
            ' The flag setter takes any Boolean without looking at the amount. Q06C04351Specified
            ' can be true for an amount of 0 and false for an amount of 9999.99, and neither
            ' combination is refused here.
            Me.q06C04351FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0435-2")>  _
    Public Property Q06C04352() As Decimal
        Get
            Return Me.q06C04352Field
        End Get
        Set
            Me.q06C04352Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04352Specified() As Boolean
        Get
            Return Me.q06C04352FieldSpecified
        End Get
        Set
            Me.q06C04352FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0435-3")>  _
    Public Property Q06C04353() As Decimal
        Get
            Return Me.q06C04353Field
        End Get
        Set
            ' Addition keeps the larger scale of its operands. So 1.50 + 2.50 gives 4.00, written
            ' as "4.00", while 1.5 + 2.5 gives 4.0, written as "4.0".
            Me.q06C04353Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04353Specified() As Boolean
        Get
            Return Me.q06C04353FieldSpecified
        End Get
        Set
            Me.q06C04353FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0435-4")>  _
    Public Property Q06C04354() As Decimal
        Get
            Return Me.q06C04354Field
        End Get
        Set
            Me.q06C04354Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04354Specified() As Boolean
        Get
            Return Me.q06C04354FieldSpecified
        End Get
        Set
            Me.q06C04354FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06-C0436-1 to Q06-C0436-4, mapped to Q06C04361 to Q06C04364. Each is written only when
    ''' its Specified flag is true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0436-1")>  _
    Public Property Q06C04361() As Decimal
        Get
            ' Division results keep as many digits as Decimal can hold. For example, 100D / 3D
            ' gives 33.333... with a long run of threes, and that whole string is written unless
            ' the caller rounds first.
            Return Me.q06C04361Field
        End Get
        Set
            Me.q06C04361Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04361Specified() As Boolean
        Get
            Return Me.q06C04361FieldSpecified
        End Get
        Set
            Me.q06C04361FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0436-2")>  _
    Public Property Q06C04362() As Decimal
        Get
            Return Me.q06C04362Field
        End Get
        Set
            ' A Double converted to Decimal keeps about 15 significant digits. CDec(1 / 3) stores
            ' 0.333333333333333 and is written that way, which is shorter than the run of threes
            ' that 1D / 3D produces.
            Me.q06C04362Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04362Specified() As Boolean
        Get
            Return Me.q06C04362FieldSpecified
        End Get
        Set
            Me.q06C04362FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0436-3")>  _
    Public Property Q06C04363() As Decimal
        Get
            Return Me.q06C04363Field
        End Get
        Set
            Me.q06C04363Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04363Specified() As Boolean
        Get
            Return Me.q06C04363FieldSpecified
        End Get
        Set
            Me.q06C04363FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0436-4")>  _
    Public Property Q06C04364() As Decimal
        Get
            Return Me.q06C04364Field
        End Get
        Set
            Me.q06C04364Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04364Specified() As Boolean
        Get
            Return Me.q06C04364FieldSpecified
        End Get
        Set
            Me.q06C04364FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06-C0437-1 to Q06-C0437-4, mapped to Q06C04371 to Q06C04374. Each is written only when
    ''' its Specified flag is true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0437-1")>  _
    Public Property Q06C04371() As Decimal
        Get
            ' Reading "0.00" stores 0.00 with the flag true, and the cell is written back as
            ' "0.00", not "0". The scale of a declared zero is kept like that of any other amount.
            Return Me.q06C04371Field
        End Get
        Set
            Me.q06C04371Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04371Specified() As Boolean
        Get
            Return Me.q06C04371FieldSpecified
        End Get
        Set
            ' Because each flag is stored apart from its amount, copying a cell to another
            ' instance means copying both, for example Q06C04371 and Q06C04371Specified. Copying
            ' the amount alone leaves the copy omitted from the output.
            Me.q06C04371FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0437-2")>  _
    Public Property Q06C04372() As Decimal
        Get
            Return Me.q06C04372Field
        End Get
        Set
            Me.q06C04372Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04372Specified() As Boolean
        Get
            Return Me.q06C04372FieldSpecified
        End Get
        Set
            Me.q06C04372FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0437-3")>  _
    Public Property Q06C04373() As Decimal
        Get
            Return Me.q06C04373Field
        End Get
        Set
            Me.q06C04373Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04373Specified() As Boolean
        Get
            Return Me.q06C04373FieldSpecified
        End Get
        Set
            Me.q06C04373FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0437-4")>  _
    Public Property Q06C04374() As Decimal
        Get
            Return Me.q06C04374Field
        End Get
        Set
            Me.q06C04374Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04374Specified() As Boolean
        Get
            Return Me.q06C04374FieldSpecified
        End Get
        Set
            Me.q06C04374FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06-C0438-1 to Q06-C0438-4, mapped to Q06C04381 to Q06C04384. Each is written only when
    ''' its Specified flag is true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0438-1")>  _
    Public Property Q06C04381() As Decimal
        Get
            ' Nothing is cached here: each Serialize call reads the current amount, so two calls
            ' separated by an edit produce different text for this cell.
            Return Me.q06C04381Field
        End Get
        Set
            Me.q06C04381Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04381Specified() As Boolean
        Get
            Return Me.q06C04381FieldSpecified
        End Get
        Set
            Me.q06C04381FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The string in this attribute, not the property name, is what appears in the file. Renaming
    ''' Q06C04382 in code leaves the output unchanged, provided the attribute keeps "Q06-C0438-2"
    ''' and the Specified property is renamed to match.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0438-2")>  _
    Public Property Q06C04382() As Decimal
        Get
            Return Me.q06C04382Field
        End Get
        Set
            Me.q06C04382Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04382Specified() As Boolean
        Get
            Return Me.q06C04382FieldSpecified
        End Get
        Set
            Me.q06C04382FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0438-3")>  _
    Public Property Q06C04383() As Decimal
        Get
            Return Me.q06C04383Field
        End Get
        Set
            Me.q06C04383Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04383Specified() As Boolean
        Get
            Return Me.q06C04383FieldSpecified
        End Get
        Set
            Me.q06C04383FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0438-4")>  _
    Public Property Q06C04384() As Decimal
        Get
            Return Me.q06C04384Field
        End Get
        Set
            Me.q06C04384Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04384Specified() As Boolean
        Get
            Return Me.q06C04384FieldSpecified
        End Get
        Set
            Me.q06C04384FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06-C0439-1 to Q06-C0439-4, mapped to Q06C04391 to Q06C04394. Each is written only when
    ''' its Specified flag is true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0439-1")>  _
    Public Property Q06C04391() As Decimal
        Get
            Return Me.q06C04391Field
        End Get
        Set
            Me.q06C04391Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04391Specified() As Boolean
        Get
            Return Me.q06C04391FieldSpecified
        End Get
        Set
            Me.q06C04391FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This string is the binding for reading as well as writing. If it changes, files that carry
    ''' Q06-C0439-2 no longer bind here and load with this amount at 0 and its flag false.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0439-2")>  _
    Public Property Q06C04392() As Decimal
        Get
            Return Me.q06C04392Field
        End Get
        Set
            Me.q06C04392Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04392Specified() As Boolean
        Get
            Return Me.q06C04392FieldSpecified
        End Get
        Set
            Me.q06C04392FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0439-3")>  _
    Public Property Q06C04393() As Decimal
        Get
            Return Me.q06C04393Field
        End Get
        Set
            Me.q06C04393Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04393Specified() As Boolean
        Get
            Return Me.q06C04393FieldSpecified
        End Get
        Set
            Me.q06C04393FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0439-4")>  _
    Public Property Q06C04394() As Decimal
        Get
            Return Me.q06C04394Field
        End Get
        Set
            Me.q06C04394Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04394Specified() As Boolean
        Get
            Return Me.q06C04394FieldSpecified
        End Get
        Set
            Me.q06C04394FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06-C0440-1 to Q06-C0440-4, mapped to Q06C04401 to Q06C04404. The code runs on from 0439
    ''' to 0440, and the property name still just drops the hyphens.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0440-1")>  _
    Public Property Q06C04401() As Decimal
        Get
            Return Me.q06C04401Field
        End Get
        Set
            Me.q06C04401Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04401Specified() As Boolean
        Get
            Return Me.q06C04401FieldSpecified
        End Get
        Set
            Me.q06C04401FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0440-2")>  _
    Public Property Q06C04402() As Decimal
        Get
            ' CDec on a String uses the current culture, not the invariant rules of the file.
            ' CDec("1,5") returns 15 under an English culture, where the comma groups thousands,
            ' but 1.5 under a Portuguese one, so parse user text with an explicit culture before
            ' assigning.
            Return Me.q06C04402Field
        End Get
        Set
            Me.q06C04402Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04402Specified() As Boolean
        Get
            Return Me.q06C04402FieldSpecified
        End Get
        Set
            Me.q06C04402FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0440-3")>  _
    Public Property Q06C04403() As Decimal
        Get
            Return Me.q06C04403Field
        End Get
        Set
            ' Math.Round can lower the scale but never raises it. Math.Round(15.000D, 2) returns
            ' 15.00, written as "15.00", while Math.Round(15D, 2) stays 15 and is written as "15".
            Me.q06C04403Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04403Specified() As Boolean
        Get
            Return Me.q06C04403FieldSpecified
        End Get
        Set
            Me.q06C04403FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0440-4")>  _
    Public Property Q06C04404() As Decimal
        Get
            Return Me.q06C04404Field
        End Get
        Set
            Me.q06C04404Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04404Specified() As Boolean
        Get
            Return Me.q06C04404FieldSpecified
        End Get
        Set
            Me.q06C04404FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06-C0441-1 to Q06-C0441-4, mapped to Q06C04411 to Q06C04414. Each is written only when
    ''' its Specified flag is true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0441-1")>  _
    Public Property Q06C04411() As Decimal
        Get
            Return Me.q06C04411Field
        End Get
        Set
            Me.q06C04411Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04411Specified() As Boolean
        Get
            Return Me.q06C04411FieldSpecified
        End Get
        Set
            Me.q06C04411FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0441-2")>  _
    Public Property Q06C04412() As Decimal
        Get
            ' The most negative amount storable is -79228162514264337593543950335, and it is
            ' written in full with its minus sign, with no exponent.
            Return Me.q06C04412Field
        End Get
        Set
            Me.q06C04412Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04412Specified() As Boolean
        Get
            Return Me.q06C04412FieldSpecified
        End Get
        Set
            Me.q06C04412FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0441-3")>  _
    Public Property Q06C04413() As Decimal
        Get
            Return Me.q06C04413Field
        End Get
        Set
            Me.q06C04413Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04413Specified() As Boolean
        Get
            Return Me.q06C04413FieldSpecified
        End Get
        Set
            Me.q06C04413FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0441-4")>  _
    Public Property Q06C04414() As Decimal
        Get
            Return Me.q06C04414Field
        End Get
        Set
            Me.q06C04414Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04414Specified() As Boolean
        Get
            Return Me.q06C04414FieldSpecified
        End Get
        Set
            Me.q06C04414FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06-C0442-1 to Q06-C0442-4, mapped to Q06C04421 to Q06C04424. Each is written only when
    ''' its Specified flag is true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0442-1")>  _
    Public Property Q06C04421() As Decimal
        Get
            ' To reach a cell by its code and suffix, join "Q06C0", the code and the suffix. For
            ' example, code 0442 with suffix 1 gives "Q06C04421", and appending "Specified" gives
            ' its flag. Type.GetProperty returns Nothing for a name that does not exist here.
            Return Me.q06C04421Field
        End Get
        Set
            Me.q06C04421Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04421Specified() As Boolean
        Get
            Return Me.q06C04421FieldSpecified
        End Get
        Set
            Me.q06C04421FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0442-2")>  _
    Public Property Q06C04422() As Decimal
        Get
            Return Me.q06C04422Field
        End Get
        Set
            Me.q06C04422Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04422Specified() As Boolean
        Get
            Return Me.q06C04422FieldSpecified
        End Get
        Set
            Me.q06C04422FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0442-3")>  _
    Public Property Q06C04423() As Decimal
        Get
            Return Me.q06C04423Field
        End Get
        Set
            ' A value assigned here is kept bit for bit, including its scale. Reading the property
            ' straight back after setting 3.10 returns 3.10, not 3.1.
            Me.q06C04423Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04423Specified() As Boolean
        Get
            Return Me.q06C04423FieldSpecified
        End Get
        Set
            Me.q06C04423FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0442-4")>  _
    Public Property Q06C04424() As Decimal
        Get
            Return Me.q06C04424Field
        End Get
        Set
            Me.q06C04424Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04424Specified() As Boolean
        Get
            Return Me.q06C04424FieldSpecified
        End Get
        Set
            Me.q06C04424FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06-C0443-1 to Q06-C0443-4, mapped to Q06C04431 to Q06C04434. Each is written only when
    ''' its Specified flag is true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0443-1")>  _
    Public Property Q06C04431() As Decimal
        Get
            ' Decimal.Truncate(12.999D) gives 12, written as "12", for callers that cut decimals
            ' rather than round them. Decimal.Round and Math.Round give 13 for the same input.
            Return Me.q06C04431Field
        End Get
        Set
            Me.q06C04431Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04431Specified() As Boolean
        Get
            Return Me.q06C04431FieldSpecified
        End Get
        Set
            Me.q06C04431FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0443-2")>  _
    Public Property Q06C04432() As Decimal
        Get
            Return Me.q06C04432Field
        End Get
        Set
            ' The text "5" loads as 5 with scale 0, and "5.0" loads as 5.0 with scale 1. Each is
            ' written back exactly as it was read.
            Me.q06C04432Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04432Specified() As Boolean
        Get
            Return Me.q06C04432FieldSpecified
        End Get
        Set
            Me.q06C04432FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0443-3")>  _
    Public Property Q06C04433() As Decimal
        Get
            Return Me.q06C04433Field
        End Get
        Set
            Me.q06C04433Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04433Specified() As Boolean
        Get
            Return Me.q06C04433FieldSpecified
        End Get
        Set
            Me.q06C04433FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0443-4")>  _
    Public Property Q06C04434() As Decimal
        Get
            Return Me.q06C04434Field
        End Get
        Set
            Me.q06C04434Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04434Specified() As Boolean
        Get
            Return Me.q06C04434FieldSpecified
        End Get
        Set
            Me.q06C04434FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06-C0444-1 to Q06-C0444-4, mapped to Q06C04441 to Q06C04444. Each is written only when
    ''' its Specified flag is true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0444-1")>  _
    Public Property Q06C04441() As Decimal
        Get
            ' Reading a file and writing it again writes back every cell the file held. A cell
            ' absent from the file stays absent, because the load left its flag false.
            Return Me.q06C04441Field
        End Get
        Set
            Me.q06C04441Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04441Specified() As Boolean
        Get
            Return Me.q06C04441FieldSpecified
        End Get
        Set
            Me.q06C04441FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0444-2")>  _
    Public Property Q06C04442() As Decimal
        Get
            Return Me.q06C04442Field
        End Get
        Set
            Me.q06C04442Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04442Specified() As Boolean
        Get
            Return Me.q06C04442FieldSpecified
        End Get
        Set
            Me.q06C04442FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0444-3")>  _
    Public Property Q06C04443() As Decimal
        Get
            Return Me.q06C04443Field
        End Get
        Set
            ' Accumulating in Decimal does not drift the way Double does. Adding 0.1 ten times
            ' gives exactly 1.0, where the same loop in Double gives 0.9999999999999999.
            Me.q06C04443Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04443Specified() As Boolean
        Get
            Return Me.q06C04443FieldSpecified
        End Get
        Set
            Me.q06C04443FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0444-4")>  _
    Public Property Q06C04444() As Decimal
        Get
            Return Me.q06C04444Field
        End Get
        Set
            Me.q06C04444Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04444Specified() As Boolean
        Get
            Return Me.q06C04444FieldSpecified
        End Get
        Set
            Me.q06C04444FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06-C0445-1 to Q06-C0445-4, mapped to Q06C04451 to Q06C04454. Each is written only when
    ''' its Specified flag is true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0445-1")>  _
    Public Property Q06C04451() As Decimal
        Get
            ' The flag does not record where an amount came from. A flag set true by Deserialize
            ' and one set true by code look the same, so a later Serialize writes both cells
            ' alike.
            Return Me.q06C04451Field
        End Get
        Set
            Me.q06C04451Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04451Specified() As Boolean
        Get
            Return Me.q06C04451FieldSpecified
        End Get
        Set
            Me.q06C04451FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0445-2")>  _
    Public Property Q06C04452() As Decimal
        Get
            Return Me.q06C04452Field
        End Get
        Set
            Me.q06C04452Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04452Specified() As Boolean
        Get
            Return Me.q06C04452FieldSpecified
        End Get
        Set
            Me.q06C04452FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0445-3")>  _
    Public Property Q06C04453() As Decimal
        Get
            ' Following the same name rule, code 0445 with suffix 3 maps to the property Q06C04453
            ' and the flag Q06C04453Specified. Both names must be used together when cells are
            ' handled generically.
            Return Me.q06C04453Field
        End Get
        Set
            Me.q06C04453Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04453Specified() As Boolean
        Get
            Return Me.q06C04453FieldSpecified
        End Get
        Set
            Me.q06C04453FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0445-4")>  _
    Public Property Q06C04454() As Decimal
        Get
            Return Me.q06C04454Field
        End Get
        Set
            Me.q06C04454Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04454Specified() As Boolean
        Get
            Return Me.q06C04454FieldSpecified
        End Get
        Set
            Me.q06C04454FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06-C0446-1 to Q06-C0446-4, mapped to Q06C04461 to Q06C04464. Each is written only when
    ''' its Specified flag is true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0446-1")>  _
    Public Property Q06C04461() As Decimal
        Get
            ' Writing an instance twice without changes produces the same text for this cell each
            ' time, because the getter returns only the stored field and the flag getter only its
            ' own field.
            Return Me.q06C04461Field
        End Get
        Set
            Me.q06C04461Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04461Specified() As Boolean
        Get
            Return Me.q06C04461FieldSpecified
        End Get
        Set
            Me.q06C04461FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0446-2")>  _
    Public Property Q06C04462() As Decimal
        Get
            Return Me.q06C04462Field
        End Get
        Set
            Me.q06C04462Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04462Specified() As Boolean
        Get
            Return Me.q06C04462FieldSpecified
        End Get
        Set
            Me.q06C04462FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0446-3")>  _
    Public Property Q06C04463() As Decimal
        Get
            Return Me.q06C04463Field
        End Get
        Set
            Me.q06C04463Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04463Specified() As Boolean
        Get
            Return Me.q06C04463FieldSpecified
        End Get
        Set
            Me.q06C04463FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0446-4")>  _
    Public Property Q06C04464() As Decimal
        Get
            Return Me.q06C04464Field
        End Get
        Set
            Me.q06C04464Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04464Specified() As Boolean
        Get
            Return Me.q06C04464FieldSpecified
        End Get
        Set
            Me.q06C04464FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06-C0447-1 to Q06-C0447-4, mapped to Q06C04471 to Q06C04474. Each is written only when
    ''' its Specified flag is true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0447-1")>  _
    Public Property Q06C04471() As Decimal
        Get
            ' Midpoint rules matter for negative amounts too. Math.Round(-2.5D, 0) returns -2
            ' under the to-even rule and -3 with MidpointRounding.AwayFromZero, and either result
            ' is stored as given.
            Return Me.q06C04471Field
        End Get
        Set
            Me.q06C04471Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04471Specified() As Boolean
        Get
            Return Me.q06C04471FieldSpecified
        End Get
        Set
            Me.q06C04471FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0447-2")>  _
    Public Property Q06C04472() As Decimal
        Get
            Return Me.q06C04472Field
        End Get
        Set
            Me.q06C04472Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04472Specified() As Boolean
        Get
            Return Me.q06C04472FieldSpecified
        End Get
        Set
            Me.q06C04472FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0447-3")>  _
    Public Property Q06C04473() As Decimal
        Get
            Return Me.q06C04473Field
        End Get
        Set
            Me.q06C04473Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04473Specified() As Boolean
        Get
            Return Me.q06C04473FieldSpecified
        End Get
        Set
            Me.q06C04473FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0447-4")>  _
    Public Property Q06C04474() As Decimal
        Get
            Return Me.q06C04474Field
        End Get
        Set
            Me.q06C04474Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' After Deserialize, counting the true flags from Q06C04301Specified to Q06C04484Specified
    ''' tells how many of the 76 cells the file declared. A count of 0 means none of Q06-C0430-1 to
    ''' Q06-C0448-4 were present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04474Specified() As Boolean
        Get
            Return Me.q06C04474FieldSpecified
        End Get
        Set
            Me.q06C04474FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06-C0448-1 to Q06-C0448-4, mapped to Q06C04481 to Q06C04484. This is the last code in
    ''' the class, so Q06-C0448-4 is the last element written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0448-1")>  _
    Public Property Q06C04481() As Decimal
        Get
            ' A file element such as Q06-C0449-1 has no property here and binds to nothing, so
            ' this run of amounts ends with the 0448 code.
            Return Me.q06C04481Field
        End Get
        Set
            Me.q06C04481Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04481Specified() As Boolean
        Get
            Return Me.q06C04481FieldSpecified
        End Get
        Set
            Me.q06C04481FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0448-2")>  _
    Public Property Q06C04482() As Decimal
        Get
            Return Me.q06C04482Field
        End Get
        Set
            Me.q06C04482Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04482Specified() As Boolean
        Get
            Return Me.q06C04482FieldSpecified
        End Get
        Set
            Me.q06C04482FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0448-3")>  _
    Public Property Q06C04483() As Decimal
        Get
            Return Me.q06C04483Field
        End Get
        Set
            Me.q06C04483Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04483Specified() As Boolean
        Get
            Return Me.q06C04483FieldSpecified
        End Get
        Set
            Me.q06C04483FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0448-4")>  _
    Public Property Q06C04484() As Decimal
        Get
            ' When the flag is false, the serializer does not read this amount for output. The
            ' stored value stays in memory only and can still be read by code.
            Return Me.q06C04484Field
        End Get
        Set
            Me.q06C04484Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Clearing this flag drops only Q06-C0448-4 from the output. The other 75 amounts are each
    ''' governed by their own flag, so there is no single switch that omits the whole table.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04484Specified() As Boolean
        Get
            ' Like every other flag, this one is independent of the rest of its row, so
            ' Q06-C0448-4 can be written while Q06-C0448-1 to Q06-C0448-3 are all absent.
            Return Me.q06C04484FieldSpecified
        End Get
        Set
            Me.q06C04484FieldSpecified = value
        End Set
    End Property
End Class
