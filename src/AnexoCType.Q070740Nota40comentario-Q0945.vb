' Maps one block of an XML document onto properties that System.Xml.Serialization.XmlSerializer
' reads and writes, and each attribute fixes the element name used in the XML. Every getter and
' setter passes its backing field straight through, with no checks. String properties stand alone
' and are left out of the output when they are Nothing. Each Boolean, Decimal or Date property is
' paired with an XmlIgnore'd Specified flag: the serializer writes the element only when that flag
' is True, and sets the flag to True when it reads the element. Callers that build output must set
' both the value and its flag. Callers that read input should check the flag before trusting a
' False, zero or default value.
Partial Public Class AnexoCType

    ''' <summary>
    ''' Element Q07-0740-Nota40-comentario. Being a String, it has no Specified flag, so Nothing
    ''' alone keeps the element out of the output, and an absent element leaves the property Nothing
    ''' after reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-comentario")> _
    Public Property Q070740Nota40comentario() As String
        Get
            ' Returns the stored reference as is, so a caller gets Nothing whenever the element
            ' was missing from the input.
            Return Me.q070740Nota40comentarioField
        End Get
        Set(value As String)
            ' No length or content check happens here; the text is written verbatim, and
            ' XmlSerializer escapes characters such as < and & on output.
            Me.q070740Nota40comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean element written as the literal true or false. The value alone never decides whether
    ''' it is emitted, because the paired Q070741Nota41indicadorSpecified controls that.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0741-Nota41-indicador")> _
    Public Property Q070741Nota41indicador() As Boolean
        Get
            ' Returns False both when the element held false and when it was missing, because
            ' False is a Boolean's default; Q070741Nota41indicadorSpecified tells the two cases
            ' apart.
            Return Me.q070741Nota41indicadorField
        End Get
        Set(value As Boolean)
            ' Assigning here does not touch the Specified flag. Setting True without also setting
            ' Q070741Nota41indicadorSpecified to True leaves the element out of serialized output.
            Me.q070741Nota41indicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer finds it by the pattern
    ''' "property name plus Specified" and uses it to gate the Q07-0741-Nota41-indicador element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070741Nota41indicadorSpecified() As Boolean
        Get
            ' After deserialization this is True only if the element was present. For example,
            ' reading 0 inside that element gives an indicator of False with this flag True, while
            ' a missing element gives False with this flag False.
            Return Me.q070741Nota41indicadorFieldSpecified
        End Get
        Set(value As Boolean)
            ' Set this to True before serializing whenever the indicator should be written.
            ' Resetting it to False drops the element without clearing the stored Boolean.
            Me.q070741Nota41indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Free-text companion to the Nota41 indicator. The two members are independent, so the comment
    ''' can be written while the indicator is omitted, or the reverse.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0741-Nota41-comentario")> _
    Public Property Q070741Nota41comentario() As String
        Get
            ' Nothing here is trimmed or defaulted, so a value read from XML comes back exactly as
            ' the serializer decoded it.
            Return Me.q070741Nota41comentarioField
        End Get
        Set(value As String)
            Me.q070741Nota41comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Same indicator pattern as Nota41: this property carries the element name, and its Specified
    ''' twin decides whether the element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0742-Nota42-indicador")> _
    Public Property Q070742Nota42indicador() As Boolean
        Get
            Return Me.q070742Nota42indicadorField
        End Get
        Set(value As Boolean)
            Me.q070742Nota42indicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q07-0742-Nota42-indicador only. It does not cascade to the Decimal members that
    ''' follow, each of which has its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070742Nota42indicadorSpecified() As Boolean
        Get
            Return Me.q070742Nota42indicadorFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070742Nota42indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First of ten Decimal elements, C0750 through C0759. Decimals are written with
    ''' invariant-culture formatting, so 1234.5 comes out as 1234.5, with a period and no grouping,
    ''' whatever the machine's regional settings.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0742-Nota42-C0750")> _
    Public Property Q070742Nota42C0750() As Decimal
        Get
            ' A Decimal cannot be Nothing, so an absent element reads back as 0. Only
            ' Q070742Nota42C0750Specified distinguishes a real zero from a missing value.
            Return Me.q070742Nota42C0750Field
        End Get
        Set(value As Decimal)
            ' Assigning a value such as 250D is not enough to emit the element with 250 in it;
            ' Q070742Nota42C0750Specified must also be True.
            Me.q070742Nota42C0750Field = value
        End Set
    End Property

    ''' <summary>
    ''' Matched to Q070742Nota42C0750 purely by name. If either property is renamed without the
    ''' other, the pairing breaks and the serializer writes the Decimal element unconditionally.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070742Nota42C0750Specified() As Boolean
        Get
            Return Me.q070742Nota42C0750FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070742Nota42C0750FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q07-0742-Nota42-C0751. Each sibling is written only when its own flag is set, so
    ''' flagging just C0750 and C0752 produces those two elements and no C0751.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0742-Nota42-C0751")> _
    Public Property Q070742Nota42C0751() As Decimal
        Get
            Return Me.q070742Nota42C0751Field
        End Get
        Set(value As Decimal)
            Me.q070742Nota42C0751Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070742Nota42C0751Specified() As Boolean
        Get
            ' After reading, this mirrors whether the C0751 element appeared in the input,
            ' regardless of the number it held.
            Return Me.q070742Nota42C0751FieldSpecified
        End Get
        Set(value As Boolean)
            ' Changing this flag never alters the stored Decimal, so a value can be hidden and
            ' later re-exposed in the output unchanged.
            Me.q070742Nota42C0751FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0742-Nota42-C0752")> _
    Public Property Q070742Nota42C0752() As Decimal
        Get
            Return Me.q070742Nota42C0752Field
        End Get
        Set(value As Decimal)
            Me.q070742Nota42C0752Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070742Nota42C0752Specified() As Boolean
        Get
            Return Me.q070742Nota42C0752FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070742Nota42C0752FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q07-0742-Nota42-C0753. Text that does not parse as an invariant decimal, such as 1,5
    ''' with a comma, makes XmlSerializer.Deserialize throw an InvalidOperationException rather than
    ''' leaving the value at zero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0742-Nota42-C0753")> _
    Public Property Q070742Nota42C0753() As Decimal
        Get
            Return Me.q070742Nota42C0753Field
        End Get
        Set(value As Decimal)
            Me.q070742Nota42C0753Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070742Nota42C0753Specified() As Boolean
        Get
            Return Me.q070742Nota42C0753FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070742Nota42C0753FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0742-Nota42-C0754")> _
    Public Property Q070742Nota42C0754() As Decimal
        Get
            Return Me.q070742Nota42C0754Field
        End Get
        Set(value As Decimal)
            Me.q070742Nota42C0754Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for C0754; toggling it leaves Q070742Nota42C0754 untouched.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070742Nota42C0754Specified() As Boolean
        Get
            Return Me.q070742Nota42C0754FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070742Nota42C0754FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q07-0742-Nota42-C0755. A Decimal keeps the scale it was given, so 10.50D is written
    ''' as 10.50 while 10.5D is written as 10.5, which matters when output is compared as text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0742-Nota42-C0755")> _
    Public Property Q070742Nota42C0755() As Decimal
        Get
            Return Me.q070742Nota42C0755Field
        End Get
        Set(value As Decimal)
            Me.q070742Nota42C0755Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070742Nota42C0755Specified() As Boolean
        Get
            Return Me.q070742Nota42C0755FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070742Nota42C0755FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0742-Nota42-C0756")> _
    Public Property Q070742Nota42C0756() As Decimal
        Get
            Return Me.q070742Nota42C0756Field
        End Get
        Set(value As Decimal)
            Me.q070742Nota42C0756Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070742Nota42C0756Specified() As Boolean
        Get
            Return Me.q070742Nota42C0756FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070742Nota42C0756FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q07-0742-Nota42-C0757. A negative amount such as -3.2D is written with a leading
    ''' minus sign, and nothing in this property rejects negative or very large values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0742-Nota42-C0757")> _
    Public Property Q070742Nota42C0757() As Decimal
        Get
            Return Me.q070742Nota42C0757Field
        End Get
        Set(value As Decimal)
            Me.q070742Nota42C0757Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070742Nota42C0757Specified() As Boolean
        Get
            Return Me.q070742Nota42C0757FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070742Nota42C0757FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0742-Nota42-C0758")> _
    Public Property Q070742Nota42C0758() As Decimal
        Get
            Return Me.q070742Nota42C0758Field
        End Get
        Set(value As Decimal)
            ' Stores the Decimal exactly as given; no rounding to a fixed number of places happens
            ' before it is serialized.
            Me.q070742Nota42C0758Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070742Nota42C0758Specified() As Boolean
        Get
            Return Me.q070742Nota42C0758FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070742Nota42C0758FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Decimal of the Nota42 run, element Q07-0742-Nota42-C0759; the Nota42 comment follows it
    ''' in declaration order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0742-Nota42-C0759")> _
    Public Property Q070742Nota42C0759() As Decimal
        Get
            Return Me.q070742Nota42C0759Field
        End Get
        Set(value As Decimal)
            Me.q070742Nota42C0759Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070742Nota42C0759Specified() As Boolean
        Get
            ' True after reading means the input contained C0759, even if its value was zero.
            Return Me.q070742Nota42C0759FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070742Nota42C0759FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Nota42's comment string. Unlike the Decimal members above it needs no flag, and assigning
    ''' Nothing is how to omit it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0742-Nota42-comentario")> _
    Public Property Q070742Nota42comentario() As String
        Get
            Return Me.q070742Nota42comentarioField
        End Get
        Set(value As String)
            Me.q070742Nota42comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Indicator for Nota43, using the same value-plus-Specified pairing as every Boolean element
    ''' declared here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0743-Nota43-indicador")> _
    Public Property Q070743Nota43indicador() As Boolean
        Get
            Return Me.q070743Nota43indicadorField
        End Get
        Set(value As Boolean)
            Me.q070743Nota43indicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag gating Q07-0743-Nota43-indicador. Code that copies an instance property by property
    ''' must copy this flag too, or the indicator vanishes from the copy's output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070743Nota43indicadorSpecified() As Boolean
        Get
            Return Me.q070743Nota43indicadorFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070743Nota43indicadorFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0743-Nota43-comentario")> _
    Public Property Q070743Nota43comentario() As String
        Get
            ' Returns whatever text was last assigned or read, with Nothing meaning the element is
            ' absent.
            Return Me.q070743Nota43comentarioField
        End Get
        Set(value As String)
            Me.q070743Nota43comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Nota44 indicator, serialized independently of the fifteen Decimal elements that follow.
    ''' Setting it to False does not suppress them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0744-Nota44-indicador")> _
    Public Property Q070744Nota44indicador() As Boolean
        Get
            Return Me.q070744Nota44indicadorField
        End Get
        Set(value As Boolean)
            Me.q070744Nota44indicadorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070744Nota44indicadorSpecified() As Boolean
        Get
            Return Me.q070744Nota44indicadorFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070744Nota44indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element name keeps a hyphenated suffix, Q07-0744-Nota44-C0760-1, while the property name
    ''' drops it, so code that works from element text must match on the attribute value, not the
    ''' property name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0744-Nota44-C0760-1")> _
    Public Property Q070744Nota44C07601() As Decimal
        Get
            ' Returns 0 when the element was absent, so check Q070744Nota44C07601Specified before
            ' treating this as an entered value.
            Return Me.q070744Nota44C07601Field
        End Get
        Set(value As Decimal)
            Me.q070744Nota44C07601Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070744Nota44C07601Specified() As Boolean
        Get
            Return Me.q070744Nota44C07601FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070744Nota44C07601FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second member of the C0760 trio. Each of the three has its own flag, so C0760-2 can be
    ''' present while C0760-1 and C0760-3 are not.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0744-Nota44-C0760-2")> _
    Public Property Q070744Nota44C07602() As Decimal
        Get
            Return Me.q070744Nota44C07602Field
        End Get
        Set(value As Decimal)
            Me.q070744Nota44C07602Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070744Nota44C07602Specified() As Boolean
        Get
            Return Me.q070744Nota44C07602FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070744Nota44C07602FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0744-Nota44-C0760-3")> _
    Public Property Q070744Nota44C07603() As Decimal
        Get
            Return Me.q070744Nota44C07603Field
        End Get
        Set(value As Decimal)
            ' Assigning here leaves Q070744Nota44C07603Specified as it was, so the element stays
            ' absent from output until that flag is set.
            Me.q070744Nota44C07603Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070744Nota44C07603Specified() As Boolean
        Get
            Return Me.q070744Nota44C07603FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070744Nota44C07603FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Start of the C0761 trio. The attribute, not the run-together property name, fixes the
    ''' element as Q07-0744-Nota44-C0761-1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0744-Nota44-C0761-1")> _
    Public Property Q070744Nota44C07611() As Decimal
        Get
            Return Me.q070744Nota44C07611Field
        End Get
        Set(value As Decimal)
            Me.q070744Nota44C07611Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070744Nota44C07611Specified() As Boolean
        Get
            Return Me.q070744Nota44C07611FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070744Nota44C07611FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0744-Nota44-C0761-2")> _
    Public Property Q070744Nota44C07612() As Decimal
        Get
            Return Me.q070744Nota44C07612Field
        End Get
        Set(value As Decimal)
            Me.q070744Nota44C07612Field = value
        End Set
    End Property

    ''' <summary>
    ''' Reset to False to drop Q07-0744-Nota44-C0761-2 from output while keeping the stored number
    ''' in memory.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070744Nota44C07612Specified() As Boolean
        Get
            Return Me.q070744Nota44C07612FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070744Nota44C07612FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0744-Nota44-C0761-3")> _
    Public Property Q070744Nota44C07613() As Decimal
        Get
            Return Me.q070744Nota44C07613Field
        End Get
        Set(value As Decimal)
            Me.q070744Nota44C07613Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070744Nota44C07613Specified() As Boolean
        Get
            Return Me.q070744Nota44C07613FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070744Nota44C07613FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C0762 trio begins here. On reading, deserialization fills the value and sets its flag
    ''' together when the element appears.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0744-Nota44-C0762-1")> _
    Public Property Q070744Nota44C07621() As Decimal
        Get
            Return Me.q070744Nota44C07621Field
        End Get
        Set(value As Decimal)
            Me.q070744Nota44C07621Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070744Nota44C07621Specified() As Boolean
        Get
            Return Me.q070744Nota44C07621FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070744Nota44C07621FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0744-Nota44-C0762-2")> _
    Public Property Q070744Nota44C07622() As Decimal
        Get
            Return Me.q070744Nota44C07622Field
        End Get
        Set(value As Decimal)
            ' The value is kept exactly as assigned; no link to C0762-1 or C0762-3 is enforced
            ' here.
            Me.q070744Nota44C07622Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070744Nota44C07622Specified() As Boolean
        Get
            Return Me.q070744Nota44C07622FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070744Nota44C07622FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0744-Nota44-C0762-3")> _
    Public Property Q070744Nota44C07623() As Decimal
        Get
            Return Me.q070744Nota44C07623Field
        End Get
        Set(value As Decimal)
            Me.q070744Nota44C07623Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070744Nota44C07623Specified() As Boolean
        Get
            Return Me.q070744Nota44C07623FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070744Nota44C07623FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C0763 trio. Nothing ties the three values together, so no sum or cross-check among them
    ''' happens in this type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0744-Nota44-C0763-1")> _
    Public Property Q070744Nota44C07631() As Decimal
        Get
            Return Me.q070744Nota44C07631Field
        End Get
        Set(value As Decimal)
            Me.q070744Nota44C07631Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070744Nota44C07631Specified() As Boolean
        Get
            Return Me.q070744Nota44C07631FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070744Nota44C07631FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0744-Nota44-C0763-2")> _
    Public Property Q070744Nota44C07632() As Decimal
        Get
            Return Me.q070744Nota44C07632Field
        End Get
        Set(value As Decimal)
            Me.q070744Nota44C07632Field = value
        End Set
    End Property

    ''' <summary>
    ''' After reading, True only when the C0763-2 element was present in the input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070744Nota44C07632Specified() As Boolean
        Get
            Return Me.q070744Nota44C07632FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070744Nota44C07632FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0744-Nota44-C0763-3")> _
    Public Property Q070744Nota44C07633() As Decimal
        Get
            Return Me.q070744Nota44C07633Field
        End Get
        Set(value As Decimal)
            Me.q070744Nota44C07633Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070744Nota44C07633Specified() As Boolean
        Get
            Return Me.q070744Nota44C07633FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070744Nota44C07633FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Final trio, C0764-1 to C0764-3. A value in the input text beyond Decimal's range makes
    ''' Deserialize fail rather than being clamped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0744-Nota44-C0764-1")> _
    Public Property Q070744Nota44C07641() As Decimal
        Get
            Return Me.q070744Nota44C07641Field
        End Get
        Set(value As Decimal)
            Me.q070744Nota44C07641Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070744Nota44C07641Specified() As Boolean
        Get
            Return Me.q070744Nota44C07641FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070744Nota44C07641FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0744-Nota44-C0764-2")> _
    Public Property Q070744Nota44C07642() As Decimal
        Get
            Return Me.q070744Nota44C07642Field
        End Get
        Set(value As Decimal)
            Me.q070744Nota44C07642Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070744Nota44C07642Specified() As Boolean
        Get
            ' Reading this flag tells whether C0764-2 was supplied; the Decimal getter alone
            ' cannot, since both absence and an explicit zero give 0.
            Return Me.q070744Nota44C07642FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070744Nota44C07642FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0744-Nota44-C0764-3")> _
    Public Property Q070744Nota44C07643() As Decimal
        Get
            Return Me.q070744Nota44C07643Field
        End Get
        Set(value As Decimal)
            Me.q070744Nota44C07643Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070744Nota44C07643Specified() As Boolean
        Get
            ' Last flag of the Nota44 Decimal run; after reading it mirrors whether
            ' Q07-0744-Nota44-C0764-3 was present.
            Return Me.q070744Nota44C07643FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070744Nota44C07643FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Nota44 comment text, stored and returned without change.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0744-Nota44-comentario")> _
    Public Property Q070744Nota44comentario() As String
        Get
            Return Me.q070744Nota44comentarioField
        End Get
        Set(value As String)
            Me.q070744Nota44comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Nota45 indicator with its Specified twin, the last of the Q07 indicators declared here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0745-Nota45-indicador")> _
    Public Property Q070745Nota45indicador() As Boolean
        Get
            Return Me.q070745Nota45indicadorField
        End Get
        Set(value As Boolean)
            Me.q070745Nota45indicadorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q070745Nota45indicadorSpecified() As Boolean
        Get
            Return Me.q070745Nota45indicadorFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070745Nota45indicadorFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0745-Nota45-comentario")> _
    Public Property Q070745Nota45comentario() As String
        Get
            ' Returns Nothing when the comment element was not in the input.
            Return Me.q070745Nota45comentarioField
        End Get
        Set(value As String)
            Me.q070745Nota45comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' The Q08 block begins here: Decimal elements named Q08-C0801 onward, each gated by its own
    ''' Specified flag like the Nota42 and Nota44 members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0801")> _
    Public Property Q08C0801() As Decimal
        Get
            Return Me.q08C0801Field
        End Get
        Set(value As Decimal)
            Me.q08C0801Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0801Specified() As Boolean
        Get
            ' A document containing 0 in Q08-C0801 reads back as Q08C0801 = 0 with this flag True,
            ' whereas a document lacking the element gives 0 with this flag False.
            Return Me.q08C0801FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0801FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' If Q08C0802Specified is set without any value being assigned, the output holds Q08-C0802
    ''' with 0, because the field's zero is written as is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0802")> _
    Public Property Q08C0802() As Decimal
        Get
            Return Me.q08C0802Field
        End Get
        Set(value As Decimal)
            Me.q08C0802Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0802Specified() As Boolean
        Get
            Return Me.q08C0802FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0802FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0803")> _
    Public Property Q08C0803() As Decimal
        Get
            Return Me.q08C0803Field
        End Get
        Set(value As Decimal)
            ' No validation runs on assignment, so inconsistent or negative amounts are accepted
            ' and written out unchanged.
            Me.q08C0803Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0803Specified() As Boolean
        Get
            Return Me.q08C0803FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0803FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0804")> _
    Public Property Q08C0804() As Decimal
        Get
            Return Me.q08C0804Field
        End Get
        Set(value As Decimal)
            Me.q08C0804Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0804Specified() As Boolean
        Get
            Return Me.q08C0804FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0804FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0805")> _
    Public Property Q08C0805() As Decimal
        Get
            Return Me.q08C0805Field
        End Get
        Set(value As Decimal)
            Me.q08C0805Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0805Specified() As Boolean
        Get
            Return Me.q08C0805FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0805FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0806")> _
    Public Property Q08C0806() As Decimal
        Get
            Return Me.q08C0806Field
        End Get
        Set(value As Decimal)
            Me.q08C0806Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0806Specified() As Boolean
        Get
            Return Me.q08C0806FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0806FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0807")> _
    Public Property Q08C0807() As Decimal
        Get
            Return Me.q08C0807Field
        End Get
        Set(value As Decimal)
            ' Changes only the Decimal; whether Q08-C0807 appears still depends on
            ' Q08C0807Specified.
            Me.q08C0807Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0807Specified() As Boolean
        Get
            Return Me.q08C0807FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0807FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0808")> _
    Public Property Q08C0808() As Decimal
        Get
            Return Me.q08C0808Field
        End Get
        Set(value As Decimal)
            Me.q08C0808Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0808Specified() As Boolean
        Get
            Return Me.q08C0808FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0808FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0809")> _
    Public Property Q08C0809() As Decimal
        Get
            Return Me.q08C0809Field
        End Get
        Set(value As Decimal)
            Me.q08C0809Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0809Specified() As Boolean
        Get
            Return Me.q08C0809FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0809FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q08-C0810. Because the type is Decimal rather than Double, values such as 0.1 are
    ''' stored and written exactly, without binary rounding.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0810")> _
    Public Property Q08C0810() As Decimal
        Get
            Return Me.q08C0810Field
        End Get
        Set(value As Decimal)
            Me.q08C0810Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0810Specified() As Boolean
        Get
            Return Me.q08C0810FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0810FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0811")> _
    Public Property Q08C0811() As Decimal
        Get
            Return Me.q08C0811Field
        End Get
        Set(value As Decimal)
            Me.q08C0811Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0811Specified() As Boolean
        Get
            Return Me.q08C0811FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0811FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0812")> _
    Public Property Q08C0812() As Decimal
        Get
            Return Me.q08C0812Field
        End Get
        Set(value As Decimal)
            Me.q08C0812Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0812Specified() As Boolean
        Get
            Return Me.q08C0812FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0812FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0813")> _
    Public Property Q08C0813() As Decimal
        Get
            ' Returns the raw field, so the result is meaningful only when Q08C0813Specified is
            ' True or the value was set by the caller.
            Return Me.q08C0813Field
        End Get
        Set(value As Decimal)
            Me.q08C0813Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0813Specified() As Boolean
        Get
            Return Me.q08C0813FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0813FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0814")> _
    Public Property Q08C0814() As Decimal
        Get
            Return Me.q08C0814Field
        End Get
        Set(value As Decimal)
            Me.q08C0814Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0814Specified() As Boolean
        Get
            Return Me.q08C0814FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0814FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q08-C0815. When reading, whitespace around the number inside the element is
    ''' tolerated by the decimal parser, but thousands separators are not.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0815")> _
    Public Property Q08C0815() As Decimal
        Get
            Return Me.q08C0815Field
        End Get
        Set(value As Decimal)
            Me.q08C0815Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0815Specified() As Boolean
        Get
            Return Me.q08C0815FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0815FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0816")> _
    Public Property Q08C0816() As Decimal
        Get
            Return Me.q08C0816Field
        End Get
        Set(value As Decimal)
            Me.q08C0816Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0816Specified() As Boolean
        Get
            Return Me.q08C0816FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0816FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0817")> _
    Public Property Q08C0817() As Decimal
        Get
            Return Me.q08C0817Field
        End Get
        Set(value As Decimal)
            Me.q08C0817Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0817Specified() As Boolean
        Get
            Return Me.q08C0817FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0817FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0818")> _
    Public Property Q08C0818() As Decimal
        Get
            Return Me.q08C0818Field
        End Get
        Set(value As Decimal)
            Me.q08C0818Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0818Specified() As Boolean
        Get
            ' True after reading means Q08-C0818 was in the input; False means it was missing, not
            ' that its value was zero.
            Return Me.q08C0818FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0818FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0819")> _
    Public Property Q08C0819() As Decimal
        Get
            Return Me.q08C0819Field
        End Get
        Set(value As Decimal)
            Me.q08C0819Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0819Specified() As Boolean
        Get
            Return Me.q08C0819FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0819FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q08-C0820. Like every Q08 amount declared here it is a single scalar, in contrast to
    ''' the Q08-082-lista array further down, which holds repeated rows.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0820")> _
    Public Property Q08C0820() As Decimal
        Get
            Return Me.q08C0820Field
        End Get
        Set(value As Decimal)
            Me.q08C0820Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0820Specified() As Boolean
        Get
            Return Me.q08C0820FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0820FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0821")> _
    Public Property Q08C0821() As Decimal
        Get
            Return Me.q08C0821Field
        End Get
        Set(value As Decimal)
            Me.q08C0821Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0821Specified() As Boolean
        Get
            Return Me.q08C0821FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0821FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0822")> _
    Public Property Q08C0822() As Decimal
        Get
            Return Me.q08C0822Field
        End Get
        Set(value As Decimal)
            Me.q08C0822Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0822Specified() As Boolean
        Get
            ' Mirrors whether Q08-C0822 was present after deserialization; callers summing amounts
            ' can use it to skip unsupplied entries.
            Return Me.q08C0822FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0822FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0823")> _
    Public Property Q08C0823() As Decimal
        Get
            Return Me.q08C0823Field
        End Get
        Set(value As Decimal)
            Me.q08C0823Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0823Specified() As Boolean
        Get
            Return Me.q08C0823FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0823FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0824")> _
    Public Property Q08C0824() As Decimal
        Get
            Return Me.q08C0824Field
        End Get
        Set(value As Decimal)
            Me.q08C0824Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0824Specified() As Boolean
        Get
            Return Me.q08C0824FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0824FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q08-C0825. Copying or comparing instances must consider both Q08C0825 and
    ''' Q08C0825Specified, because equal numbers with different flags produce different XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0825")> _
    Public Property Q08C0825() As Decimal
        Get
            Return Me.q08C0825Field
        End Get
        Set(value As Decimal)
            Me.q08C0825Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0825Specified() As Boolean
        Get
            Return Me.q08C0825FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0825FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0826")> _
    Public Property Q08C0826() As Decimal
        Get
            Return Me.q08C0826Field
        End Get
        Set(value As Decimal)
            Me.q08C0826Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0826Specified() As Boolean
        Get
            Return Me.q08C0826FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0826FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Declared out of numeric order. XmlSerializer lists members in the order reflection returns
    ''' them, which in practice follows declaration order, so Q08-C0833 is written between Q08-C0826
    ''' and Q08-C0827; moving this property moves the element in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0833")> _
    Public Property Q08C0833() As Decimal
        Get
            Return Me.q08C0833Field
        End Get
        Set(value As Decimal)
            Me.q08C0833Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0833Specified() As Boolean
        Get
            ' Gates Q08-C0833 exactly as the neighbouring flags gate their elements; its position
            ' among the members does not change that.
            Return Me.q08C0833FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0833FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Numeric order resumes with Q08-C0827 after the out-of-sequence C0833.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0827")> _
    Public Property Q08C0827() As Decimal
        Get
            Return Me.q08C0827Field
        End Get
        Set(value As Decimal)
            Me.q08C0827Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0827Specified() As Boolean
        Get
            Return Me.q08C0827FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0827FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0828")> _
    Public Property Q08C0828() As Decimal
        Get
            Return Me.q08C0828Field
        End Get
        Set(value As Decimal)
            Me.q08C0828Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0828Specified() As Boolean
        Get
            ' After reading, reports whether Q08-C0828 appeared in the input.
            Return Me.q08C0828FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0828FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0829")> _
    Public Property Q08C0829() As Decimal
        Get
            Return Me.q08C0829Field
        End Get
        Set(value As Decimal)
            Me.q08C0829Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0829Specified() As Boolean
        Get
            Return Me.q08C0829FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0829FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0830")> _
    Public Property Q08C0830() As Decimal
        Get
            Return Me.q08C0830Field
        End Get
        Set(value As Decimal)
            Me.q08C0830Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0830Specified() As Boolean
        Get
            ' True only when Q08-C0830 was present in the input or the caller set it.
            Return Me.q08C0830FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0830FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0831")> _
    Public Property Q08C0831() As Decimal
        Get
            Return Me.q08C0831Field
        End Get
        Set(value As Decimal)
            Me.q08C0831Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0831Specified() As Boolean
        Get
            Return Me.q08C0831FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0831FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps the array to a wrapper element, Q08-082-lista, holding one Q08-082-linha element per
    ''' AnexoCTypeQ08082linha entry. When the array is Nothing no wrapper is written, and because
    ''' IsNullable is False, Nothing entries inside the array produce no linha element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q08-082-lista"), System.Xml.Serialization.XmlArrayItemAttribute("Q08-082-linha", IsNullable:=False)> _
    Public Property Q08082lista() As AnexoCTypeQ08082linha()
        Get
            ' Returns the array itself, not a copy, so edits made through the returned reference
            ' change what is serialized. After reading an input with two linha elements, this
            ' holds an array of length 2.
            Return Me.q08082listaField
        End Get
        Set(value As AnexoCTypeQ08082linha())
            ' Stores the caller's array reference, so later edits the caller makes to that array
            ' show up here. An array of length zero serializes as an empty Q08-082-lista wrapper
            ' rather than being omitted.
            Me.q08082listaField = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q08-C0834, declared after the list, so it is written after the Q08-082-lista wrapper
    ''' in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0834")> _
    Public Property Q08C0834() As Decimal
        Get
            Return Me.q08C0834Field
        End Get
        Set(value As Decimal)
            Me.q08C0834Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08C0834Specified() As Boolean
        Get
            ' Mirrors whether Q08-C0834 was present after reading; assigning it decides whether
            ' the element is emitted.
            Return Me.q08C0834FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08C0834FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean element Q09-1-2. Its value is written only when Q0912Specified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-1-2")> _
    Public Property Q0912() As Boolean
        Get
            Return Me.q0912Field
        End Get
        Set(value As Boolean)
            ' Sets the Boolean only; the element stays out of the output until Q0912Specified is
            ' True.
            Me.q0912Field = value
        End Set
    End Property

    ''' <summary>
    ''' Hidden flag for Q09-1-2. After reading it is True only when that element appeared.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0912Specified() As Boolean
        Get
            Return Me.q0912FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q0912FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' DataType "date" makes XmlSerializer write this Date as xs:date text in yyyy-MM-dd form,
    ''' dropping any time of day, and read such text back with the time set to midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-3", DataType:="date")> _
    Public Property Q093() As Date
        Get
            ' A Date cannot be Nothing, so when the element is absent this returns Date's default
            ' value; check Q093Specified first.
            Return Me.q093Field
        End Get
        Set(value As Date)
            ' A time component assigned here survives in memory but is lost on a
            ' serialize-and-read round trip, because of the date data type.
            Me.q093Field = value
        End Set
    End Property

    ''' <summary>
    ''' Gates Q09-3. A Date left at its default with this flag True is written as that default date
    ''' rather than omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q093Specified() As Boolean
        Get
            Return Me.q093FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing the flag removes Q09-3 from output without resetting the stored Date.
            Me.q093FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean element Q09-4-5, paired with Q0945Specified like the other Boolean elements declared
    ''' here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-4-5")> _
    Public Property Q0945() As Boolean
        Get
            Return Me.q0945Field
        End Get
        Set(value As Boolean)
            ' Sets only the Boolean; Q0945Specified must also be True for the element to be
            ' written.
            Me.q0945Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0945Specified() As Boolean
        Get
            ' Mirrors whether Q09-4-5 was in the input. A False Q0945 with this flag also False
            ' means the element was absent, not answered false.
            Return Me.q0945FieldSpecified
        End Get
        Set(value As Boolean)
            ' Assigning False here suppresses Q09-4-5 in the next serialization even though Q0945
            ' keeps its value.
            Me.q0945FieldSpecified = value
        End Set
    End Property

End Class
