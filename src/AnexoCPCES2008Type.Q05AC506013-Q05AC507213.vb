' Holds the figures of rows C5060 to C5072 as properties that XmlSerializer maps to and from
' elements such as "Q05A-C5061-2". Counts are Short and amounts are Decimal. Each property reads
' and writes its own backing field and is paired with a Boolean flag property. The serializer
' checks that flag to decide whether the element is written, and sets it when the element is read.
' No member reads or changes another, so a figure is filed only when a caller has set both its
' value and its flag. Option Strict Off lets callers assign wider numeric types without a cast,
' which moves range errors from compile time to run time.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type
    
    
    ''' <summary>
    ''' Each figure is a pair of properties: the value, and a Boolean with the same name plus
    ''' "Specified". XmlSerializer writes the element only when that Boolean is True. Setting this
    ''' value alone leaves it out of the saved file.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5060-1-3")>  _
    Public Property Q05AC506013() As Short
        Get
            ' Returns the stored value even when the Specified flag is False. A caller that reads
            ' 0 here cannot tell "entered as zero" from "never entered" without checking the flag.
            Return Me.q05AC506013Field
        End Get
        Set
            ' No range or sign check is made here. Any Short, including negatives, is stored and
            ' will be written as-is once the flag is True.
            Me.q05AC506013Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag from being written as an element of its own. Without it the file
    ''' would carry an extra Boolean element per figure. XmlSerializer would still honour the naming
    ''' pattern.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506013Specified() As Boolean
        Get
            ' Reads back True after XmlSerializer loads a file containing the "Q05A-C5060-1-3"
            ' element, since the serializer sets the flag for each element it reads. When the
            ' element is absent, the flag keeps the value it had on the newly created object.
            Return Me.q05AC506013FieldSpecified
        End Get
        Set
            ' Setting True with a zero value writes an element holding 0. Setting False drops the
            ' element even if a non-zero value is stored. The value is kept in memory either way.
            Me.q05AC506013FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' From here the row's figures are money amounts held as Decimal. This avoids binary rounding,
    ''' so 0.1 plus 0.2 gives exactly 0.3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5060-2")>  _
    Public Property Q05AC50602() As Decimal
        Get
            ' Like the counts, the getter returns the amount even when it is not flagged as
            ' included.
            Return Me.q05AC50602Field
        End Get
        Set
            ' Stores the amount at the scale it arrives with. Under Option Strict Off a Double can
            ' be assigned here without a cast and is converted to Decimal on the way in. A Double
            ' too large for Decimal, or NaN, raises OverflowException at this line rather than
            ' failing to compile.
            Me.q05AC50602Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The amount and its flag are independent. Clearing an amount to 0 does not clear this flag,
    ''' so a zero is still filed until the flag is set False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50602Specified() As Boolean
        Get
            ' When copying figures from one instance to another, copy this flag along with
            ' Q05AC50602. Copying the amount alone leaves the target's flag as it was, so the
            ' copied amount may be left out of the target's file, or filed there when the source
            ' had it switched off.
            Return Me.q05AC50602FieldSpecified
        End Get
        Set
            ' XmlSerializer reads the flag when Serialize runs, not when it is assigned. Value and
            ' flag can therefore be set in either order; only their state at save time counts.
            Me.q05AC50602FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element names in this row follow the row code "C5060" with a final column number. Columns 2
    ''' to 5 are amounts and "-1-1" to "-1-3" are counts.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5060-3")>  _
    Public Property Q05AC50603() As Decimal
        Get
            Return Me.q05AC50603Field
        End Get
        Set
            Me.q05AC50603Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer pairs this flag with Q05AC50603 purely by name, looking for a Boolean
    ''' property named exactly like the value plus "Specified". Renaming one without the other
    ''' breaks the pair, and the amount is then written on every save, zero included.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50603Specified() As Boolean
        Get
            Return Me.q05AC50603FieldSpecified
        End Get
        Set
            Me.q05AC50603FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The property name is the element name with its hyphens removed: "Q05A-C5060-4" becomes
    ''' Q05AC50604. The XML contract sits only in this attribute string. Renaming the property
    ''' leaves the file format unchanged, while editing the string changes which element is read and
    ''' written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5060-4")>  _
    Public Property Q05AC50604() As Decimal
        Get
            Return Me.q05AC50604Field
        End Get
        Set
            Me.q05AC50604Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50604Specified() As Boolean
        Get
            Return Me.q05AC50604FieldSpecified
        End Get
        Set
            Me.q05AC50604FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Column "-5" is the one amount present in every row from C5060 to C5071. It is the only
    ''' amount column a loop over those rows can read without checking each row's layout; C5072 has
    ''' no amount at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5060-5")>  _
    Public Property Q05AC50605() As Decimal
        Get
            Return Me.q05AC50605Field
        End Get
        Set
            Me.q05AC50605Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50605Specified() As Boolean
        Get
            Return Me.q05AC50605FieldSpecified
        End Get
        Set
            ' Setting False withdraws the amount from the next save without losing it. Setting
            ' True again brings back the same stored value, since the flag and the field are kept
            ' apart.
            Me.q05AC50605FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A new row "C5061" starts here with the same layout: three Short counts under "-1-x", then
    ''' amounts "-2" to "-5".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5061-1-1")>  _
    Public Property Q05AC506111() As Short
        Get
            ' Worked mapping for a count: "Q05A-C5061-1-1" loses its hyphens to give Q05AC506111.
            ' Count names end in "1" followed by the count number, while amount names end in a
            ' single column digit. That makes count names one character longer than amount names
            ' of the same row.
            Return Me.q05AC506111Field
        End Get
        Set
            ' A Short holds -32768 to 32767. Under Option Strict Off an Integer such as 40000 can
            ' be assigned here without a cast, but the implicit narrowing then throws
            ' OverflowException at run time. 32767 is the largest value that is accepted.
            Me.q05AC506111Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506111Specified() As Boolean
        Get
            ' Two instances with equal counts do not give the same output unless their flags match
            ' too. A comparison of values alone misses a count that is written for one and left
            ' out for the other.
            Return Me.q05AC506111FieldSpecified
        End Get
        Set
            Me.q05AC506111FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5061-1-2")>  _
    Public Property Q05AC506112() As Short
        Get
            ' Adding counts as Short can overflow even when each count fits: 20000 plus 15000 is
            ' 35000, past 32767, and throws OverflowException. Widening each count to Integer
            ' before adding avoids that.
            Return Me.q05AC506112Field
        End Get
        Set
            Me.q05AC506112Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506112Specified() As Boolean
        Get
            Return Me.q05AC506112FieldSpecified
        End Get
        Set
            Me.q05AC506112FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5061-1-3")>  _
    Public Property Q05AC506113() As Short
        Get
            Return Me.q05AC506113Field
        End Get
        Set
            Me.q05AC506113Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506113Specified() As Boolean
        Get
            Return Me.q05AC506113FieldSpecified
        End Get
        Set
            Me.q05AC506113FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal has no fixed scale here. Whatever digits after the point are stored are the digits
    ''' written, so 10.50 and 10.5 may serialize differently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5061-2")>  _
    Public Property Q05AC50612() As Decimal
        Get
            ' Decimal equality ignores scale, so 10.50 and 10.5 compare equal through this getter
            ' even though their written text can differ. Checking that two saves are identical
            ' means comparing the output text, not these values.
            Return Me.q05AC50612Field
        End Get
        Set
            Me.q05AC50612Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50612Specified() As Boolean
        Get
            Return Me.q05AC50612FieldSpecified
        End Get
        Set
            Me.q05AC50612FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Amounts are read back at the scale written: "75.10" loads as 75.10 and keeps its trailing
    ''' zero. A load followed by a save therefore reproduces the same text for each flagged amount.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5061-3")>  _
    Public Property Q05AC50613() As Decimal
        Get
            Return Me.q05AC50613Field
        End Get
        Set
            Me.q05AC50613Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50613Specified() As Boolean
        Get
            Return Me.q05AC50613FieldSpecified
        End Get
        Set
            Me.q05AC50613FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5061-4")>  _
    Public Property Q05AC50614() As Decimal
        Get
            Return Me.q05AC50614Field
        End Get
        Set
            ' The setter keeps no previous value and no record of where a value came from. The
            ' last assignment wins, whether it came from caller code or from XmlSerializer during
            ' a load.
            Me.q05AC50614Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50614Specified() As Boolean
        Get
            Return Me.q05AC50614FieldSpecified
        End Get
        Set
            Me.q05AC50614FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5061-5")>  _
    Public Property Q05AC50615() As Decimal
        Get
            Return Me.q05AC50615Field
        End Get
        Set
            Me.q05AC50615Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50615Specified() As Boolean
        Get
            Return Me.q05AC50615FieldSpecified
        End Get
        Set
            Me.q05AC50615FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row "C5062" repeats the full pattern, three counts and four amounts, each with its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5062-1-1")>  _
    Public Property Q05AC506211() As Short
        Get
            ' Figures are not written or read as a row: each of the seven figures in C5062 has its
            ' own flag. A row can therefore come back from a file with any mix of present and
            ' absent figures, for example its counts present and every amount missing.
            Return Me.q05AC506211Field
        End Get
        Set
            Me.q05AC506211Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506211Specified() As Boolean
        Get
            Return Me.q05AC506211FieldSpecified
        End Get
        Set
            Me.q05AC506211FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The attribute is needed because the element names contain hyphens, which are legal in XML
    ''' names but not in Visual Basic identifiers. Without it the element would be named
    ''' Q05AC506212, like the property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5062-1-2")>  _
    Public Property Q05AC506212() As Short
        Get
            Return Me.q05AC506212Field
        End Get
        Set
            Me.q05AC506212Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506212Specified() As Boolean
        Get
            Return Me.q05AC506212FieldSpecified
        End Get
        Set
            Me.q05AC506212FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element names are matched with exact case on load, so an element spelled "q05a-c5062-1-3" in
    ''' a file is not taken as this count and the count keeps its default.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5062-1-3")>  _
    Public Property Q05AC506213() As Short
        Get
            Return Me.q05AC506213Field
        End Get
        Set
            Me.q05AC506213Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506213Specified() As Boolean
        Get
            Return Me.q05AC506213FieldSpecified
        End Get
        Set
            Me.q05AC506213FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' On load the element text is parsed as an invariant-culture number. "1234.56" is read, while
    ''' a comma-decimal form such as "1234,56" makes the whole Deserialize call fail with
    ''' InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5062-2")>  _
    Public Property Q05AC50622() As Decimal
        Get
            Return Me.q05AC50622Field
        End Get
        Set
            ' Negative amounts are stored and written with a leading minus sign, so -250.75 is
            ' filed as "-250.75". Nothing in this class limits an amount to zero or above.
            Me.q05AC50622Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50622Specified() As Boolean
        Get
            Return Me.q05AC50622FieldSpecified
        End Get
        Set
            Me.q05AC50622FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5062-3")>  _
    Public Property Q05AC50623() As Decimal
        Get
            Return Me.q05AC50623Field
        End Get
        Set
            Me.q05AC50623Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50623Specified() As Boolean
        Get
            Return Me.q05AC50623FieldSpecified
        End Get
        Set
            Me.q05AC50623FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5062-4")>  _
    Public Property Q05AC50624() As Decimal
        Get
            Return Me.q05AC50624Field
        End Get
        Set
            Me.q05AC50624Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50624Specified() As Boolean
        Get
            Return Me.q05AC50624FieldSpecified
        End Get
        Set
            Me.q05AC50624FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5062-5")>  _
    Public Property Q05AC50625() As Decimal
        Get
            Return Me.q05AC50625Field
        End Get
        Set
            Me.q05AC50625Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50625Specified() As Boolean
        Get
            Return Me.q05AC50625FieldSpecified
        End Get
        Set
            Me.q05AC50625FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row "C5063" also carries the full set of amounts from "-2" to "-5".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5063-1-1")>  _
    Public Property Q05AC506311() As Short
        Get
            Return Me.q05AC506311Field
        End Get
        Set
            Me.q05AC506311Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506311Specified() As Boolean
        Get
            Return Me.q05AC506311FieldSpecified
        End Get
        Set
            Me.q05AC506311FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5063-1-2")>  _
    Public Property Q05AC506312() As Short
        Get
            Return Me.q05AC506312Field
        End Get
        Set
            Me.q05AC506312Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506312Specified() As Boolean
        Get
            Return Me.q05AC506312FieldSpecified
        End Get
        Set
            Me.q05AC506312FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5063-1-3")>  _
    Public Property Q05AC506313() As Short
        Get
            Return Me.q05AC506313Field
        End Get
        Set
            Me.q05AC506313Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506313Specified() As Boolean
        Get
            Return Me.q05AC506313FieldSpecified
        End Get
        Set
            Me.q05AC506313FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5063-2")>  _
    Public Property Q05AC50632() As Decimal
        Get
            ' Decimal holds up to 28 or 29 significant digits, so an amount such as
            ' 12345678901234567890.12 is kept exactly. A sum over these amounts that passes about
            ' 7.9E+28 throws OverflowException instead of losing digits.
            Return Me.q05AC50632Field
        End Get
        Set
            Me.q05AC50632Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50632Specified() As Boolean
        Get
            Return Me.q05AC50632FieldSpecified
        End Get
        Set
            Me.q05AC50632FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5063-3")>  _
    Public Property Q05AC50633() As Decimal
        Get
            Return Me.q05AC50633Field
        End Get
        Set
            Me.q05AC50633Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50633Specified() As Boolean
        Get
            Return Me.q05AC50633FieldSpecified
        End Get
        Set
            Me.q05AC50633FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5063-4")>  _
    Public Property Q05AC50634() As Decimal
        Get
            Return Me.q05AC50634Field
        End Get
        Set
            Me.q05AC50634Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50634Specified() As Boolean
        Get
            Return Me.q05AC50634FieldSpecified
        End Get
        Set
            Me.q05AC50634FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q05AC50635 is the last of the four amounts in C5063, and its flag is independent of the
    ''' row's other amounts. Filing only column "-5" of this row means setting Q05AC50635Specified
    ''' alone and leaving the other three flags False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5063-5")>  _
    Public Property Q05AC50635() As Decimal
        Get
            Return Me.q05AC50635Field
        End Get
        Set
            Me.q05AC50635Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50635Specified() As Boolean
        Get
            Return Me.q05AC50635FieldSpecified
        End Get
        Set
            Me.q05AC50635FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row "C5064" has its three counts but no "-2" or "-3" element. Its amounts start at "-4", so
    ''' code that walks columns 2 to 5 for every row must skip the missing ones here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5064-1-1")>  _
    Public Property Q05AC506411() As Short
        Get
            Return Me.q05AC506411Field
        End Get
        Set
            Me.q05AC506411Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506411Specified() As Boolean
        Get
            Return Me.q05AC506411FieldSpecified
        End Get
        Set
            Me.q05AC506411FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5064-1-2")>  _
    Public Property Q05AC506412() As Short
        Get
            Return Me.q05AC506412Field
        End Get
        Set
            Me.q05AC506412Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506412Specified() As Boolean
        Get
            Return Me.q05AC506412FieldSpecified
        End Get
        Set
            Me.q05AC506412FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5064-1-3")>  _
    Public Property Q05AC506413() As Short
        Get
            Return Me.q05AC506413Field
        End Get
        Set
            Me.q05AC506413Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506413Specified() As Boolean
        Get
            Return Me.q05AC506413FieldSpecified
        End Get
        Set
            Me.q05AC506413FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' "-4" is the first amount of this row. There is no Q05AC50642 or Q05AC50643 property to set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5064-4")>  _
    Public Property Q05AC50644() As Decimal
        Get
            ' Because C5064 has no "-2" or "-3" property, a file that carries "Q05A-C5064-2" has
            ' nothing to load into. XmlSerializer treats it as an unknown element and does not
            ' store it, so such a value is lost if the object is saved again.
            Return Me.q05AC50644Field
        End Get
        Set
            Me.q05AC50644Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50644Specified() As Boolean
        Get
            Return Me.q05AC50644FieldSpecified
        End Get
        Set
            Me.q05AC50644FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q05AC50645 is row 5064, column 5. The counts of the same row are Q05AC506411 to Q05AC506413,
    ''' one character longer, so name length alone tells counts from amounts.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5064-5")>  _
    Public Property Q05AC50645() As Decimal
        Get
            Return Me.q05AC50645Field
        End Get
        Set
            Me.q05AC50645Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50645Specified() As Boolean
        Get
            Return Me.q05AC50645FieldSpecified
        End Get
        Set
            Me.q05AC50645FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row "C5065" has the same shortened layout as "C5064": counts, then only amounts "-4" and
    ''' "-5".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5065-1-1")>  _
    Public Property Q05AC506511() As Short
        Get
            ' An empty element such as <Q05A-C5065-1-1/> cannot be parsed as a Short and fails the
            ' load. Leaving the element out, not leaving it empty, is how a file omits a count.
            Return Me.q05AC506511Field
        End Get
        Set
            Me.q05AC506511Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506511Specified() As Boolean
        Get
            Return Me.q05AC506511FieldSpecified
        End Get
        Set
            Me.q05AC506511FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5065-1-2")>  _
    Public Property Q05AC506512() As Short
        Get
            Return Me.q05AC506512Field
        End Get
        Set
            Me.q05AC506512Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506512Specified() As Boolean
        Get
            Return Me.q05AC506512FieldSpecified
        End Get
        Set
            Me.q05AC506512FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5065-1-3")>  _
    Public Property Q05AC506513() As Short
        Get
            Return Me.q05AC506513Field
        End Get
        Set
            Me.q05AC506513Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506513Specified() As Boolean
        Get
            Return Me.q05AC506513FieldSpecified
        End Get
        Set
            Me.q05AC506513FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The "-4" and "-5" amounts of C5065 sit in the same columns as in the full rows. A "-4" total
    ''' therefore adds C5060 to C5069, ten rows, and stops there; C5070 to C5072 have no "-4".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5065-4")>  _
    Public Property Q05AC50654() As Decimal
        Get
            Return Me.q05AC50654Field
        End Get
        Set
            Me.q05AC50654Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50654Specified() As Boolean
        Get
            Return Me.q05AC50654FieldSpecified
        End Get
        Set
            Me.q05AC50654FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5065-5")>  _
    Public Property Q05AC50655() As Decimal
        Get
            Return Me.q05AC50655Field
        End Get
        Set
            Me.q05AC50655Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50655Specified() As Boolean
        Get
            Return Me.q05AC50655FieldSpecified
        End Get
        Set
            Me.q05AC50655FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row "C5066" also lacks the "-2" and "-3" amounts.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5066-1-1")>  _
    Public Property Q05AC506611() As Short
        Get
            Return Me.q05AC506611Field
        End Get
        Set
            Me.q05AC506611Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506611Specified() As Boolean
        Get
            Return Me.q05AC506611FieldSpecified
        End Get
        Set
            Me.q05AC506611FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5066-1-2")>  _
    Public Property Q05AC506612() As Short
        Get
            Return Me.q05AC506612Field
        End Get
        Set
            Me.q05AC506612Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506612Specified() As Boolean
        Get
            Return Me.q05AC506612FieldSpecified
        End Get
        Set
            Me.q05AC506612FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5066-1-3")>  _
    Public Property Q05AC506613() As Short
        Get
            Return Me.q05AC506613Field
        End Get
        Set
            Me.q05AC506613Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506613Specified() As Boolean
        Get
            Return Me.q05AC506613FieldSpecified
        End Get
        Set
            Me.q05AC506613FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' With C5064 and C5065, this row is why a "-2" or "-3" total covers only C5060 to C5063 and
    ''' C5067 to C5069, seven rows in all, while "-4" covers ten.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5066-4")>  _
    Public Property Q05AC50664() As Decimal
        Get
            Return Me.q05AC50664Field
        End Get
        Set
            Me.q05AC50664Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50664Specified() As Boolean
        Get
            Return Me.q05AC50664FieldSpecified
        End Get
        Set
            Me.q05AC50664FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5066-5")>  _
    Public Property Q05AC50665() As Decimal
        Get
            Return Me.q05AC50665Field
        End Get
        Set
            Me.q05AC50665Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50665Specified() As Boolean
        Get
            Return Me.q05AC50665FieldSpecified
        End Get
        Set
            Me.q05AC50665FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row "C5067" returns to the full layout with amounts "-2" to "-5".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5067-1-1")>  _
    Public Property Q05AC506711() As Short
        Get
            Return Me.q05AC506711Field
        End Get
        Set
            Me.q05AC506711Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506711Specified() As Boolean
        Get
            Return Me.q05AC506711FieldSpecified
        End Get
        Set
            Me.q05AC506711FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5067-1-2")>  _
    Public Property Q05AC506712() As Short
        Get
            Return Me.q05AC506712Field
        End Get
        Set
            Me.q05AC506712Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506712Specified() As Boolean
        Get
            Return Me.q05AC506712FieldSpecified
        End Get
        Set
            Me.q05AC506712FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5067-1-3")>  _
    Public Property Q05AC506713() As Short
        Get
            Return Me.q05AC506713Field
        End Get
        Set
            Me.q05AC506713Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506713Specified() As Boolean
        Get
            Return Me.q05AC506713FieldSpecified
        End Get
        Set
            Me.q05AC506713FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5067-2")>  _
    Public Property Q05AC50672() As Decimal
        Get
            Return Me.q05AC50672Field
        End Get
        Set
            ' No rounding is applied: assigning 1D / 3D stores 0.3333333333333333333333333333, and
            ' all 28 of those decimal places are written once the flag is True. Any rounding to
            ' cents has to happen before the value is set.
            Me.q05AC50672Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50672Specified() As Boolean
        Get
            Return Me.q05AC50672FieldSpecified
        End Get
        Set
            Me.q05AC50672FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5067-3")>  _
    Public Property Q05AC50673() As Decimal
        Get
            Return Me.q05AC50673Field
        End Get
        Set
            Me.q05AC50673Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50673Specified() As Boolean
        Get
            Return Me.q05AC50673FieldSpecified
        End Get
        Set
            Me.q05AC50673FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5067-4")>  _
    Public Property Q05AC50674() As Decimal
        Get
            Return Me.q05AC50674Field
        End Get
        Set
            Me.q05AC50674Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50674Specified() As Boolean
        Get
            Return Me.q05AC50674FieldSpecified
        End Get
        Set
            Me.q05AC50674FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5067-5")>  _
    Public Property Q05AC50675() As Decimal
        Get
            Return Me.q05AC50675Field
        End Get
        Set
            Me.q05AC50675Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50675Specified() As Boolean
        Get
            Return Me.q05AC50675FieldSpecified
        End Get
        Set
            Me.q05AC50675FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row "C5068" has the full layout.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5068-1-1")>  _
    Public Property Q05AC506811() As Short
        Get
            ' Nothing here checks the three counts of C5068 against one another or against the
            ' row's amounts. Any such rule has to be enforced by the caller before saving.
            Return Me.q05AC506811Field
        End Get
        Set
            Me.q05AC506811Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506811Specified() As Boolean
        Get
            Return Me.q05AC506811FieldSpecified
        End Get
        Set
            Me.q05AC506811FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5068-1-2")>  _
    Public Property Q05AC506812() As Short
        Get
            Return Me.q05AC506812Field
        End Get
        Set
            Me.q05AC506812Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506812Specified() As Boolean
        Get
            Return Me.q05AC506812FieldSpecified
        End Get
        Set
            Me.q05AC506812FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5068-1-3")>  _
    Public Property Q05AC506813() As Short
        Get
            Return Me.q05AC506813Field
        End Get
        Set
            Me.q05AC506813Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506813Specified() As Boolean
        Get
            Return Me.q05AC506813FieldSpecified
        End Get
        Set
            Me.q05AC506813FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Amounts are written without grouping separators or a currency symbol: 1500 is filed as
    ''' "1500". A file holding "1,500" cannot be read back into this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5068-2")>  _
    Public Property Q05AC50682() As Decimal
        Get
            Return Me.q05AC50682Field
        End Get
        Set
            Me.q05AC50682Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50682Specified() As Boolean
        Get
            Return Me.q05AC50682FieldSpecified
        End Get
        Set
            Me.q05AC50682FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5068-3")>  _
    Public Property Q05AC50683() As Decimal
        Get
            Return Me.q05AC50683Field
        End Get
        Set
            Me.q05AC50683Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50683Specified() As Boolean
        Get
            Return Me.q05AC50683FieldSpecified
        End Get
        Set
            Me.q05AC50683FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The reader accepts plain decimal notation only. An element written in exponent form such as
    ''' "1E3" fails the load even though it names a valid number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5068-4")>  _
    Public Property Q05AC50684() As Decimal
        Get
            Return Me.q05AC50684Field
        End Get
        Set
            Me.q05AC50684Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50684Specified() As Boolean
        Get
            Return Me.q05AC50684FieldSpecified
        End Get
        Set
            Me.q05AC50684FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5068-5")>  _
    Public Property Q05AC50685() As Decimal
        Get
            Return Me.q05AC50685Field
        End Get
        Set
            Me.q05AC50685Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50685Specified() As Boolean
        Get
            Return Me.q05AC50685FieldSpecified
        End Get
        Set
            Me.q05AC50685FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row "C5069" has the full layout.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5069-1-1")>  _
    Public Property Q05AC506911() As Short
        Get
            Return Me.q05AC506911Field
        End Get
        Set
            Me.q05AC506911Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506911Specified() As Boolean
        Get
            Return Me.q05AC506911FieldSpecified
        End Get
        Set
            Me.q05AC506911FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5069-1-2")>  _
    Public Property Q05AC506912() As Short
        Get
            Return Me.q05AC506912Field
        End Get
        Set
            Me.q05AC506912Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506912Specified() As Boolean
        Get
            Return Me.q05AC506912FieldSpecified
        End Get
        Set
            Me.q05AC506912FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5069-1-3")>  _
    Public Property Q05AC506913() As Short
        Get
            Return Me.q05AC506913Field
        End Get
        Set
            Me.q05AC506913Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC506913Specified() As Boolean
        Get
            Return Me.q05AC506913FieldSpecified
        End Get
        Set
            Me.q05AC506913FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5069-2")>  _
    Public Property Q05AC50692() As Decimal
        Get
            Return Me.q05AC50692Field
        End Get
        Set
            Me.q05AC50692Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50692Specified() As Boolean
        Get
            Return Me.q05AC50692FieldSpecified
        End Get
        Set
            Me.q05AC50692FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Column "-3" exists in C5060 to C5063 and C5067 to C5069 only; Q05AC50693 is the last "-3"
    ''' amount in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5069-3")>  _
    Public Property Q05AC50693() As Decimal
        Get
            Return Me.q05AC50693Field
        End Get
        Set
            Me.q05AC50693Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50693Specified() As Boolean
        Get
            Return Me.q05AC50693FieldSpecified
        End Get
        Set
            Me.q05AC50693FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5069-4")>  _
    Public Property Q05AC50694() As Decimal
        Get
            Return Me.q05AC50694Field
        End Get
        Set
            ' XmlSerializer maps only properties with both a public getter and a public setter.
            ' Removing this Set block would make the serializer ignore Q05AC50694 on save and on
            ' load.
            Me.q05AC50694Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50694Specified() As Boolean
        Get
            Return Me.q05AC50694FieldSpecified
        End Get
        Set
            Me.q05AC50694FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' C5069 is the last row with all four amount columns; from C5070 on, "-5" is the only amount.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5069-5")>  _
    Public Property Q05AC50695() As Decimal
        Get
            Return Me.q05AC50695Field
        End Get
        Set
            Me.q05AC50695Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50695Specified() As Boolean
        Get
            Return Me.q05AC50695FieldSpecified
        End Get
        Set
            Me.q05AC50695FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' From row "C5070" on, each row has its three counts and a single amount, "-5". There are no
    ''' "-2", "-3" or "-4" elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5070-1-1")>  _
    Public Property Q05AC507011() As Short
        Get
            ' Counts keep the same three elements in every row from C5061 to C5072. A loop over
            ' counts can use "-1-1" to "-1-3" for each of those rows without checking its layout.
            Return Me.q05AC507011Field
        End Get
        Set
            Me.q05AC507011Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC507011Specified() As Boolean
        Get
            Return Me.q05AC507011FieldSpecified
        End Get
        Set
            Me.q05AC507011FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5070-1-2")>  _
    Public Property Q05AC507012() As Short
        Get
            Return Me.q05AC507012Field
        End Get
        Set
            Me.q05AC507012Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC507012Specified() As Boolean
        Get
            Return Me.q05AC507012FieldSpecified
        End Get
        Set
            Me.q05AC507012FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5070-1-3")>  _
    Public Property Q05AC507013() As Short
        Get
            Return Me.q05AC507013Field
        End Get
        Set
            Me.q05AC507013Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC507013Specified() As Boolean
        Get
            Return Me.q05AC507013FieldSpecified
        End Get
        Set
            Me.q05AC507013FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the only amount in row "C5070". Totals that add columns across rows find no other
    ''' amount property here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5070-5")>  _
    Public Property Q05AC50705() As Decimal
        Get
            ' A total built from getters receives this stored figure whatever its flag says. If
            ' unfiled amounts should not count, the total must test Q05AC50705Specified before
            ' adding Q05AC50705.
            Return Me.q05AC50705Field
        End Get
        Set
            Me.q05AC50705Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This flag alone decides whether C5070 files any amount. With it False, the row appears in
    ''' the output only through whichever of its counts are flagged.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50705Specified() As Boolean
        Get
            Return Me.q05AC50705FieldSpecified
        End Get
        Set
            Me.q05AC50705FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row "C5071" has the same counts-plus-"-5" layout as "C5070".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5071-1-1")>  _
    Public Property Q05AC507111() As Short
        Get
            Return Me.q05AC507111Field
        End Get
        Set
            Me.q05AC507111Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC507111Specified() As Boolean
        Get
            ' After a load no extra step is needed to restore this figure: the serializer sets
            ' both Q05AC507111 and this flag from the same element.
            Return Me.q05AC507111FieldSpecified
        End Get
        Set
            Me.q05AC507111FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5071-1-2")>  _
    Public Property Q05AC507112() As Short
        Get
            Return Me.q05AC507112Field
        End Get
        Set
            Me.q05AC507112Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC507112Specified() As Boolean
        Get
            Return Me.q05AC507112FieldSpecified
        End Get
        Set
            Me.q05AC507112FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5071-1-3")>  _
    Public Property Q05AC507113() As Short
        Get
            Return Me.q05AC507113Field
        End Get
        Set
            Me.q05AC507113Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC507113Specified() As Boolean
        Get
            Return Me.q05AC507113FieldSpecified
        End Get
        Set
            Me.q05AC507113FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the only amount in row "C5071".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5071-5")>  _
    Public Property Q05AC50715() As Decimal
        Get
            ' A "-5" total over this class adds twelve rows, C5060 to C5071, and Q05AC50715 is the
            ' last of them.
            Return Me.q05AC50715Field
        End Get
        Set
            Me.q05AC50715Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC50715Specified() As Boolean
        Get
            Return Me.q05AC50715FieldSpecified
        End Get
        Set
            Me.q05AC50715FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row "C5072" has three counts and no amount element in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5072-1-1")>  _
    Public Property Q05AC507211() As Short
        Get
            ' As with every count here, a value read from a file that does not fit in Short makes
            ' XmlSerializer fail the whole load with InvalidOperationException rather than skip
            ' the element.
            Return Me.q05AC507211Field
        End Get
        Set
            ' Assigning from code reports an out-of-range number here as OverflowException from
            ' the implicit conversion. It is not the InvalidOperationException a load gives, since
            ' no serializer is involved.
            Me.q05AC507211Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC507211Specified() As Boolean
        Get
            Return Me.q05AC507211FieldSpecified
        End Get
        Set
            Me.q05AC507211FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5072-1-2")>  _
    Public Property Q05AC507212() As Short
        Get
            Return Me.q05AC507212Field
        End Get
        Set
            Me.q05AC507212Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC507212Specified() As Boolean
        Get
            Return Me.q05AC507212FieldSpecified
        End Get
        Set
            Me.q05AC507212FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-C5072-1-3")>  _
    Public Property Q05AC507213() As Short
        Get
            Return Me.q05AC507213Field
        End Get
        Set
            Me.q05AC507213Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AC507213Specified() As Boolean
        Get
            ' Returns the flag as last set, by a caller or by XmlSerializer on load. Nothing
            ' derives it from the count, so a count of 0 can read True and a count of 12 can read
            ' False.
            Return Me.q05AC507213FieldSpecified
        End Get
        Set
            ' Leaving this False keeps the count out of the file even when a value has been typed,
            ' since only the flag decides whether the element is written.
            Me.q05AC507213FieldSpecified = value
        End Set
    End Property
    
End Class
