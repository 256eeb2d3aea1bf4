' Holds a set of Decimal amounts for XmlSerializer, each mapped to one hyphen-named XML element,
' and most of them are paired with a Boolean flag that decides whether the element is written.
' Every property passes straight through to its backing field, with no validation, rounding or
' cross-checks between entries. On Serialize the serializer reads each flag and writes the
' matching amount only when the flag is True. On Deserialize it fills the amount from the element
' text and raises the flag. The amount and flag of an entry share no logic, so callers must assign
' both, in either order, before serializing.
Imports System.Xml.Serialization

Partial Public Class AnexoBType
    
    ''' <summary>
    ''' Flag for the Q063B083212 amount. XmlSerializer pairs a Boolean with a member only when the
    ''' Boolean's name is exactly the member's name plus "Specified". It writes that member's
    ''' element only while the flag is True. Renaming either side breaks the pairing with no compile
    ''' error, and the amount would then be written every time. XmlIgnore keeps the flag itself out
    ''' of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B083212Specified() As Boolean
        Get
            ' The flag is kept in its own field, apart from the amount. Code that copies or
            ' compares instances must carry both values across, or a copied 0 turns into a blank
            ' entry and a copied amount may be dropped.
            Return Me.q063B083212FieldSpecified
        End Get
        Set
            ' Assignment stores the flag and does nothing else: no event is raised and nothing is
            ' validated. Setting True on an entry that is already True, or False on one already
            ' False, leaves the instance exactly as it was.
            Me.q063B083212FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name contains hyphens, which a VB identifier cannot hold, so the attribute
    ''' carries the real XML name. Renaming the property leaves the file format unchanged. Changing
    ''' this string changes both the element written and the element read back.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0832-13")>  _
    Public Property Q063B083213() As Decimal
        Get
            ' The serializer writes the value through XmlConvert with invariant culture. For
            ' example, 1234.5 goes out as "1234.5" whatever the thread culture. Decimal keeps its
            ' scale, so 10.50D is written as "10.50" and 10D as "10".
            Return Me.q063B083213Field
        End Get
        Set
            ' Storing an amount does not raise its flag. A caller that sets 1500 without also
            ' setting Q063B083213Specified to True gets no element, and the 1500 never reaches the
            ' file. A caller that sets 0 without the flag produces output identical to a blank
            ' entry.
            Me.q063B083213Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal is a value type and cannot hold Nothing. This flag is therefore the only way to tell
    ''' an entry filled in as 0 from one left blank. On a new instance both start at their defaults:
    ''' the amount is 0 and the flag is False, so nothing is written until the flag is raised.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B083213Specified() As Boolean
        Get
            ' During Serialize the serializer calls this getter before it touches the amount. It
            ' reads Q063B083213 only when this returns True, so an amount whose flag is False is
            ' never read for output, whatever it holds.
            Return Me.q063B083213FieldSpecified
        End Get
        Set
            ' On reading, the serializer sets this to True only when the matching element is
            ' present. When the element is absent, the flag stays False and the amount keeps 0. A
            ' reader must therefore check the flag rather than test the amount for zero.
            Me.q063B083213FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element names are matched case-sensitively when reading. An input element spelled
    ''' q063-b0832-14 matches nothing here and goes to the serializer's unknown-element handling,
    ''' which ignores it by default. The amount then stays 0, its flag stays False, and no exception
    ''' is thrown.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0832-14")>  _
    Public Property Q063B083214() As Decimal
        Get
            ' Reading also goes through XmlConvert, which accepts only an optional sign, digits
            ' and a decimal point. Text such as "1,5", or a number beyond Decimal's range, makes
            ' Deserialize throw InvalidOperationException wrapping the parse failure.
            Return Me.q063B083214Field
        End Get
        Set
            ' No range or sign check is made here. Negative amounts and any number of decimal
            ' places are stored and written exactly as given, so any limit must be applied before
            ' this setter is called.
            Me.q063B083214Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B083214Specified() As Boolean
        Get
            ' Worked case: with Q063B083214 = 75.25 and this getter returning True, the output
            ' holds <Q063-B0832-14>75.25</Q063-B0832-14>. With the same amount and False, that
            ' element is left out, and every other entry is still written as its own flag says.
            Return Me.q063B083214FieldSpecified
        End Get
        Set
            ' The amount and its flag are written independently. Keeping them in step is the
            ' caller's job, as the setters do not touch each other.
            Me.q063B083214FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading mirrors writing. For input &lt;Q063-B0832-15&gt;-3.5&lt;/Q063-B0832-15&gt; the
    ''' serializer assigns -3.5 through the Q063B083215 setter and raises Q063B083215Specified.
    ''' After Deserialize the pair therefore describes one entry that was present with the value
    ''' -3.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0832-15")>  _
    Public Property Q063B083215() As Decimal
        Get
            ' Decimal is returned by value. A caller that adds 1 to the value it received changes
            ' only its own copy. The stored amount changes only through the setter, and an entry
            ' that was blank also needs its flag raised before the new value reaches the output.
            Return Me.q063B083215Field
        End Get
        Set
            ' Decimal output never uses exponent notation, so extreme values keep plain positional
            ' text. For example, 0.0000001D is written as "0.0000001", and a value with 28 decimal
            ' places is written with all 28 of them.
            Me.q063B083215Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B083215Specified() As Boolean
        Get
            ' Deserialize always constructs a new instance, and that instance starts with this
            ' flag False. No flag value from an earlier document or an earlier call can therefore
            ' carry into the result.
            Return Me.q063B083215FieldSpecified
        End Get
        Set
            Me.q063B083215FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Q064 entries follow the same pairing rule, and each maps to an element named
    ''' "Q064-B50nn". When adding or copying a block, update the number in the attribute string as
    ''' well as in the property names. Two members claiming the same element name make the
    ''' XmlSerializer constructor throw InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5001")>  _
    Public Property Q064B5001() As Decimal
        Get
            ' Decimal equality ignores scale, but the output does not. 10.5D = 10.50D is True, yet
            ' the two are written as "10.5" and "10.50". Two instances whose amounts all compare
            ' equal can still serialize to different text.
            Return Me.q064B5001Field
        End Get
        Set
            ' In VB, assigning Nothing to a Decimal stores 0. A line such as x.Q064B5001 = Nothing
            ' therefore does not clear the entry. If Q064B5001Specified is True, the output still
            ' carries <Q064-B5001>0</Q064-B5001>.
            Me.q064B5001Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Raising this flag on an instance whose amount was never assigned writes an element holding
    ''' 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5001Specified() As Boolean
        Get
            Return Me.q064B5001FieldSpecified
        End Get
        Set
            ' Setting False drops the element on output while the amount stays in memory. Setting
            ' it True again writes the kept amount.
            Me.q064B5001FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' These attributes set no Order, so on reading each incoming element is matched by name
    ''' wherever it appears among its siblings. Input that gives Q064-B5002 before Q064-B5001 still
    ''' fills both. On writing, the element order comes from the serializer's own member order,
    ''' never from the order in which values were assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5002")>  _
    Public Property Q064B5002() As Decimal
        Get
            ' An empty element such as <Q064-B5002/> is read neither as 0 nor as blank. The empty
            ' text fails to parse and Deserialize throws.
            Return Me.q064B5002Field
        End Get
        Set
            ' Text from a user or a file should be turned into a Decimal with an explicit culture
            ' before it reaches this setter. CDec("1,5") gives 1.5 under a culture that uses a
            ' comma as the decimal separator, but 15 under one that uses it as a group separator.
            ' The setter accepts either value without complaint.
            Me.q064B5002Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5002Specified() As Boolean
        Get
            ' If the input repeats an element, the serializer fills the amount from the first
            ' occurrence and treats each later one as an unknown element. For
            ' <Q064-B5002>5</Q064-B5002><Q064-B5002>9</Q064-B5002>, the amount reads back as 5 and
            ' the flag as True.
            Return Me.q064B5002FieldSpecified
        End Get
        Set
            Me.q064B5002FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer handles only public properties that can be both read and written. Removing the
    ''' Set from an amount property makes the serializer skip its element in both directions, with
    ''' no error, even while the flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5003")>  _
    Public Property Q064B5003() As Decimal
        Get
            ' A value read from XML keeps the scale of its text. Input "2.500" is stored with
            ' three decimal places and written back as "2.500", so a load and save cycle
            ' reproduces the digits of the original number.
            Return Me.q064B5003Field
        End Get
        Set
            ' Parsing also tolerates whitespace around the number. Input " +40 " reads as 40 and
            ' is written back as "40". A document's text can therefore change over a load and save
            ' cycle even though no value changed.
            Me.q064B5003Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5003Specified() As Boolean
        Get
            Return Me.q064B5003FieldSpecified
        End Get
        Set
            ' A caller holding a Nullable(Of Decimal) can map it in two assignments: set this flag
            ' from HasValue and set Q064B5003 from GetValueOrDefault(). Nothing then gives flag
            ' False and amount 0, and 12.5 gives flag True and amount 12.5. This matches what
            ' Deserialize produces for an absent or a present element.
            Me.q064B5003FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The order in which the amount and flag are assigned does not matter. Only their state when
    ''' Serialize runs is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5004")>  _
    Public Property Q064B5004() As Decimal
        Get
            ' Any total built from these entries must test the flags, not just add the amounts. If
            ' Q064B5004 holds 100 with its flag False and Q064B5005 holds 50 with its flag True, a
            ' plain sum gives 150, while the written document shows only 50.
            Return Me.q064B5004Field
        End Get
        Set
            Me.q064B5004Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5004Specified() As Boolean
        Get
            Return Me.q064B5004FieldSpecified
        End Get
        Set
            Me.q064B5004FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5005")>  _
    Public Property Q064B5005() As Decimal
        Get
            ' A failure on one bad element stops the whole Deserialize call. For example,
            ' <Q064-B5005>1E3</Q064-B5005> has an exponent, which does not parse. The call throws
            ' and returns no instance, so no entry from that document is available, not even the
            ' entries that parsed.
            Return Me.q064B5005Field
        End Get
        Set
            Me.q064B5005Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5005Specified() As Boolean
        Get
            Return Me.q064B5005FieldSpecified
        End Get
        Set
            Me.q064B5005FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5006")>  _
    Public Property Q064B5006() As Decimal
        Get
            ' Negative amounts keep their sign and their scale through a round trip. -12.30D is
            ' written as "-12.30" and reads back as -12.30 with two decimal places.
            Return Me.q064B5006Field
        End Get
        Set
            Me.q064B5006Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5006Specified() As Boolean
        Get
            Return Me.q064B5006FieldSpecified
        End Get
        Set
            Me.q064B5006FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' To clear an entry, set its flag to False. Setting only the amount to 0 while the flag is
    ''' True still writes "0".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5007")>  _
    Public Property Q064B5007() As Decimal
        Get
            Return Me.q064B5007Field
        End Get
        Set
            Me.q064B5007Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5007Specified() As Boolean
        Get
            Return Me.q064B5007FieldSpecified
        End Get
        Set
            Me.q064B5007FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5008")>  _
    Public Property Q064B5008() As Decimal
        Get
            ' Names follow one arithmetic pattern that code building names at run time can rely
            ' on. For n from 1 to 74, the amount property is "Q064B" & (5000 + n), and its element
            ' is the same text with a hyphen after Q064. For n = 8 that gives Q064B5008, its flag
            ' Q064B5008Specified, and the element Q064-B5008.
            Return Me.q064B5008Field
        End Get
        Set
            Me.q064B5008Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5008Specified() As Boolean
        Get
            Return Me.q064B5008FieldSpecified
        End Get
        Set
            Me.q064B5008FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5009")>  _
    Public Property Q064B5009() As Decimal
        Get
            Return Me.q064B5009Field
        End Get
        Set
            Me.q064B5009Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' After Deserialize, a flag is True exactly when its element appeared in the input, even if
    ''' that element held 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5009Specified() As Boolean
        Get
            ' Two instances can write identical XML while holding different values. If one has
            ' Q064B5009 = 7 and the other has 0, and both flags are False, neither amount is
            ' written. Comparing the amounts alone would report a difference that the output does
            ' not have.
            Return Me.q064B5009FieldSpecified
        End Get
        Set
            Me.q064B5009FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5010")>  _
    Public Property Q064B5010() As Decimal
        Get
            ' Leading zeros and a missing integer part are accepted on read and normalised on
            ' write. "007.50" reads as 7.50 and is written back as "7.50", and ".5" reads as 0.5
            ' and is written back as "0.5".
            Return Me.q064B5010Field
        End Get
        Set
            Me.q064B5010Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5010Specified() As Boolean
        Get
            Return Me.q064B5010FieldSpecified
        End Get
        Set
            ' Changing one entry's flag touches only its own field. No other entry, total or count
            ' is kept in this class, so nothing else needs updating or can fall out of step.
            Me.q064B5010FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5011")>  _
    Public Property Q064B5011() As Decimal
        Get
            Return Me.q064B5011Field
        End Get
        Set
            Me.q064B5011Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5011Specified() As Boolean
        Get
            Return Me.q064B5011FieldSpecified
        End Get
        Set
            Me.q064B5011FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5012")>  _
    Public Property Q064B5012() As Decimal
        Get
            Return Me.q064B5012Field
        End Get
        Set
            Me.q064B5012Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5012Specified() As Boolean
        Get
            Return Me.q064B5012FieldSpecified
        End Get
        Set
            Me.q064B5012FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5013")>  _
    Public Property Q064B5013() As Decimal
        Get
            ' Computed values carry the scale that Decimal arithmetic gives them, and that scale
            ' reaches the output. 2.50D * 2D gives 5.00 and is written as "5.00", while 5D is
            ' written as "5", even though the two compare equal.
            Return Me.q064B5013Field
        End Get
        Set
            Me.q064B5013Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5013Specified() As Boolean
        Get
            Return Me.q064B5013FieldSpecified
        End Get
        Set
            Me.q064B5013FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5014")>  _
    Public Property Q064B5014() As Decimal
        Get
            Return Me.q064B5014Field
        End Get
        Set
            ' The setter keeps every decimal place it is given, so any rounding must happen before
            ' assignment. Math.Round(2.345D, 2) gives 2.34 under its default round-half-to-even
            ' rule, and 2.35 with MidpointRounding.AwayFromZero.
            Me.q064B5014Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5014Specified() As Boolean
        Get
            Return Me.q064B5014FieldSpecified
        End Get
        Set
            Me.q064B5014FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5015")>  _
    Public Property Q064B5015() As Decimal
        Get
            Return Me.q064B5015Field
        End Get
        Set
            Me.q064B5015Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5015Specified() As Boolean
        Get
            Return Me.q064B5015FieldSpecified
        End Get
        Set
            Me.q064B5015FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5016")>  _
    Public Property Q064B5016() As Decimal
        Get
            ' A quotient is stored with as many digits as Decimal produced. Assigning 1D / 3D
            ' stores 0.3333333333333333333333333333, which is written in full with 28 threes.
            Return Me.q064B5016Field
        End Get
        Set
            Me.q064B5016Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5016Specified() As Boolean
        Get
            Return Me.q064B5016FieldSpecified
        End Get
        Set
            Me.q064B5016FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5017")>  _
    Public Property Q064B5017() As Decimal
        Get
            Return Me.q064B5017Field
        End Get
        Set
            Me.q064B5017Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5017Specified() As Boolean
        Get
            Return Me.q064B5017FieldSpecified
        End Get
        Set
            Me.q064B5017FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5018")>  _
    Public Property Q064B5018() As Decimal
        Get
            Return Me.q064B5018Field
        End Get
        Set
            Me.q064B5018Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5018Specified() As Boolean
        Get
            Return Me.q064B5018FieldSpecified
        End Get
        Set
            ' Sums of many entries can exceed Decimal's range. Decimal.MaxValue + 1D throws
            ' OverflowException in the caller's arithmetic, before any setter here runs.
            Me.q064B5018FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5019")>  _
    Public Property Q064B5019() As Decimal
        Get
            Return Me.q064B5019Field
        End Get
        Set
            Me.q064B5019Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5019Specified() As Boolean
        Get
            Return Me.q064B5019FieldSpecified
        End Get
        Set
            Me.q064B5019FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5020")>  _
    Public Property Q064B5020() As Decimal
        Get
            ' An object initializer keeps the pair together in one statement. For example, New
            ' AnexoBType With {.Q064B5020 = 10D, .Q064B5020Specified = True} produces
            ' <Q064-B5020>10</Q064-B5020> on Serialize.
            Return Me.q064B5020Field
        End Get
        Set
            Me.q064B5020Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5020Specified() As Boolean
        Get
            Return Me.q064B5020FieldSpecified
        End Get
        Set
            Me.q064B5020FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5021")>  _
    Public Property Q064B5021() As Decimal
        Get
            Return Me.q064B5021Field
        End Get
        Set
            Me.q064B5021Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5021Specified() As Boolean
        Get
            Return Me.q064B5021FieldSpecified
        End Get
        Set
            Me.q064B5021FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5022")>  _
    Public Property Q064B5022() As Decimal
        Get
            Return Me.q064B5022Field
        End Get
        Set
            Me.q064B5022Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5022Specified() As Boolean
        Get
            Return Me.q064B5022FieldSpecified
        End Get
        Set
            Me.q064B5022FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5023")>  _
    Public Property Q064B5023() As Decimal
        Get
            Return Me.q064B5023Field
        End Get
        Set
            Me.q064B5023Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5023Specified() As Boolean
        Get
            Return Me.q064B5023FieldSpecified
        End Get
        Set
            Me.q064B5023FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5024")>  _
    Public Property Q064B5024() As Decimal
        Get
            ' The full Decimal range survives a round trip. Decimal.MinValue is written as
            ' -79228162514264337593543950335 and reads back as exactly the same value.
            Return Me.q064B5024Field
        End Get
        Set
            Me.q064B5024Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5024Specified() As Boolean
        Get
            Return Me.q064B5024FieldSpecified
        End Get
        Set
            Me.q064B5024FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5025")>  _
    Public Property Q064B5025() As Decimal
        Get
            Return Me.q064B5025Field
        End Get
        Set
            Me.q064B5025Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5025Specified() As Boolean
        Get
            Return Me.q064B5025FieldSpecified
        End Get
        Set
            Me.q064B5025FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5026")>  _
    Public Property Q064B5026() As Decimal
        Get
            Return Me.q064B5026Field
        End Get
        Set
            Me.q064B5026Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5026Specified() As Boolean
        Get
            Return Me.q064B5026FieldSpecified
        End Get
        Set
            Me.q064B5026FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5027")>  _
    Public Property Q064B5027() As Decimal
        Get
            ' After a save and load cycle, flagged entries return with equal amounts and the same
            ' scale. An entry whose flag was False returns as 0 with flag False, even if it held
            ' 100 before saving, because its amount was never written.
            Return Me.q064B5027Field
        End Get
        Set
            Me.q064B5027Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5027Specified() As Boolean
        Get
            Return Me.q064B5027FieldSpecified
        End Get
        Set
            Me.q064B5027FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5028")>  _
    Public Property Q064B5028() As Decimal
        Get
            Return Me.q064B5028Field
        End Get
        Set
            Me.q064B5028Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5028Specified() As Boolean
        Get
            Return Me.q064B5028FieldSpecified
        End Get
        Set
            Me.q064B5028FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5029")>  _
    Public Property Q064B5029() As Decimal
        Get
            Return Me.q064B5029Field
        End Get
        Set
            Me.q064B5029Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5029Specified() As Boolean
        Get
            Return Me.q064B5029FieldSpecified
        End Get
        Set
            Me.q064B5029FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5030")>  _
    Public Property Q064B5030() As Decimal
        Get
            Return Me.q064B5030Field
        End Get
        Set
            Me.q064B5030Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5030Specified() As Boolean
        Get
            Return Me.q064B5030FieldSpecified
        End Get
        Set
            Me.q064B5030FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5031")>  _
    Public Property Q064B5031() As Decimal
        Get
            Return Me.q064B5031Field
        End Get
        Set
            Me.q064B5031Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5031Specified() As Boolean
        Get
            Return Me.q064B5031FieldSpecified
        End Get
        Set
            Me.q064B5031FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5032")>  _
    Public Property Q064B5032() As Decimal
        Get
            Return Me.q064B5032Field
        End Get
        Set
            Me.q064B5032Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5032Specified() As Boolean
        Get
            Return Me.q064B5032FieldSpecified
        End Get
        Set
            Me.q064B5032FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5033")>  _
    Public Property Q064B5033() As Decimal
        Get
            Return Me.q064B5033Field
        End Get
        Set
            Me.q064B5033Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5033Specified() As Boolean
        Get
            Return Me.q064B5033FieldSpecified
        End Get
        Set
            Me.q064B5033FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5034")>  _
    Public Property Q064B5034() As Decimal
        Get
            Return Me.q064B5034Field
        End Get
        Set
            Me.q064B5034Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5034Specified() As Boolean
        Get
            Return Me.q064B5034FieldSpecified
        End Get
        Set
            Me.q064B5034FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5035")>  _
    Public Property Q064B5035() As Decimal
        Get
            Return Me.q064B5035Field
        End Get
        Set
            Me.q064B5035Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5035Specified() As Boolean
        Get
            Return Me.q064B5035FieldSpecified
        End Get
        Set
            Me.q064B5035FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5036")>  _
    Public Property Q064B5036() As Decimal
        Get
            Return Me.q064B5036Field
        End Get
        Set
            Me.q064B5036Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5036Specified() As Boolean
        Get
            Return Me.q064B5036FieldSpecified
        End Get
        Set
            Me.q064B5036FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5037")>  _
    Public Property Q064B5037() As Decimal
        Get
            Return Me.q064B5037Field
        End Get
        Set
            Me.q064B5037Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5037Specified() As Boolean
        Get
            Return Me.q064B5037FieldSpecified
        End Get
        Set
            Me.q064B5037FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5038")>  _
    Public Property Q064B5038() As Decimal
        Get
            Return Me.q064B5038Field
        End Get
        Set
            Me.q064B5038Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5038Specified() As Boolean
        Get
            Return Me.q064B5038FieldSpecified
        End Get
        Set
            Me.q064B5038FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5039")>  _
    Public Property Q064B5039() As Decimal
        Get
            Return Me.q064B5039Field
        End Get
        Set
            Me.q064B5039Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5039Specified() As Boolean
        Get
            Return Me.q064B5039FieldSpecified
        End Get
        Set
            Me.q064B5039FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5040")>  _
    Public Property Q064B5040() As Decimal
        Get
            Return Me.q064B5040Field
        End Get
        Set
            Me.q064B5040Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5040Specified() As Boolean
        Get
            Return Me.q064B5040FieldSpecified
        End Get
        Set
            Me.q064B5040FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5041")>  _
    Public Property Q064B5041() As Decimal
        Get
            Return Me.q064B5041Field
        End Get
        Set
            Me.q064B5041Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5041Specified() As Boolean
        Get
            Return Me.q064B5041FieldSpecified
        End Get
        Set
            Me.q064B5041FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5042")>  _
    Public Property Q064B5042() As Decimal
        Get
            Return Me.q064B5042Field
        End Get
        Set
            Me.q064B5042Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5042Specified() As Boolean
        Get
            Return Me.q064B5042FieldSpecified
        End Get
        Set
            Me.q064B5042FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5043")>  _
    Public Property Q064B5043() As Decimal
        Get
            Return Me.q064B5043Field
        End Get
        Set
            Me.q064B5043Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5043Specified() As Boolean
        Get
            Return Me.q064B5043FieldSpecified
        End Get
        Set
            Me.q064B5043FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5044")>  _
    Public Property Q064B5044() As Decimal
        Get
            Return Me.q064B5044Field
        End Get
        Set
            Me.q064B5044Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5044Specified() As Boolean
        Get
            Return Me.q064B5044FieldSpecified
        End Get
        Set
            Me.q064B5044FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5045")>  _
    Public Property Q064B5045() As Decimal
        Get
            Return Me.q064B5045Field
        End Get
        Set
            Me.q064B5045Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5045Specified() As Boolean
        Get
            Return Me.q064B5045FieldSpecified
        End Get
        Set
            Me.q064B5045FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5046")>  _
    Public Property Q064B5046() As Decimal
        Get
            ' A zero entered with decimal places keeps them. 0.00D with its flag True is written
            ' as "0.00" and reads back with scale 2, so its text differs from an entry filled as
            ' plain 0.
            Return Me.q064B5046Field
        End Get
        Set
            Me.q064B5046Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5046Specified() As Boolean
        Get
            Return Me.q064B5046FieldSpecified
        End Get
        Set
            Me.q064B5046FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5047")>  _
    Public Property Q064B5047() As Decimal
        Get
            Return Me.q064B5047Field
        End Get
        Set
            Me.q064B5047Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5047Specified() As Boolean
        Get
            Return Me.q064B5047FieldSpecified
        End Get
        Set
            Me.q064B5047FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5048")>  _
    Public Property Q064B5048() As Decimal
        Get
            Return Me.q064B5048Field
        End Get
        Set
            Me.q064B5048Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5048Specified() As Boolean
        Get
            Return Me.q064B5048FieldSpecified
        End Get
        Set
            Me.q064B5048FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5049")>  _
    Public Property Q064B5049() As Decimal
        Get
            Return Me.q064B5049Field
        End Get
        Set
            Me.q064B5049Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5049Specified() As Boolean
        Get
            Return Me.q064B5049FieldSpecified
        End Get
        Set
            Me.q064B5049FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5050")>  _
    Public Property Q064B5050() As Decimal
        Get
            ' Code that shows these amounts to people must choose its own culture.
            ' 1234.5D.ToString() follows the thread culture, while the serializer always writes
            ' invariant text.
            Return Me.q064B5050Field
        End Get
        Set
            Me.q064B5050Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5050Specified() As Boolean
        Get
            Return Me.q064B5050FieldSpecified
        End Get
        Set
            Me.q064B5050FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5051")>  _
    Public Property Q064B5051() As Decimal
        Get
            Return Me.q064B5051Field
        End Get
        Set
            Me.q064B5051Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5051Specified() As Boolean
        Get
            Return Me.q064B5051FieldSpecified
        End Get
        Set
            Me.q064B5051FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5052")>  _
    Public Property Q064B5052() As Decimal
        Get
            Return Me.q064B5052Field
        End Get
        Set
            Me.q064B5052Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5052Specified() As Boolean
        Get
            Return Me.q064B5052FieldSpecified
        End Get
        Set
            Me.q064B5052FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5053")>  _
    Public Property Q064B5053() As Decimal
        Get
            Return Me.q064B5053Field
        End Get
        Set
            Me.q064B5053Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5053Specified() As Boolean
        Get
            Return Me.q064B5053FieldSpecified
        End Get
        Set
            Me.q064B5053FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5054")>  _
    Public Property Q064B5054() As Decimal
        Get
            ' Only the element text becomes the amount. Serialize adds no group separators or
            ' symbols, so 1234567.89 goes out as "1234567.89", and the same plain form is the only
            ' one accepted back.
            Return Me.q064B5054Field
        End Get
        Set
            Me.q064B5054Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5054Specified() As Boolean
        Get
            Return Me.q064B5054FieldSpecified
        End Get
        Set
            Me.q064B5054FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5055")>  _
    Public Property Q064B5055() As Decimal
        Get
            Return Me.q064B5055Field
        End Get
        Set
            Me.q064B5055Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5055Specified() As Boolean
        Get
            Return Me.q064B5055FieldSpecified
        End Get
        Set
            Me.q064B5055FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5056")>  _
    Public Property Q064B5056() As Decimal
        Get
            Return Me.q064B5056Field
        End Get
        Set
            Me.q064B5056Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5056Specified() As Boolean
        Get
            Return Me.q064B5056FieldSpecified
        End Get
        Set
            Me.q064B5056FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5057")>  _
    Public Property Q064B5057() As Decimal
        Get
            Return Me.q064B5057Field
        End Get
        Set
            Me.q064B5057Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5057Specified() As Boolean
        Get
            Return Me.q064B5057FieldSpecified
        End Get
        Set
            Me.q064B5057FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5058")>  _
    Public Property Q064B5058() As Decimal
        Get
            Return Me.q064B5058Field
        End Get
        Set
            Me.q064B5058Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5058Specified() As Boolean
        Get
            Return Me.q064B5058FieldSpecified
        End Get
        Set
            Me.q064B5058FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5059")>  _
    Public Property Q064B5059() As Decimal
        Get
            Return Me.q064B5059Field
        End Get
        Set
            Me.q064B5059Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5059Specified() As Boolean
        Get
            Return Me.q064B5059FieldSpecified
        End Get
        Set
            Me.q064B5059FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5060")>  _
    Public Property Q064B5060() As Decimal
        Get
            Return Me.q064B5060Field
        End Get
        Set
            Me.q064B5060Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5060Specified() As Boolean
        Get
            Return Me.q064B5060FieldSpecified
        End Get
        Set
            Me.q064B5060FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5061")>  _
    Public Property Q064B5061() As Decimal
        Get
            Return Me.q064B5061Field
        End Get
        Set
            Me.q064B5061Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5061Specified() As Boolean
        Get
            Return Me.q064B5061FieldSpecified
        End Get
        Set
            Me.q064B5061FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5062")>  _
    Public Property Q064B5062() As Decimal
        Get
            ' Raising a flag after a Deserialize in which its element was absent writes 0, not any
            ' value from an earlier instance, because the new instance's amount started at 0.
            Return Me.q064B5062Field
        End Get
        Set
            Me.q064B5062Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5062Specified() As Boolean
        Get
            Return Me.q064B5062FieldSpecified
        End Get
        Set
            Me.q064B5062FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5063")>  _
    Public Property Q064B5063() As Decimal
        Get
            Return Me.q064B5063Field
        End Get
        Set
            Me.q064B5063Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5063Specified() As Boolean
        Get
            Return Me.q064B5063FieldSpecified
        End Get
        Set
            Me.q064B5063FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5064")>  _
    Public Property Q064B5064() As Decimal
        Get
            Return Me.q064B5064Field
        End Get
        Set
            Me.q064B5064Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5064Specified() As Boolean
        Get
            Return Me.q064B5064FieldSpecified
        End Get
        Set
            Me.q064B5064FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5065")>  _
    Public Property Q064B5065() As Decimal
        Get
            Return Me.q064B5065Field
        End Get
        Set
            Me.q064B5065Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5065Specified() As Boolean
        Get
            Return Me.q064B5065FieldSpecified
        End Get
        Set
            Me.q064B5065FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5066")>  _
    Public Property Q064B5066() As Decimal
        Get
            Return Me.q064B5066Field
        End Get
        Set
            Me.q064B5066Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5066Specified() As Boolean
        Get
            Return Me.q064B5066FieldSpecified
        End Get
        Set
            Me.q064B5066FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5067")>  _
    Public Property Q064B5067() As Decimal
        Get
            Return Me.q064B5067Field
        End Get
        Set
            Me.q064B5067Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5067Specified() As Boolean
        Get
            Return Me.q064B5067FieldSpecified
        End Get
        Set
            Me.q064B5067FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5068")>  _
    Public Property Q064B5068() As Decimal
        Get
            Return Me.q064B5068Field
        End Get
        Set
            Me.q064B5068Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5068Specified() As Boolean
        Get
            Return Me.q064B5068FieldSpecified
        End Get
        Set
            Me.q064B5068FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5069")>  _
    Public Property Q064B5069() As Decimal
        Get
            Return Me.q064B5069Field
        End Get
        Set
            Me.q064B5069Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5069Specified() As Boolean
        Get
            Return Me.q064B5069FieldSpecified
        End Get
        Set
            Me.q064B5069FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5070")>  _
    Public Property Q064B5070() As Decimal
        Get
            ' When two instances are merged, a source flag of False means there is no value to
            ' take, not a value of 0. Copying the source amount onto a flagged target without
            ' checking that flag would replace a real entry with whatever the source happens to
            ' hold.
            Return Me.q064B5070Field
        End Get
        Set
            Me.q064B5070Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5070Specified() As Boolean
        Get
            Return Me.q064B5070FieldSpecified
        End Get
        Set
            Me.q064B5070FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5071")>  _
    Public Property Q064B5071() As Decimal
        Get
            Return Me.q064B5071Field
        End Get
        Set
            Me.q064B5071Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5071Specified() As Boolean
        Get
            Return Me.q064B5071FieldSpecified
        End Get
        Set
            Me.q064B5071FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5072")>  _
    Public Property Q064B5072() As Decimal
        Get
            Return Me.q064B5072Field
        End Get
        Set
            Me.q064B5072Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5072Specified() As Boolean
        Get
            Return Me.q064B5072FieldSpecified
        End Get
        Set
            Me.q064B5072FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5073")>  _
    Public Property Q064B5073() As Decimal
        Get
            Return Me.q064B5073Field
        End Get
        Set
            Me.q064B5073Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064B5073Specified() As Boolean
        Get
            Return Me.q064B5073FieldSpecified
        End Get
        Set
            Me.q064B5073FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name is the property name with a hyphen inserted after Q064. Like every other
    ''' amount here, it holds whatever Decimal was last assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064-B5074")>  _
    Public Property Q064B5074() As Decimal
        Get
            ' Reading uses the invariant format on every thread. <Q064-B5074>1234.56</Q064-B5074>
            ' reads as 1234.56 even under a culture that writes decimals with a comma.
            Return Me.q064B5074Field
        End Get
        Set
            Me.q064B5074Field = value
        End Set
    End Property
    
End Class
