' Binds decimal XML elements named Q03-A01xx-n, plus two -soma variants, to properties of
' AnexoAType for System.Xml.Serialization.XmlSerializer. Each value property fixes its element
' name in an XmlElement attribute and is followed by a Boolean partner named after it plus
' Specified, which the serializer treats as a presence switch. Reading sets the partner True when
' the element occurs, and writing emits the element only while it is True. Both members of a pair
' are plain wrappers over their own fields, with no validation and no cross-update. Callers that
' fill values must raise the flags themselves, and readers must check the flags to tell an absent
' element from a zero.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Partial Public Class AnexoAType
    
    ''' <summary>
    ''' The property name is the element name with its hyphens removed, so Q03-A0101-1 becomes
    ''' Q03A01011. The serializer matches on the attribute string, not on the property name, so
    ''' renaming the property leaves the XML untouched, while editing the string changes which
    ''' element binds here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0101-1")>  _
    Public Property Q03A01011() As Decimal
        Get
            ' The getter returns the field unchanged. On an instance where nothing was assigned or
            ' read, a Decimal field holds 0, which looks identical to a reported zero unless
            ' Q03A01011Specified is consulted.
            Return Me.q03A01011Field
        End Get
        Set
            ' Storing a value leaves Q03A01011Specified as it was, so setting 150D and serializing
            ' still omits Q03-A0101-1 until the flag is set True. With Option Strict Off, a
            ' Double, Integer or String may be assigned and is converted at run time. String
            ' conversion follows the current culture and throws InvalidCastException for text that
            ' is not a number.
            Me.q03A01011Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer links this flag to Q03A01011 only through the name pattern, value property
    ''' name plus Specified. Renaming either side alone breaks the link, and the Decimal would then
    ''' be written on every Serialize. XmlIgnore keeps the flag itself out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01011Specified() As Boolean
        Get
            ' After Deserialize this is True only if Q03-A0101-1 appeared in the input. When the
            ' element is missing, the flag stays False and Q03A01011 stays 0.
            Return Me.q03A01011FieldSpecified
        End Get
        Set
            ' Writing False on an object that already holds a value suppresses the element on the
            ' next Serialize without clearing the stored number, so setting True again brings back
            ' the same output.
            Me.q03A01011FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row A0101 has suffixes 1 and 3, with no 2 or 4 here. Adding another slot means adding both a
    ''' value property with its exact element string and a matching Specified partner. Without the
    ''' partner, the new Decimal would be emitted on every write, as 0 when unset.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0101-3")>  _
    Public Property Q03A01013() As Decimal
        Get
            ' Decimals are written through XmlConvert with invariant formatting, whatever the
            ' thread culture. So 1234.5 is emitted as 1234.5, with a period and no group
            ' separators, and the same syntax is expected when reading.
            Return Me.q03A01013Field
        End Get
        Set
            ' The Decimal keeps its scale through the field and into the XML: assigning 7.50D
            ' writes 7.50, while 7.5D writes 7.5. Any rounding to a fixed number of places has to
            ' happen before this setter.
            Me.q03A01013Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01013Specified() As Boolean
        Get
            ' With this flag True and Q03A01013 still 0, the output contains Q03-A0101-3 with
            ' content 0. With the flag False, the same 0 produces no element, which is how the
            ' written XML separates a reported zero from an unreported one.
            Return Me.q03A01013FieldSpecified
        End Get
        Set
            Me.q03A01013FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row A0102 carries all four suffixes 1 to 4, each with its own flag, so a document may hold
    ''' any subset of Q03-A0102-1 through Q03-A0102-4. An input with only -1 and -3 leaves
    ''' Q03A01022Specified and Q03A01024Specified False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0102-1")>  _
    Public Property Q03A01021() As Decimal
        Get
            ' Neither getter nor setter checks range or sign: -20.00 is stored and returned as is.
            ' Limits on these amounts have to be enforced by the code that fills or consumes the
            ' object.
            Return Me.q03A01021Field
        End Get
        Set
            ' Text in Q03-A0102-1 that is not xs:decimal syntax, such as 12,5 or the grouped
            ' 1,200.00, makes Deserialize throw InvalidOperationException, and this setter is
            ' never reached for that element.
            Me.q03A01021Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01021Specified() As Boolean
        Get
            Return Me.q03A01021FieldSpecified
        End Get
        Set
            ' The serializer assigns the flag through this setter when it reads Q03-A0102-1. Any
            ' logic placed here therefore also runs during Deserialize, not only when application
            ' code sets the flag.
            Me.q03A01021FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0102-2")>  _
    Public Property Q03A01022() As Decimal
        Get
            Return Me.q03A01022Field
        End Get
        Set
            ' Reading rejects exponent notation such as 1E3. Leading or trailing white space and a
            ' leading + sign are accepted, so the content +42.10 surrounded by spaces arrives here
            ' as 42.10.
            Me.q03A01022Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01022Specified() As Boolean
        Get
            Return Me.q03A01022FieldSpecified
        End Get
        Set
            Me.q03A01022FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0102-3")>  _
    Public Property Q03A01023() As Decimal
        Get
            ' Content outside the Decimal range of about plus or minus 7.9 times 10 to the 28th
            ' also fails on read. It surfaces as an InvalidOperationException from Deserialize
            ' rather than as a clipped value.
            Return Me.q03A01023Field
        End Get
        Set
            Me.q03A01023Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01023Specified() As Boolean
        Get
            ' Assigning Nothing to this flag stores False, the Boolean default. That drops
            ' Q03-A0102-3 from the next output while Q03A01023 keeps its value.
            Return Me.q03A01023FieldSpecified
        End Get
        Set
            Me.q03A01023FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Copying this entry between two AnexoAType instances needs both Q03A01024 and
    ''' Q03A01024Specified. Copying only the number keeps the target's own flag, so a target whose
    ''' flag is False still omits Q03-A0102-4 on the next write.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0102-4")>  _
    Public Property Q03A01024() As Decimal
        Get
            Return Me.q03A01024Field
        End Get
        Set
            Me.q03A01024Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01024Specified() As Boolean
        Get
            Return Me.q03A01024FieldSpecified
        End Get
        Set
            Me.q03A01024FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row A0103 carries only suffixes 2 and 4. The same even-only shape recurs for A0112, A0113,
    ''' A0117 through A0122, A0127 and A0128, while rows such as A0101 and A0104 carry only 1 and 3.
    ''' The last digit of a property name therefore cannot be assumed to run from 1 to 4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0103-2")>  _
    Public Property Q03A01032() As Decimal
        Get
            Return Me.q03A01032Field
        End Get
        Set
            ' Assigning Nothing to this Decimal stores 0, since Nothing becomes the default of a
            ' value type, and leaves Q03A01032Specified unchanged. A Decimal property cannot
            ' itself represent a missing value.
            Me.q03A01032Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01032Specified() As Boolean
        Get
            Return Me.q03A01032FieldSpecified
        End Get
        Set
            Me.q03A01032FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XML names are case-sensitive, so an input element spelled q03-a0103-4 or Q03-A0103-04 does
    ''' not bind here. The attribute string must match the document's element name character for
    ''' character.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0103-4")>  _
    Public Property Q03A01034() As Decimal
        Get
            Return Me.q03A01034Field
        End Get
        Set
            Me.q03A01034Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01034Specified() As Boolean
        Get
            ' Each Deserialize call constructs a fresh AnexoAType, so flags read from one document
            ' never carry over to the object produced from the next.
            Return Me.q03A01034FieldSpecified
        End Get
        Set
            Me.q03A01034FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unless something sets it, a Boolean field starts False. An instance whose flags were never
    ''' raised therefore serializes without Q03-A0104-1 and the other elements here, rather than as
    ''' a list of zeros.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0104-1")>  _
    Public Property Q03A01041() As Decimal
        Get
            Return Me.q03A01041Field
        End Get
        Set
            Me.q03A01041Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01041Specified() As Boolean
        Get
            Return Me.q03A01041FieldSpecified
        End Get
        Set
            Me.q03A01041FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' With Q03A01043 = 3.25D and Q03A01043Specified = True, the serializer writes an element
    ''' Q03-A0104-3 whose text is 3.25. Reading that element back gives the same value with the flag
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0104-3")>  _
    Public Property Q03A01043() As Decimal
        Get
            Return Me.q03A01043Field
        End Get
        Set
            Me.q03A01043Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01043Specified() As Boolean
        Get
            Return Me.q03A01043FieldSpecified
        End Get
        Set
            Me.q03A01043FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Code that totals these amounts straight from the getters treats every absent element as 0.
    ''' For example, Q03A01051 absent and Q03A01053 = 10 sum to 10, whereas an average over present
    ''' entries has to filter on the Specified flags first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0105-1")>  _
    Public Property Q03A01051() As Decimal
        Get
            Return Me.q03A01051Field
        End Get
        Set
            Me.q03A01051Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01051Specified() As Boolean
        Get
            Return Me.q03A01051FieldSpecified
        End Get
        Set
            Me.q03A01051FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The value and its flag are separate fields written by separate calls with no
    ''' synchronization. Another thread that serializes between the two assignments can see the new
    ''' Q03A01053 with the old flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0105-3")>  _
    Public Property Q03A01053() As Decimal
        Get
            Return Me.q03A01053Field
        End Get
        Set
            Me.q03A01053Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01053Specified() As Boolean
        Get
            Return Me.q03A01053FieldSpecified
        End Get
        Set
            Me.q03A01053FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row A0106 is another four-suffix row. An input holding only Q03-A0106-1 and Q03-A0106-4
    ''' leaves Q03A01062 and Q03A01063 at 0 with their flags False, and writing the object back out
    ''' reproduces just those two elements of this row.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0106-1")>  _
    Public Property Q03A01061() As Decimal
        Get
            Return Me.q03A01061Field
        End Get
        Set
            Me.q03A01061Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01061Specified() As Boolean
        Get
            Return Me.q03A01061FieldSpecified
        End Get
        Set
            Me.q03A01061FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0106-2")>  _
    Public Property Q03A01062() As Decimal
        Get
            Return Me.q03A01062Field
        End Get
        Set
            Me.q03A01062Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01062Specified() As Boolean
        Get
            Return Me.q03A01062FieldSpecified
        End Get
        Set
            ' Setting this flag True without assigning Q03A01062 is allowed and writes Q03-A0106-2
            ' with content 0, because the field's default is emitted like any other value.
            Me.q03A01062FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0106-3")>  _
    Public Property Q03A01063() As Decimal
        Get
            Return Me.q03A01063Field
        End Get
        Set
            Me.q03A01063Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01063Specified() As Boolean
        Get
            Return Me.q03A01063FieldSpecified
        End Get
        Set
            Me.q03A01063FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0106-4")>  _
    Public Property Q03A01064() As Decimal
        Get
            Return Me.q03A01064Field
        End Get
        Set
            Me.q03A01064Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01064Specified() As Boolean
        Get
            Return Me.q03A01064FieldSpecified
        End Get
        Set
            Me.q03A01064FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row A0107 follows the odd-suffix pattern of A0101. The XmlElement string spells the row with
    ''' four digits and a single-digit suffix, as in Q03-A0107-1; writing Q03-A107-1 instead would
    ''' bind a different element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0107-1")>  _
    Public Property Q03A01071() As Decimal
        Get
            Return Me.q03A01071Field
        End Get
        Set
            Me.q03A01071Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01071Specified() As Boolean
        Get
            Return Me.q03A01071FieldSpecified
        End Get
        Set
            Me.q03A01071FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0107-3")>  _
    Public Property Q03A01073() As Decimal
        Get
            Return Me.q03A01073Field
        End Get
        Set
            Me.q03A01073Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01073Specified() As Boolean
        Get
            Return Me.q03A01073FieldSpecified
        End Get
        Set
            Me.q03A01073FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q03A01081 and Q03A01083 are independent: setting Q03A01081Specified True does not touch
    ''' Q03A01083Specified, so one element of a row can be written while its neighbour is omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0108-1")>  _
    Public Property Q03A01081() As Decimal
        Get
            Return Me.q03A01081Field
        End Get
        Set
            Me.q03A01081Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01081Specified() As Boolean
        Get
            Return Me.q03A01081FieldSpecified
        End Get
        Set
            Me.q03A01081FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0108-3")>  _
    Public Property Q03A01083() As Decimal
        Get
            Return Me.q03A01083Field
        End Get
        Set
            Me.q03A01083Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01083Specified() As Boolean
        Get
            Return Me.q03A01083FieldSpecified
        End Get
        Set
            Me.q03A01083FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading the text 0.000 from Q03-A0109-1 stores a zero with scale 3. It compares equal to 0D
    ''' but writes back as 0.000, since the scale survives the round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0109-1")>  _
    Public Property Q03A01091() As Decimal
        Get
            Return Me.q03A01091Field
        End Get
        Set
            Me.q03A01091Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01091Specified() As Boolean
        Get
            Return Me.q03A01091FieldSpecified
        End Get
        Set
            Me.q03A01091FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0109-2")>  _
    Public Property Q03A01092() As Decimal
        Get
            Return Me.q03A01092Field
        End Get
        Set
            Me.q03A01092Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01092Specified() As Boolean
        Get
            Return Me.q03A01092FieldSpecified
        End Get
        Set
            Me.q03A01092FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A negative input such as -0.5 in Q03-A0109-3 is accepted through the leading sign and stored
    ''' as -0.5D. A trailing minus such as 0.5- is not accepted and fails the read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0109-3")>  _
    Public Property Q03A01093() As Decimal
        Get
            Return Me.q03A01093Field
        End Get
        Set
            Me.q03A01093Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01093Specified() As Boolean
        Get
            Return Me.q03A01093FieldSpecified
        End Get
        Set
            Me.q03A01093FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0109-4")>  _
    Public Property Q03A01094() As Decimal
        Get
            Return Me.q03A01094Field
        End Get
        Set
            Me.q03A01094Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01094Specified() As Boolean
        Get
            Return Me.q03A01094FieldSpecified
        End Get
        Set
            Me.q03A01094FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Get and Set blocks contain no conversion, so the value the serializer writes for
    ''' Q03-A0110-1 is exactly the Decimal last stored, whether it came from code or from a previous
    ''' read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0110-1")>  _
    Public Property Q03A01101() As Decimal
        Get
            Return Me.q03A01101Field
        End Get
        Set
            Me.q03A01101Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01101Specified() As Boolean
        Get
            Return Me.q03A01101FieldSpecified
        End Get
        Set
            Me.q03A01101FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0110-3")>  _
    Public Property Q03A01103() As Decimal
        Get
            Return Me.q03A01103Field
        End Get
        Set
            Me.q03A01103Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01103Specified() As Boolean
        Get
            Return Me.q03A01103FieldSpecified
        End Get
        Set
            Me.q03A01103FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row A0111 is a full four-suffix row. When building it from code, assign each used value and
    ''' set its flag True, for example Q03A01111 = 5D with Q03A01111Specified = True. Either order
    ''' works, since neither setter reads the other field. Leave the flags of unused suffixes False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0111-1")>  _
    Public Property Q03A01111() As Decimal
        Get
            Return Me.q03A01111Field
        End Get
        Set
            Me.q03A01111Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01111Specified() As Boolean
        Get
            Return Me.q03A01111FieldSpecified
        End Get
        Set
            Me.q03A01111FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0111-2")>  _
    Public Property Q03A01112() As Decimal
        Get
            Return Me.q03A01112Field
        End Get
        Set
            Me.q03A01112Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01112Specified() As Boolean
        Get
            Return Me.q03A01112FieldSpecified
        End Get
        Set
            Me.q03A01112FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0111-3")>  _
    Public Property Q03A01113() As Decimal
        Get
            Return Me.q03A01113Field
        End Get
        Set
            Me.q03A01113Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01113Specified() As Boolean
        Get
            Return Me.q03A01113FieldSpecified
        End Get
        Set
            Me.q03A01113FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing here derives one element of a row from the others. Q03A01114 holds exactly what was
    ''' assigned or read, independent of Q03A01111 through Q03A01113.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0111-4")>  _
    Public Property Q03A01114() As Decimal
        Get
            Return Me.q03A01114Field
        End Get
        Set
            Me.q03A01114Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01114Specified() As Boolean
        Get
            Return Me.q03A01114FieldSpecified
        End Get
        Set
            Me.q03A01114FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row A0112 begins an even-suffix pair, 2 and 4. A property for Q03-A0112-1 or -3 would need
    ''' its own field, attribute and flag, since these members bind no other element names.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0112-2")>  _
    Public Property Q03A01122() As Decimal
        Get
            Return Me.q03A01122Field
        End Get
        Set
            Me.q03A01122Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01122Specified() As Boolean
        Get
            Return Me.q03A01122FieldSpecified
        End Get
        Set
            Me.q03A01122FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0112-4")>  _
    Public Property Q03A01124() As Decimal
        Get
            Return Me.q03A01124Field
        End Get
        Set
            Me.q03A01124Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01124Specified() As Boolean
        Get
            Return Me.q03A01124FieldSpecified
        End Get
        Set
            Me.q03A01124FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q03-A0113-2 and Q03-A0113-4 behave like the other pairs. A read that finds only -4 sets
    ''' Q03A01134Specified True and leaves Q03A01132 at 0 with Q03A01132Specified False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0113-2")>  _
    Public Property Q03A01132() As Decimal
        Get
            Return Me.q03A01132Field
        End Get
        Set
            Me.q03A01132Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01132Specified() As Boolean
        Get
            Return Me.q03A01132FieldSpecified
        End Get
        Set
            Me.q03A01132FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0113-4")>  _
    Public Property Q03A01134() As Decimal
        Get
            Return Me.q03A01134Field
        End Get
        Set
            Me.q03A01134Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01134Specified() As Boolean
        Get
            Return Me.q03A01134FieldSpecified
        End Get
        Set
            Me.q03A01134FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row A0114 returns to suffixes 1 and 3. A value such as 1000000.00 is held exactly, because
    ''' Decimal stores base-10 digits. Converting through Double on the way in, as Option Strict Off
    ''' permits, can round long fractions before they reach the field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0114-1")>  _
    Public Property Q03A01141() As Decimal
        Get
            Return Me.q03A01141Field
        End Get
        Set
            Me.q03A01141Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01141Specified() As Boolean
        Get
            Return Me.q03A01141FieldSpecified
        End Get
        Set
            Me.q03A01141FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0114-3")>  _
    Public Property Q03A01143() As Decimal
        Get
            Return Me.q03A01143Field
        End Get
        Set
            Me.q03A01143Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01143Specified() As Boolean
        Get
            Return Me.q03A01143FieldSpecified
        End Get
        Set
            Me.q03A01143FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Comparing two instances for equal output means comparing each value together with its flag.
    ''' Q03A01151 = 0 with the flag False and Q03A01151 = 0 with the flag True compare equal as
    ''' numbers but serialize differently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0115-1")>  _
    Public Property Q03A01151() As Decimal
        Get
            Return Me.q03A01151Field
        End Get
        Set
            Me.q03A01151Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01151Specified() As Boolean
        Get
            Return Me.q03A01151FieldSpecified
        End Get
        Set
            Me.q03A01151FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0115-3")>  _
    Public Property Q03A01153() As Decimal
        Get
            Return Me.q03A01153Field
        End Get
        Set
            Me.q03A01153Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01153Specified() As Boolean
        Get
            Return Me.q03A01153FieldSpecified
        End Get
        Set
            Me.q03A01153FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row A0116 is a four-suffix row like A0102, A0106, A0109, A0111, A0126 and A0131. Those seven
    ''' are the only rows among the properties here where suffixes 1 through 4 all have properties.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0116-1")>  _
    Public Property Q03A01161() As Decimal
        Get
            Return Me.q03A01161Field
        End Get
        Set
            Me.q03A01161Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01161Specified() As Boolean
        Get
            Return Me.q03A01161FieldSpecified
        End Get
        Set
            Me.q03A01161FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0116-2")>  _
    Public Property Q03A01162() As Decimal
        Get
            Return Me.q03A01162Field
        End Get
        Set
            Me.q03A01162Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01162Specified() As Boolean
        Get
            Return Me.q03A01162FieldSpecified
        End Get
        Set
            Me.q03A01162FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0116-3")>  _
    Public Property Q03A01163() As Decimal
        Get
            Return Me.q03A01163Field
        End Get
        Set
            Me.q03A01163Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01163Specified() As Boolean
        Get
            Return Me.q03A01163FieldSpecified
        End Get
        Set
            Me.q03A01163FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Neither accessor raises a change notification, so code bound to Q03A01164 has to re-read it
    ''' after a Deserialize or an assignment.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0116-4")>  _
    Public Property Q03A01164() As Decimal
        Get
            Return Me.q03A01164Field
        End Get
        Set
            Me.q03A01164Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01164Specified() As Boolean
        Get
            Return Me.q03A01164FieldSpecified
        End Get
        Set
            Me.q03A01164FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row A0117 opens a run of six even-suffix rows through A0122. In each of them, only the -2
    ''' and -4 elements can be read or written through these properties.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0117-2")>  _
    Public Property Q03A01172() As Decimal
        Get
            Return Me.q03A01172Field
        End Get
        Set
            Me.q03A01172Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01172Specified() As Boolean
        Get
            Return Me.q03A01172FieldSpecified
        End Get
        Set
            Me.q03A01172FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0117-4")>  _
    Public Property Q03A01174() As Decimal
        Get
            Return Me.q03A01174Field
        End Get
        Set
            Me.q03A01174Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01174Specified() As Boolean
        Get
            Return Me.q03A01174FieldSpecified
        End Get
        Set
            Me.q03A01174FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0118-2")>  _
    Public Property Q03A01182() As Decimal
        Get
            Return Me.q03A01182Field
        End Get
        Set
            Me.q03A01182Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01182Specified() As Boolean
        Get
            Return Me.q03A01182FieldSpecified
        End Get
        Set
            Me.q03A01182FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0118-4")>  _
    Public Property Q03A01184() As Decimal
        Get
            Return Me.q03A01184Field
        End Get
        Set
            Me.q03A01184Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01184Specified() As Boolean
        Get
            Return Me.q03A01184FieldSpecified
        End Get
        Set
            Me.q03A01184FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0119-2")>  _
    Public Property Q03A01192() As Decimal
        Get
            Return Me.q03A01192Field
        End Get
        Set
            Me.q03A01192Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01192Specified() As Boolean
        Get
            Return Me.q03A01192FieldSpecified
        End Get
        Set
            Me.q03A01192FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0119-4")>  _
    Public Property Q03A01194() As Decimal
        Get
            Return Me.q03A01194Field
        End Get
        Set
            Me.q03A01194Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01194Specified() As Boolean
        Get
            Return Me.q03A01194FieldSpecified
        End Get
        Set
            Me.q03A01194FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0120-2")>  _
    Public Property Q03A01202() As Decimal
        Get
            Return Me.q03A01202Field
        End Get
        Set
            Me.q03A01202Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01202Specified() As Boolean
        Get
            Return Me.q03A01202FieldSpecified
        End Get
        Set
            Me.q03A01202FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0120-4")>  _
    Public Property Q03A01204() As Decimal
        Get
            Return Me.q03A01204Field
        End Get
        Set
            Me.q03A01204Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01204Specified() As Boolean
        Get
            Return Me.q03A01204FieldSpecified
        End Get
        Set
            Me.q03A01204FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0121-2")>  _
    Public Property Q03A01212() As Decimal
        Get
            Return Me.q03A01212Field
        End Get
        Set
            Me.q03A01212Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01212Specified() As Boolean
        Get
            Return Me.q03A01212FieldSpecified
        End Get
        Set
            Me.q03A01212FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0121-4")>  _
    Public Property Q03A01214() As Decimal
        Get
            Return Me.q03A01214Field
        End Get
        Set
            Me.q03A01214Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01214Specified() As Boolean
        Get
            Return Me.q03A01214FieldSpecified
        End Get
        Set
            Me.q03A01214FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A0122 closes the even-suffix run. Q03A01222 and Q03A01224 have separate flags, so a row with
    ''' only -2 present writes one element here, not a -4 element holding 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0122-2")>  _
    Public Property Q03A01222() As Decimal
        Get
            Return Me.q03A01222Field
        End Get
        Set
            Me.q03A01222Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01222Specified() As Boolean
        Get
            Return Me.q03A01222FieldSpecified
        End Get
        Set
            Me.q03A01222FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0122-4")>  _
    Public Property Q03A01224() As Decimal
        Get
            Return Me.q03A01224Field
        End Get
        Set
            Me.q03A01224Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01224Specified() As Boolean
        Get
            Return Me.q03A01224FieldSpecified
        End Get
        Set
            Me.q03A01224FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Here the element name has an extra trailing segment, Q03-A0123-2-soma. The property name
    ''' still drops every hyphen and keeps the segment as is, giving Q03A01232soma, and its field
    ''' and flag carry the same soma ending.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0123-2-soma")>  _
    Public Property Q03A01232soma() As Decimal
        Get
            Return Me.q03A01232somaField
        End Get
        Set
            Me.q03A01232somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag name follows the same rule as everywhere else, the full value property name plus
    ''' Specified, so Q03A01232somaSpecified is what the serializer looks for. Shortening either
    ''' name would detach the flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01232somaSpecified() As Boolean
        Get
            Return Me.q03A01232somaFieldSpecified
        End Get
        Set
            Me.q03A01232somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row A0123 has only these -soma elements. A document containing Q03-A0123-2 or Q03-A0123-4
    ''' without the ending matches neither property, because the attribute string is compared whole.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0123-4-soma")>  _
    Public Property Q03A01234soma() As Decimal
        Get
            Return Me.q03A01234somaField
        End Get
        Set
            Me.q03A01234somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01234somaSpecified() As Boolean
        Get
            Return Me.q03A01234somaFieldSpecified
        End Get
        Set
            Me.q03A01234somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' These members only store and return, so nothing recalculates Q03A01232soma or Q03A01234soma
    ''' when Q03A01241 or any other value changes. Each holds exactly what was assigned or read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0124-1")>  _
    Public Property Q03A01241() As Decimal
        Get
            Return Me.q03A01241Field
        End Get
        Set
            Me.q03A01241Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01241Specified() As Boolean
        Get
            Return Me.q03A01241FieldSpecified
        End Get
        Set
            Me.q03A01241FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0124-3")>  _
    Public Property Q03A01243() As Decimal
        Get
            Return Me.q03A01243Field
        End Get
        Set
            Me.q03A01243Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01243Specified() As Boolean
        Get
            Return Me.q03A01243FieldSpecified
        End Get
        Set
            Me.q03A01243FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0125-1")>  _
    Public Property Q03A01251() As Decimal
        Get
            Return Me.q03A01251Field
        End Get
        Set
            Me.q03A01251Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01251Specified() As Boolean
        Get
            Return Me.q03A01251FieldSpecified
        End Get
        Set
            Me.q03A01251FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0125-3")>  _
    Public Property Q03A01253() As Decimal
        Get
            Return Me.q03A01253Field
        End Get
        Set
            Me.q03A01253Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01253Specified() As Boolean
        Get
            Return Me.q03A01253FieldSpecified
        End Get
        Set
            Me.q03A01253FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row A0126 is a full four-suffix row. Reading a document with all four elements sets all four
    ''' flags, and an object whose four flags are all False writes nothing for this row.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0126-1")>  _
    Public Property Q03A01261() As Decimal
        Get
            Return Me.q03A01261Field
        End Get
        Set
            Me.q03A01261Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01261Specified() As Boolean
        Get
            Return Me.q03A01261FieldSpecified
        End Get
        Set
            Me.q03A01261FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0126-2")>  _
    Public Property Q03A01262() As Decimal
        Get
            Return Me.q03A01262Field
        End Get
        Set
            Me.q03A01262Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01262Specified() As Boolean
        Get
            Return Me.q03A01262FieldSpecified
        End Get
        Set
            Me.q03A01262FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0126-3")>  _
    Public Property Q03A01263() As Decimal
        Get
            Return Me.q03A01263Field
        End Get
        Set
            Me.q03A01263Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01263Specified() As Boolean
        Get
            Return Me.q03A01263FieldSpecified
        End Get
        Set
            Me.q03A01263FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0126-4")>  _
    Public Property Q03A01264() As Decimal
        Get
            Return Me.q03A01264Field
        End Get
        Set
            Me.q03A01264Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01264Specified() As Boolean
        Get
            Return Me.q03A01264FieldSpecified
        End Get
        Set
            Me.q03A01264FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0127-2")>  _
    Public Property Q03A01272() As Decimal
        Get
            Return Me.q03A01272Field
        End Get
        Set
            Me.q03A01272Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01272Specified() As Boolean
        Get
            Return Me.q03A01272FieldSpecified
        End Get
        Set
            Me.q03A01272FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0127-4")>  _
    Public Property Q03A01274() As Decimal
        Get
            Return Me.q03A01274Field
        End Get
        Set
            Me.q03A01274Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01274Specified() As Boolean
        Get
            Return Me.q03A01274FieldSpecified
        End Get
        Set
            Me.q03A01274FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0128-2")>  _
    Public Property Q03A01282() As Decimal
        Get
            ' The getter has no side effect, so calling it repeatedly, or while the serializer is
            ' writing, returns the same value and leaves Q03A01282Specified untouched.
            Return Me.q03A01282Field
        End Get
        Set
            Me.q03A01282Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01282Specified() As Boolean
        Get
            Return Me.q03A01282FieldSpecified
        End Get
        Set
            Me.q03A01282FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0128-4")>  _
    Public Property Q03A01284() As Decimal
        Get
            Return Me.q03A01284Field
        End Get
        Set
            Me.q03A01284Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01284Specified() As Boolean
        Get
            Return Me.q03A01284FieldSpecified
        End Get
        Set
            Me.q03A01284FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Text in Q03-A0129-1 such as 1.5, wrapped in the newlines and indentation of indented XML,
    ''' still reads as 1.5, because leading and trailing white space is accepted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0129-1")>  _
    Public Property Q03A01291() As Decimal
        Get
            Return Me.q03A01291Field
        End Get
        Set
            Me.q03A01291Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01291Specified() As Boolean
        Get
            Return Me.q03A01291FieldSpecified
        End Get
        Set
            Me.q03A01291FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0129-3")>  _
    Public Property Q03A01293() As Decimal
        Get
            Return Me.q03A01293Field
        End Get
        Set
            Me.q03A01293Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01293Specified() As Boolean
        Get
            Return Me.q03A01293FieldSpecified
        End Get
        Set
            Me.q03A01293FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0130-1")>  _
    Public Property Q03A01301() As Decimal
        Get
            ' The setter accepts any Decimal, including one with up to 28 fractional digits, and
            ' the serializer writes such a value for Q03-A0130-1 out in full, without truncation.
            Return Me.q03A01301Field
        End Get
        Set
            Me.q03A01301Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01301Specified() As Boolean
        Get
            Return Me.q03A01301FieldSpecified
        End Get
        Set
            Me.q03A01301FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0130-3")>  _
    Public Property Q03A01303() As Decimal
        Get
            Return Me.q03A01303Field
        End Get
        Set
            Me.q03A01303Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01303Specified() As Boolean
        Get
            Return Me.q03A01303FieldSpecified
        End Get
        Set
            Me.q03A01303FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element names stop at row A0131. An element numbered above it, such as Q03-A0132-1, has
    ''' no property among these and needs a new value and flag pair before its content can be read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0131-1")>  _
    Public Property Q03A01311() As Decimal
        Get
            Return Me.q03A01311Field
        End Get
        Set
            Me.q03A01311Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01311Specified() As Boolean
        Get
            Return Me.q03A01311FieldSpecified
        End Get
        Set
            Me.q03A01311FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0131-2")>  _
    Public Property Q03A01312() As Decimal
        Get
            Return Me.q03A01312Field
        End Get
        Set
            Me.q03A01312Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01312Specified() As Boolean
        Get
            Return Me.q03A01312FieldSpecified
        End Get
        Set
            Me.q03A01312FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0131-3")>  _
    Public Property Q03A01313() As Decimal
        Get
            Return Me.q03A01313Field
        End Get
        Set
            Me.q03A01313Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01313Specified() As Boolean
        Get
            Return Me.q03A01313FieldSpecified
        End Get
        Set
            Me.q03A01313FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q03-A0131-4 follows the same contract as the rest: a value of 12.00 with Q03A01314Specified
    ''' True writes 12.00, and with the flag False writes nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0131-4")>  _
    Public Property Q03A01314() As Decimal
        Get
            Return Me.q03A01314Field
        End Get
        Set
            Me.q03A01314Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01314Specified() As Boolean
        Get
            ' Reading this getter after Deserialize is how a caller learns whether Q03-A0131-4 was
            ' in the input. Q03A01314 alone returns 0 both for an absent element and for an
            ' explicit zero.
            Return Me.q03A01314FieldSpecified
        End Get
        Set
            Me.q03A01314FieldSpecified = value
        End Set
    End Property
    
End Class
