' Binds one group of form entries to XML for System.Xml.Serialization.XmlSerializer. Each value
' property maps a hyphenated element name, fixed by XmlElementAttribute, onto a private backing
' field, and its getter and setter pass the value through with no checks, rounding or conversion.
' Most Decimal, Long and Boolean properties have a companion ...Specified Boolean marked
' XmlIgnoreAttribute. By the serializer's naming convention, it writes the element only while that
' flag is True and sets the flag to True when it reads the element. Callers that fill in a value
' must therefore set its flag as well, and readers should test the flag before trusting a zero or
' False. The two String properties need no flag, since Nothing already leaves their element out.
Partial Public Class AnexoASNCType

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05283AA60024Specified() As Boolean
        Get
            ' Paired by name with a member called Q05A05283AA60024. While writing, XmlSerializer
            ' calls this getter and leaves that element out of the output whenever it returns
            ' False, whatever value the member holds.
            Return Me.q05A05283AA60024FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer calls this setter with True after it reads the matching element. When
            ' the element is absent from the input, nothing calls it, so the flag keeps whatever
            ' it held before.
            Me.q05A05283AA60024FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A6002-5")> _
    Public Property Q05A05283AA60025() As Decimal
        Get
            ' Element text is parsed with invariant culture rules, so "1250.75" yields 1250.75D,
            ' while "1250,75" makes Deserialize throw an InvalidOperationException before anything
            ' reaches this field.
            Return Me.q05A05283AA60025Field
        End Get
        Set(ByVal value As Decimal)
            ' Storing a value does not touch Q05A05283AA60025Specified. Assigning 150D and
            ' serializing still omits element Q05A-05283A-A6002-5 until the flag is also set to
            ' True.
            Me.q05A05283AA60025Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05283AA60025Specified() As Boolean
        Get
            ' Lets a reader tell absence from zero. After deserializing, 0D with this flag False
            ' means the element was missing, while 0D with the flag True means the input held an
            ' explicit 0.
            Return Me.q05A05283AA60025FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting False suppresses the element on the next Serialize without clearing the
            ' Decimal. The stored number is kept and is written again once the flag goes back to
            ' True.
            Me.q05A05283AA60025FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A6003-1")> _
    Public Property Q05A05283AA60031() As Decimal
        Get
            ' Decimal keeps its scale, so 10.50D goes out as "10.50" and 10.5D as "10.5". A value
            ' read as "10.50" is written back with the same two decimal places if left unchanged.
            Return Me.q05A05283AA60031Field
        End Get
        Set(ByVal value As Decimal)
            ' No sign or range test happens here. -3.2D is stored as given and serialized as
            ' "-3.2", so any limits on this entry must be enforced by the caller.
            Me.q05A05283AA60031Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05283AA60031Specified() As Boolean
        Get
            ' Marked XmlIgnoreAttribute, so the flag never becomes an element of its own. Its only
            ' effect on the XML is deciding whether Q05A-05283A-A6003-1 appears.
            Return Me.q05A05283AA60031FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' An input that lacks the element never calls this setter. Code that reuses one
            ' instance across several reads can therefore carry over a True flag from an earlier
            ' document.
            Me.q05A05283AA60031FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A6003-2")> _
    Public Property Q05A05283AA60032() As Decimal
        Get
            ' Property name and element name differ only by hyphens. Renaming the property leaves
            ' the XML unchanged, but editing the string in XmlElementAttribute stops documents
            ' that use the old name from being read into this field.
            Return Me.q05A05283AA60032Field
        End Get
        Set(ByVal value As Decimal)
            ' Whole-number input is accepted as Decimal: an element holding "7" is read as 7D with
            ' scale 0 and written back as "7", not "7.00".
            Me.q05A05283AA60032Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05283AA60032Specified() As Boolean
        Get
            ' Serialization consults this getter when it reaches element Q05A-05283A-A6003-2, so a
            ' caller may set the flag at any point before calling Serialize.
            Return Me.q05A05283AA60032FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05283AA60032FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A6003-3")> _
    Public Property Q05A05283AA60033() As Decimal
        Get
            ' Text beyond the Decimal range fails to load instead of being clipped. For example,
            ' "79228162514264337593543950336", one more than Decimal.MaxValue, makes Deserialize
            ' fail.
            Return Me.q05A05283AA60033Field
        End Get
        Set(ByVal value As Decimal)
            ' Assignments made after Serialize has run have no effect on XML already written.
            ' Serialize again to reflect the new value.
            Me.q05A05283AA60033Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05283AA60033Specified() As Boolean
        Get
            ' The link between this flag and Q05A05283AA60033 rests only on the name plus the
            ' Specified suffix. Renaming either side alone breaks it, and the element would then
            ' be written on every Serialize.
            Return Me.q05A05283AA60033FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05283AA60033FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A6004-1")> _
    Public Property Q05A05283AA60041() As Decimal
        Get
            ' Returns exactly what the last setter call or deserialization stored. No default is
            ' substituted when the flag is False, so check Q05A05283AA60041Specified first.
            Return Me.q05A05283AA60041Field
        End Get
        Set(ByVal value As Decimal)
            ' Up to 28 decimal places are held exactly: 0.1D plus 0.2D stays 0.3D here, unlike a
            ' Double, and the serializer writes the value without rounding.
            Me.q05A05283AA60041Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05283AA60041Specified() As Boolean
        Get
            ' Output has two states: True writes the element with the current Decimal, False
            ' writes nothing at all. This pair offers no way to write an empty element.
            Return Me.q05A05283AA60041FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05283AA60041FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A6004-2")> _
    Public Property Q05A05283AA60042() As Decimal
        Get
            ' Element names are matched exactly and case-sensitively on reading. The gap from
            ' A6004-3 to A6005-2 in the following strings is simply the names the attributes list.
            Return Me.q05A05283AA60042Field
        End Get
        Set(ByVal value As Decimal)
            ' Example: setting 99.99D here and True on Q05A05283AA60042Specified produces
            ' <Q05A-05283A-A6004-2>99.99</Q05A-05283A-A6004-2> inside whatever parent element this
            ' class is written as.
            Me.q05A05283AA60042Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05283AA60042Specified() As Boolean
        Get
            Return Me.q05A05283AA60042FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting True while the Decimal is still 0D writes a literal 0 element. If absence
            ' must be preserved, set the flag only once a real entry exists.
            Me.q05A05283AA60042FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A6004-3")> _
    Public Property Q05A05283AA60043() As Decimal
        Get
            ' Thousands separators such as "1,000.00" are rejected when reading, so the whole
            ' Deserialize call fails on such input.
            Return Me.q05A05283AA60043Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05283AA60043Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05283AA60043Specified() As Boolean
        Get
            ' Like every flag getter in this class, it holds no logic, so the serializer sees
            ' exactly the Boolean last stored.
            Return Me.q05A05283AA60043FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05283AA60043FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A6005-2")> _
    Public Property Q05A05283AA60052() As Decimal
        Get
            ' Exponent notation such as "1E3" is not valid xs:decimal text, so a document holding
            ' it fails to load here.
            Return Me.q05A05283AA60052Field
        End Get
        Set(ByVal value As Decimal)
            ' The Decimal is copied into the field on assignment, so the object keeps its own
            ' number even if the caller's variable changes later.
            Me.q05A05283AA60052Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05283AA60052Specified() As Boolean
        Get
            Return Me.q05A05283AA60052FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Code that copies one instance's data into another must copy this flag along with
            ' Q05A05283AA60052. Otherwise the target silently omits or adds the element.
            Me.q05A05283AA60052FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A6005-3")> _
    Public Property Q05A05283AA60053() As Decimal
        Get
            ' The getter returns the stored Decimal regardless of the flag, so adding several of
            ' these properties counts absent elements as whatever their fields hold. Filter on
            ' each ...Specified flag first when absence matters.
            Return Me.q05A05283AA60053Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05283AA60053Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05283AA60053Specified() As Boolean
        Get
            Return Me.q05A05283AA60053FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting the flag never changes the Decimal, and setting the Decimal never changes
            ' the flag. The two fields are independent state, kept in step only by callers and the
            ' serializer.
            Me.q05A05283AA60053FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A6006-2")> _
    Public Property Q05A05283AA60062() As Decimal
        Get
            ' A leading plus sign, as in "+12.5", is accepted on reading and gives 12.5D, but the
            ' value is written back without the sign.
            Return Me.q05A05283AA60062Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05283AA60062Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05283AA60062Specified() As Boolean
        Get
            ' Worked case: an input holding Q05A-05283A-A6006-2 with "0.00" makes this getter
            ' return True and Q05A05283AA60062 hold 0.00D. That value is written back as "0.00"
            ' rather than dropped.
            Return Me.q05A05283AA60062FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05283AA60062FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A6006-3")> _
    Public Property Q05A05283AA60063() As Decimal
        Get
            Return Me.q05A05283AA60063Field
        End Get
        Set(ByVal value As Decimal)
            ' Any rounding to a fixed number of places must happen before this setter. 1.005D
            ' stays 1.005D and is serialized with all three decimals.
            Me.q05A05283AA60063Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05283AA60063Specified() As Boolean
        Get
            Return Me.q05A05283AA60063FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05283AA60063FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05284A-A6007")> _
    Public Property Q05A05284AA6007() As Decimal
        Get
            ' The Q05A-05284A element names carry no trailing sub-number, but each still maps to
            ' one Decimal with its own flag, as in the group above.
            Return Me.q05A05284AA6007Field
        End Get
        Set(ByVal value As Decimal)
            ' Decimal.MaxValue is accepted here and serializes to its full 29-digit text.
            Me.q05A05284AA6007Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05284AA6007Specified() As Boolean
        Get
            ' Because the flag is public, validation code can find out which entries a document
            ' actually contained by reading flags like this one right after Deserialize.
            Return Me.q05A05284AA6007FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05284AA6007FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05284A-A6008")> _
    Public Property Q05A05284AA6008() As Decimal
        Get
            Return Me.q05A05284AA6008Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05284AA6008Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05284AA6008Specified() As Boolean
        Get
            ' False here means no element at all on output, not an empty or nil element.
            Return Me.q05A05284AA6008FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05284AA6008FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05284A-A6009")> _
    Public Property Q05A05284AA6009() As Decimal
        Get
            ' Deserialize fills properties through setters like this one. A malformed value in any
            ' single element makes the call throw, so no partially filled object is returned.
            Return Me.q05A05284AA6009Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05284AA6009Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05284AA6009Specified() As Boolean
        Get
            Return Me.q05A05284AA6009FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05284AA6009FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05284A-A6010")> _
    Public Property Q05A05284AA6010() As Decimal
        Get
            ' When Q05A05284AA6010Specified is True, the result is written with invariant
            ' formatting, so the decimal separator is a dot regardless of the thread's culture.
            Return Me.q05A05284AA6010Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05284AA6010Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05284AA6010Specified() As Boolean
        Get
            ' Nothing recomputes this flag from whether Q05A05284AA6010 is nonzero. It reports
            ' only the stored state.
            Return Me.q05A05284AA6010FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05284AA6010FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05284A-A6011")> _
    Public Property Q05A05284AA6011() As Decimal
        Get
            Return Me.q05A05284AA6011Field
        End Get
        Set(ByVal value As Decimal)
            ' Setting 0D does not clear the flag. An element written earlier as 5 becomes 0 on the
            ' next write rather than disappearing, unless Q05A05284AA6011Specified is also set
            ' False.
            Me.q05A05284AA6011Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05284AA6011Specified() As Boolean
        Get
            Return Me.q05A05284AA6011FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05284AA6011FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0528A-divulgacao")> _
    Public Property Q05A0528Adivulgacao() As String
        Get
            ' When this returns Nothing, the serializer writes no Q05A-0528A-divulgacao element.
            ' When the element is absent on reading, the setter is not called.
            Return Me.q05A0528AdivulgacaoField
        End Get
        Set(ByVal value As String)
            ' An empty string is not the same as Nothing: "" still produces an empty
            ' Q05A-0528A-divulgacao element, so assign Nothing to leave it out. Characters such as
            ' & and < are escaped on output.
            Me.q05A0528AdivulgacaoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0529A-indicador")> _
    Public Property Q05A0529Aindicador() As Boolean
        Get
            ' Output is lowercase "true" or "false". On reading, "1" and "0" are accepted as well,
            ' while "yes" or "True" makes Deserialize fail.
            Return Me.q05A0529AindicadorField
        End Get
        Set(ByVal value As Boolean)
            ' Assigning True or False alone emits nothing; Q05A0529AindicadorSpecified must also
            ' be True. False is also the Boolean default, so it cannot mark absence by itself.
            Me.q05A0529AindicadorField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0529AindicadorSpecified() As Boolean
        Get
            ' With this flag, the indicator has three states: absent (flag False), explicitly
            ' false and explicitly true. Code that branches on Q05A0529Aindicador alone merges the
            ' first two.
            Return Me.q05A0529AindicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0529AindicadorFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05291A-A6012-1-soma")> _
    Public Property Q05A05291AA60121soma() As Long
        Get
            ' Long elements accept only whole numbers. Input "12.5" or even "12.0" makes
            ' Deserialize fail instead of rounding or truncating.
            Return Me.q05A05291AA60121somaField
        End Get
        Set(ByVal value As Long)
            ' Any Long, negatives included, is stored and written without checks. For example, -4
            ' serializes as "-4".
            Me.q05A05291AA60121somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05291AA60121somaSpecified() As Boolean
        Get
            Return Me.q05A05291AA60121somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05291AA60121somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05291A-A6012-2-soma")> _
    Public Property Q05A05291AA60122soma() As Long
        Get
            ' The range is -9223372036854775808 to 9223372036854775807. A document holding
            ' 9223372036854775808 fails to load rather than wrapping around.
            Return Me.q05A05291AA60122somaField
        End Get
        Set(ByVal value As Long)
            Me.q05A05291AA60122somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05291AA60122somaSpecified() As Boolean
        Get
            Return Me.q05A05291AA60122somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05291AA60122somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05291A-A6013-1")> _
    Public Property Q05A05291AA60131() As Long
        Get
            ' Written with invariant digits and no group separators, so 1500 goes out as "1500" on
            ' every machine.
            Return Me.q05A05291AA60131Field
        End Get
        Set(ByVal value As Long)
            ' Unlike the Decimal entries, this field cannot keep a fractional part. A caller
            ' holding 3.7 must convert it to Long first, and CLng(3.7) rounds to 4.
            Me.q05A05291AA60131Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05291AA60131Specified() As Boolean
        Get
            Return Me.q05A05291AA60131FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05291AA60131FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05291A-A6013-2")> _
    Public Property Q05A05291AA60132() As Long
        Get
            ' Leading zeros in the input, such as "007", are accepted and read as 7, but they are
            ' not reproduced when the object is written again.
            Return Me.q05A05291AA60132Field
        End Get
        Set(ByVal value As Long)
            Me.q05A05291AA60132Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05291AA60132Specified() As Boolean
        Get
            Return Me.q05A05291AA60132FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Example: Q05A05291AA60132 = 0 with this flag True writes "0". With the flag False,
            ' the element vanishes entirely.
            Me.q05A05291AA60132FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05291A-A6014-1")> _
    Public Property Q05A05291AA60141() As Long
        Get
            ' Only element Q05A-05291A-A6014-1 feeds this getter. A neighbouring element such as
            ' Q05A-05291A-A6014-2 goes to its own field, even though the names differ by one
            ' character.
            Return Me.q05A05291AA60141Field
        End Get
        Set(ByVal value As Long)
            Me.q05A05291AA60141Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05291AA60141Specified() As Boolean
        Get
            Return Me.q05A05291AA60141FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05291AA60141FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05291A-A6014-2")> _
    Public Property Q05A05291AA60142() As Long
        Get
            Return Me.q05A05291AA60142Field
        End Get
        Set(ByVal value As Long)
            ' The -1 and -2 entries of a pair like A6014 are not linked. Each setter updates only
            ' its own field, so keeping them consistent is the caller's job.
            Me.q05A05291AA60142Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05291AA60142Specified() As Boolean
        Get
            Return Me.q05A05291AA60142FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05291AA60142FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05291A-A6015-1")> _
    Public Property Q05A05291AA60151() As Long
        Get
            ' A plus sign is accepted on input: "+25" reads as 25 and is written back as "25".
            Return Me.q05A05291AA60151Field
        End Get
        Set(ByVal value As Long)
            Me.q05A05291AA60151Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05291AA60151Specified() As Boolean
        Get
            Return Me.q05A05291AA60151FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05291AA60151FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05291A-A6015-2")> _
    Public Property Q05A05291AA60152() As Long
        Get
            ' Hexadecimal or exponent forms such as "1E2" are rejected for Long elements. Only an
            ' optional sign and decimal digits are valid.
            Return Me.q05A05291AA60152Field
        End Get
        Set(ByVal value As Long)
            Me.q05A05291AA60152Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05291AA60152Specified() As Boolean
        Get
            Return Me.q05A05291AA60152FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05291AA60152FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05291A-A6016-1")> _
    Public Property Q05A05291AA60161() As Long
        Get
            ' The value is a Long. Converting it with CInt throws OverflowException above
            ' 2147483647.
            Return Me.q05A05291AA60161Field
        End Get
        Set(ByVal value As Long)
            Me.q05A05291AA60161Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05291AA60161Specified() As Boolean
        Get
            Return Me.q05A05291AA60161FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' A cleared flag survives a Serialize and Deserialize round trip: an entry omitted on
            ' write comes back with its flag False, not as zero with True.
            Me.q05A05291AA60161FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05291A-A6016-2")> _
    Public Property Q05A05291AA60162() As Long
        Get
            Return Me.q05A05291AA60162Field
        End Get
        Set(ByVal value As Long)
            Me.q05A05291AA60162Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05291AA60162Specified() As Boolean
        Get
            Return Me.q05A05291AA60162FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05291AA60162FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05291A-A6017-1")> _
    Public Property Q05A05291AA60171() As Long
        Get
            ' Each -1 and -2 pair in this group, such as A6017-1 and A6017-2, is two separate Long
            ' elements. Nothing here combines them into one value.
            Return Me.q05A05291AA60171Field
        End Get
        Set(ByVal value As Long)
            Me.q05A05291AA60171Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05291AA60171Specified() As Boolean
        Get
            Return Me.q05A05291AA60171FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05291AA60171FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05291A-A6017-2")> _
    Public Property Q05A05291AA60172() As Long
        Get
            Return Me.q05A05291AA60172Field
        End Get
        Set(ByVal value As Long)
            Me.q05A05291AA60172Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05291AA60172Specified() As Boolean
        Get
            Return Me.q05A05291AA60172FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05291AA60172FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05291A-A6018-1")> _
    Public Property Q05A05291AA60181() As Long
        Get
            ' Whitespace or line breaks around the digits in the element text are trimmed before
            ' the text is parsed into a Long.
            Return Me.q05A05291AA60181Field
        End Get
        Set(ByVal value As Long)
            Me.q05A05291AA60181Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05291AA60181Specified() As Boolean
        Get
            Return Me.q05A05291AA60181FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' When building a document from scratch, set this True right after assigning
            ' Q05A05291AA60181, so the pair cannot drift apart across code paths.
            Me.q05A05291AA60181FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05291A-A6018-2")> _
    Public Property Q05A05291AA60182() As Long
        Get
            Return Me.q05A05291AA60182Field
        End Get
        Set(ByVal value As Long)
            Me.q05A05291AA60182Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05291AA60182Specified() As Boolean
        Get
            ' Returns the stored flag unchanged. The getter cannot tell whether the element was
            ' really in the input or the flag was set by hand.
            Return Me.q05A05291AA60182FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05291AA60182FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05291A-A6019-1")> _
    Public Property Q05A05291AA60191() As Long
        Get
            Return Me.q05A05291AA60191Field
        End Get
        Set(ByVal value As Long)
            ' The setter replaces any value read earlier. Assigning after Deserialize overwrites
            ' the document's number for the next write and keeps no record of the old one.
            Me.q05A05291AA60191Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05291AA60191Specified() As Boolean
        Get
            Return Me.q05A05291AA60191FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05291AA60191FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05291A-A6019-2")> _
    Public Property Q05A05291AA60192() As Long
        Get
            ' Like every Long getter in this class, it only returns the stored number and derives
            ' nothing from neighbouring entries.
            Return Me.q05A05291AA60192Field
        End Get
        Set(ByVal value As Long)
            Me.q05A05291AA60192Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05291AA60192Specified() As Boolean
        Get
            Return Me.q05A05291AA60192FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05291AA60192FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05291A-A6020-1")> _
    Public Property Q05A05291AA60201() As Long
        Get
            Return Me.q05A05291AA60201Field
        End Get
        Set(ByVal value As Long)
            ' Storage is 64-bit, so Integer values assigned here widen without loss.
            Me.q05A05291AA60201Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05291AA60201Specified() As Boolean
        Get
            Return Me.q05A05291AA60201FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05291AA60201FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05291A-A6020-2")> _
    Public Property Q05A05291AA60202() As Long
        Get
            Return Me.q05A05291AA60202Field
        End Get
        Set(ByVal value As Long)
            Me.q05A05291AA60202Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05291AA60202Specified() As Boolean
        Get
            ' A flag of True with a value the caller never set writes whatever the field holds,
            ' that is, whatever the last setter call or read left there.
            Return Me.q05A05291AA60202FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05291AA60202FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05291A-A6021-1")> _
    Public Property Q05A05291AA60211() As Long
        Get
            ' The element strings list only a -1 form for A6021, with no -2 counterpart. The class
            ' reads and writes exactly the names given in its attributes.
            Return Me.q05A05291AA60211Field
        End Get
        Set(ByVal value As Long)
            Me.q05A05291AA60211Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05291AA60211Specified() As Boolean
        Get
            Return Me.q05A05291AA60211FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05291AA60211FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05291A-A6022-1")> _
    Public Property Q05A05291AA60221() As Long
        Get
            Return Me.q05A05291AA60221Field
        End Get
        Set(ByVal value As Long)
            ' Example of a full write: Q05A05291AA60221 = 3 with its flag True gives
            ' <Q05A-05291A-A6022-1>3</Q05A-05291A-A6022-1>.
            Me.q05A05291AA60221Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05291AA60221Specified() As Boolean
        Get
            Return Me.q05A05291AA60221FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05291AA60221FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05291A-A6022-2")> _
    Public Property Q05A05291AA60222() As Long
        Get
            Return Me.q05A05291AA60222Field
        End Get
        Set(ByVal value As Long)
            Me.q05A05291AA60222Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05291AA60222Specified() As Boolean
        Get
            Return Me.q05A05291AA60222FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05291AA60222FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05291A-A6023-1")> _
    Public Property Q05A05291AA60231() As Long
        Get
            ' This is the last Long entry of the group. The elements after it are Decimal again,
            ' so fractional text that fails here is valid there.
            Return Me.q05A05291AA60231Field
        End Get
        Set(ByVal value As Long)
            Me.q05A05291AA60231Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05291AA60231Specified() As Boolean
        Get
            Return Me.q05A05291AA60231FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05291AA60231FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05292A-A6024-soma")> _
    Public Property Q05A05292AA6024soma() As Decimal
        Get
            ' Decimal again: this element accepts fractional text such as "2500.75" and keeps its
            ' scale when written again.
            Return Me.q05A05292AA6024somaField
        End Get
        Set(ByVal value As Decimal)
            ' Nothing recalculates this value when other properties change. A caller that wants it
            ' to match other entries must assign it explicitly.
            Me.q05A05292AA6024somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05292AA6024somaSpecified() As Boolean
        Get
            Return Me.q05A05292AA6024somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05292AA6024somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05292A-A6025")> _
    Public Property Q05A05292AA6025() As Decimal
        Get
            Return Me.q05A05292AA6025Field
        End Get
        Set(ByVal value As Decimal)
            ' A Decimal computed by division, such as 10D / 3D, stores
            ' 3.3333333333333333333333333333 and writes all 28 places. Round with Math.Round first
            ' if fewer digits are wanted.
            Me.q05A05292AA6025Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05292AA6025Specified() As Boolean
        Get
            Return Me.q05A05292AA6025FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05292AA6025FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05292A-A6026")> _
    Public Property Q05A05292AA6026() As Decimal
        Get
            Return Me.q05A05292AA6026Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05292AA6026Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05292AA6026Specified() As Boolean
        Get
            Return Me.q05A05292AA6026FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05292AA6026FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05292A-A6027")> _
    Public Property Q05A05292AA6027() As Decimal
        Get
            Return Me.q05A05292AA6027Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05292AA6027Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05292AA6027Specified() As Boolean
        Get
            Return Me.q05A05292AA6027FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05292AA6027FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05292A-A6028")> _
    Public Property Q05A05292AA6028() As Decimal
        Get
            Return Me.q05A05292AA6028Field
        End Get
        Set(ByVal value As Decimal)
            ' Math.Round on a Decimal defaults to banker's rounding, so a caller rounding 2.345D
            ' to two places before this setter gets 2.34D, not 2.35D.
            Me.q05A05292AA6028Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05292AA6028Specified() As Boolean
        Get
            Return Me.q05A05292AA6028FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05292AA6028FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05292A-A6029-soma")> _
    Public Property Q05A05292AA6029soma() As Decimal
        Get
            ' The getter applies no aggregation and returns only what was stored or read for
            ' Q05A-05292A-A6029-soma.
            Return Me.q05A05292AA6029somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05292AA6029somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05292AA6029somaSpecified() As Boolean
        Get
            Return Me.q05A05292AA6029somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05292AA6029somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05292A-A6030")> _
    Public Property Q05A05292AA6030() As Decimal
        Get
            Return Me.q05A05292AA6030Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05292AA6030Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05292AA6030Specified() As Boolean
        Get
            ' Any number of these flags may be True together. The class imposes no rule that
            ' entries appear as a set.
            Return Me.q05A05292AA6030FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05292AA6030FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05292A-A6031")> _
    Public Property Q05A05292AA6031() As Decimal
        Get
            Return Me.q05A05292AA6031Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05292AA6031Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05292AA6031Specified() As Boolean
        Get
            Return Me.q05A05292AA6031FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05292AA6031FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05292A-A6032")> _
    Public Property Q05A05292AA6032() As Decimal
        Get
            Return Me.q05A05292AA6032Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05292AA6032Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05292AA6032Specified() As Boolean
        Get
            Return Me.q05A05292AA6032FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05292AA6032FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05292A-A6033")> _
    Public Property Q05A05292AA6033() As Decimal
        Get
            Return Me.q05A05292AA6033Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05292AA6033Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05292AA6033Specified() As Boolean
        Get
            Return Me.q05A05292AA6033FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05292AA6033FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05292A-A6137")> _
    Public Property Q05A05292AA6137() As Decimal
        Get
            ' The string in the attribute decides which XML element feeds this getter. Neither the
            ' property's position nor the jump from A6033 to A6137 plays any part.
            Return Me.q05A05292AA6137Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05292AA6137Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05292AA6137Specified() As Boolean
        Get
            Return Me.q05A05292AA6137FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05292AA6137FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05292A-A6138")> _
    Public Property Q05A05292AA6138() As Decimal
        Get
            Return Me.q05A05292AA6138Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05292AA6138Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05292AA6138Specified() As Boolean
        Get
            Return Me.q05A05292AA6138FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05292AA6138FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05292A-A6139")> _
    Public Property Q05A05292AA6139() As Decimal
        Get
            Return Me.q05A05292AA6139Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05292AA6139Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05292AA6139Specified() As Boolean
        Get
            Return Me.q05A05292AA6139FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05292AA6139FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05292A-A6140")> _
    Public Property Q05A05292AA6140() As Decimal
        Get
            Return Me.q05A05292AA6140Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05292AA6140Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05292AA6140Specified() As Boolean
        Get
            Return Me.q05A05292AA6140FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05292AA6140FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05292A-A6141")> _
    Public Property Q05A05292AA6141() As Decimal
        Get
            Return Me.q05A05292AA6141Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05292AA6141Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05292AA6141Specified() As Boolean
        Get
            Return Me.q05A05292AA6141FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05292AA6141FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05292A-A6034")> _
    Public Property Q05A05292AA6034() As Decimal
        Get
            Return Me.q05A05292AA6034Field
        End Get
        Set(ByVal value As Decimal)
            ' 0.000D is written as "0.000". A caller checking output should compare parsed
            ' Decimals, where 0.000D equals 0D, rather than text.
            Me.q05A05292AA6034Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05292AA6034Specified() As Boolean
        Get
            Return Me.q05A05292AA6034FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05292AA6034FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05292A-A6035")> _
    Public Property Q05A05292AA6035() As Decimal
        Get
            Return Me.q05A05292AA6035Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05292AA6035Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05292AA6035Specified() As Boolean
        Get
            Return Me.q05A05292AA6035FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05292AA6035FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05292A-A6036")> _
    Public Property Q05A05292AA6036() As Decimal
        Get
            Return Me.q05A05292AA6036Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05292AA6036Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05292AA6036Specified() As Boolean
        Get
            Return Me.q05A05292AA6036FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05292AA6036FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05292A-A6037")> _
    Public Property Q05A05292AA6037() As Decimal
        Get
            Return Me.q05A05292AA6037Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05292AA6037Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05292AA6037Specified() As Boolean
        Get
            Return Me.q05A05292AA6037FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05292AA6037FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05292A-A6038")> _
    Public Property Q05A05292AA6038() As Decimal
        Get
            Return Me.q05A05292AA6038Field
        End Get
        Set(ByVal value As Decimal)
            ' Very small values such as 0.0000001D are written in plain positional form,
            ' "0.0000001", never in exponent notation, so the output stays valid xs:decimal.
            Me.q05A05292AA6038Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05292AA6038Specified() As Boolean
        Get
            Return Me.q05A05292AA6038FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05292AA6038FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05292A-A6039")> _
    Public Property Q05A05292AA6039() As Decimal
        Get
            Return Me.q05A05292AA6039Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05292AA6039Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05292AA6039Specified() As Boolean
        Get
            Return Me.q05A05292AA6039FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05292AA6039FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05292A-A6040")> _
    Public Property Q05A05292AA6040() As Decimal
        Get
            Return Me.q05A05292AA6040Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05292AA6040Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05292AA6040Specified() As Boolean
        Get
            Return Me.q05A05292AA6040FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05292AA6040FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05293A-A6142")> _
    Public Property Q05A05293AA6142() As Decimal
        Get
            Return Me.q05A05293AA6142Field
        End Get
        Set(ByVal value As Decimal)
            ' Reading back a value set here returns the identical Decimal, scale included: 4.10D
            ' comes back as 4.10D, not 4.1D.
            Me.q05A05293AA6142Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05293AA6142Specified() As Boolean
        Get
            Return Me.q05A05293AA6142FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05293AA6142FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05293A-A6143")> _
    Public Property Q05A05293AA6143() As Decimal
        Get
            Return Me.q05A05293AA6143Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05293AA6143Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05293AA6143Specified() As Boolean
        Get
            Return Me.q05A05293AA6143FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05293AA6143FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0529A-divulgacao")> _
    Public Property Q05A0529Adivulgacao() As String
        Get
            ' The getter supplies no default. After a read without element Q05A-0529A-divulgacao,
            ' it returns whatever the field already held, so test for Nothing before calling
            ' String methods on it.
            Return Me.q05A0529AdivulgacaoField
        End Get
        Set(ByVal value As String)
            ' Text is stored as given, with no trimming or length limit, and leading and trailing
            ' spaces are kept on output.
            Me.q05A0529AdivulgacaoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0530A-indicador")> _
    Public Property Q05A0530Aindicador() As Boolean
        Get
            ' No Specified flag is paired with it here, so XmlSerializer writes this element on
            ' each Serialize and turns a False value into "false" rather than leaving the element
            ' out.
            Return Me.q05A0530AindicadorField
        End Get
        Set(ByVal value As Boolean)
            ' Absence of the element on reading leaves the field unchanged, so a later write
            ' cannot show whether the input had "false" or no element. "1" and "0" are also read
            ' as True and False.
            Me.q05A0530AindicadorField = value
        End Set
    End Property

End Class
