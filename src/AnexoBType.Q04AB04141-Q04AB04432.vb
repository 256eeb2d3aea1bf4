' Exposes a long run of optional decimal amounts on AnexoBType to XmlSerializer. Each amount is
' kept in a private backing field and bound by XmlElementAttribute to a hyphenated element name
' such as Q04A-B0414-2. Amounts are paired with a Boolean property whose name ends in Specified:
' the serializer reads that flag to decide whether to write the element, and sets it to True when
' it reads the element back. The accessors only copy values in and out, with no checks. Callers
' building objects in code must therefore set an amount and its flag together for the amount to
' reach the output.
Imports System.Xml.Serialization

Partial Public Class AnexoBType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04141Specified() As Boolean
        Get
            ' The serializer pairs this flag with the Q04AB04141 member by name alone and reads it
            ' before each write. While it is False, the Boolean default, that member's element is
            ' left out of the output.
            Return Me.q04AB04141FieldSpecified
        End Get
        Set
            ' XmlSerializer assigns True here when it reads the paired element. XmlIgnoreAttribute
            ' keeps the flag itself from ever appearing as an element of its own.
            Me.q04AB04141FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0414-2")>  _
    Public Property Q04AB04142() As Decimal
        Get
            ' A Decimal cannot be Nothing, so an amount that was never read or assigned returns 0.
            ' Checking Q04AB04142Specified is the only way to tell a real zero from an absent
            ' element.
            Return Me.q04AB04142Field
        End Get
        Set
            ' Stores the value as given, negatives and zero included, and does not touch
            ' Q04AB04142Specified. Assigning 250.75 alone therefore leaves Q04A-B0414-2 out of the
            ' next serialization.
            Me.q04AB04142Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04142Specified() As Boolean
        Get
            ' The pairing rests only on the name Q04AB04142 plus the suffix Specified. If either
            ' name changes, the serializer no longer sees this flag and writes the amount on every
            ' serialization, zero included.
            Return Me.q04AB04142FieldSpecified
        End Get
        Set
            ' Clearing this after a load hides Q04A-B0414-2 on the next write, while the stored
            ' amount keeps its loaded value. A later reader then sees the element as absent rather
            ' than as zero.
            Me.q04AB04142FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0414-3")>  _
    Public Property Q04AB04143() As Decimal
        Get
            ' The element name differs from the property name: Q04AB04143 is written and read as
            ' Q04A-B0414-3, with hyphens after Q04A and after the four-digit group. Input must use
            ' the hyphenated form to reach this property.
            Return Me.q04AB04143Field
        End Get
        Set
            ' On deserialization the element text is parsed with invariant culture rules, which
            ' allow a sign, a point and surrounding spaces but no group separators or exponent.
            ' For example, 1234.56 is read as expected, while 1.234,56 or 1E3 makes the whole
            ' Deserialize call fail.
            Me.q04AB04143Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04143Specified() As Boolean
        Get
            ' Value and flag live in separate fields, so the order in which they are assigned does
            ' not matter. Only the pair held at the moment of serialization decides what is
            ' written.
            Return Me.q04AB04143FieldSpecified
        End Get
        Set
            ' Setting True while Q04AB04143 was never assigned makes the serializer write
            ' Q04A-B0414-3 with the text 0, since the zero default is then treated as a real
            ' amount.
            Me.q04AB04143FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0414-4")>  _
    Public Property Q04AB04144() As Decimal
        Get
            ' Returns the backing field with no rounding. The scale a value carries, such as two
            ' decimal places in 10.50, stays as assigned or parsed, and the value is written back
            ' as 10.50.
            Return Me.q04AB04144Field
        End Get
        Set
            ' Decimal holds magnitudes up to 79,228,162,514,264,337,593,543,950,335. Element text
            ' beyond that range fails to parse before this setter is reached.
            Me.q04AB04144Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04144Specified() As Boolean
        Get
            ' When Q04A-B0414-4 is missing from the input, the serializer does not call this
            ' setter, so the flag keeps whatever the new object started with.
            Return Me.q04AB04144FieldSpecified
        End Get
        Set
            ' Code that builds an AnexoBType by hand must set this to True alongside Q04AB04144;
            ' otherwise the amount stays in memory but never reaches the XML.
            Me.q04AB04144FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0415-1")>  _
    Public Property Q04AB04151() As Decimal
        Get
            ' Group 0415 has the same four-suffix layout as 0414. Q04AB04151 maps to Q04A-B0415-1:
            ' the last digit of the property name becomes the part after the second hyphen.
            Return Me.q04AB04151Field
        End Get
        Set
            ' No rule links this amount to the other Q04AB0415x values. Setting it changes neither
            ' sums nor neighbours, and any cross-field rule lives outside these accessors.
            Me.q04AB04151Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04151Specified() As Boolean
        Get
            ' Returns the flag exactly as last written by the serializer or a caller. Nothing here
            ' recomputes it from whether Q04AB04151 is nonzero.
            Return Me.q04AB04151FieldSpecified
        End Get
        Set
            ' Because of XmlIgnoreAttribute, assigning this property never adds an element of its
            ' own. Its only effect comes through the serializer's Specified naming convention.
            Me.q04AB04151FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0415-2")>  _
    Public Property Q04AB04152() As Decimal
        Get
            ' Q04AB04152 becomes element Q04A-B0415-2. A value of -42.5 is written with invariant
            ' formatting as -42.5, whatever the culture of the machine running the serializer.
            Return Me.q04AB04152Field
        End Get
        Set
            Me.q04AB04152Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04152Specified() As Boolean
        Get
            ' Round trip: reading <Q04A-B0415-2>300</Q04A-B0415-2> leaves 300 in the amount and
            ' True here. Writing that object again emits the same element with the same text.
            Return Me.q04AB04152FieldSpecified
        End Get
        Set
            ' A plain field write with no side effects: toggling the flag repeatedly leaves
            ' Q04AB04152 unchanged and costs nothing.
            Me.q04AB04152FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0415-3")>  _
    Public Property Q04AB04153() As Decimal
        Get
            ' Decimal stores base-ten fractions such as 0.1 exactly, unlike Double, so an amount
            ' read from Q04A-B0415-3 comes back with the same digits.
            Return Me.q04AB04153Field
        End Get
        Set
            ' Whatever the serializer parsed is passed straight through. No precision is added or
            ' removed here beyond what the XML text carried.
            Me.q04AB04153Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04153Specified() As Boolean
        Get
            ' Read by XmlSerializer through reflection on every write of an AnexoBType. Its name,
            ' not its position in the class, is what ties it to Q04AB04153.
            Return Me.q04AB04153FieldSpecified
        End Get
        Set
            Me.q04AB04153FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0415-4")>  _
    Public Property Q04AB04154() As Decimal
        Get
            ' Q04AB04154 closes group 0415 and maps to Q04A-B0415-4. Its value is independent of
            ' the other three amounts in the group.
            Return Me.q04AB04154Field
        End Get
        Set
            ' Assigning 0 here does not hide the element. Only Q04AB04154Specified set to False
            ' does that, so a zero with the flag True is written as 0.
            Me.q04AB04154Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04154Specified() As Boolean
        Get
            ' False here with a nonzero Q04AB04154, for example 75, means the 75 is silently
            ' dropped from the XML output.
            Return Me.q04AB04154FieldSpecified
        End Get
        Set
            Me.q04AB04154FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0416-1")>  _
    Public Property Q04AB04161() As Decimal
        Get
            ' Group 0416 follows the four-suffix layout: Q04AB04161 reads and writes the element
            ' Q04A-B0416-1.
            Return Me.q04AB04161Field
        End Get
        Set
            Me.q04AB04161Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04161Specified() As Boolean
        Get
            ' The serializer consults this flag only when writing. On reading it assigns True
            ' through the setter, so a value loaded from XML arrives with its flag already raised.
            Return Me.q04AB04161FieldSpecified
        End Get
        Set
            Me.q04AB04161FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0416-2")>  _
    Public Property Q04AB04162() As Decimal
        Get
            Return Me.q04AB04162Field
        End Get
        Set
            ' Stores the parsed amount for Q04A-B0416-2. A leading plus sign such as +12 is
            ' accepted by the invariant parse and stored as 12.
            Me.q04AB04162Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04162Specified() As Boolean
        Get
            Return Me.q04AB04162FieldSpecified
        End Get
        Set
            ' Setting this property has no effect on the stored amount. To drop Q04A-B0416-2 from
            ' output, set False here; to restore it, set True again.
            Me.q04AB04162FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0416-3")>  _
    Public Property Q04AB04163() As Decimal
        Get
            ' Returns the Q04A-B0416-3 amount. After a fresh load where that element was absent,
            ' this reads as the Decimal default of 0.
            Return Me.q04AB04163Field
        End Get
        Set
            Me.q04AB04163Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04163Specified() As Boolean
        Get
            Return Me.q04AB04163FieldSpecified
        End Get
        Set
            ' Kept as a separate Boolean because Decimal has no empty state. A flag of False is
            ' how absence of Q04A-B0416-3 is represented in memory.
            Me.q04AB04163FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0416-4")>  _
    Public Property Q04AB04164() As Decimal
        Get
            Return Me.q04AB04164Field
        End Get
        Set
            ' Q04AB04164 maps to Q04A-B0416-4. Surrounding whitespace in the element text, as in "
            ' 8.25 ", is trimmed by the invariant parse before 8.25 arrives here.
            Me.q04AB04164Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04164Specified() As Boolean
        Get
            Return Me.q04AB04164FieldSpecified
        End Get
        Set
            ' When this flag is True, the serializer writes Q04A-B0416-4 even if Q04AB04164 still
            ' holds its zero default.
            Me.q04AB04164FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0417-1")>  _
    Public Property Q04AB04171() As Decimal
        Get
            ' Group 0417 begins here: Q04AB04171 is bound to Q04A-B0417-1 and holds the parsed
            ' decimal exactly.
            Return Me.q04AB04171Field
        End Get
        Set
            Me.q04AB04171Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04171Specified() As Boolean
        Get
            Return Me.q04AB04171FieldSpecified
        End Get
        Set
            ' Setting the flag before or after Q04AB04171 gives the same result. Serialization
            ' inspects both only when it runs.
            Me.q04AB04171FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0417-2")>  _
    Public Property Q04AB04172() As Decimal
        Get
            Return Me.q04AB04172Field
        End Get
        Set
            ' Stores the Q04A-B0417-2 amount unchanged. A value with many fractional digits, such
            ' as 0.333333, keeps all six digits, well within Decimal's 28.
            Me.q04AB04172Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04172Specified() As Boolean
        Get
            Return Me.q04AB04172FieldSpecified
        End Get
        Set
            ' XmlSerializer raises this to True on reading Q04A-B0417-2. Callers copying values
            ' between objects must copy the flag too, or the copy will omit the element.
            Me.q04AB04172FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0417-3")>  _
    Public Property Q04AB04173() As Decimal
        Get
            ' Q04AB04173 is read from Q04A-B0417-3. The getter performs no formatting; text
            ' conversion happens only inside the serializer.
            Return Me.q04AB04173Field
        End Get
        Set
            Me.q04AB04173Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04173Specified() As Boolean
        Get
            Return Me.q04AB04173FieldSpecified
        End Get
        Set
            ' Because this property carries XmlIgnoreAttribute, schema-bound XML never contains a
            ' Q04AB04173Specified element, and such an element in input would not set it.
            Me.q04AB04173FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0417-4")>  _
    Public Property Q04AB04174() As Decimal
        Get
            Return Me.q04AB04174Field
        End Get
        Set
            ' Q04AB04174 ends group 0417 and maps to Q04A-B0417-4. Text such as 1,000 is rejected
            ' by the invariant parse, since group separators are not allowed.
            Me.q04AB04174Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04174Specified() As Boolean
        Get
            Return Me.q04AB04174FieldSpecified
        End Get
        Set
            Me.q04AB04174FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0418-1")>  _
    Public Property Q04AB04181() As Decimal
        Get
            ' Group 0418 starts with Q04AB04181, bound to Q04A-B0418-1. As with the earlier
            ' groups, the amount and its flag are independent fields.
            Return Me.q04AB04181Field
        End Get
        Set
            Me.q04AB04181Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04181Specified() As Boolean
        Get
            Return Me.q04AB04181FieldSpecified
        End Get
        Set
            ' A True flag with an unassigned amount yields <Q04A-B0418-1>0</Q04A-B0418-1> on
            ' output, which a reader cannot tell apart from a deliberate zero.
            Me.q04AB04181FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0418-2")>  _
    Public Property Q04AB04182() As Decimal
        Get
            Return Me.q04AB04182Field
        End Get
        Set
            ' Q04AB04182 is stored for Q04A-B0418-2. Its setter, like the others, accepts any
            ' Decimal without range checks.
            Me.q04AB04182Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04182Specified() As Boolean
        Get
            Return Me.q04AB04182FieldSpecified
        End Get
        Set
            ' Clearing this flag does not reset Q04AB04182 to 0. If the flag is raised again
            ' later, the old amount reappears in output.
            Me.q04AB04182FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0418-3")>  _
    Public Property Q04AB04183() As Decimal
        Get
            ' Returns Q04A-B0418-3's amount exactly as last stored. Repeated reads give the same
            ' value, since the getter only returns the field.
            Return Me.q04AB04183Field
        End Get
        Set
            Me.q04AB04183Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04183Specified() As Boolean
        Get
            Return Me.q04AB04183FieldSpecified
        End Get
        Set
            Me.q04AB04183FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0418-4")>  _
    Public Property Q04AB04184() As Decimal
        Get
            Return Me.q04AB04184Field
        End Get
        Set
            ' Q04AB04184 maps to Q04A-B0418-4. For example, -0.01 is a legal stored value and is
            ' written as -0.01.
            Me.q04AB04184Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04184Specified() As Boolean
        Get
            Return Me.q04AB04184FieldSpecified
        End Get
        Set
            Me.q04AB04184FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0419-1")>  _
    Public Property Q04AB04191() As Decimal
        Get
            ' Group 0419 starts here: Q04AB04191 is bound to Q04A-B0419-1.
            Return Me.q04AB04191Field
        End Get
        Set
            Me.q04AB04191Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04191Specified() As Boolean
        Get
            Return Me.q04AB04191FieldSpecified
        End Get
        Set
            ' The serializer sets this only when Q04A-B0419-1 is present in the input. An absent
            ' element leaves the flag False on the new object, assuming nothing else set it.
            Me.q04AB04191FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0419-2")>  _
    Public Property Q04AB04192() As Decimal
        Get
            Return Me.q04AB04192Field
        End Get
        Set
            ' Stores Q04A-B0419-2. Text such as 12.500 keeps scale three, so the object writes
            ' back 12.500 rather than 12.5.
            Me.q04AB04192Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04192Specified() As Boolean
        Get
            Return Me.q04AB04192FieldSpecified
        End Get
        Set
            Me.q04AB04192FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0419-3")>  _
    Public Property Q04AB04193() As Decimal
        Get
            ' Returns Q04A-B0419-3's amount. Comparing two amounts with = ignores scale, so 12.5
            ' and 12.500 are equal even though they serialize differently.
            Return Me.q04AB04193Field
        End Get
        Set
            Me.q04AB04193Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04193Specified() As Boolean
        Get
            Return Me.q04AB04193FieldSpecified
        End Get
        Set
            ' Pairs with Q04AB04193 by the Specified naming convention. The serializer locates it
            ' by the name alone, without any attribute.
            Me.q04AB04193FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0419-4")>  _
    Public Property Q04AB04194() As Decimal
        Get
            Return Me.q04AB04194Field
        End Get
        Set
            ' Q04AB04194 ends group 0419 and maps to Q04A-B0419-4. The value passes through with
            ' no conversion.
            Me.q04AB04194Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04194Specified() As Boolean
        Get
            Return Me.q04AB04194FieldSpecified
        End Get
        Set
            Me.q04AB04194FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0420-1")>  _
    Public Property Q04AB04201() As Decimal
        Get
            ' Group 0420 starts with Q04AB04201, bound to Q04A-B0420-1. It is the last group in
            ' this run to carry four suffixed amounts.
            Return Me.q04AB04201Field
        End Get
        Set
            Me.q04AB04201Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04201Specified() As Boolean
        Get
            Return Me.q04AB04201FieldSpecified
        End Get
        Set
            ' Reflects whether Q04A-B0420-1 is present in the next output. Amount and flag must
            ' both be set for a value built in code to be emitted.
            Me.q04AB04201FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0420-2")>  _
    Public Property Q04AB04202() As Decimal
        Get
            Return Me.q04AB04202Field
        End Get
        Set
            ' Stores the Q04A-B0420-2 amount. A value of 1E3 in the input text is not accepted, so
            ' the amount must be written as 1000.
            Me.q04AB04202Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04202Specified() As Boolean
        Get
            Return Me.q04AB04202FieldSpecified
        End Get
        Set
            Me.q04AB04202FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0420-3")>  _
    Public Property Q04AB04203() As Decimal
        Get
            ' Returns the Q04A-B0420-3 amount. Until it is assigned, 0 is returned whether or not
            ' the element was meant to be present.
            Return Me.q04AB04203Field
        End Get
        Set
            Me.q04AB04203Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04203Specified() As Boolean
        Get
            Return Me.q04AB04203FieldSpecified
        End Get
        Set
            ' The flag alone decides emission for Q04A-B0420-3. The serializer never inspects
            ' whether the amount is zero.
            Me.q04AB04203FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0420-4")>  _
    Public Property Q04AB04204() As Decimal
        Get
            Return Me.q04AB04204Field
        End Get
        Set
            ' Q04AB04204 maps to Q04A-B0420-4, the final four-suffix amount. From group 0421
            ' onward only suffixes 1 and 2 appear.
            Me.q04AB04204Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04204Specified() As Boolean
        Get
            Return Me.q04AB04204FieldSpecified
        End Get
        Set
            Me.q04AB04204FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0421-1")>  _
    Public Property Q04AB04211() As Decimal
        Get
            ' Group 0421 carries two amounts rather than four: Q04AB04211 maps to Q04A-B0421-1,
            ' and the next group number follows directly after suffix 2.
            Return Me.q04AB04211Field
        End Get
        Set
            Me.q04AB04211Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04211Specified() As Boolean
        Get
            Return Me.q04AB04211FieldSpecified
        End Get
        Set
            ' Raised by the serializer on reading Q04A-B0421-1. The value of Q04AB04211 does not
            ' affect this flag.
            Me.q04AB04211FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0421-2")>  _
    Public Property Q04AB04212() As Decimal
        Get
            Return Me.q04AB04212Field
        End Get
        Set
            ' Q04AB04212 holds Q04A-B0421-2, the second and last amount of group 0421.
            Me.q04AB04212Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04212Specified() As Boolean
        Get
            Return Me.q04AB04212FieldSpecified
        End Get
        Set
            ' Setting this to False before writing omits Q04A-B0421-2, while Q04AB04212 keeps its
            ' value for later use.
            Me.q04AB04212FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0422-1")>  _
    Public Property Q04AB04221() As Decimal
        Get
            ' Group 0422 maps Q04AB04221 to Q04A-B0422-1. The setter below stores the parsed value
            ' directly.
            Return Me.q04AB04221Field
        End Get
        Set
            Me.q04AB04221Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04221Specified() As Boolean
        Get
            Return Me.q04AB04221FieldSpecified
        End Get
        Set
            Me.q04AB04221FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0422-2")>  _
    Public Property Q04AB04222() As Decimal
        Get
            Return Me.q04AB04222Field
        End Get
        Set
            ' Stores Q04A-B0422-2. A value such as 5.00 is kept with two decimal places and
            ' written back as 5.00.
            Me.q04AB04222Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04222Specified() As Boolean
        Get
            Return Me.q04AB04222FieldSpecified
        End Get
        Set
            Me.q04AB04222FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0423-1")>  _
    Public Property Q04AB04231() As Decimal
        Get
            ' Q04AB04231 reads the amount for Q04A-B0423-1. Absence is signalled by
            ' Q04AB04231Specified, not by the amount.
            Return Me.q04AB04231Field
        End Get
        Set
            Me.q04AB04231Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04231Specified() As Boolean
        Get
            Return Me.q04AB04231FieldSpecified
        End Get
        Set
            Me.q04AB04231FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0423-2")>  _
    Public Property Q04AB04232() As Decimal
        Get
            Return Me.q04AB04232Field
        End Get
        Set
            ' Stores Q04A-B0423-2 as given. Negative and positive values are handled alike.
            Me.q04AB04232Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04232Specified() As Boolean
        Get
            Return Me.q04AB04232FieldSpecified
        End Get
        Set
            Me.q04AB04232FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0424-1")>  _
    Public Property Q04AB04241() As Decimal
        Get
            ' Group 0424 maps Q04AB04241 to Q04A-B0424-1 by the same hyphenation rule: Q04A, the
            ' group number, then the suffix.
            Return Me.q04AB04241Field
        End Get
        Set
            Me.q04AB04241Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04241Specified() As Boolean
        Get
            Return Me.q04AB04241FieldSpecified
        End Get
        Set
            Me.q04AB04241FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0424-2")>  _
    Public Property Q04AB04242() As Decimal
        Get
            Return Me.q04AB04242Field
        End Get
        Set
            ' Stores Q04A-B0424-2. Assigning here from code still requires Q04AB04242Specified set
            ' to True for output.
            Me.q04AB04242Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04242Specified() As Boolean
        Get
            Return Me.q04AB04242FieldSpecified
        End Get
        Set
            Me.q04AB04242FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0425-1")>  _
    Public Property Q04AB04251() As Decimal
        Get
            ' Q04AB04251 is bound to Q04A-B0425-1 and returns its backing field without rounding.
            Return Me.q04AB04251Field
        End Get
        Set
            Me.q04AB04251Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04251Specified() As Boolean
        Get
            Return Me.q04AB04251FieldSpecified
        End Get
        Set
            Me.q04AB04251FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0425-2")>  _
    Public Property Q04AB04252() As Decimal
        Get
            Return Me.q04AB04252Field
        End Get
        Set
            ' Stores Q04A-B0425-2. If the element text has more digits than Decimal can hold, the
            ' parse fails before this setter runs.
            Me.q04AB04252Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04252Specified() As Boolean
        Get
            Return Me.q04AB04252FieldSpecified
        End Get
        Set
            Me.q04AB04252FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0426-1")>  _
    Public Property Q04AB04261() As Decimal
        Get
            ' Group 0426 maps Q04AB04261 to Q04A-B0426-1. As before, a missing element leaves the
            ' amount at its starting value.
            Return Me.q04AB04261Field
        End Get
        Set
            Me.q04AB04261Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04261Specified() As Boolean
        Get
            Return Me.q04AB04261FieldSpecified
        End Get
        Set
            Me.q04AB04261FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0426-2")>  _
    Public Property Q04AB04262() As Decimal
        Get
            Return Me.q04AB04262Field
        End Get
        Set
            ' Stores Q04A-B0426-2 as parsed. The flag Q04AB04262Specified is set separately by the
            ' serializer.
            Me.q04AB04262Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04262Specified() As Boolean
        Get
            Return Me.q04AB04262FieldSpecified
        End Get
        Set
            Me.q04AB04262FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0427-1")>  _
    Public Property Q04AB04271() As Decimal
        Get
            ' Q04AB04271 corresponds to Q04A-B0427-1. Reading it before any load or assignment
            ' yields the Decimal default.
            Return Me.q04AB04271Field
        End Get
        Set
            Me.q04AB04271Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04271Specified() As Boolean
        Get
            Return Me.q04AB04271FieldSpecified
        End Get
        Set
            Me.q04AB04271FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0427-2")>  _
    Public Property Q04AB04272() As Decimal
        Get
            Return Me.q04AB04272Field
        End Get
        Set
            ' Stores Q04A-B0427-2. A caller assigning 0 with the flag True produces an explicit
            ' zero element.
            Me.q04AB04272Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04272Specified() As Boolean
        Get
            Return Me.q04AB04272FieldSpecified
        End Get
        Set
            Me.q04AB04272FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0428-1")>  _
    Public Property Q04AB04281() As Decimal
        Get
            ' Group 0428 maps Q04AB04281 to Q04A-B0428-1. The amount keeps the scale it was parsed
            ' with.
            Return Me.q04AB04281Field
        End Get
        Set
            Me.q04AB04281Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04281Specified() As Boolean
        Get
            Return Me.q04AB04281FieldSpecified
        End Get
        Set
            Me.q04AB04281FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0428-2")>  _
    Public Property Q04AB04282() As Decimal
        Get
            Return Me.q04AB04282Field
        End Get
        Set
            ' Stores Q04A-B0428-2 directly. Its neighbour Q04AB04281 is not affected by this
            ' write.
            Me.q04AB04282Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04282Specified() As Boolean
        Get
            Return Me.q04AB04282FieldSpecified
        End Get
        Set
            Me.q04AB04282FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0429-1")>  _
    Public Property Q04AB04291() As Decimal
        Get
            ' Q04AB04291 is bound to Q04A-B0429-1 and returned exactly as stored.
            Return Me.q04AB04291Field
        End Get
        Set
            Me.q04AB04291Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04291Specified() As Boolean
        Get
            Return Me.q04AB04291FieldSpecified
        End Get
        Set
            Me.q04AB04291FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0429-2")>  _
    Public Property Q04AB04292() As Decimal
        Get
            Return Me.q04AB04292Field
        End Get
        Set
            ' Stores Q04A-B0429-2. Flag and amount may disagree after manual edits, and on write
            ' the flag wins.
            Me.q04AB04292Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04292Specified() As Boolean
        Get
            Return Me.q04AB04292FieldSpecified
        End Get
        Set
            Me.q04AB04292FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0430-1")>  _
    Public Property Q04AB04301() As Decimal
        Get
            ' Group 0430 maps Q04AB04301 to Q04A-B0430-1 by the same naming rule.
            Return Me.q04AB04301Field
        End Get
        Set
            Me.q04AB04301Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04301Specified() As Boolean
        Get
            Return Me.q04AB04301FieldSpecified
        End Get
        Set
            Me.q04AB04301FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0430-2")>  _
    Public Property Q04AB04302() As Decimal
        Get
            Return Me.q04AB04302Field
        End Get
        Set
            ' Stores Q04A-B0430-2 unchanged. Invariant formatting means a value such as 0.5 is
            ' written with a point on every machine.
            Me.q04AB04302Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04302Specified() As Boolean
        Get
            Return Me.q04AB04302FieldSpecified
        End Get
        Set
            Me.q04AB04302FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0431-1")>  _
    Public Property Q04AB04311() As Decimal
        Get
            ' Q04AB04311 returns the amount for Q04A-B0431-1, which is 0 until the element is read
            ' or the property is assigned.
            Return Me.q04AB04311Field
        End Get
        Set
            Me.q04AB04311Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04311Specified() As Boolean
        Get
            Return Me.q04AB04311FieldSpecified
        End Get
        Set
            Me.q04AB04311FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0431-2")>  _
    Public Property Q04AB04312() As Decimal
        Get
            Return Me.q04AB04312Field
        End Get
        Set
            ' Stores Q04A-B0431-2. This does not raise Q04AB04312Specified, so hand-built objects
            ' need both assignments.
            Me.q04AB04312Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04312Specified() As Boolean
        Get
            Return Me.q04AB04312FieldSpecified
        End Get
        Set
            Me.q04AB04312FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0432-1")>  _
    Public Property Q04AB04321() As Decimal
        Get
            ' Group 0432 maps Q04AB04321 to Q04A-B0432-1, following the two-suffix layout.
            Return Me.q04AB04321Field
        End Get
        Set
            Me.q04AB04321Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04321Specified() As Boolean
        Get
            Return Me.q04AB04321FieldSpecified
        End Get
        Set
            Me.q04AB04321FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0432-2")>  _
    Public Property Q04AB04322() As Decimal
        Get
            Return Me.q04AB04322Field
        End Get
        Set
            ' Stores Q04A-B0432-2 directly, with no range or sign checks.
            Me.q04AB04322Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04322Specified() As Boolean
        Get
            Return Me.q04AB04322FieldSpecified
        End Get
        Set
            Me.q04AB04322FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0433-1")>  _
    Public Property Q04AB04331() As Decimal
        Get
            ' Q04AB04331 is bound to Q04A-B0433-1. Absence of the element is visible only through
            ' Q04AB04331Specified.
            Return Me.q04AB04331Field
        End Get
        Set
            Me.q04AB04331Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04331Specified() As Boolean
        Get
            Return Me.q04AB04331FieldSpecified
        End Get
        Set
            Me.q04AB04331FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0433-2")>  _
    Public Property Q04AB04332() As Decimal
        Get
            Return Me.q04AB04332Field
        End Get
        Set
            ' Stores Q04A-B0433-2. A trailing-zero value such as 7.10 is written back as 7.10.
            Me.q04AB04332Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04332Specified() As Boolean
        Get
            Return Me.q04AB04332FieldSpecified
        End Get
        Set
            Me.q04AB04332FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0434-1")>  _
    Public Property Q04AB04341() As Decimal
        Get
            ' Group 0434 maps Q04AB04341 to Q04A-B0434-1 and returns the stored Decimal.
            Return Me.q04AB04341Field
        End Get
        Set
            Me.q04AB04341Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04341Specified() As Boolean
        Get
            Return Me.q04AB04341FieldSpecified
        End Get
        Set
            Me.q04AB04341FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0434-2")>  _
    Public Property Q04AB04342() As Decimal
        Get
            Return Me.q04AB04342Field
        End Get
        Set
            ' Stores Q04A-B0434-2 as given. Writing it leaves Q04AB04342Specified untouched.
            Me.q04AB04342Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04342Specified() As Boolean
        Get
            Return Me.q04AB04342FieldSpecified
        End Get
        Set
            Me.q04AB04342FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0435-1")>  _
    Public Property Q04AB04351() As Decimal
        Get
            ' Q04AB04351 returns the amount for Q04A-B0435-1 without conversion.
            Return Me.q04AB04351Field
        End Get
        Set
            Me.q04AB04351Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04351Specified() As Boolean
        Get
            Return Me.q04AB04351FieldSpecified
        End Get
        Set
            Me.q04AB04351FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0435-2")>  _
    Public Property Q04AB04352() As Decimal
        Get
            Return Me.q04AB04352Field
        End Get
        Set
            ' Stores Q04A-B0435-2. Text such as 2.5e2 in input is refused by the invariant parse,
            ' so the setter never sees it.
            Me.q04AB04352Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04352Specified() As Boolean
        Get
            Return Me.q04AB04352FieldSpecified
        End Get
        Set
            Me.q04AB04352FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0436-1")>  _
    Public Property Q04AB04361() As Decimal
        Get
            ' Group 0436 maps Q04AB04361 to Q04A-B0436-1. The value is emitted only while its flag
            ' is True.
            Return Me.q04AB04361Field
        End Get
        Set
            Me.q04AB04361Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04361Specified() As Boolean
        Get
            Return Me.q04AB04361FieldSpecified
        End Get
        Set
            Me.q04AB04361FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0436-2")>  _
    Public Property Q04AB04362() As Decimal
        Get
            Return Me.q04AB04362Field
        End Get
        Set
            ' Stores Q04A-B0436-2 directly, as the other setters in this run do.
            Me.q04AB04362Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04362Specified() As Boolean
        Get
            Return Me.q04AB04362FieldSpecified
        End Get
        Set
            Me.q04AB04362FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0437-1")>  _
    Public Property Q04AB04371() As Decimal
        Get
            ' Q04AB04371 is bound to Q04A-B0437-1. A fresh object from the serializer holds 0 here
            ' when that element was absent.
            Return Me.q04AB04371Field
        End Get
        Set
            Me.q04AB04371Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04371Specified() As Boolean
        Get
            Return Me.q04AB04371FieldSpecified
        End Get
        Set
            Me.q04AB04371FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0437-2")>  _
    Public Property Q04AB04372() As Decimal
        Get
            Return Me.q04AB04372Field
        End Get
        Set
            ' Stores Q04A-B0437-2. Resetting it to 0 does not remove the element while
            ' Q04AB04372Specified stays True.
            Me.q04AB04372Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04372Specified() As Boolean
        Get
            Return Me.q04AB04372FieldSpecified
        End Get
        Set
            Me.q04AB04372FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0438-1")>  _
    Public Property Q04AB04381() As Decimal
        Get
            ' Group 0438 maps Q04AB04381 to Q04A-B0438-1 using the same hyphenation rule.
            Return Me.q04AB04381Field
        End Get
        Set
            Me.q04AB04381Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04381Specified() As Boolean
        Get
            Return Me.q04AB04381FieldSpecified
        End Get
        Set
            Me.q04AB04381FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0438-2")>  _
    Public Property Q04AB04382() As Decimal
        Get
            Return Me.q04AB04382Field
        End Get
        Set
            ' Stores Q04A-B0438-2 unchanged. Round-tripping through XML keeps its digits and
            ' scale.
            Me.q04AB04382Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04382Specified() As Boolean
        Get
            Return Me.q04AB04382FieldSpecified
        End Get
        Set
            Me.q04AB04382FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0439-1")>  _
    Public Property Q04AB04391() As Decimal
        Get
            ' Q04AB04391 returns Q04A-B0439-1's amount as last stored.
            Return Me.q04AB04391Field
        End Get
        Set
            Me.q04AB04391Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04391Specified() As Boolean
        Get
            Return Me.q04AB04391FieldSpecified
        End Get
        Set
            Me.q04AB04391FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0439-2")>  _
    Public Property Q04AB04392() As Decimal
        Get
            Return Me.q04AB04392Field
        End Get
        Set
            ' Stores Q04A-B0439-2. Its flag is raised only by the serializer on read or by
            ' explicit assignment.
            Me.q04AB04392Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04392Specified() As Boolean
        Get
            Return Me.q04AB04392FieldSpecified
        End Get
        Set
            Me.q04AB04392FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0440-1")>  _
    Public Property Q04AB04401() As Decimal
        Get
            ' Group 0440 maps Q04AB04401 to Q04A-B0440-1. Values are exact base-ten decimals.
            Return Me.q04AB04401Field
        End Get
        Set
            Me.q04AB04401Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04401Specified() As Boolean
        Get
            Return Me.q04AB04401FieldSpecified
        End Get
        Set
            Me.q04AB04401FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0440-2")>  _
    Public Property Q04AB04402() As Decimal
        Get
            Return Me.q04AB04402Field
        End Get
        Set
            ' Stores Q04A-B0440-2 without validation, so any Decimal, including negative ones, is
            ' kept.
            Me.q04AB04402Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04402Specified() As Boolean
        Get
            Return Me.q04AB04402FieldSpecified
        End Get
        Set
            Me.q04AB04402FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0441-1")>  _
    Public Property Q04AB04411() As Decimal
        Get
            ' Q04AB04411 is bound to Q04A-B0441-1 and returns the stored value.
            Return Me.q04AB04411Field
        End Get
        Set
            Me.q04AB04411Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04411Specified() As Boolean
        Get
            Return Me.q04AB04411FieldSpecified
        End Get
        Set
            Me.q04AB04411FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0441-2")>  _
    Public Property Q04AB04412() As Decimal
        Get
            Return Me.q04AB04412Field
        End Get
        Set
            ' Stores Q04A-B0441-2. The serializer passes the parsed invariant-culture value
            ' straight in.
            Me.q04AB04412Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04412Specified() As Boolean
        Get
            Return Me.q04AB04412FieldSpecified
        End Get
        Set
            Me.q04AB04412FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0442-1")>  _
    Public Property Q04AB04421() As Decimal
        Get
            ' Group 0442 maps Q04AB04421 to Q04A-B0442-1. A False flag hides the amount on output.
            Return Me.q04AB04421Field
        End Get
        Set
            Me.q04AB04421Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04421Specified() As Boolean
        Get
            Return Me.q04AB04421FieldSpecified
        End Get
        Set
            Me.q04AB04421FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0442-2")>  _
    Public Property Q04AB04422() As Decimal
        Get
            Return Me.q04AB04422Field
        End Get
        Set
            ' Stores Q04A-B0442-2 and leaves its Specified flag as it was.
            Me.q04AB04422Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04422Specified() As Boolean
        Get
            Return Me.q04AB04422FieldSpecified
        End Get
        Set
            Me.q04AB04422FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0443-1")>  _
    Public Property Q04AB04431() As Decimal
        Get
            ' Group 0443 maps Q04AB04431 to Q04A-B0443-1, whose amount is returned unchanged.
            Return Me.q04AB04431Field
        End Get
        Set
            Me.q04AB04431Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04431Specified() As Boolean
        Get
            Return Me.q04AB04431FieldSpecified
        End Get
        Set
            Me.q04AB04431FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0443-2")>  _
    Public Property Q04AB04432() As Decimal
        Get
            ' Q04AB04432 is bound to element Q04A-B0443-2 and returns the amount from its backing
            ' field.
            Return Me.q04AB04432Field
        End Get
        Set
            ' Stores the parsed or assigned amount for Q04A-B0443-2 exactly, keeping its sign and
            ' scale.
            Me.q04AB04432Field = value
        End Set
    End Property
    
End Class
