' Holds a run of decimal values for the annex, each bound by XmlSerializer to one XML element
' whose name keeps the hyphens that the property name drops, so Q04AA51111 reads and writes the
' element Q04A-A5111-1. Each value property is paired with a Boolean property of the same name
' plus Specified. The serializer checks that flag before writing the element and sets it when it
' reads the element, so an absent element can be told apart from a zero. The properties compute
' nothing and share no state beyond their own backing fields: each getter returns its field and
' each setter overwrites it. A caller building a document must set both the value and its flag,
' and a caller reading one should test the flag before trusting the value.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51102Specified As Boolean
        Get
            ' XmlSerializer reads this flag while writing. When it is False, the element it
            ' governs is left out entirely, whatever number is stored.
            Return Me.q04AA51102FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' XmlSerializer sets this to True when it reads the governed element from input. A
            ' caller building output must set it itself, because nothing in this class does.
            Me.q04AA51102FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5111-1")>
    Public Property Q04AA51111() As Decimal
        Get
            ' Decimal cannot hold Nothing, so an absent element leaves this at 0 after
            ' deserialization, and only the flag tells the two cases apart. For example,
            ' Q04A-A5111-1 written with 0 gives 0 with Q04AA51111Specified True, while no element
            ' gives 0 with the flag False.
            Return Me.q04AA51111Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning here leaves Q04AA51111Specified unchanged. If 12.50 is set while the flag
            ' is still False, nothing is written; the element appears only once the flag is also
            ' True, and the two may be set in either order before serializing.
            Me.q04AA51111Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51111Specified As Boolean
        Get
            ' The XmlIgnoreAttribute above keeps this flag out of the XML. It is control state for
            ' the serializer only and never becomes an element of its own.
            Return Me.q04AA51111FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting the flag to False withdraws the value from output without resetting the
            ' decimal. The stored number survives and is written again if the flag goes back to
            ' True.
            Me.q04AA51111FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5111-2")>
    Public Property Q04AA51112() As Decimal
        Get
            ' XmlSerializer writes a Decimal through XmlConvert in invariant form, so 1234.5
            ' appears as 1234.5, with a dot and no grouping, whatever the culture of the machine.
            Return Me.q04AA51112Field
        End Get
        Set(ByVal value As Decimal)
            ' When reading, text that is not a valid xs:decimal, or that lies outside the Decimal
            ' range of about plus or minus 7.9E28, makes deserialization fail instead of storing a
            ' partial value.
            Me.q04AA51112Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51112Specified As Boolean
        Get
            ' Each flag has its own field, so Q04AA51112Specified can be True while
            ' Q04AA51111Specified is False. The serializer decides element by element, not per
            ' numbered group.
            Return Me.q04AA51112FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' With parsed input, check this flag before using Q04AA51112. When the flag is False,
            ' the value is still whatever the new instance started with, which is 0 for a Decimal.
            Me.q04AA51112FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5112-1-soma")>
    Public Property Q04AA51121soma() As Decimal
        Get
            ' Element names ending in -soma map to properties with a plain soma suffix, as here
            ' with Q04A-A5112-1-soma and Q04AA51121soma. The getter computes nothing and returns
            ' the last assigned value, so the caller must produce that value.
            Return Me.q04AA51121somaField
        End Get
        Set(ByVal value As Decimal)
            ' The setter accepts any Decimal, including negative values and zero. It makes no
            ' range check and no consistency check against the other properties.
            Me.q04AA51121somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51121somaSpecified As Boolean
        Get
            ' The serializer pairs this flag with Q04AA51121soma purely by name. If one of them is
            ' renamed without the other, the pairing breaks and the Decimal is then written every
            ' time, 0 included.
            Return Me.q04AA51121somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Values set here affect only serialization output. Reading Q04AA51121soma still
            ' returns the stored number regardless of this flag.
            Me.q04AA51121somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5112-2-soma")>
    Public Property Q04AA51122soma() As Decimal
        Get
            ' Only the attribute string fixes the XML name. The property can be renamed without
            ' changing the output, but editing Q04A-A5112-2-soma changes both what is written and
            ' which input element fills this value.
            Return Me.q04AA51122somaField
        End Get
        Set(ByVal value As Decimal)
            ' Like the other setters, this one works independently of its flag.
            ' Q04AA51122somaSpecified must also be True for the value to be written.
            Me.q04AA51122somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51122somaSpecified As Boolean
        Get
            ' The flag is True after reading only if the Q04A-A5112-2-soma element was present in
            ' the input. It is not set just because some other element of the same group was
            ' present.
            Return Me.q04AA51122somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51122somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5113-1")>
    Public Property Q04AA51131() As Decimal
        Get
            ' The element name and the property name differ only by hyphens. Q04A-A5113-1 becomes
            ' Q04AA51131, which is the group digits 5113 followed by the position digit 1.
            Return Me.q04AA51131Field
        End Get
        Set(ByVal value As Decimal)
            ' Decimal stores base-ten fractions exactly, so assigning 0.10 keeps exactly one tenth
            ' with no binary rounding, and that exact value is what gets written.
            Me.q04AA51131Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51131Specified As Boolean
        Get
            ' The getter returns a plain Boolean field, so reading it has no side effects and can
            ' be repeated at any point before or after serializing.
            Return Me.q04AA51131FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting True while Q04AA51131 is still 0 writes the element with 0 as its text. It
            ' does not omit the element.
            Me.q04AA51131FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5113-2")>
    Public Property Q04AA51132() As Decimal
        Get
            ' The getter returns the Decimal by value, so changing the returned number never
            ' alters the stored field; write it back through the setter instead.
            Return Me.q04AA51132Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning the same number twice leaves the object unchanged. No change tracking or
            ' notification happens on assignment.
            Me.q04AA51132Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51132Specified As Boolean
        Get
            ' Governs only the Q04A-A5113-2 element, even though it sits next to the Q04A-A5113-1
            ' pair. The -1 and -2 members of a group are never linked in code.
            Return Me.q04AA51132FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Must be set before the serializer runs. Changing it afterwards has no effect on XML
            ' that has already been written.
            Me.q04AA51132FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5114-1")>
    Public Property Q04AA51141() As Decimal
        Get
            ' Q04AA51141 maps to Q04A-A5114-1. Input carrying that element fills this field, and
            ' input without it leaves the field at its prior value.
            Return Me.q04AA51141Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter cannot reject a value, so any validation of Q04AA51141 has to happen in
            ' the code that calls it.
            Me.q04AA51141Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51141Specified As Boolean
        Get
            ' Defaults to False on a new instance, because a Boolean field starts False. A freshly
            ' built object therefore serializes with no Q04A-A5114-1 element until code opts in.
            Return Me.q04AA51141FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting this to True is the only step needed to publish the stored Q04AA51141,
            ' because the serializer pairs the two by name.
            Me.q04AA51141FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5114-2")>
    Public Property Q04AA51142() As Decimal
        Get
            ' XmlConvert accepts only plain xs:decimal text when reading. Text with grouping such
            ' as 1,234.50, or in exponent form such as 1E3, is rejected rather than converted.
            Return Me.q04AA51142Field
        End Get
        Set(ByVal value As Decimal)
            ' The value here and Q04AA51141 are stored independently, and no rule in this code
            ' relates the -1 and -2 members of group 5114.
            Me.q04AA51142Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51142Specified As Boolean
        Get
            ' An XmlIgnoreAttribute flag has no XML name of its own. Renaming it only matters for
            ' the name pairing with Q04AA51142.
            Return Me.q04AA51142FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Tests that round-trip this object should compare the flag as well as the number,
            ' because a 0 with the flag False and a 0 with the flag True produce different XML.
            Me.q04AA51142FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5115-1")>
    Public Property Q04AA51151() As Decimal
        Get
            ' Q04AA51151 maps to Q04A-A5115-1. As with every value here, the getter simply returns
            ' the stored field.
            Return Me.q04AA51151Field
        End Get
        Set(ByVal value As Decimal)
            ' No Order argument is given on these XmlElementAttribute declarations. Adding one to
            ' a single member would require adding Order to every other serialized member of the
            ' class, or the serializer throws.
            Me.q04AA51151Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51151Specified As Boolean
        Get
            ' The flag is read only by XmlSerializer and by callers; this class never consults it
            ' when returning Q04AA51151.
            Return Me.q04AA51151FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Toggling this to False and back to True between two serializations omits the element
            ' from the first output and restores it in the second, with the same stored number.
            Me.q04AA51151FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5115-2")>
    Public Property Q04AA51152() As Decimal
        Get
            ' Q04AA51152 maps to Q04A-A5115-2. The position digit 2 becomes the last character of
            ' the property name.
            Return Me.q04AA51152Field
        End Get
        Set(ByVal value As Decimal)
            ' Negative amounts are written with a leading minus, for example -15.75, and are read
            ' back from the same form.
            Me.q04AA51152Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51152Specified As Boolean
        Get
            ' Set by the serializer only when the Q04A-A5115-2 element actually appears in the
            ' input, so a missing element leaves it False.
            Return Me.q04AA51152FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Clearing this flag is the way to leave the element out; setting Q04AA51152 to 0
            ' still writes an element with 0 as its text.
            Me.q04AA51152FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5116-1")>
    Public Property Q04AA51161() As Decimal
        Get
            ' Q04AA51161 and Q04A-A5116-1 are bound only by the attribute string above, not by any
            ' naming rule the serializer applies.
            Return Me.q04AA51161Field
        End Get
        Set(ByVal value As Decimal)
            ' The assigned Decimal is stored exactly as given, and the next getter call returns
            ' that same value.
            Me.q04AA51161Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51161Specified As Boolean
        Get
            ' The getter has no logic beyond returning the field, so it never infers presence from
            ' a nonzero Q04AA51161.
            Return Me.q04AA51161FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' A nonzero Q04AA51161 is still omitted while this flag stays False, so callers must
            ' not rely on a nonzero value to make the element appear.
            Me.q04AA51161FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5116-2")>
    Public Property Q04AA51162() As Decimal
        Get
            ' Q04AA51162 maps to Q04A-A5116-2. When reading, that element's text is parsed
            ' straight into this field.
            Return Me.q04AA51162Field
        End Get
        Set(ByVal value As Decimal)
            ' There is no coupling to Q04AA51161; assigning here never updates the other member of
            ' group 5116.
            Me.q04AA51162Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51162Specified As Boolean
        Get
            ' The flag shares nothing with Q04AA51161Specified, even though both belong to group
            ' 5116.
            Return Me.q04AA51162FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' This flag must be set True for the element to appear, just as with every other pair
            ' in the class.
            Me.q04AA51162FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5117-1")>
    Public Property Q04AA51171() As Decimal
        Get
            ' Q04AA51171 maps to Q04A-A5117-1. Reading the element sets both this field and the
            ' matching flag.
            Return Me.q04AA51171Field
        End Get
        Set(ByVal value As Decimal)
            ' A setter call made after deserialization replaces the value read from input, and the
            ' flag stays True from the read.
            Me.q04AA51171Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51171Specified As Boolean
        Get
            ' The XmlIgnoreAttribute also means a document containing an element named after this
            ' flag would not fill it from input.
            Return Me.q04AA51171FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' This flag is the sole switch for emitting Q04A-A5117-1.
            Me.q04AA51171FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5117-2")>
    Public Property Q04AA51172() As Decimal
        Get
            ' Q04AA51172 maps to Q04A-A5117-2, the second position in group 5117.
            Return Me.q04AA51172Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter stores the value and nothing else: it raises no event and makes no check.
            Me.q04AA51172Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51172Specified As Boolean
        Get
            ' The flag is False on a new instance until deserialization or a caller sets it.
            Return Me.q04AA51172FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' When building output for group 5117, both this flag and Q04AA51171Specified need
            ' setting if both elements are wanted.
            Me.q04AA51172FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5118-1")>
    Public Property Q04AA51181() As Decimal
        Get
            ' Q04AA51181 maps to Q04A-A5118-1. An absent element leaves this field at its default
            ' of 0.
            Return Me.q04AA51181Field
        End Get
        Set(ByVal value As Decimal)
            ' Any Decimal value is accepted, zero and negatives included.
            Me.q04AA51181Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51181Specified As Boolean
        Get
            ' After reading input, this flag is True exactly when Q04A-A5118-1 was present.
            Return Me.q04AA51181FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' This flag must be True before serializing for the Q04A-A5118-1 element to be
            ' written.
            Me.q04AA51181FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5118-2")>
    Public Property Q04AA51182() As Decimal
        Get
            ' Q04AA51182 maps to Q04A-A5118-2, and the value is written in invariant decimal form.
            Return Me.q04AA51182Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning here does not mark the value as present; set Q04AA51182Specified as well.
            Me.q04AA51182Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51182Specified As Boolean
        Get
            ' This flag is independent of Q04AA51181Specified.
            Return Me.q04AA51182FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51182FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5119-1")>
    Public Property Q04AA51191() As Decimal
        Get
            ' Q04AA51191 maps to Q04A-A5119-1, the group digits 5119 followed by position 1.
            Return Me.q04AA51191Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter is a plain field store with no side effects.
            Me.q04AA51191Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51191Specified As Boolean
        Get
            ' The serializer checks this flag first; when it is False, Q04AA51191 is never read
            ' while writing.
            Return Me.q04AA51191FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51191FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5119-2")>
    Public Property Q04AA51192() As Decimal
        Get
            ' Q04AA51192 maps to Q04A-A5119-2; input text for it must be valid xs:decimal.
            Return Me.q04AA51192Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51192Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51192Specified As Boolean
        Get
            ' After deserialization, False here means the Q04A-A5119-2 element was absent, not
            ' that the value was zero.
            Return Me.q04AA51192FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51192FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5120-1")>
    Public Property Q04AA51201() As Decimal
        Get
            ' Q04AA51201 maps to Q04A-A5120-1. Group number 5120 and position 1 are run together
            ' with no separator.
            Return Me.q04AA51201Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51201Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51201Specified As Boolean
        Get
            ' This flag governs Q04A-A5120-1 alone.
            Return Me.q04AA51201FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51201FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5120-2")>
    Public Property Q04AA51202() As Decimal
        Get
            ' Q04AA51202 maps to Q04A-A5120-2 and follows the same pairing rule as Q04AA51201.
            Return Me.q04AA51202Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51202Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51202Specified As Boolean
        Get
            ' The flag stays False unless input supplies the element or a caller sets it.
            Return Me.q04AA51202FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51202FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5121-1")>
    Public Property Q04AA51211() As Decimal
        Get
            ' Q04AA51211 maps to Q04A-A5121-1.
            Return Me.q04AA51211Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51211Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51211Specified As Boolean
        Get
            ' The flag is read by the serializer before writing Q04A-A5121-1.
            Return Me.q04AA51211FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51211FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5121-2")>
    Public Property Q04AA51212() As Decimal
        Get
            ' Q04AA51212 maps to Q04A-A5121-2.
            Return Me.q04AA51212Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51212Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51212Specified As Boolean
        Get
            Return Me.q04AA51212FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51212FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5122-1")>
    Public Property Q04AA51221() As Decimal
        Get
            ' Q04AA51221 maps to Q04A-A5122-1.
            Return Me.q04AA51221Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51221Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51221Specified As Boolean
        Get
            Return Me.q04AA51221FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51221FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5122-2")>
    Public Property Q04AA51222() As Decimal
        Get
            ' Q04AA51222 maps to Q04A-A5122-2.
            Return Me.q04AA51222Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51222Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51222Specified As Boolean
        Get
            Return Me.q04AA51222FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51222FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5123-1")>
    Public Property Q04AA51231() As Decimal
        Get
            ' Q04AA51231 maps to Q04A-A5123-1.
            Return Me.q04AA51231Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51231Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51231Specified As Boolean
        Get
            Return Me.q04AA51231FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51231FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5123-2")>
    Public Property Q04AA51232() As Decimal
        Get
            ' Q04AA51232 maps to Q04A-A5123-2.
            Return Me.q04AA51232Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51232Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51232Specified As Boolean
        Get
            Return Me.q04AA51232FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51232FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5124-1")>
    Public Property Q04AA51241() As Decimal
        Get
            ' Q04AA51241 maps to Q04A-A5124-1.
            Return Me.q04AA51241Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51241Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51241Specified As Boolean
        Get
            Return Me.q04AA51241FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51241FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5124-2")>
    Public Property Q04AA51242() As Decimal
        Get
            ' Q04AA51242 maps to Q04A-A5124-2.
            Return Me.q04AA51242Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51242Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51242Specified As Boolean
        Get
            Return Me.q04AA51242FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51242FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5125-1")>
    Public Property Q04AA51251() As Decimal
        Get
            ' Q04AA51251 maps to Q04A-A5125-1.
            Return Me.q04AA51251Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51251Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51251Specified As Boolean
        Get
            Return Me.q04AA51251FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51251FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5125-2")>
    Public Property Q04AA51252() As Decimal
        Get
            ' Q04AA51252 maps to Q04A-A5125-2.
            Return Me.q04AA51252Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51252Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51252Specified As Boolean
        Get
            Return Me.q04AA51252FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51252FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5126-1-soma")>
    Public Property Q04AA51261soma() As Decimal
        Get
            ' Q04A-A5126-1-soma maps to Q04AA51261soma. The getter adds nothing up and returns
            ' only what was stored.
            Return Me.q04AA51261somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51261somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51261somaSpecified As Boolean
        Get
            ' This flag follows the same name-plus-Specified pairing as the non-soma members.
            Return Me.q04AA51261somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51261somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5126-2-soma")>
    Public Property Q04AA51262soma() As Decimal
        Get
            ' Q04A-A5126-2-soma maps to Q04AA51262soma. Its value is written only while
            ' Q04AA51262somaSpecified is True.
            Return Me.q04AA51262somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51262somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51262somaSpecified As Boolean
        Get
            Return Me.q04AA51262somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51262somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5127-1-soma")>
    Public Property Q04AA51271soma() As Decimal
        Get
            ' Q04A-A5127-1-soma maps to Q04AA51271soma, which holds only what a caller or the
            ' serializer stored.
            Return Me.q04AA51271somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51271somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51271somaSpecified As Boolean
        Get
            Return Me.q04AA51271somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51271somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5127-2-soma")>
    Public Property Q04AA51272soma() As Decimal
        Get
            ' Q04A-A5127-2-soma maps to Q04AA51272soma.
            Return Me.q04AA51272somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51272somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51272somaSpecified As Boolean
        Get
            Return Me.q04AA51272somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51272somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5128-1")>
    Public Property Q04AA51281() As Decimal
        Get
            ' Q04AA51281 maps to Q04A-A5128-1.
            Return Me.q04AA51281Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51281Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51281Specified As Boolean
        Get
            Return Me.q04AA51281FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51281FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5128-2")>
    Public Property Q04AA51282() As Decimal
        Get
            ' Q04AA51282 maps to Q04A-A5128-2.
            Return Me.q04AA51282Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51282Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51282Specified As Boolean
        Get
            Return Me.q04AA51282FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51282FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5129-1")>
    Public Property Q04AA51291() As Decimal
        Get
            ' Q04AA51291 maps to Q04A-A5129-1.
            Return Me.q04AA51291Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51291Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51291Specified As Boolean
        Get
            Return Me.q04AA51291FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51291FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5129-2")>
    Public Property Q04AA51292() As Decimal
        Get
            ' Q04AA51292 maps to Q04A-A5129-2.
            Return Me.q04AA51292Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51292Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51292Specified As Boolean
        Get
            Return Me.q04AA51292FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51292FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5130-1")>
    Public Property Q04AA51301() As Decimal
        Get
            ' Q04AA51301 maps to Q04A-A5130-1.
            Return Me.q04AA51301Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51301Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51301Specified As Boolean
        Get
            Return Me.q04AA51301FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51301FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5130-2")>
    Public Property Q04AA51302() As Decimal
        Get
            ' Q04AA51302 maps to Q04A-A5130-2.
            Return Me.q04AA51302Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51302Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51302Specified As Boolean
        Get
            Return Me.q04AA51302FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51302FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5131-1")>
    Public Property Q04AA51311() As Decimal
        Get
            ' Q04AA51311 maps to Q04A-A5131-1.
            Return Me.q04AA51311Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51311Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51311Specified As Boolean
        Get
            Return Me.q04AA51311FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51311FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5131-2")>
    Public Property Q04AA51312() As Decimal
        Get
            ' Q04AA51312 maps to Q04A-A5131-2.
            Return Me.q04AA51312Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51312Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51312Specified As Boolean
        Get
            Return Me.q04AA51312FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51312FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5132-1")>
    Public Property Q04AA51321() As Decimal
        Get
            ' Q04AA51321 maps to Q04A-A5132-1.
            Return Me.q04AA51321Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51321Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51321Specified As Boolean
        Get
            Return Me.q04AA51321FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51321FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5132-2")>
    Public Property Q04AA51322() As Decimal
        Get
            ' Q04AA51322 maps to Q04A-A5132-2.
            Return Me.q04AA51322Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51322Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51322Specified As Boolean
        Get
            Return Me.q04AA51322FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51322FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5133-1")>
    Public Property Q04AA51331() As Decimal
        Get
            ' Q04AA51331 maps to Q04A-A5133-1.
            Return Me.q04AA51331Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51331Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51331Specified As Boolean
        Get
            Return Me.q04AA51331FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51331FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5133-2")>
    Public Property Q04AA51332() As Decimal
        Get
            ' Q04AA51332 maps to Q04A-A5133-2.
            Return Me.q04AA51332Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51332Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51332Specified As Boolean
        Get
            Return Me.q04AA51332FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51332FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5134-1")>
    Public Property Q04AA51341() As Decimal
        Get
            ' Q04AA51341 maps to Q04A-A5134-1.
            Return Me.q04AA51341Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51341Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51341Specified As Boolean
        Get
            Return Me.q04AA51341FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51341FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5134-2")>
    Public Property Q04AA51342() As Decimal
        Get
            ' Q04AA51342 maps to Q04A-A5134-2.
            Return Me.q04AA51342Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51342Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51342Specified As Boolean
        Get
            Return Me.q04AA51342FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51342FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5135-1")>
    Public Property Q04AA51351() As Decimal
        Get
            ' Q04AA51351 maps to Q04A-A5135-1.
            Return Me.q04AA51351Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51351Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51351Specified As Boolean
        Get
            Return Me.q04AA51351FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51351FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5135-2")>
    Public Property Q04AA51352() As Decimal
        Get
            ' Q04AA51352 maps to Q04A-A5135-2.
            Return Me.q04AA51352Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51352Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51352Specified As Boolean
        Get
            Return Me.q04AA51352FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51352FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5136-1")>
    Public Property Q04AA51361() As Decimal
        Get
            ' Q04AA51361 maps to Q04A-A5136-1.
            Return Me.q04AA51361Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51361Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51361Specified As Boolean
        Get
            Return Me.q04AA51361FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51361FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5136-2")>
    Public Property Q04AA51362() As Decimal
        Get
            ' Q04AA51362 maps to Q04A-A5136-2.
            Return Me.q04AA51362Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51362Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51362Specified As Boolean
        Get
            Return Me.q04AA51362FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51362FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5137-1")>
    Public Property Q04AA51371() As Decimal
        Get
            ' Q04AA51371 maps to Q04A-A5137-1.
            Return Me.q04AA51371Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51371Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51371Specified As Boolean
        Get
            Return Me.q04AA51371FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51371FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5137-2")>
    Public Property Q04AA51372() As Decimal
        Get
            ' Q04AA51372 maps to Q04A-A5137-2.
            Return Me.q04AA51372Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51372Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51372Specified As Boolean
        Get
            Return Me.q04AA51372FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51372FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5138-1-soma")>
    Public Property Q04AA51381soma() As Decimal
        Get
            ' Q04A-A5138-1-soma maps to Q04AA51381soma, a stored value like the others.
            Return Me.q04AA51381somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51381somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51381somaSpecified As Boolean
        Get
            Return Me.q04AA51381somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51381somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5138-2-soma")>
    Public Property Q04AA51382soma() As Decimal
        Get
            ' Q04A-A5138-2-soma maps to Q04AA51382soma.
            Return Me.q04AA51382somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51382somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51382somaSpecified As Boolean
        Get
            Return Me.q04AA51382somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51382somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5139-1")>
    Public Property Q04AA51391() As Decimal
        Get
            ' Q04AA51391 maps to Q04A-A5139-1.
            Return Me.q04AA51391Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51391Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51391Specified As Boolean
        Get
            Return Me.q04AA51391FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51391FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5139-2")>
    Public Property Q04AA51392() As Decimal
        Get
            ' Q04AA51392 maps to Q04A-A5139-2.
            Return Me.q04AA51392Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51392Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51392Specified As Boolean
        Get
            Return Me.q04AA51392FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51392FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5140-1")>
    Public Property Q04AA51401() As Decimal
        Get
            ' Q04AA51401 maps to Q04A-A5140-1.
            Return Me.q04AA51401Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51401Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51401Specified As Boolean
        Get
            Return Me.q04AA51401FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51401FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5140-2")>
    Public Property Q04AA51402() As Decimal
        Get
            ' Q04AA51402 maps to Q04A-A5140-2.
            Return Me.q04AA51402Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51402Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51402Specified As Boolean
        Get
            Return Me.q04AA51402FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51402FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5141-1-soma")>
    Public Property Q04AA51411soma() As Decimal
        Get
            ' Q04A-A5141-1-soma maps to Q04AA51411soma.
            Return Me.q04AA51411somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51411somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51411somaSpecified As Boolean
        Get
            Return Me.q04AA51411somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51411somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5141-2-soma")>
    Public Property Q04AA51412soma() As Decimal
        Get
            ' Q04A-A5141-2-soma maps to Q04AA51412soma.
            Return Me.q04AA51412somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51412somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51412somaSpecified As Boolean
        Get
            Return Me.q04AA51412somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51412somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5142-1")>
    Public Property Q04AA51421() As Decimal
        Get
            ' Q04AA51421 maps to Q04A-A5142-1.
            Return Me.q04AA51421Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51421Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51421Specified As Boolean
        Get
            Return Me.q04AA51421FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51421FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5142-2")>
    Public Property Q04AA51422() As Decimal
        Get
            ' Q04AA51422 maps to Q04A-A5142-2.
            Return Me.q04AA51422Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51422Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51422Specified As Boolean
        Get
            Return Me.q04AA51422FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51422FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5143-1")>
    Public Property Q04AA51431() As Decimal
        Get
            ' Q04AA51431 maps to Q04A-A5143-1.
            Return Me.q04AA51431Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51431Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51431Specified As Boolean
        Get
            Return Me.q04AA51431FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51431FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5143-2")>
    Public Property Q04AA51432() As Decimal
        Get
            ' Q04AA51432 maps to Q04A-A5143-2.
            Return Me.q04AA51432Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51432Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51432Specified As Boolean
        Get
            Return Me.q04AA51432FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51432FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5144-1")>
    Public Property Q04AA51441() As Decimal
        Get
            ' Q04AA51441 maps to Q04A-A5144-1.
            Return Me.q04AA51441Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51441Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51441Specified As Boolean
        Get
            Return Me.q04AA51441FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51441FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5144-2")>
    Public Property Q04AA51442() As Decimal
        Get
            ' Q04AA51442 maps to Q04A-A5144-2.
            Return Me.q04AA51442Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51442Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51442Specified As Boolean
        Get
            Return Me.q04AA51442FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51442FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5145-1")>
    Public Property Q04AA51451() As Decimal
        Get
            ' Q04AA51451 maps to Q04A-A5145-1.
            Return Me.q04AA51451Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51451Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51451Specified As Boolean
        Get
            Return Me.q04AA51451FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51451FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5145-2")>
    Public Property Q04AA51452() As Decimal
        Get
            ' Q04AA51452 maps to Q04A-A5145-2.
            Return Me.q04AA51452Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51452Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51452Specified As Boolean
        Get
            Return Me.q04AA51452FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51452FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5146-1")>
    Public Property Q04AA51461() As Decimal
        Get
            ' Q04AA51461 maps to Q04A-A5146-1.
            Return Me.q04AA51461Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51461Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51461Specified As Boolean
        Get
            Return Me.q04AA51461FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51461FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-A5146-2")>
    Public Property Q04AA51462() As Decimal
        Get
            ' Q04AA51462 maps to Q04A-A5146-2, the last value-and-flag pair of group 5146.
            Return Me.q04AA51462Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AA51462Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AA51462Specified As Boolean
        Get
            ' Like every flag here, it starts False, is set True by the serializer on reading its
            ' element, and must be set by the caller for output.
            Return Me.q04AA51462FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AA51462FieldSpecified = value
        End Set
    End Property

End Class
