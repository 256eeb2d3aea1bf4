' Maps one block of numeric answers in an XML document onto properties that XmlSerializer reads
' and writes, each tied by its XmlElement attribute to a hyphenated element name that a VB
' identifier cannot spell. In each numbered group, elements ending -1-1, -1-2 or -1-3 are held as
' Short and those ending -2, -3 or -4 as Decimal. Each value has a Boolean companion with the
' suffix Specified, which the serializer checks before writing the element and sets when it reads
' it. Value and flag are separate fields with no logic between them, so a stored number appears in
' the output only once its flag is also True. Option Strict Off lets callers assign wider or
' non-numeric types to these properties, and those conversions are checked only at run time.
Option Strict Off
Option Explicit On

Partial Public Class AnexoCPCES2008Type

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5113-1-1")>
    Public Property Q06AC511311() As Short
        Get
            ' Returns the stored Short as it is. On a new instance this is 0, which looks the same
            ' as a document that really carried 0, so only Q06AC511311Specified tells an absent
            ' element from a written zero.
            Return Me.q06AC511311Field
        End Get
        Set
            ' Stores the value with no range or sign check and leaves the Specified flag
            ' untouched. Under Option Strict Off a caller may pass an Integer, but 40000 fails the
            ' narrowing to Short with an OverflowException before this setter runs, so the field
            ' keeps its earlier value.
            Me.q06AC511311Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC511311Specified() As Boolean
        Get
            ' XmlSerializer reads this flag before writing. With the value 5 and the flag False,
            ' no Q06A-C5113-1-1 element is produced; with the flag True, the element is written
            ' with the text 5.
            Return Me.q06AC511311FieldSpecified
        End Get
        Set
            ' The serializer calls this with True after it has parsed a Q06A-C5113-1-1 element.
            ' When the element is absent the setter is never called, and the flag keeps its
            ' default of False.
            Me.q06AC511311FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5113-1-2")>
    Public Property Q06AC511312() As Short
        Get
            Return Me.q06AC511312Field
        End Get
        Set
            ' Under Option Strict Off a Double can be assigned here, and the implicit conversion
            ' rounds half to even. So 2.5 stores 2 and 3.5 stores 4, and the element text is the
            ' rounded integer.
            Me.q06AC511312Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC511312Specified() As Boolean
        Get
            Return Me.q06AC511312FieldSpecified
        End Get
        Set
            ' Setting False only hides the element on the next write. The stored number stays in
            ' its field, so turning the flag back to True writes the earlier value again, not 0.
            Me.q06AC511312FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5113-1-3")>
    Public Property Q06AC511313() As Short
        Get
            Return Me.q06AC511313Field
        End Get
        Set
            ' Negative numbers pass through unchanged, so -12 is stored and written as the text
            ' -12. The only bound is the Short range itself, from -32768 to 32767.
            Me.q06AC511313Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC511313Specified() As Boolean
        Get
            Return Me.q06AC511313FieldSpecified
        End Get
        Set
            ' The value and this flag may be set in either order. The serializer looks at both
            ' only when it writes, so their state at that moment decides whether Q06A-C5113-1-3
            ' appears.
            Me.q06AC511313FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5113-2")>
    Public Property Q06AC51132() As Decimal
        Get
            ' A Decimal keeps its scale, and the serializer writes it with the invariant culture.
            ' So 12.50 is written as 12.50 and 12.5 as 12.5, even though the two values compare
            ' equal.
            Return Me.q06AC51132Field
        End Get
        Set
            ' Under Option Strict Off an implicit Double is converted to Decimal before this
            ' setter runs. Double.NaN or an infinity cannot be converted and raises an
            ' OverflowException, which leaves the field as it was.
            Me.q06AC51132Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51132Specified() As Boolean
        Get
            ' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with
            ' Q06AC51132 by name, so the flag must keep the exact value property name plus the
            ' suffix Specified.
            Return Me.q06AC51132FieldSpecified
        End Get
        Set
            Me.q06AC51132FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5113-3")>
    Public Property Q06AC51133() As Decimal
        Get
            ' Output uses a period as the decimal separator and no group separators, whatever the
            ' thread culture, so 1234.56 is written as 1234.56.
            Return Me.q06AC51133Field
        End Get
        Set
            Me.q06AC51133Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51133Specified() As Boolean
        Get
            Return Me.q06AC51133FieldSpecified
        End Get
        Set
            ' On reading, the Q06A-C5113-3 text must parse as an invariant-culture decimal.
            ' 1234.56 works, but 1,234.56 or an exponent form such as 1E3 fails. The serializer
            ' reports that failure as an InvalidOperationException, so the whole Deserialize call
            ' fails rather than leaving just this flag False.
            Me.q06AC51133FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5113-4")>
    Public Property Q06AC51134() As Decimal
        Get
            Return Me.q06AC51134Field
        End Get
        Set
            ' Decimal holds 28 or 29 significant digits and magnitudes up to
            ' 79228162514264337593543950335. A document value beyond that range fails to parse and
            ' stops deserialization.
            Me.q06AC51134Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51134Specified() As Boolean
        Get
            Return Me.q06AC51134FieldSpecified
        End Get
        Set
            ' An empty Q06A-C5113-4 element is not read as zero: the empty text does not parse as
            ' a decimal, and deserialization fails. Absence has to be shown by leaving the element
            ' out, which is what a False flag produces on write.
            Me.q06AC51134FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5114-1-1")>
    Public Property Q06AC511411() As Short
        Get
            Return Me.q06AC511411Field
        End Get
        Set
            ' The hyphenated wire name exists only in the attribute string above. The property can
            ' be renamed without changing the XML, while editing that string changes which element
            ' is read and written.
            Me.q06AC511411Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC511411Specified() As Boolean
        Get
            Return Me.q06AC511411FieldSpecified
        End Get
        Set
            ' Element names must match exactly, including case. A document containing
            ' q06a-c5114-1-1 does not bind here; the serializer skips it as unknown and this flag
            ' stays False.
            Me.q06AC511411FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5114-1-2")>
    Public Property Q06AC511412() As Short
        Get
            Return Me.q06AC511412Field
        End Get
        Set
            ' Reading needs an integer in Short range. 32767 is accepted, while 32768 or 1.5 fails
            ' to parse and ends the whole deserialization with an InvalidOperationException.
            Me.q06AC511412Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC511412Specified() As Boolean
        Get
            Return Me.q06AC511412FieldSpecified
        End Get
        Set
            ' Every flag starts False, so serializing a fresh instance writes none of these
            ' elements. Each element appears only after code, or a document being read, has set
            ' its flag.
            Me.q06AC511412FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5114-1-3")>
    Public Property Q06AC511413() As Short
        Get
            Return Me.q06AC511413Field
        End Get
        Set
            ' Under Option Strict Off a Boolean converts implicitly: True stores -1 and False
            ' stores 0. With the flag set, the element text then becomes -1.
            Me.q06AC511413Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC511413Specified() As Boolean
        Get
            Return Me.q06AC511413FieldSpecified
        End Get
        Set
            ' The flag records presence, not content. A document whose Q06A-C5114-1-3 holds 0
            ' yields the value 0 with the flag True, while a document without that element yields
            ' 0 with the flag False.
            Me.q06AC511413FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5114-2")>
    Public Property Q06AC51142() As Decimal
        Get
            Return Me.q06AC51142Field
        End Get
        Set
            ' A String can also be assigned under Option Strict Off. It is converted using the
            ' current culture, not the invariant culture the XML reader uses, and text that is not
            ' a number raises an InvalidCastException.
            Me.q06AC51142Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51142Specified() As Boolean
        Get
            Return Me.q06AC51142FieldSpecified
        End Get
        Set
            Me.q06AC51142FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5114-3")>
    Public Property Q06AC51143() As Decimal
        Get
            Return Me.q06AC51143Field
        End Get
        Set
            ' The value is kept exactly as given because Decimal works in base ten. For example,
            ' 0.1 + 0.2 computed as Decimal stores 0.3 and is written as 0.3.
            Me.q06AC51143Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51143Specified() As Boolean
        Get
            Return Me.q06AC51143FieldSpecified
        End Get
        Set
            ' Nothing recomputes the flag between a read and a write. If code changes Q06AC51143
            ' after deserializing, the new value is written, because the True set by the read is
            ' still in place.
            Me.q06AC51143FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5114-4")>
    Public Property Q06AC51144() As Decimal
        Get
            Return Me.q06AC51144Field
        End Get
        Set
            ' On reading, leading and trailing white space around the element text is accepted, so
            ' text of 7.25 padded with spaces still parses to 7.25.
            Me.q06AC51144Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51144Specified() As Boolean
        Get
            Return Me.q06AC51144FieldSpecified
        End Get
        Set
            ' Clearing this flag before serializing drops Q06A-C5114-4 from the output even when
            ' the value is nonzero. For example, 18.75 with the flag False writes nothing for this
            ' element.
            Me.q06AC51144FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5115-1-1")>
    Public Property Q06AC511511() As Short
        Get
            Return Me.q06AC511511Field
        End Get
        Set
            ' A reader that adds this group's Short values without checking the flags treats a
            ' missing element as 0. With -1-1 at 3, -1-2 absent and -1-3 at 4, the total is 7, the
            ' same as if -1-2 had been written as 0.
            Me.q06AC511511Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC511511Specified() As Boolean
        Get
            Return Me.q06AC511511FieldSpecified
        End Get
        Set
            ' Only the serializer sets this during Deserialize. Code that builds a document must
            ' set it to True itself, because nothing here derives the flag from the value.
            Me.q06AC511511FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5115-1-2")>
    Public Property Q06AC511512() As Short
        Get
            Return Me.q06AC511512Field
        End Get
        Set
            ' Each property owns one field and touches no other. Changing Q06AC511512 leaves every
            ' other value and flag in this group as it was, so any consistency across the three
            ' Short elements rests with callers.
            Me.q06AC511512Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC511512Specified() As Boolean
        Get
            Return Me.q06AC511512FieldSpecified
        End Get
        Set
            Me.q06AC511512FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5115-1-3")>
    Public Property Q06AC511513() As Short
        Get
            Return Me.q06AC511513Field
        End Get
        Set
            Me.q06AC511513Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC511513Specified() As Boolean
        Get
            Return Me.q06AC511513FieldSpecified
        End Get
        Set
            Me.q06AC511513FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5115-2")>
    Public Property Q06AC51152() As Decimal
        Get
            ' Decimal is a value type, so the getter hands back a copy. Arithmetic on the returned
            ' number never changes the stored one; the result must be written back through the
            ' setter.
            Return Me.q06AC51152Field
        End Get
        Set
            Me.q06AC51152Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51152Specified() As Boolean
        Get
            Return Me.q06AC51152FieldSpecified
        End Get
        Set
            Me.q06AC51152FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5115-3")>
    Public Property Q06AC51153() As Decimal
        Get
            Return Me.q06AC51153Field
        End Get
        Set
            ' A computed quotient is stored at full Decimal precision. For example, 10 divided by
            ' 3 stores 3.3333333333333333333333333333 and is written with all 28 decimal digits.
            Me.q06AC51153Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51153Specified() As Boolean
        Get
            Return Me.q06AC51153FieldSpecified
        End Get
        Set
            ' Under Option Strict Off an Integer converts to Boolean, with any nonzero value
            ' becoming True. Assigning 2 therefore makes Q06A-C5115-3 appear on the next write.
            Me.q06AC51153FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5115-4")>
    Public Property Q06AC51154() As Decimal
        Get
            Return Me.q06AC51154Field
        End Get
        Set
            ' An Integer such as 7 converts to a Decimal of scale 0, so the element text is 7, not
            ' 7.00.
            Me.q06AC51154Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51154Specified() As Boolean
        Get
            Return Me.q06AC51154FieldSpecified
        End Get
        Set
            Me.q06AC51154FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5116-1-1")>
    Public Property Q06AC511611() As Short
        Get
            Return Me.q06AC511611Field
        End Get
        Set
            ' Assigning Nothing to this Short stores 0 and does not clear the flag. If the flag is
            ' still True, the element is written with the text 0.
            Me.q06AC511611Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC511611Specified() As Boolean
        Get
            Return Me.q06AC511611FieldSpecified
        End Get
        Set
            ' Assigning Nothing to the flag stores False, which removes Q06A-C5116-1-1 from the
            ' output.
            Me.q06AC511611FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5116-1-2")>
    Public Property Q06AC511612() As Short
        Get
            Return Me.q06AC511612Field
        End Get
        Set
            ' An implicit Decimal argument is rounded half to even on its way to Short, so 7.5
            ' stores 8 and 6.5 stores 6.
            Me.q06AC511612Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC511612Specified() As Boolean
        Get
            Return Me.q06AC511612FieldSpecified
        End Get
        Set
            Me.q06AC511612FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5116-1-3")>
    Public Property Q06AC511613() As Short
        Get
            Return Me.q06AC511613Field
        End Get
        Set
            ' Arithmetic on Short values in the caller overflows before reaching this setter. With
            ' VB's default integer overflow checks, 32767 plus 1 computed as Short throws, and the
            ' field is not changed.
            Me.q06AC511613Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC511613Specified() As Boolean
        Get
            Return Me.q06AC511613FieldSpecified
        End Get
        Set
            Me.q06AC511613FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5116-2")>
    Public Property Q06AC51162() As Decimal
        Get
            Return Me.q06AC51162Field
        End Get
        Set
            ' Assigning Nothing to a Decimal stores 0, with scale 0, so a flagged element is
            ' written as 0.
            Me.q06AC51162Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51162Specified() As Boolean
        Get
            Return Me.q06AC51162FieldSpecified
        End Get
        Set
            Me.q06AC51162FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5116-3")>
    Public Property Q06AC51163() As Decimal
        Get
            Return Me.q06AC51163Field
        End Get
        Set
            ' A negative Decimal such as -0.5 is stored as is and written as -0.5, with no sign
            ' restriction.
            Me.q06AC51163Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51163Specified() As Boolean
        Get
            Return Me.q06AC51163FieldSpecified
        End Get
        Set
            Me.q06AC51163FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5116-4")>
    Public Property Q06AC51164() As Decimal
        Get
            Return Me.q06AC51164Field
        End Get
        Set
            Me.q06AC51164Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51164Specified() As Boolean
        Get
            Return Me.q06AC51164FieldSpecified
        End Get
        Set
            Me.q06AC51164FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5117-1-1")>
    Public Property Q06AC511711() As Short
        Get
            Return Me.q06AC511711Field
        End Get
        Set
            ' Under Option Strict Off a Long is accepted in the source code, but 100000 overflows
            ' Short at run time and raises an OverflowException.
            Me.q06AC511711Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC511711Specified() As Boolean
        Get
            Return Me.q06AC511711FieldSpecified
        End Get
        Set
            Me.q06AC511711FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5117-1-2")>
    Public Property Q06AC511712() As Short
        Get
            Return Me.q06AC511712Field
        End Get
        Set
            Me.q06AC511712Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC511712Specified() As Boolean
        Get
            Return Me.q06AC511712FieldSpecified
        End Get
        Set
            Me.q06AC511712FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5117-1-3")>
    Public Property Q06AC511713() As Short
        Get
            Return Me.q06AC511713Field
        End Get
        Set
            Me.q06AC511713Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC511713Specified() As Boolean
        Get
            Return Me.q06AC511713FieldSpecified
        End Get
        Set
            Me.q06AC511713FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5117-2")>
    Public Property Q06AC51172() As Decimal
        Get
            Return Me.q06AC51172Field
        End Get
        Set
            Me.q06AC51172Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51172Specified() As Boolean
        Get
            Return Me.q06AC51172FieldSpecified
        End Get
        Set
            ' Copying Q06AC51172 from one instance into another does not copy its presence. The
            ' target's flag must be set as well, or the element stays missing from the target's
            ' output.
            Me.q06AC51172FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5117-3")>
    Public Property Q06AC51173() As Decimal
        Get
            Return Me.q06AC51173Field
        End Get
        Set
            Me.q06AC51173Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51173Specified() As Boolean
        Get
            Return Me.q06AC51173FieldSpecified
        End Get
        Set
            Me.q06AC51173FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5117-4")>
    Public Property Q06AC51174() As Decimal
        Get
            Return Me.q06AC51174Field
        End Get
        Set
            Me.q06AC51174Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51174Specified() As Boolean
        Get
            Return Me.q06AC51174FieldSpecified
        End Get
        Set
            Me.q06AC51174FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5118-1-1")>
    Public Property Q06AC511811() As Short
        Get
            Return Me.q06AC511811Field
        End Get
        Set
            ' A Short is written as plain integer text with no padding. Text of 007 in a document
            ' reads as 7 and is written back as 7.
            Me.q06AC511811Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC511811Specified() As Boolean
        Get
            Return Me.q06AC511811FieldSpecified
        End Get
        Set
            Me.q06AC511811FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5118-1-2")>
    Public Property Q06AC511812() As Short
        Get
            Return Me.q06AC511812Field
        End Get
        Set
            Me.q06AC511812Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC511812Specified() As Boolean
        Get
            Return Me.q06AC511812FieldSpecified
        End Get
        Set
            Me.q06AC511812FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5118-1-3")>
    Public Property Q06AC511813() As Short
        Get
            Return Me.q06AC511813Field
        End Get
        Set
            Me.q06AC511813Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC511813Specified() As Boolean
        Get
            Return Me.q06AC511813FieldSpecified
        End Get
        Set
            Me.q06AC511813FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5118-2")>
    Public Property Q06AC51182() As Decimal
        Get
            Return Me.q06AC51182Field
        End Get
        Set
            ' A leading plus sign is allowed on read, so +3.5 becomes 3.5 and is written back
            ' without the sign.
            Me.q06AC51182Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51182Specified() As Boolean
        Get
            Return Me.q06AC51182FieldSpecified
        End Get
        Set
            Me.q06AC51182FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5118-3")>
    Public Property Q06AC51183() As Decimal
        Get
            Return Me.q06AC51183Field
        End Get
        Set
            Me.q06AC51183Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51183Specified() As Boolean
        Get
            Return Me.q06AC51183FieldSpecified
        End Get
        Set
            Me.q06AC51183FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5118-4")>
    Public Property Q06AC51184() As Decimal
        Get
            Return Me.q06AC51184Field
        End Get
        Set
            Me.q06AC51184Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51184Specified() As Boolean
        Get
            Return Me.q06AC51184FieldSpecified
        End Get
        Set
            Me.q06AC51184FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5119-1-1")>
    Public Property Q06AC511911() As Short
        Get
            Return Me.q06AC511911Field
        End Get
        Set
            Me.q06AC511911Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC511911Specified() As Boolean
        Get
            Return Me.q06AC511911FieldSpecified
        End Get
        Set
            ' Code that reads Q06AC511911 should look at this flag first. A False here means the
            ' last document read had no Q06A-C5119-1-1, and the value is then just the field's
            ' default.
            Me.q06AC511911FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5119-1-2")>
    Public Property Q06AC511912() As Short
        Get
            Return Me.q06AC511912Field
        End Get
        Set
            Me.q06AC511912Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC511912Specified() As Boolean
        Get
            Return Me.q06AC511912FieldSpecified
        End Get
        Set
            Me.q06AC511912FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5119-1-3")>
    Public Property Q06AC511913() As Short
        Get
            Return Me.q06AC511913Field
        End Get
        Set
            Me.q06AC511913Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC511913Specified() As Boolean
        Get
            Return Me.q06AC511913FieldSpecified
        End Get
        Set
            Me.q06AC511913FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5119-2")>
    Public Property Q06AC51192() As Decimal
        Get
            Return Me.q06AC51192Field
        End Get
        Set
            Me.q06AC51192Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51192Specified() As Boolean
        Get
            Return Me.q06AC51192FieldSpecified
        End Get
        Set
            Me.q06AC51192FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5119-3")>
    Public Property Q06AC51193() As Decimal
        Get
            Return Me.q06AC51193Field
        End Get
        Set
            ' Trailing zeros survive a round trip, because parsing keeps the scale. Text of 3.10
            ' reads as a Decimal of scale 2 and is written back as 3.10.
            Me.q06AC51193Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51193Specified() As Boolean
        Get
            Return Me.q06AC51193FieldSpecified
        End Get
        Set
            Me.q06AC51193FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5119-4")>
    Public Property Q06AC51194() As Decimal
        Get
            Return Me.q06AC51194Field
        End Get
        Set
            Me.q06AC51194Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51194Specified() As Boolean
        Get
            Return Me.q06AC51194FieldSpecified
        End Get
        Set
            Me.q06AC51194FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5120-1-1")>
    Public Property Q06AC512011() As Short
        Get
            Return Me.q06AC512011Field
        End Get
        Set
            Me.q06AC512011Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512011Specified() As Boolean
        Get
            Return Me.q06AC512011FieldSpecified
        End Get
        Set
            Me.q06AC512011FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5120-1-2")>
    Public Property Q06AC512012() As Short
        Get
            Return Me.q06AC512012Field
        End Get
        Set
            Me.q06AC512012Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512012Specified() As Boolean
        Get
            Return Me.q06AC512012FieldSpecified
        End Get
        Set
            Me.q06AC512012FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5120-1-3")>
    Public Property Q06AC512013() As Short
        Get
            Return Me.q06AC512013Field
        End Get
        Set
            Me.q06AC512013Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512013Specified() As Boolean
        Get
            Return Me.q06AC512013FieldSpecified
        End Get
        Set
            Me.q06AC512013FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5120-2")>
    Public Property Q06AC51202() As Decimal
        Get
            Return Me.q06AC51202Field
        End Get
        Set
            Me.q06AC51202Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51202Specified() As Boolean
        Get
            Return Me.q06AC51202FieldSpecified
        End Get
        Set
            ' The flag is independent of Q06AC51202. Setting the value to 0 does not clear the
            ' flag, and setting a nonzero value does not raise it.
            Me.q06AC51202FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5120-3")>
    Public Property Q06AC51203() As Decimal
        Get
            Return Me.q06AC51203Field
        End Get
        Set
            Me.q06AC51203Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51203Specified() As Boolean
        Get
            Return Me.q06AC51203FieldSpecified
        End Get
        Set
            Me.q06AC51203FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5120-4")>
    Public Property Q06AC51204() As Decimal
        Get
            Return Me.q06AC51204Field
        End Get
        Set
            Me.q06AC51204Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51204Specified() As Boolean
        Get
            Return Me.q06AC51204FieldSpecified
        End Get
        Set
            Me.q06AC51204FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5121-1-1")>
    Public Property Q06AC512111() As Short
        Get
            Return Me.q06AC512111Field
        End Get
        Set
            Me.q06AC512111Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512111Specified() As Boolean
        Get
            Return Me.q06AC512111FieldSpecified
        End Get
        Set
            Me.q06AC512111FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5121-1-2")>
    Public Property Q06AC512112() As Short
        Get
            Return Me.q06AC512112Field
        End Get
        Set
            Me.q06AC512112Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512112Specified() As Boolean
        Get
            Return Me.q06AC512112FieldSpecified
        End Get
        Set
            Me.q06AC512112FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5121-1-3")>
    Public Property Q06AC512113() As Short
        Get
            Return Me.q06AC512113Field
        End Get
        Set
            Me.q06AC512113Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512113Specified() As Boolean
        Get
            Return Me.q06AC512113FieldSpecified
        End Get
        Set
            Me.q06AC512113FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5121-2")>
    Public Property Q06AC51212() As Decimal
        Get
            Return Me.q06AC51212Field
        End Get
        Set
            Me.q06AC51212Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51212Specified() As Boolean
        Get
            Return Me.q06AC51212FieldSpecified
        End Get
        Set
            ' Without this flag, a value of 41.2 set on Q06AC51212 is silently dropped from the
            ' output. Both members must be set for Q06A-C5121-2 to be written.
            Me.q06AC51212FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5121-3")>
    Public Property Q06AC51213() As Decimal
        Get
            Return Me.q06AC51213Field
        End Get
        Set
            Me.q06AC51213Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51213Specified() As Boolean
        Get
            Return Me.q06AC51213FieldSpecified
        End Get
        Set
            Me.q06AC51213FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5121-4")>
    Public Property Q06AC51214() As Decimal
        Get
            Return Me.q06AC51214Field
        End Get
        Set
            Me.q06AC51214Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51214Specified() As Boolean
        Get
            Return Me.q06AC51214FieldSpecified
        End Get
        Set
            Me.q06AC51214FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5122-1-1")>
    Public Property Q06AC512211() As Short
        Get
            Return Me.q06AC512211Field
        End Get
        Set
            Me.q06AC512211Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512211Specified() As Boolean
        Get
            Return Me.q06AC512211FieldSpecified
        End Get
        Set
            Me.q06AC512211FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5122-1-2")>
    Public Property Q06AC512212() As Short
        Get
            Return Me.q06AC512212Field
        End Get
        Set
            Me.q06AC512212Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512212Specified() As Boolean
        Get
            Return Me.q06AC512212FieldSpecified
        End Get
        Set
            Me.q06AC512212FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5122-1-3")>
    Public Property Q06AC512213() As Short
        Get
            Return Me.q06AC512213Field
        End Get
        Set
            Me.q06AC512213Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512213Specified() As Boolean
        Get
            Return Me.q06AC512213FieldSpecified
        End Get
        Set
            Me.q06AC512213FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5122-2")>
    Public Property Q06AC51222() As Decimal
        Get
            Return Me.q06AC51222Field
        End Get
        Set
            Me.q06AC51222Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51222Specified() As Boolean
        Get
            Return Me.q06AC51222FieldSpecified
        End Get
        Set
            ' After a read, this flag is True only if Q06A-C5122-2 was in the document, whatever
            ' number it held.
            Me.q06AC51222FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5122-3")>
    Public Property Q06AC51223() As Decimal
        Get
            Return Me.q06AC51223Field
        End Get
        Set
            Me.q06AC51223Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51223Specified() As Boolean
        Get
            Return Me.q06AC51223FieldSpecified
        End Get
        Set
            Me.q06AC51223FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5122-4")>
    Public Property Q06AC51224() As Decimal
        Get
            Return Me.q06AC51224Field
        End Get
        Set
            Me.q06AC51224Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51224Specified() As Boolean
        Get
            Return Me.q06AC51224FieldSpecified
        End Get
        Set
            Me.q06AC51224FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5123-1-1")>
    Public Property Q06AC512311() As Short
        Get
            Return Me.q06AC512311Field
        End Get
        Set
            Me.q06AC512311Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512311Specified() As Boolean
        Get
            Return Me.q06AC512311FieldSpecified
        End Get
        Set
            Me.q06AC512311FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5123-1-2")>
    Public Property Q06AC512312() As Short
        Get
            Return Me.q06AC512312Field
        End Get
        Set
            Me.q06AC512312Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512312Specified() As Boolean
        Get
            Return Me.q06AC512312FieldSpecified
        End Get
        Set
            Me.q06AC512312FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5123-1-3")>
    Public Property Q06AC512313() As Short
        Get
            Return Me.q06AC512313Field
        End Get
        Set
            Me.q06AC512313Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512313Specified() As Boolean
        Get
            Return Me.q06AC512313FieldSpecified
        End Get
        Set
            Me.q06AC512313FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5123-2")>
    Public Property Q06AC51232() As Decimal
        Get
            Return Me.q06AC51232Field
        End Get
        Set
            Me.q06AC51232Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51232Specified() As Boolean
        Get
            Return Me.q06AC51232FieldSpecified
        End Get
        Set
            ' On output, the serializer writes Q06A-C5123-2 only when this returns True. A read
            ' that finds the element sets it to True.
            Me.q06AC51232FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5123-3")>
    Public Property Q06AC51233() As Decimal
        Get
            Return Me.q06AC51233Field
        End Get
        Set
            Me.q06AC51233Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51233Specified() As Boolean
        Get
            Return Me.q06AC51233FieldSpecified
        End Get
        Set
            Me.q06AC51233FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5123-4")>
    Public Property Q06AC51234() As Decimal
        Get
            Return Me.q06AC51234Field
        End Get
        Set
            Me.q06AC51234Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51234Specified() As Boolean
        Get
            Return Me.q06AC51234FieldSpecified
        End Get
        Set
            Me.q06AC51234FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5124-1-1")>
    Public Property Q06AC512411() As Short
        Get
            Return Me.q06AC512411Field
        End Get
        Set
            Me.q06AC512411Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512411Specified() As Boolean
        Get
            Return Me.q06AC512411FieldSpecified
        End Get
        Set
            Me.q06AC512411FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5124-1-2")>
    Public Property Q06AC512412() As Short
        Get
            Return Me.q06AC512412Field
        End Get
        Set
            Me.q06AC512412Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512412Specified() As Boolean
        Get
            Return Me.q06AC512412FieldSpecified
        End Get
        Set
            Me.q06AC512412FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5124-1-3")>
    Public Property Q06AC512413() As Short
        Get
            Return Me.q06AC512413Field
        End Get
        Set
            Me.q06AC512413Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512413Specified() As Boolean
        Get
            Return Me.q06AC512413FieldSpecified
        End Get
        Set
            Me.q06AC512413FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5124-2")>
    Public Property Q06AC51242() As Decimal
        Get
            Return Me.q06AC51242Field
        End Get
        Set
            Me.q06AC51242Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51242Specified() As Boolean
        Get
            Return Me.q06AC51242FieldSpecified
        End Get
        Set
            ' Setting this True when Q06AC51242 was never assigned writes Q06A-C5124-2 with the
            ' text 0.
            Me.q06AC51242FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5124-3")>
    Public Property Q06AC51243() As Decimal
        Get
            Return Me.q06AC51243Field
        End Get
        Set
            Me.q06AC51243Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51243Specified() As Boolean
        Get
            Return Me.q06AC51243FieldSpecified
        End Get
        Set
            Me.q06AC51243FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5124-4")>
    Public Property Q06AC51244() As Decimal
        Get
            Return Me.q06AC51244Field
        End Get
        Set
            Me.q06AC51244Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC51244Specified() As Boolean
        Get
            Return Me.q06AC51244FieldSpecified
        End Get
        Set
            Me.q06AC51244FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5125-1-1")>
    Public Property Q06AC512511() As Short
        Get
            Return Me.q06AC512511Field
        End Get
        Set
            ' Assigning the value alone does not add Q06A-C5125-1-1 to the output;
            ' Q06AC512511Specified decides that.
            Me.q06AC512511Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC512511Specified() As Boolean
        Get
            Return Me.q06AC512511FieldSpecified
        End Get
        Set
            ' The serializer sets this when it reads a Q06A-C5125-1-1 element and consults it
            ' before writing one, as with every other pair in this class.
            Me.q06AC512511FieldSpecified = value
        End Set
    End Property

End Class
