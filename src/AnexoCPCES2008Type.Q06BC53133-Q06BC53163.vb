' Holds a long run of numeric answers that XmlSerializer maps to elements named Q06B-C5313-n,
' Q06B-C5314-n, Q06B-C5315-n and Q06B-C5316-n. The values are Decimal amounts, except the -1-1 to
' -1-3 entries of the C5314, C5315 and C5316 groups, which are Short values. Most values have a
' paired Boolean ...Specified property marked XmlIgnore. XmlSerializer reads that flag before it
' writes the element, and sets it to True when it reads the element back. Each accessor only reads
' or writes its backing field, so nothing here is validated, rounded or computed. Callers must set
' both the value and its Specified flag for the element to be emitted.
Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5313-3")> _
    Public Property Q06BC53133() As Decimal
        Get
            ' Returns the stored amount even when Q06BC53133Specified is False. A 0 read here may
            ' mean the element was absent, so check the flag before trusting the value.
            Return Me.q06BC53133Field
        End Get
        Set(value As Decimal)
            ' Stores the Decimal unchanged, keeping its scale: 7.10 stays 7.10 and serializes as
            ' "7.10", not "7.1". The Specified flag is not touched, so this assignment alone does
            ' not put Q06B-C5313-3 into the output.
            Me.q06BC53133Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53133Specified() As Boolean
        Get
            ' XmlSerializer consults this flag for Q06BC53133. False omits the element entirely,
            ' and True writes it even when the value is 0. A new instance starts with False
            ' because that is the Boolean default.
            Return Me.q06BC53133FieldSpecified
        End Get
        Set(value As Boolean)
            ' During deserialization XmlSerializer sets this to True when it meets the
            ' Q06B-C5313-3 element. Callers building output must set it themselves after assigning
            ' the value.
            Me.q06BC53133FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5313-4")> _
    Public Property Q06BC53134() As Decimal
        Get
            ' The XML name comes from the XmlElement attribute text "Q06B-C5313-4", not from the
            ' property name. Renaming this property therefore leaves the document format
            ' unchanged.
            Return Me.q06BC53134Field
        End Get
        Set(value As Decimal)
            ' Example: Q06BC53134 = 12.5D with Q06BC53134Specified = True serializes as an element
            ' Q06B-C5313-4 containing 12.5. With the flag False, no element is written at all.
            Me.q06BC53134Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53134Specified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML itself. It exists only so XmlSerializer can
            ' decide whether to emit the paired value.
            Return Me.q06BC53134FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this to False after assigning an amount suppresses the element on the next
            ' serialization without clearing the stored amount. Setting it back to True brings the
            ' old value back.
            Me.q06BC53134FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5313-5")> _
    Public Property Q06BC53135() As Decimal
        Get
            ' XmlSerializer parses Decimal text with invariant culture rules. "1234.56" loads here
            ' as 1234.56, while "1234,56" makes the whole deserialization fail.
            Return Me.q06BC53135Field
        End Get
        Set(value As Decimal)
            ' No range check or rounding happens here, so negative amounts such as -250.75 are
            ' stored and written exactly as given.
            Me.q06BC53135Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53135Specified() As Boolean
        Get
            ' XmlSerializer links this flag to Q06BC53135 only through the exact name
            ' "Q06BC53135Specified" on a public Boolean member. If either name changes, the link
            ' is lost and the element is then always written.
            Return Me.q06BC53135FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53135FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5313-6")> _
    Public Property Q06BC53136() As Decimal
        Get
            ' If the Q06B-C5313-6 element is absent from the input, this keeps the Decimal default
            ' of 0 and Q06BC53136Specified stays False. That pair is how "not supplied" is told
            ' apart from a supplied zero.
            Return Me.q06BC53136Field
        End Get
        Set(value As Decimal)
            ' Assigning 0D is a real value once the flag is True; the output then contains an
            ' element Q06B-C5313-6 holding 0 rather than omitting it.
            Me.q06BC53136Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53136Specified() As Boolean
        Get
            Return Me.q06BC53136FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing this flag is the only way in this class to drop Q06B-C5313-6 from the
            ' output, because the Decimal value itself cannot be null.
            Me.q06BC53136FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5313-7")> _
    Public Property Q06BC53137() As Decimal
        Get
            ' An empty Q06B-C5313-7 element in the input is not valid decimal text, so
            ' deserialization fails instead of leaving 0 here.
            Return Me.q06BC53137Field
        End Get
        Set(value As Decimal)
            ' Decimal holds 28 to 29 significant digits. A value such as 0.125 is kept exactly,
            ' with no binary floating-point rounding on the way to the XML.
            Me.q06BC53137Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53137Specified() As Boolean
        Get
            Return Me.q06BC53137FieldSpecified
        End Get
        Set(value As Boolean)
            ' Deserialization sets this to True only when the Q06B-C5313-7 element is found. A
            ' document without it leaves the flag at its earlier value, which is False on a new
            ' instance.
            Me.q06BC53137FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5313-8")> _
    Public Property Q06BC53138() As Decimal
        Get
            ' Nothing synchronizes these accessors. Concurrent writes to the value and its flag
            ' from different threads can be observed half applied by a serializer running at the
            ' same time.
            Return Me.q06BC53138Field
        End Get
        Set(value As Decimal)
            ' Set the value before or after Q06BC53138Specified, in either order. Only the state
            ' of both when serialization runs decides what is written.
            Me.q06BC53138Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53138Specified() As Boolean
        Get
            Return Me.q06BC53138FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this flag to True without ever assigning Q06BC53138 writes the Decimal
            ' default, so the output holds an element Q06B-C5313-8 containing 0.
            Me.q06BC53138FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5313-9")> _
    Public Property Q06BC53139() As Decimal
        Get
            ' Leading and trailing whitespace around the number in the XML text is accepted by the
            ' decimal parser, so " 42.00 " loads as 42.00.
            Return Me.q06BC53139Field
        End Get
        Set(value As Decimal)
            ' The attribute name "Q06B-C5313-9" contains hyphens, which a VB identifier cannot, so
            ' the property carries its own name and the attribute supplies the XML one.
            Me.q06BC53139Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53139Specified() As Boolean
        Get
            Return Me.q06BC53139FieldSpecified
        End Get
        Set(value As Boolean)
            ' The flag is serialized nowhere. Code that copies data between instances must copy
            ' Q06BC53139Specified along with Q06BC53139, or the element is silently dropped.
            Me.q06BC53139FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5313-10")> _
    Public Property Q06BC531310() As Decimal
        Get
            ' From here the element numbers reach two digits: "Q06B-C5313-10" is the XML name
            ' bound to this property by its attribute.
            Return Me.q06BC531310Field
        End Get
        Set(value As Decimal)
            ' A value written as 1000 in the XML loads as 1000 with scale 0, and is written back
            ' as "1000" with no decimal point added.
            Me.q06BC531310Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531310Specified() As Boolean
        Get
            Return Me.q06BC531310FieldSpecified
        End Get
        Set(value As Boolean)
            ' Mirrors the flag for Q06B-C5313-10. The paired value and this flag are independent
            ' fields, so neither setter changes the other.
            Me.q06BC531310FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5313-11")> _
    Public Property Q06BC5313111() As Decimal
        Get
            ' The property name does not follow by simply removing hyphens from "Q06B-C5313-11".
            ' Only the XmlElement attribute ties this property to that element, so search by
            ' attribute text when tracing an element.
            Return Me.q06BC5313111Field
        End Get
        Set(value As Decimal)
            ' Stores the amount read from or written to the Q06B-C5313-11 element. Its visibility
            ' in the output still depends on Q06BC5313111Specified.
            Me.q06BC5313111Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5313111Specified() As Boolean
        Get
            Return Me.q06BC5313111FieldSpecified
        End Get
        Set(value As Boolean)
            ' Use the full name Q06BC5313111Specified when toggling this element. A flag with a
            ' similar-looking name belongs to a different property.
            Me.q06BC5313111FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5313-12")> _
    Public Property Q06BC5313121() As Decimal
        Get
            ' Bound to the Q06B-C5313-12 element by its attribute text, not by its name. Look up
            ' the element by that text rather than deriving it from the property name.
            Return Me.q06BC5313121Field
        End Get
        Set(value As Decimal)
            ' Example: assigning 3.333M stores 3.333 exactly. With the flag set, the element
            ' Q06B-C5313-12 is written as 3.333.
            Me.q06BC5313121Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5313121Specified() As Boolean
        Get
            Return Me.q06BC5313121FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC5313121FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5313-13")> _
    Public Property Q06BC5313131() As Decimal
        Get
            ' Bound to Q06B-C5313-13, again with a property name that is not the hyphen-free
            ' element name.
            Return Me.q06BC5313131Field
        End Get
        Set(value As Decimal)
            Me.q06BC5313131Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5313131Specified() As Boolean
        Get
            Return Me.q06BC5313131FieldSpecified
        End Get
        Set(value As Boolean)
            ' XmlSerializer writes the Q06B-C5313-13 element only while this returns True at
            ' serialization time.
            Me.q06BC5313131FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5313-14")> _
    Public Property Q06BC531314() As Decimal
        Get
            ' Element numbers 14 to 22 in this group use the plain hyphen-free form:
            ' "Q06B-C5313-14" maps to Q06BC531314.
            Return Me.q06BC531314Field
        End Get
        Set(value As Decimal)
            ' Decimal text in exponent form, such as 1E3, is not accepted when reading the
            ' Q06B-C5313-14 element. Write the amount as 1000 instead.
            Me.q06BC531314Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531314Specified() As Boolean
        Get
            Return Me.q06BC531314FieldSpecified
        End Get
        Set(value As Boolean)
            ' After a round trip through XmlSerializer, this flag is True exactly when the
            ' Q06B-C5313-14 element was in the input document.
            Me.q06BC531314FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5313-15")> _
    Public Property Q06BC531315() As Decimal
        Get
            Return Me.q06BC531315Field
        End Get
        Set(value As Decimal)
            ' The stored Decimal keeps its sign and scale. -0.50 is written back as "-0.50".
            Me.q06BC531315Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531315Specified() As Boolean
        Get
            Return Me.q06BC531315FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531315FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5313-16")> _
    Public Property Q06BC531316() As Decimal
        Get
            Return Me.q06BC531316Field
        End Get
        Set(value As Decimal)
            ' Like every Decimal setter here, this accepts the full Decimal range. Any bound on
            ' the amount has to be applied by the caller.
            Me.q06BC531316Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531316Specified() As Boolean
        Get
            Return Me.q06BC531316FieldSpecified
        End Get
        Set(value As Boolean)
            ' Leaving this False on an otherwise filled object omits the Q06B-C5313-16 element
            ' while keeping the stored amount for later use.
            Me.q06BC531316FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5313-17")> _
    Public Property Q06BC531317() As Decimal
        Get
            Return Me.q06BC531317Field
        End Get
        Set(value As Decimal)
            ' Both members must be filled before serializing: Q06BC531317 = 99.99D with
            ' Q06BC531317Specified = True writes an element Q06B-C5313-17 holding 99.99.
            Me.q06BC531317Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531317Specified() As Boolean
        Get
            Return Me.q06BC531317FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531317FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5313-18")> _
    Public Property Q06BC531318() As Decimal
        Get
            Return Me.q06BC531318Field
        End Get
        Set(value As Decimal)
            ' No conversion is applied. Whatever precision the caller assigns reaches the XML as
            ' is, so rounding to a fixed number of places must happen before this call.
            Me.q06BC531318Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531318Specified() As Boolean
        Get
            Return Me.q06BC531318FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531318FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5313-19")> _
    Public Property Q06BC531319() As Decimal
        Get
            Return Me.q06BC531319Field
        End Get
        Set(value As Decimal)
            ' A value that is too large for Decimal in the input, with more than 29 integer
            ' digits, cannot be loaded. Deserialization of the whole document fails on that
            ' element.
            Me.q06BC531319Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531319Specified() As Boolean
        Get
            Return Me.q06BC531319FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531319FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5313-20")> _
    Public Property Q06BC531320() As Decimal
        Get
            Return Me.q06BC531320Field
        End Get
        Set(value As Decimal)
            ' Stores the Q06B-C5313-20 amount. The XmlElement name and this property are linked
            ' only through the attribute above the property.
            Me.q06BC531320Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531320Specified() As Boolean
        Get
            Return Me.q06BC531320FieldSpecified
        End Get
        Set(value As Boolean)
            ' True once the Q06B-C5313-20 element has been read, or once a caller sets it. It
            ' never changes on its own when Q06BC531320 is reassigned.
            Me.q06BC531320FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5313-21")> _
    Public Property Q06BC531321() As Decimal
        Get
            Return Me.q06BC531321Field
        End Get
        Set(value As Decimal)
            ' Setting 0.0D here keeps the scale of the literal. With the flag on, the element
            ' Q06B-C5313-21 is written as "0.0".
            Me.q06BC531321Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531321Specified() As Boolean
        Get
            Return Me.q06BC531321FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531321FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5313-22")> _
    Public Property Q06BC531322() As Decimal
        Get
            Return Me.q06BC531322Field
        End Get
        Set(value As Decimal)
            ' Q06B-C5313-22 is the last Decimal of this group. The next members switch to Short
            ' values under the Q06B-C5314 names.
            Me.q06BC531322Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531322Specified() As Boolean
        Get
            Return Me.q06BC531322FieldSpecified
        End Get
        Set(value As Boolean)
            ' Same pairing rule as the rest of the group: False hides Q06B-C5313-22 from the
            ' output, and True shows its current Decimal.
            Me.q06BC531322FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5314-1-1")> _
    Public Property Q06BC531411() As Short
        Get
            ' The value type changes to Short here, with range -32768 to 32767. The default when
            ' the Q06B-C5314-1-1 element is absent is 0.
            Return Me.q06BC531411Field
        End Get
        Set(value As Short)
            ' A caller passing an Integer such as 40000 needs a narrowing conversion.
            ' CShort(40000) throws OverflowException before this setter runs.
            Me.q06BC531411Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531411Specified() As Boolean
        Get
            ' Short values use the same Specified rule as the Decimal ones. An assigned number is
            ' written only while this flag is True.
            Return Me.q06BC531411FieldSpecified
        End Get
        Set(value As Boolean)
            ' Reading a document sets this to True when the Q06B-C5314-1-1 element exists, even if
            ' it holds 0.
            Me.q06BC531411FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5314-1-2")> _
    Public Property Q06BC531412() As Short
        Get
            ' Bound to "Q06B-C5314-1-2". The extra "-1-" level in the element name collapses into
            ' the digits "12" of the property name.
            Return Me.q06BC531412Field
        End Get
        Set(value As Short)
            ' XML text such as "3.0" or "3.5" is not a valid integer for this Short element, so
            ' loading such a document fails rather than truncating.
            Me.q06BC531412Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531412Specified() As Boolean
        Get
            Return Me.q06BC531412FieldSpecified
        End Get
        Set(value As Boolean)
            ' Toggle this together with Q06BC531412. A stored 5 with the flag False produces no
            ' Q06B-C5314-1-2 element at all.
            Me.q06BC531412FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5314-1-3")> _
    Public Property Q06BC531413() As Short
        Get
            Return Me.q06BC531413Field
        End Get
        Set(value As Short)
            ' Input text beyond the Short range, such as 70000, makes deserialization fail on the
            ' Q06B-C5314-1-3 element instead of wrapping around.
            Me.q06BC531413Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531413Specified() As Boolean
        Get
            Return Me.q06BC531413FieldSpecified
        End Get
        Set(value As Boolean)
            ' Last Short flag of the C5314 group. The entries that follow return to Decimal
            ' amounts.
            Me.q06BC531413FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5314-2")> _
    Public Property Q06BC53142() As Decimal
        Get
            ' Back to Decimal: "Q06B-C5314-2" maps to Q06BC53142, and its default of 0 means "not
            ' supplied" only while Q06BC53142Specified is False.
            Return Me.q06BC53142Field
        End Get
        Set(value As Decimal)
            ' Example: assigning 1500.75D and setting the flag writes an element Q06B-C5314-2
            ' holding 1500.75.
            Me.q06BC53142Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53142Specified() As Boolean
        Get
            Return Me.q06BC53142FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53142FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5314-3")> _
    Public Property Q06BC53143() As Decimal
        Get
            Return Me.q06BC53143Field
        End Get
        Set(value As Decimal)
            ' The stored value is returned unchanged by the getter, so repeated serializations of
            ' the same instance produce the same text for Q06B-C5314-3.
            Me.q06BC53143Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53143Specified() As Boolean
        Get
            Return Me.q06BC53143FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting False here is enough to drop Q06B-C5314-3 without resetting Q06BC53143.
            Me.q06BC53143FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5314-4")> _
    Public Property Q06BC53144() As Decimal
        Get
            Return Me.q06BC53144Field
        End Get
        Set(value As Decimal)
            ' Amounts with many decimal places, such as 0.000001, are kept exactly. Decimal stores
            ' them without the drift a Double would introduce.
            Me.q06BC53144Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53144Specified() As Boolean
        Get
            Return Me.q06BC53144FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53144FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5314-5")> _
    Public Property Q06BC53145() As Decimal
        Get
            Return Me.q06BC53145Field
        End Get
        Set(value As Decimal)
            ' No validation happens against other members. This amount is not checked against
            ' totals or related elements of the same group.
            Me.q06BC53145Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53145Specified() As Boolean
        Get
            Return Me.q06BC53145FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53145FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5314-6")> _
    Public Property Q06BC53146() As Decimal
        Get
            Return Me.q06BC53146Field
        End Get
        Set(value As Decimal)
            ' Values are written with invariant culture, so a period is always the decimal
            ' separator in the Q06B-C5314-6 element whatever the machine locale.
            Me.q06BC53146Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53146Specified() As Boolean
        Get
            Return Me.q06BC53146FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53146FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5314-7")> _
    Public Property Q06BC53147() As Decimal
        Get
            Return Me.q06BC53147Field
        End Get
        Set(value As Decimal)
            ' The element name for this property is the attribute text "Q06B-C5314-7"; the
            ' serializer writes that text exactly as it appears.
            Me.q06BC53147Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53147Specified() As Boolean
        Get
            Return Me.q06BC53147FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53147FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5314-8")> _
    Public Property Q06BC53148() As Decimal
        Get
            Return Me.q06BC53148Field
        End Get
        Set(value As Decimal)
            ' Each assignment overwrites the previous amount. There is no change tracking, so the
            ' earlier value is lost.
            Me.q06BC53148Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53148Specified() As Boolean
        Get
            Return Me.q06BC53148FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53148FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5314-9")> _
    Public Property Q06BC53149() As Decimal
        Get
            Return Me.q06BC53149Field
        End Get
        Set(value As Decimal)
            ' Deserialization writes through this setter when the Q06B-C5314-9 element is present,
            ' then raises Q06BC53149Specified.
            Me.q06BC53149Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53149Specified() As Boolean
        Get
            Return Me.q06BC53149FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53149FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5314-10")> _
    Public Property Q06BC531410() As Decimal
        Get
            Return Me.q06BC531410Field
        End Get
        Set(value As Decimal)
            ' Two-digit element numbers start here for C5314: "Q06B-C5314-10" maps to Q06BC531410.
            Me.q06BC531410Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531410Specified() As Boolean
        Get
            Return Me.q06BC531410FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531410FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5314-11")> _
    Public Property Q06BC5314111() As Decimal
        Get
            ' As in the C5313 group, elements 11 to 13 map to property names ending in 111, 121
            ' and 131. Here that means Q06B-C5314-11 maps to Q06BC5314111.
            Return Me.q06BC5314111Field
        End Get
        Set(value As Decimal)
            Me.q06BC5314111Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5314111Specified() As Boolean
        Get
            Return Me.q06BC5314111FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC5314111FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5314-12")> _
    Public Property Q06BC5314121() As Decimal
        Get
            Return Me.q06BC5314121Field
        End Get
        Set(value As Decimal)
            ' Stores the amount for Q06B-C5314-12. Pair it with Q06BC5314121Specified, whose name
            ' carries the same trailing digits.
            Me.q06BC5314121Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5314121Specified() As Boolean
        Get
            Return Me.q06BC5314121FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC5314121FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5314-13")> _
    Public Property Q06BC5314131() As Decimal
        Get
            Return Me.q06BC5314131Field
        End Get
        Set(value As Decimal)
            ' Element Q06B-C5314-13 reads and writes through this property and is gated by
            ' Q06BC5314131Specified.
            Me.q06BC5314131Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5314131Specified() As Boolean
        Get
            Return Me.q06BC5314131FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC5314131FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5314-14")> _
    Public Property Q06BC531414() As Decimal
        Get
            Return Me.q06BC531414Field
        End Get
        Set(value As Decimal)
            ' From element 14 on, the names return to the plain hyphen-free pattern, as in the
            ' C5313 group.
            Me.q06BC531414Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531414Specified() As Boolean
        Get
            Return Me.q06BC531414FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531414FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5314-15")> _
    Public Property Q06BC531415() As Decimal
        Get
            Return Me.q06BC531415Field
        End Get
        Set(value As Decimal)
            ' An assigned -0.01 is stored and written exactly. Sign rules, if any, belong to code
            ' outside this class.
            Me.q06BC531415Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531415Specified() As Boolean
        Get
            Return Me.q06BC531415FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531415FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5314-16")> _
    Public Property Q06BC531416() As Decimal
        Get
            Return Me.q06BC531416Field
        End Get
        Set(value As Decimal)
            ' Decimal values round-trip exactly through XmlSerializer, so a value loaded from the
            ' Q06B-C5314-16 element compares equal after being written back.
            Me.q06BC531416Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531416Specified() As Boolean
        Get
            Return Me.q06BC531416FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531416FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5314-17")> _
    Public Property Q06BC531417() As Decimal
        Get
            Return Me.q06BC531417Field
        End Get
        Set(value As Decimal)
            ' The Q06B-C5314-17 amount is kept independently of every other element, with no
            ' derived or summed values in this class.
            Me.q06BC531417Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531417Specified() As Boolean
        Get
            Return Me.q06BC531417FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531417FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5314-18")> _
    Public Property Q06BC531418() As Decimal
        Get
            Return Me.q06BC531418Field
        End Get
        Set(value As Decimal)
            ' Assigning a value during deserialization and by a caller goes through the same plain
            ' field write. No hook distinguishes the two.
            Me.q06BC531418Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531418Specified() As Boolean
        Get
            Return Me.q06BC531418FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531418FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5314-19")> _
    Public Property Q06BC531419() As Decimal
        Get
            Return Me.q06BC531419Field
        End Get
        Set(value As Decimal)
            ' Missing Q06B-C5314-19 input leaves this at 0 with its flag False. A caller seeing
            ' that 0 should treat it as absent, not as zero.
            Me.q06BC531419Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531419Specified() As Boolean
        Get
            Return Me.q06BC531419FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531419FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5314-20")> _
    Public Property Q06BC531420() As Decimal
        Get
            Return Me.q06BC531420Field
        End Get
        Set(value As Decimal)
            ' With the flag True and nothing assigned, an element Q06B-C5314-20 holding 0 is
            ' emitted.
            Me.q06BC531420Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531420Specified() As Boolean
        Get
            Return Me.q06BC531420FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531420FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5314-21")> _
    Public Property Q06BC531421() As Decimal
        Get
            Return Me.q06BC531421Field
        End Get
        Set(value As Decimal)
            ' Like the other Decimal setters, this keeps trailing zeros. 8.00 is written as
            ' "8.00", which matters if the output is compared as text.
            Me.q06BC531421Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531421Specified() As Boolean
        Get
            Return Me.q06BC531421FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531421FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5314-22")> _
    Public Property Q06BC531422() As Decimal
        Get
            Return Me.q06BC531422Field
        End Get
        Set(value As Decimal)
            ' Q06B-C5314-22 closes the C5314 group. Short entries for the C5315 group follow with
            ' the same -1-1 to -1-3 layout.
            Me.q06BC531422Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531422Specified() As Boolean
        Get
            Return Me.q06BC531422FieldSpecified
        End Get
        Set(value As Boolean)
            ' False here omits Q06B-C5314-22 from the next serialization, regardless of the stored
            ' amount.
            Me.q06BC531422FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5315-1-1")> _
    Public Property Q06BC531511() As Short
        Get
            ' Short value for "Q06B-C5315-1-1". The range is limited to -32768 to 32767, and the
            ' default is 0 when the element is absent.
            Return Me.q06BC531511Field
        End Get
        Set(value As Short)
            ' With Option Strict On, an Integer argument must be converted explicitly, for example
            ' Q06BC531511 = CShort(n). That conversion throws OverflowException when n is out of
            ' range.
            Me.q06BC531511Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531511Specified() As Boolean
        Get
            Return Me.q06BC531511FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531511FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5315-1-2")> _
    Public Property Q06BC531512() As Short
        Get
            Return Me.q06BC531512Field
        End Get
        Set(value As Short)
            ' Stores the Q06B-C5315-1-2 count as given. Negative numbers such as -3 are accepted
            ' and written unchanged.
            Me.q06BC531512Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531512Specified() As Boolean
        Get
            Return Me.q06BC531512FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531512FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5315-1-3")> _
    Public Property Q06BC531513() As Short
        Get
            Return Me.q06BC531513Field
        End Get
        Set(value As Short)
            ' Decimal text in the Q06B-C5315-1-3 element of the input, such as "2.5", cannot be
            ' parsed into this Short, so the load fails.
            Me.q06BC531513Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531513Specified() As Boolean
        Get
            Return Me.q06BC531513FieldSpecified
        End Get
        Set(value As Boolean)
            ' Flag for the last Short of the C5315 group; it behaves the same as the Decimal
            ' flags.
            Me.q06BC531513FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5315-2")> _
    Public Property Q06BC53152() As Decimal
        Get
            Return Me.q06BC53152Field
        End Get
        Set(value As Decimal)
            ' Decimal again from "Q06B-C5315-2". Example: assigning 42.42D with the flag set
            ' writes an element Q06B-C5315-2 holding 42.42.
            Me.q06BC53152Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53152Specified() As Boolean
        Get
            Return Me.q06BC53152FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53152FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5315-3")> _
    Public Property Q06BC53153() As Decimal
        Get
            Return Me.q06BC53153Field
        End Get
        Set(value As Decimal)
            ' A plain store: the Q06B-C5315-3 value is not recalculated from, or propagated to,
            ' other members.
            Me.q06BC53153Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53153Specified() As Boolean
        Get
            Return Me.q06BC53153FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53153FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5315-4")> _
    Public Property Q06BC53154() As Decimal
        Get
            Return Me.q06BC53154Field
        End Get
        Set(value As Decimal)
            ' Assigning this value after serialization has finished has no effect on XML already
            ' produced. Serialize again to reflect the change.
            Me.q06BC53154Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53154Specified() As Boolean
        Get
            Return Me.q06BC53154FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53154FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5315-5")> _
    Public Property Q06BC53155() As Decimal
        Get
            Return Me.q06BC53155Field
        End Get
        Set(value As Decimal)
            ' The amount for Q06B-C5315-5 is returned later by the getter exactly as stored here.
            Me.q06BC53155Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53155Specified() As Boolean
        Get
            Return Me.q06BC53155FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53155FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5315-6")> _
    Public Property Q06BC53156() As Decimal
        Get
            Return Me.q06BC53156Field
        End Get
        Set(value As Decimal)
            ' Text such as "+15" is a valid xs:decimal and loads as 15, while "15%" or "1 500"
            ' fails.
            Me.q06BC53156Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53156Specified() As Boolean
        Get
            Return Me.q06BC53156FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53156FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5315-7")> _
    Public Property Q06BC53157() As Decimal
        Get
            Return Me.q06BC53157Field
        End Get
        Set(value As Decimal)
            ' Stores the Q06B-C5315-7 amount. The flag Q06BC53157Specified still controls whether
            ' it is written.
            Me.q06BC53157Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53157Specified() As Boolean
        Get
            Return Me.q06BC53157FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53157FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5315-8")> _
    Public Property Q06BC53158() As Decimal
        Get
            Return Me.q06BC53158Field
        End Get
        Set(value As Decimal)
            ' Assigning the same value twice is harmless, because the field is simply overwritten.
            Me.q06BC53158Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53158Specified() As Boolean
        Get
            Return Me.q06BC53158FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53158FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5315-9")> _
    Public Property Q06BC53159() As Decimal
        Get
            Return Me.q06BC53159Field
        End Get
        Set(value As Decimal)
            ' Large amounts such as 12345678901.23 fit easily within Decimal and are written in
            ' full without exponent notation.
            Me.q06BC53159Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53159Specified() As Boolean
        Get
            Return Me.q06BC53159FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53159FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5315-10")> _
    Public Property Q06BC531510() As Decimal
        Get
            Return Me.q06BC531510Field
        End Get
        Set(value As Decimal)
            ' Bound to "Q06B-C5315-10", the first two-digit element number of this group.
            Me.q06BC531510Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531510Specified() As Boolean
        Get
            Return Me.q06BC531510FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531510FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5315-11")> _
    Public Property Q06BC5315111() As Decimal
        Get
            ' Element Q06B-C5315-11 maps to Q06BC5315111. Keep using the attribute text as the
            ' source of truth for the XML name.
            Return Me.q06BC5315111Field
        End Get
        Set(value As Decimal)
            Me.q06BC5315111Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5315111Specified() As Boolean
        Get
            Return Me.q06BC5315111FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC5315111FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5315-12")> _
    Public Property Q06BC5315121() As Decimal
        Get
            Return Me.q06BC5315121Field
        End Get
        Set(value As Decimal)
            ' Q06B-C5315-12 is gated by Q06BC5315121Specified; use that full name when enabling
            ' the element.
            Me.q06BC5315121Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5315121Specified() As Boolean
        Get
            Return Me.q06BC5315121FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC5315121FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5315-13")> _
    Public Property Q06BC5315131() As Decimal
        Get
            Return Me.q06BC5315131Field
        End Get
        Set(value As Decimal)
            ' Q06B-C5315-13 pairs with Q06BC5315131Specified, following the same naming as
            ' elements 11 and 12.
            Me.q06BC5315131Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5315131Specified() As Boolean
        Get
            Return Me.q06BC5315131FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC5315131FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5315-14")> _
    Public Property Q06BC531514() As Decimal
        Get
            Return Me.q06BC531514Field
        End Get
        Set(value As Decimal)
            ' From Q06B-C5315-14 on, the property names again match the hyphen-free element names.
            Me.q06BC531514Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531514Specified() As Boolean
        Get
            Return Me.q06BC531514FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531514FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5315-15")> _
    Public Property Q06BC531515() As Decimal
        Get
            Return Me.q06BC531515Field
        End Get
        Set(value As Decimal)
            ' Any Decimal, including 0 and negatives, is accepted. Rejecting unwanted values must
            ' happen before this setter is called.
            Me.q06BC531515Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531515Specified() As Boolean
        Get
            Return Me.q06BC531515FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531515FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5315-16")> _
    Public Property Q06BC531516() As Decimal
        Get
            Return Me.q06BC531516Field
        End Get
        Set(value As Decimal)
            ' After loading a document, the value of the Q06B-C5315-16 element is here, and its
            ' presence is recorded in Q06BC531516Specified.
            Me.q06BC531516Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531516Specified() As Boolean
        Get
            Return Me.q06BC531516FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531516FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5315-17")> _
    Public Property Q06BC531517() As Decimal
        Get
            Return Me.q06BC531517Field
        End Get
        Set(value As Decimal)
            ' Example: Q06BC531517 = 250D with Q06BC531517Specified = False writes nothing.
            ' Flipping the flag to True writes an element Q06B-C5315-17 holding 250.
            Me.q06BC531517Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531517Specified() As Boolean
        Get
            Return Me.q06BC531517FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531517FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5315-18")> _
    Public Property Q06BC531518() As Decimal
        Get
            Return Me.q06BC531518Field
        End Get
        Set(value As Decimal)
            ' Each element number maps to one property. Duplicate Q06B-C5315-18 elements in the
            ' input are not merged; the serializer either rejects them or keeps only one value.
            Me.q06BC531518Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531518Specified() As Boolean
        Get
            Return Me.q06BC531518FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531518FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5315-19")> _
    Public Property Q06BC531519() As Decimal
        Get
            Return Me.q06BC531519Field
        End Get
        Set(value As Decimal)
            ' The stored amount is kept as a value type, so later changes to the caller's variable
            ' do not affect it.
            Me.q06BC531519Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531519Specified() As Boolean
        Get
            Return Me.q06BC531519FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531519FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5315-20")> _
    Public Property Q06BC531520() As Decimal
        Get
            Return Me.q06BC531520Field
        End Get
        Set(value As Decimal)
            ' Assigns the Q06B-C5315-20 amount without touching its flag or any neighbouring
            ' member.
            Me.q06BC531520Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531520Specified() As Boolean
        Get
            Return Me.q06BC531520FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531520FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5315-21")> _
    Public Property Q06BC531521() As Decimal
        Get
            Return Me.q06BC531521Field
        End Get
        Set(value As Decimal)
            ' A value of 0.1D stays exactly 0.1 here and in the XML.
            Me.q06BC531521Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531521Specified() As Boolean
        Get
            Return Me.q06BC531521FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531521FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5315-22")> _
    Public Property Q06BC531522() As Decimal
        Get
            Return Me.q06BC531522Field
        End Get
        Set(value As Decimal)
            ' Q06B-C5315-22 ends the C5315 group. The Short entries of the C5316 group come next.
            Me.q06BC531522Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531522Specified() As Boolean
        Get
            Return Me.q06BC531522FieldSpecified
        End Get
        Set(value As Boolean)
            ' False omits Q06B-C5315-22 from the output. True writes whatever Decimal Q06BC531522
            ' holds, including 0.
            Me.q06BC531522FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5316-1-1")> _
    Public Property Q06BC531611() As Short
        Get
            ' Short value bound to "Q06B-C5316-1-1". Absent input leaves it at 0 with
            ' Q06BC531611Specified False.
            Return Me.q06BC531611Field
        End Get
        Set(value As Short)
            ' The value must already be a Short. Values such as 32767 fit, while 32768 needs a
            ' conversion that throws before reaching here.
            Me.q06BC531611Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531611Specified() As Boolean
        Get
            Return Me.q06BC531611FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531611FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5316-1-2")> _
    Public Property Q06BC531612() As Short
        Get
            Return Me.q06BC531612Field
        End Get
        Set(value As Short)
            ' Stores the Q06B-C5316-1-2 value; the paired flag decides whether it is serialized.
            Me.q06BC531612Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531612Specified() As Boolean
        Get
            Return Me.q06BC531612FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531612FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5316-1-3")> _
    Public Property Q06BC531613() As Short
        Get
            Return Me.q06BC531613Field
        End Get
        Set(value As Short)
            ' For Q06B-C5316-1-3, text outside the Short range in the input makes deserialization
            ' fail instead of storing a clipped number.
            Me.q06BC531613Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531613Specified() As Boolean
        Get
            Return Me.q06BC531613FieldSpecified
        End Get
        Set(value As Boolean)
            ' Last Short flag in this file. Q06BC531613 is written only while this is True.
            Me.q06BC531613FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5316-2")> _
    Public Property Q06BC53162() As Decimal
        Get
            Return Me.q06BC53162Field
        End Get
        Set(value As Decimal)
            ' Decimal amount for "Q06B-C5316-2". Assigning 10.5D and setting Q06BC53162Specified
            ' writes an element Q06B-C5316-2 holding 10.5.
            Me.q06BC53162Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53162Specified() As Boolean
        Get
            Return Me.q06BC53162FieldSpecified
        End Get
        Set(value As Boolean)
            ' False keeps Q06B-C5316-2 out of the output while preserving the stored amount.
            Me.q06BC53162FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5316-3")> _
    Public Property Q06BC53163() As Decimal
        Get
            ' Returns the amount bound to the Q06B-C5316-3 element. Like the others, it reads 0
            ' when nothing has been assigned or loaded.
            Return Me.q06BC53163Field
        End Get
        Set(value As Decimal)
            ' Stores the Q06B-C5316-3 amount without validation or rounding; the value reaches the
            ' XML exactly as assigned.
            Me.q06BC53163Field = value
        End Set
    End Property

End Class
