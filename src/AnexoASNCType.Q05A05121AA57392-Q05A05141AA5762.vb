' Holds a long run of XML-bound values for AnexoASNCType, each exposed as a public read/write
' property that XmlSerializer maps to an element named by its XmlElementAttribute string rather
' than by the property name. Most values are Decimal and are paired with a Boolean property named
' with a Specified suffix and marked XmlIgnore. The serializer writes the element only when that
' flag is True, and sets the flag to True when it reads the element, so the pair records whether a
' value is present. The two String members rely on Nothing instead of a flag, while the two
' Boolean indicator members use the same Specified pairing as the Decimals. Every accessor only
' reads or writes its backing field, so nothing here computes, validates or cross-checks a value,
' including the members whose element names end in -soma.
Partial Public Class AnexoASNCType
    
    ''' <summary>
    ''' The string in XmlElementAttribute is the element name that is read and written. The property
    ''' name is the same text with its hyphens removed, so renaming the property leaves the XML
    ''' unchanged, while editing the string changes which element is matched. For example, an
    ''' incoming &lt;Q05A-05121A-A5739-2&gt; element lands in this property and in no other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5739-2")>  _
    Public Property Q05A05121AA57392() As Decimal
        Get
            ' Returns the stored field as is. If nothing was ever assigned or read, the result is
            ' 0, because Decimal is a value type with that default. This is why the getter alone
            ' cannot tell an absent element from one that holds zero.
            Return Me.q05A05121AA57392Field
        End Get
        Set
            ' VB supplies the implicit parameter value to a Set block that has no parameter list.
            ' Assigning here does not touch Q05A05121AA57392Specified, so a caller that writes
            ' 12.5 and leaves the flag False gets no element in the output at all.
            Me.q05A05121AA57392Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag from appearing as an element of its own. XmlSerializer still finds
    ''' it through the Specified suffix on the matching property name, and uses it to decide whether
    ''' to write Q05A-05121A-A5739-2. Renaming either half of the pair breaks that link without any
    ''' compile error.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57392Specified() As Boolean
        Get
            ' Reads False on a new instance, and also after deserializing XML that lacks the
            ' element. It reads True once the serializer has read the element, whatever number the
            ' element held.
            Return Me.q05A05121AA57392FieldSpecified
        End Get
        Set
            ' Callers that build an instance by hand must set this to True themselves before
            ' serializing. The order relative to assigning the value does not matter, since the
            ' two fields stay independent until the serializer checks them.
            Me.q05A05121AA57392FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A worked case for the Specified pairing: a value of 0 with the flag True writes
    ''' &lt;Q05A-05121A-A5739-3&gt;0&lt;/Q05A-05121A-A5739-3&gt;, while a value of 250 with the flag
    ''' False writes nothing. A real zero must therefore be flagged to be sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5739-3")>  _
    Public Property Q05A05121AA57393() As Decimal
        Get
            ' No conversion or rounding happens between the field and the caller, so every decimal
            ' place assigned is kept until the serializer formats the value.
            Return Me.q05A05121AA57393Field
        End Get
        Set
            Me.q05A05121AA57393Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57393Specified() As Boolean
        Get
            Return Me.q05A05121AA57393FieldSpecified
        End Get
        Set
            Me.q05A05121AA57393FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal text goes through XmlConvert, which uses invariant formatting. An element holding
    ''' 1234.5 reads back as 1234.5, while 1234,5 is not a valid number and makes Deserialize throw
    ''' an InvalidOperationException instead of storing anything.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5739-4")>  _
    Public Property Q05A05121AA57394() As Decimal
        Get
            Return Me.q05A05121AA57394Field
        End Get
        Set
            Me.q05A05121AA57394Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57394Specified() As Boolean
        Get
            Return Me.q05A05121AA57394FieldSpecified
        End Get
        Set
            Me.q05A05121AA57394FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No range or sign check is applied on set or on read. A negative figure such as -75.20 is
    ''' kept and written back exactly as given, so any limits the receiving side expects must be
    ''' enforced by the caller.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5739-5")>  _
    Public Property Q05A05121AA57395() As Decimal
        Get
            Return Me.q05A05121AA57395Field
        End Get
        Set
            Me.q05A05121AA57395Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57395Specified() As Boolean
        Get
            Return Me.q05A05121AA57395FieldSpecified
        End Get
        Set
            Me.q05A05121AA57395FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal keeps the scale of the text it parsed, so 10.50 read from the element is written
    ''' back as 10.50 rather than 10.5. Code that compares serialized text should allow for that.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5739-6")>  _
    Public Property Q05A05121AA57396() As Decimal
        Get
            Return Me.q05A05121AA57396Field
        End Get
        Set
            Me.q05A05121AA57396Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57396Specified() As Boolean
        Get
            Return Me.q05A05121AA57396FieldSpecified
        End Get
        Set
            Me.q05A05121AA57396FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element text whose magnitude exceeds the Decimal range cannot be stored, so reading such an
    ''' element makes deserialization fail with an exception rather than clamping the number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5739-7")>  _
    Public Property Q05A05121AA57397() As Decimal
        Get
            Return Me.q05A05121AA57397Field
        End Get
        Set
            Me.q05A05121AA57397Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57397Specified() As Boolean
        Get
            Return Me.q05A05121AA57397FieldSpecified
        End Get
        Set
            Me.q05A05121AA57397FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer maps only public properties that have both Get and Set. Removing this setter
    ''' would drop Q05A-05121A-A5739-8 from both reading and writing, without any compile error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5739-8")>  _
    Public Property Q05A05121AA57398() As Decimal
        Get
            Return Me.q05A05121AA57398Field
        End Get
        Set
            Me.q05A05121AA57398Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57398Specified() As Boolean
        Get
            Return Me.q05A05121AA57398FieldSpecified
        End Get
        Set
            Me.q05A05121AA57398FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The A5739 run numbers its elements -2 through -10 and then -11-soma, and each one is bound
    ''' separately. Adding or removing one means adding or removing both the value property and its
    ''' Specified partner.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5739-9")>  _
    Public Property Q05A05121AA57399() As Decimal
        Get
            Return Me.q05A05121AA57399Field
        End Get
        Set
            Me.q05A05121AA57399Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA57399Specified() As Boolean
        Get
            Return Me.q05A05121AA57399FieldSpecified
        End Get
        Set
            Me.q05A05121AA57399FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Here the hyphen removal matters: A5739-10 becomes A573910 in the property name, which on its
    ''' own could also be read as A5739-1 followed by 0. Only the attribute string fixes the
    ''' element, so look there when matching properties to XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5739-10")>  _
    Public Property Q05A05121AA573910() As Decimal
        Get
            Return Me.q05A05121AA573910Field
        End Get
        Set
            Me.q05A05121AA573910Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer checks each flag for its own member only. Leaving this one False omits just
    ''' the -10 element and does not affect the neighbouring -9 or -11-soma elements.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA573910Specified() As Boolean
        Get
            Return Me.q05A05121AA573910FieldSpecified
        End Get
        Set
            Me.q05A05121AA573910FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Although the element name carries the -soma suffix, the setter stores whatever it is given.
    ''' Nothing here adds up -2 through -10 or compares the stored value with them, so a caller that
    ''' changes one of those values must update this one itself if the two are meant to agree.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5739-11-soma")>  _
    Public Property Q05A05121AA573911soma() As Decimal
        Get
            Return Me.q05A05121AA573911somaField
        End Get
        Set
            Me.q05A05121AA573911somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting every flag from -2 to -10 to True does not set this one. The -soma element is
    ''' written only when this flag is set on its own.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05121AA573911somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA573911somaFieldSpecified
        End Get
        Set
            Me.q05A05121AA573911somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Names switch to the 05122A prefix and carry no trailing number after A5740. The same
    ''' value-plus-flag contract applies: the element is written only when Q05A05122AA5740Specified
    ''' is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05122A-A5740")>  _
    Public Property Q05A05122AA5740() As Decimal
        Get
            Return Me.q05A05122AA5740Field
        End Get
        Set
            Me.q05A05122AA5740Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05122AA5740Specified() As Boolean
        Get
            Return Me.q05A05122AA5740FieldSpecified
        End Get
        Set
            Me.q05A05122AA5740FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05122A-A5741")>  _
    Public Property Q05A05122AA5741() As Decimal
        Get
            Return Me.q05A05122AA5741Field
        End Get
        Set
            Me.q05A05122AA5741Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05122AA5741Specified() As Boolean
        Get
            Return Me.q05A05122AA5741FieldSpecified
        End Get
        Set
            Me.q05A05122AA5741FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05122A-A5742")>  _
    Public Property Q05A05122AA5742() As Decimal
        Get
            Return Me.q05A05122AA5742Field
        End Get
        Set
            Me.q05A05122AA5742Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05122AA5742Specified() As Boolean
        Get
            Return Me.q05A05122AA5742FieldSpecified
        End Get
        Set
            Me.q05A05122AA5742FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A -soma element sits between A5742 and A5744 in this group. No Order is given on these
    ''' attributes, so XmlSerializer writes elements in the order it discovers the members, and
    ''' moving this block can change where the element appears in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05122A-A5743-soma")>  _
    Public Property Q05A05122AA5743soma() As Decimal
        Get
            Return Me.q05A05122AA5743somaField
        End Get
        Set
            Me.q05A05122AA5743somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05122AA5743somaSpecified() As Boolean
        Get
            Return Me.q05A05122AA5743somaFieldSpecified
        End Get
        Set
            Me.q05A05122AA5743somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05122A-A5744")>  _
    Public Property Q05A05122AA5744() As Decimal
        Get
            Return Me.q05A05122AA5744Field
        End Get
        Set
            Me.q05A05122AA5744Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05122AA5744Specified() As Boolean
        Get
            Return Me.q05A05122AA5744FieldSpecified
        End Get
        Set
            Me.q05A05122AA5744FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike the Decimal members, this String has no Specified flag, because a reference type can
    ''' be Nothing. XmlSerializer omits the element when the value is Nothing, writes any other
    ''' value as element text, and escapes characters such as &lt; and &amp;.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0512A-divulgacao")>  _
    Public Property Q05A0512Adivulgacao() As String
        Get
            ' Returns Nothing until a value is assigned or the element is read, so callers that
            ' use the text must handle Nothing.
            Return Me.q05A0512AdivulgacaoField
        End Get
        Set
            Me.q05A0512AdivulgacaoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Boolean text is read through XmlConvert, which accepts true, false, 1 and 0, and is written
    ''' back as true or false. An input of 1 therefore round-trips as true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-indicador")>  _
    Public Property Q05A0513Aindicador() As Boolean
        Get
            Return Me.q05A0513AindicadorField
        End Get
        Set
            ' Storing False here does not send false by itself; the element appears only once
            ' Q05A0513AindicadorSpecified is also True.
            Me.q05A0513AindicadorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This flag and the indicator value are not linked to the A5745 to A5752 members that follow.
    ''' Setting the indicator to False does not clear their flags, and each of those members is
    ''' written according to its own Specified property.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AindicadorSpecified() As Boolean
        Get
            Return Me.q05A0513AindicadorFieldSpecified
        End Get
        Set
            Me.q05A0513AindicadorFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The 0513A block uses a two-part numbering, such as A5745-1 and A5745-2. The property name
    ''' joins both parts, so element A5745-1 maps to Q05A0513AA57451.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5745-1")>  _
    Public Property Q05A0513AA57451() As Decimal
        Get
            Return Me.q05A0513AA57451Field
        End Get
        Set
            Me.q05A0513AA57451Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57451Specified() As Boolean
        Get
            Return Me.q05A0513AA57451FieldSpecified
        End Get
        Set
            Me.q05A0513AA57451FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5745-2")>  _
    Public Property Q05A0513AA57452() As Decimal
        Get
            Return Me.q05A0513AA57452Field
        End Get
        Set
            Me.q05A0513AA57452Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57452Specified() As Boolean
        Get
            Return Me.q05A0513AA57452FieldSpecified
        End Get
        Set
            Me.q05A0513AA57452FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The -3-soma element in this run is stored like the plain values, and nothing here checks
    ''' whether it matches -1 and -2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5745-3-soma")>  _
    Public Property Q05A0513AA57453soma() As Decimal
        Get
            Return Me.q05A0513AA57453somaField
        End Get
        Set
            Me.q05A0513AA57453somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57453somaSpecified() As Boolean
        Get
            Return Me.q05A0513AA57453somaFieldSpecified
        End Get
        Set
            Me.q05A0513AA57453somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The -4 and -5 values after the first -soma are independent of it, so assigning them leaves
    ''' Q05A0513AA57453soma and its flag unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5745-4")>  _
    Public Property Q05A0513AA57454() As Decimal
        Get
            Return Me.q05A0513AA57454Field
        End Get
        Set
            Me.q05A0513AA57454Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57454Specified() As Boolean
        Get
            Return Me.q05A0513AA57454FieldSpecified
        End Get
        Set
            Me.q05A0513AA57454FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5745-5")>  _
    Public Property Q05A0513AA57455() As Decimal
        Get
            Return Me.q05A0513AA57455Field
        End Get
        Set
            Me.q05A0513AA57455Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57455Specified() As Boolean
        Get
            Return Me.q05A0513AA57455FieldSpecified
        End Get
        Set
            Me.q05A0513AA57455FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A5745 carries two -soma elements, at -3 and -6, and each has its own flag. To send both, set
    ''' both flags.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5745-6-soma")>  _
    Public Property Q05A0513AA57456soma() As Decimal
        Get
            Return Me.q05A0513AA57456somaField
        End Get
        Set
            Me.q05A0513AA57456somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57456somaSpecified() As Boolean
        Get
            Return Me.q05A0513AA57456somaFieldSpecified
        End Get
        Set
            Me.q05A0513AA57456somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5746-1")>  _
    Public Property Q05A0513AA57461() As Decimal
        Get
            Return Me.q05A0513AA57461Field
        End Get
        Set
            Me.q05A0513AA57461Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57461Specified() As Boolean
        Get
            Return Me.q05A0513AA57461FieldSpecified
        End Get
        Set
            Me.q05A0513AA57461FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The digits in Q05A0513AA57463soma keep the 3 from the element name A5746-3-soma, not a count
    ''' of the members before it, even though it directly follows -1 here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5746-3-soma")>  _
    Public Property Q05A0513AA57463soma() As Decimal
        Get
            Return Me.q05A0513AA57463somaField
        End Get
        Set
            Me.q05A0513AA57463somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57463somaSpecified() As Boolean
        Get
            Return Me.q05A0513AA57463somaFieldSpecified
        End Get
        Set
            Me.q05A0513AA57463somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A5747 repeats the six-slot shape of A5745, with -soma at -3 and -6. Each of its six
    ''' properties has an independent Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5747-1")>  _
    Public Property Q05A0513AA57471() As Decimal
        Get
            Return Me.q05A0513AA57471Field
        End Get
        Set
            Me.q05A0513AA57471Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57471Specified() As Boolean
        Get
            Return Me.q05A0513AA57471FieldSpecified
        End Get
        Set
            Me.q05A0513AA57471FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5747-2")>  _
    Public Property Q05A0513AA57472() As Decimal
        Get
            Return Me.q05A0513AA57472Field
        End Get
        Set
            Me.q05A0513AA57472Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57472Specified() As Boolean
        Get
            Return Me.q05A0513AA57472FieldSpecified
        End Get
        Set
            Me.q05A0513AA57472FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5747-3-soma")>  _
    Public Property Q05A0513AA57473soma() As Decimal
        Get
            Return Me.q05A0513AA57473somaField
        End Get
        Set
            Me.q05A0513AA57473somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57473somaSpecified() As Boolean
        Get
            Return Me.q05A0513AA57473somaFieldSpecified
        End Get
        Set
            Me.q05A0513AA57473somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5747-4")>  _
    Public Property Q05A0513AA57474() As Decimal
        Get
            Return Me.q05A0513AA57474Field
        End Get
        Set
            Me.q05A0513AA57474Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57474Specified() As Boolean
        Get
            Return Me.q05A0513AA57474FieldSpecified
        End Get
        Set
            Me.q05A0513AA57474FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5747-5")>  _
    Public Property Q05A0513AA57475() As Decimal
        Get
            Return Me.q05A0513AA57475Field
        End Get
        Set
            Me.q05A0513AA57475Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57475Specified() As Boolean
        Get
            Return Me.q05A0513AA57475FieldSpecified
        End Get
        Set
            Me.q05A0513AA57475FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5747-6-soma")>  _
    Public Property Q05A0513AA57476soma() As Decimal
        Get
            Return Me.q05A0513AA57476somaField
        End Get
        Set
            Me.q05A0513AA57476somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57476somaSpecified() As Boolean
        Get
            Return Me.q05A0513AA57476somaFieldSpecified
        End Get
        Set
            Me.q05A0513AA57476somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A5748, A5749 and A5750 each declare -1, -3-soma, -4 and -6-soma. Their property names
    ''' therefore jump from ...1 to ...3soma and from ...4 to ...6soma, and those numbers come from
    ''' the element names.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5748-1")>  _
    Public Property Q05A0513AA57481() As Decimal
        Get
            Return Me.q05A0513AA57481Field
        End Get
        Set
            Me.q05A0513AA57481Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57481Specified() As Boolean
        Get
            Return Me.q05A0513AA57481FieldSpecified
        End Get
        Set
            Me.q05A0513AA57481FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5748-3-soma")>  _
    Public Property Q05A0513AA57483soma() As Decimal
        Get
            Return Me.q05A0513AA57483somaField
        End Get
        Set
            Me.q05A0513AA57483somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57483somaSpecified() As Boolean
        Get
            Return Me.q05A0513AA57483somaFieldSpecified
        End Get
        Set
            Me.q05A0513AA57483somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5748-4")>  _
    Public Property Q05A0513AA57484() As Decimal
        Get
            Return Me.q05A0513AA57484Field
        End Get
        Set
            Me.q05A0513AA57484Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57484Specified() As Boolean
        Get
            Return Me.q05A0513AA57484FieldSpecified
        End Get
        Set
            Me.q05A0513AA57484FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5748-6-soma")>  _
    Public Property Q05A0513AA57486soma() As Decimal
        Get
            Return Me.q05A0513AA57486somaField
        End Get
        Set
            Me.q05A0513AA57486somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57486somaSpecified() As Boolean
        Get
            Return Me.q05A0513AA57486somaFieldSpecified
        End Get
        Set
            Me.q05A0513AA57486somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5749-1")>  _
    Public Property Q05A0513AA57491() As Decimal
        Get
            Return Me.q05A0513AA57491Field
        End Get
        Set
            Me.q05A0513AA57491Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57491Specified() As Boolean
        Get
            Return Me.q05A0513AA57491FieldSpecified
        End Get
        Set
            Me.q05A0513AA57491FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5749-3-soma")>  _
    Public Property Q05A0513AA57493soma() As Decimal
        Get
            Return Me.q05A0513AA57493somaField
        End Get
        Set
            Me.q05A0513AA57493somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57493somaSpecified() As Boolean
        Get
            Return Me.q05A0513AA57493somaFieldSpecified
        End Get
        Set
            Me.q05A0513AA57493somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5749-4")>  _
    Public Property Q05A0513AA57494() As Decimal
        Get
            Return Me.q05A0513AA57494Field
        End Get
        Set
            Me.q05A0513AA57494Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57494Specified() As Boolean
        Get
            Return Me.q05A0513AA57494FieldSpecified
        End Get
        Set
            Me.q05A0513AA57494FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5749-6-soma")>  _
    Public Property Q05A0513AA57496soma() As Decimal
        Get
            Return Me.q05A0513AA57496somaField
        End Get
        Set
            Me.q05A0513AA57496somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57496somaSpecified() As Boolean
        Get
            Return Me.q05A0513AA57496somaFieldSpecified
        End Get
        Set
            Me.q05A0513AA57496somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5750-1")>  _
    Public Property Q05A0513AA57501() As Decimal
        Get
            Return Me.q05A0513AA57501Field
        End Get
        Set
            Me.q05A0513AA57501Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57501Specified() As Boolean
        Get
            Return Me.q05A0513AA57501FieldSpecified
        End Get
        Set
            Me.q05A0513AA57501FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5750-3-soma")>  _
    Public Property Q05A0513AA57503soma() As Decimal
        Get
            Return Me.q05A0513AA57503somaField
        End Get
        Set
            Me.q05A0513AA57503somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57503somaSpecified() As Boolean
        Get
            Return Me.q05A0513AA57503somaFieldSpecified
        End Get
        Set
            Me.q05A0513AA57503somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5750-4")>  _
    Public Property Q05A0513AA57504() As Decimal
        Get
            Return Me.q05A0513AA57504Field
        End Get
        Set
            Me.q05A0513AA57504Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57504Specified() As Boolean
        Get
            Return Me.q05A0513AA57504FieldSpecified
        End Get
        Set
            Me.q05A0513AA57504FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5750-6-soma")>  _
    Public Property Q05A0513AA57506soma() As Decimal
        Get
            Return Me.q05A0513AA57506somaField
        End Get
        Set
            Me.q05A0513AA57506somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57506somaSpecified() As Boolean
        Get
            Return Me.q05A0513AA57506somaFieldSpecified
        End Get
        Set
            Me.q05A0513AA57506somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A5751 consists only of -soma elements, -1 through -6, each stored exactly as assigned. No
    ''' property here derives them from the earlier runs.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5751-1-soma")>  _
    Public Property Q05A0513AA57511soma() As Decimal
        Get
            Return Me.q05A0513AA57511somaField
        End Get
        Set
            Me.q05A0513AA57511somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57511somaSpecified() As Boolean
        Get
            Return Me.q05A0513AA57511somaFieldSpecified
        End Get
        Set
            Me.q05A0513AA57511somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5751-2-soma")>  _
    Public Property Q05A0513AA57512soma() As Decimal
        Get
            Return Me.q05A0513AA57512somaField
        End Get
        Set
            Me.q05A0513AA57512somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57512somaSpecified() As Boolean
        Get
            Return Me.q05A0513AA57512somaFieldSpecified
        End Get
        Set
            Me.q05A0513AA57512somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5751-3-soma")>  _
    Public Property Q05A0513AA57513soma() As Decimal
        Get
            Return Me.q05A0513AA57513somaField
        End Get
        Set
            Me.q05A0513AA57513somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57513somaSpecified() As Boolean
        Get
            Return Me.q05A0513AA57513somaFieldSpecified
        End Get
        Set
            Me.q05A0513AA57513somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5751-4-soma")>  _
    Public Property Q05A0513AA57514soma() As Decimal
        Get
            Return Me.q05A0513AA57514somaField
        End Get
        Set
            Me.q05A0513AA57514somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57514somaSpecified() As Boolean
        Get
            Return Me.q05A0513AA57514somaFieldSpecified
        End Get
        Set
            Me.q05A0513AA57514somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5751-5-soma")>  _
    Public Property Q05A0513AA57515soma() As Decimal
        Get
            Return Me.q05A0513AA57515somaField
        End Get
        Set
            Me.q05A0513AA57515somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57515somaSpecified() As Boolean
        Get
            Return Me.q05A0513AA57515somaFieldSpecified
        End Get
        Set
            Me.q05A0513AA57515somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5751-6-soma")>  _
    Public Property Q05A0513AA57516soma() As Decimal
        Get
            Return Me.q05A0513AA57516somaField
        End Get
        Set
            Me.q05A0513AA57516somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57516somaSpecified() As Boolean
        Get
            Return Me.q05A0513AA57516somaFieldSpecified
        End Get
        Set
            Me.q05A0513AA57516somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A5752 returns to the -1, -3-soma, -4, -6-soma shape, with the same independent flag per
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5752-1")>  _
    Public Property Q05A0513AA57521() As Decimal
        Get
            Return Me.q05A0513AA57521Field
        End Get
        Set
            Me.q05A0513AA57521Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57521Specified() As Boolean
        Get
            Return Me.q05A0513AA57521FieldSpecified
        End Get
        Set
            Me.q05A0513AA57521FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5752-3-soma")>  _
    Public Property Q05A0513AA57523soma() As Decimal
        Get
            Return Me.q05A0513AA57523somaField
        End Get
        Set
            Me.q05A0513AA57523somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57523somaSpecified() As Boolean
        Get
            Return Me.q05A0513AA57523somaFieldSpecified
        End Get
        Set
            Me.q05A0513AA57523somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5752-4")>  _
    Public Property Q05A0513AA57524() As Decimal
        Get
            Return Me.q05A0513AA57524Field
        End Get
        Set
            Me.q05A0513AA57524Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57524Specified() As Boolean
        Get
            Return Me.q05A0513AA57524FieldSpecified
        End Get
        Set
            Me.q05A0513AA57524FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-A5752-6-soma")>  _
    Public Property Q05A0513AA57526soma() As Decimal
        Get
            Return Me.q05A0513AA57526somaField
        End Get
        Set
            Me.q05A0513AA57526somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0513AA57526somaSpecified() As Boolean
        Get
            Return Me.q05A0513AA57526somaFieldSpecified
        End Get
        Set
            Me.q05A0513AA57526somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A second String member: like Q05A0512Adivulgacao it needs no flag, and it is written
    ''' whenever its value is not Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0513A-divulgacao")>  _
    Public Property Q05A0513Adivulgacao() As String
        Get
            Return Me.q05A0513AdivulgacaoField
        End Get
        Set
            Me.q05A0513AdivulgacaoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The indicator for the 0514A group is stored separately from the 0513A indicator, so setting
    ''' one never affects the other or the flags of the 05141A values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0514A-indicador")>  _
    Public Property Q05A0514Aindicador() As Boolean
        Get
            Return Me.q05A0514AindicadorField
        End Get
        Set
            Me.q05A0514AindicadorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stays False both before reading and when the 0514A indicator element is absent, which lets
    ''' the caller tell a missing indicator from an explicit false.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0514AindicadorSpecified() As Boolean
        Get
            Return Me.q05A0514AindicadorFieldSpecified
        End Get
        Set
            Me.q05A0514AindicadorFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The 05141A members A5753 to A5762 are single elements without a numbered suffix, apart from
    ''' A5757-soma and A5758-soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05141A-A5753")>  _
    Public Property Q05A05141AA5753() As Decimal
        Get
            Return Me.q05A05141AA5753Field
        End Get
        Set
            Me.q05A05141AA5753Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05141AA5753Specified() As Boolean
        Get
            Return Me.q05A05141AA5753FieldSpecified
        End Get
        Set
            Me.q05A05141AA5753FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05141A-A5754")>  _
    Public Property Q05A05141AA5754() As Decimal
        Get
            Return Me.q05A05141AA5754Field
        End Get
        Set
            Me.q05A05141AA5754Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05141AA5754Specified() As Boolean
        Get
            Return Me.q05A05141AA5754FieldSpecified
        End Get
        Set
            Me.q05A05141AA5754FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05141A-A5755")>  _
    Public Property Q05A05141AA5755() As Decimal
        Get
            Return Me.q05A05141AA5755Field
        End Get
        Set
            Me.q05A05141AA5755Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05141AA5755Specified() As Boolean
        Get
            Return Me.q05A05141AA5755FieldSpecified
        End Get
        Set
            Me.q05A05141AA5755FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05141A-A5756")>  _
    Public Property Q05A05141AA5756() As Decimal
        Get
            Return Me.q05A05141AA5756Field
        End Get
        Set
            Me.q05A05141AA5756Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05141AA5756Specified() As Boolean
        Get
            Return Me.q05A05141AA5756FieldSpecified
        End Get
        Set
            Me.q05A05141AA5756FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Two -soma elements follow each other here. Each holds its own value and flag, and neither is
    ''' calculated from A5753 to A5756.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05141A-A5757-soma")>  _
    Public Property Q05A05141AA5757soma() As Decimal
        Get
            Return Me.q05A05141AA5757somaField
        End Get
        Set
            Me.q05A05141AA5757somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05141AA5757somaSpecified() As Boolean
        Get
            Return Me.q05A05141AA5757somaFieldSpecified
        End Get
        Set
            Me.q05A05141AA5757somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05141A-A5758-soma")>  _
    Public Property Q05A05141AA5758soma() As Decimal
        Get
            Return Me.q05A05141AA5758somaField
        End Get
        Set
            Me.q05A05141AA5758somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05141AA5758somaSpecified() As Boolean
        Get
            Return Me.q05A05141AA5758somaFieldSpecified
        End Get
        Set
            Me.q05A05141AA5758somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' After the two -soma elements the run continues with plain values A5759 to A5762, each again
    ''' bound by its attribute string rather than its property name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05141A-A5759")>  _
    Public Property Q05A05141AA5759() As Decimal
        Get
            Return Me.q05A05141AA5759Field
        End Get
        Set
            Me.q05A05141AA5759Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05141AA5759Specified() As Boolean
        Get
            Return Me.q05A05141AA5759FieldSpecified
        End Get
        Set
            Me.q05A05141AA5759FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05141A-A5760")>  _
    Public Property Q05A05141AA5760() As Decimal
        Get
            Return Me.q05A05141AA5760Field
        End Get
        Set
            Me.q05A05141AA5760Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05141AA5760Specified() As Boolean
        Get
            Return Me.q05A05141AA5760FieldSpecified
        End Get
        Set
            Me.q05A05141AA5760FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05141A-A5761")>  _
    Public Property Q05A05141AA5761() As Decimal
        Get
            Return Me.q05A05141AA5761Field
        End Get
        Set
            Me.q05A05141AA5761Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05141AA5761Specified() As Boolean
        Get
            Return Me.q05A05141AA5761FieldSpecified
        End Get
        Set
            Me.q05A05141AA5761FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps Q05A-05141A-A5762 in the same way as the members before it. Reading it before any
    ''' assignment or deserialization gives 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05141A-A5762")>  _
    Public Property Q05A05141AA5762() As Decimal
        Get
            Return Me.q05A05141AA5762Field
        End Get
        Set
            Me.q05A05141AA5762Field = value
        End Set
    End Property
    
End Class
