' Maps a run of optional decimal XML elements onto properties of AnexoAType for
' System.Xml.Serialization.XmlSerializer. Each element name is set by an XmlElementAttribute
' string, since hyphenated names such as Q05-0510-Nota10-A1489-6 are not valid Visual Basic
' identifiers. Most values come in pairs: a Decimal property holds the number, and a Boolean
' companion whose name ends in Specified tells the serializer whether to write the element;
' XmlIgnoreAttribute keeps that companion out of the XML. When reading, the serializer stores each
' element it finds and sets the matching flag to True. An absent element therefore leaves the
' value at 0 and the flag False. Every accessor only reads or writes its backing field, with no
' validation, rounding or checks against other properties.
Option Strict Off
Option Explicit On

Partial Public Class AnexoAType

    ''' <summary>
    ''' The XML name comes from this attribute string, not from the property name. Renaming the
    ''' property leaves documents unchanged, but editing the string changes which element is read
    ''' and written, so existing files would no longer round-trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1489-6")>  _
    Public Property Q050510Nota10A14896() As Decimal
        Get
            ' When the element was missing from the input this returns 0, which cannot be told
            ' apart from an explicit 0 except through Q050510Nota10A14896Specified.
            Return Me.q050510Nota10A14896Field
        End Get
        Set
            ' Assigning the value does not touch the flag. Setting 12.5 alone still writes no
            ' element until Q050510Nota10A14896Specified is also set to True.
            Me.q050510Nota10A14896Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer treats a Boolean member named as a property plus Specified as that property's
    ''' presence switch. XmlIgnoreAttribute stops the switch itself from being written as an
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14896Specified() As Boolean
        Get
            ' Defaults to False, so a newly constructed instance writes none of these elements
            ' until flags are set.
            Return Me.q050510Nota10A14896FieldSpecified
        End Get
        Set
            ' True with the value still 0 writes the element with content 0. False drops the
            ' element from output even when a nonzero value is stored, and the stored value stays
            ' in place for later.
            Me.q050510Nota10A14896FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal values are written in the invariant culture, so 1234.5 appears as 1234.5 whatever
    ''' decimal separator the machine's locale uses.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1489-7")>  _
    Public Property Q050510Nota10A14897() As Decimal
        Get
            ' Decimal holds 28 to 29 significant digits in base ten. For example, 0.1 plus 0.2
            ' gives exactly 0.3 here, where a Double would drift.
            Return Me.q050510Nota10A14897Field
        End Get
        Set
            ' Negative values and values with many fractional digits are stored and later written
            ' exactly as given.
            Me.q050510Nota10A14897Field = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer pairs this flag with Q050510Nota10A14897 by name alone. Renaming either side
    ''' without the other separates the flag from the element it controls.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14897Specified() As Boolean
        Get
            Return Me.q050510Nota10A14897FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14897FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element -8 of the A1489 group. The pattern is the same as -6 and -7: one Decimal value plus
    ''' one presence flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1489-8")>  _
    Public Property Q050510Nota10A14898() As Decimal
        Get
            ' Reading the value never changes its flag, so code that only checks the number treats
            ' a missing element and a written 0 alike.
            Return Me.q050510Nota10A14898Field
        End Get
        Set
            ' A Decimal keeps its scale: 7.25 and 7.250 compare equal with =, but they are stored
            ' and written back differently. A value read as 7.250 is written out again as 7.250.
            Me.q050510Nota10A14898Field = value
        End Set
    End Property

    ''' <summary>
    ''' Code that fills this object by hand, rather than by deserializing, must set this flag itself
    ''' for the -8 element to appear.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14898Specified() As Boolean
        Get
            Return Me.q050510Nota10A14898FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14898FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The -soma element after position 9 is a plain stored Decimal like its neighbours. No code
    ''' here computes it from the -6 to -8 or -10 values or compares it with them, so any agreement
    ''' between them depends on whoever fills the object.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1489-9-soma")>  _
    Public Property Q050510Nota10A14899soma() As Decimal
        Get
            ' Returns exactly what was last assigned or read from XML, never a recalculated
            ' figure.
            Return Me.q050510Nota10A14899somaField
        End Get
        Set
            Me.q050510Nota10A14899somaField = value
        End Set
    End Property

    ''' <summary>
    ''' The presence of the -soma element is controlled separately from the other positions in the
    ''' group. It can be written while they are left out, and the reverse.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14899somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A14899somaFieldSpecified
        End Get
        Set
            Me.q050510Nota10A14899somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The property name Q050510Nota10A148910 runs the group 1489 and the position 10 together, so
    ''' read alone it could suggest A14891-0. The attribute string A1489-10 settles which element is
    ''' meant.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1489-10")>  _
    Public Property Q050510Nota10A148910() As Decimal
        Get
            Return Me.q050510Nota10A148910Field
        End Get
        Set
            ' Any Decimal is accepted, including one with a large magnitude; nothing here limits
            ' size or precision.
            Me.q050510Nota10A148910Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag for the -10 element; when it is False, the -10 element is left out even when the
    ''' value is nonzero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A148910Specified() As Boolean
        Get
            Return Me.q050510Nota10A148910FieldSpecified
        End Get
        Set
            Me.q050510Nota10A148910FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A new group begins with A1490-1. In this file the A1490, A1491 and A1492 groups each run
    ''' positions 1 to 8, then 9-soma, then 10.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1490-1")>  _
    Public Property Q050510Nota10A14901() As Decimal
        Get
            ' Round trip example: reading an element with text 7.25 makes this return 7.25, and it
            ' sets Q050510Nota10A14901Specified to True.
            Return Me.q050510Nota10A14901Field
        End Get
        Set
            ' Overwriting the value after deserialization leaves the flag True, so the new number
            ' is what gets written next time.
            Me.q050510Nota10A14901Field = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this to False is how a caller drops the A1490-1 element from output without clearing
    ''' the number.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14901Specified() As Boolean
        Get
            Return Me.q050510Nota10A14901FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14901FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Position 2 of the A1490 group. The attribute string, not where the property sits in the
    ''' class, decides which element name it binds to.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1490-2")>  _
    Public Property Q050510Nota10A14902() As Decimal
        Get
            Return Me.q050510Nota10A14902Field
        End Get
        Set
            Me.q050510Nota10A14902Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag defaults to False, so nothing is written for A1490-2 unless the input contained it
    ''' or a caller turned it on.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14902Specified() As Boolean
        Get
            Return Me.q050510Nota10A14902FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14902FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A1490-3 follows the same value and flag pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1490-3")>  _
    Public Property Q050510Nota10A14903() As Decimal
        Get
            Return Me.q050510Nota10A14903Field
        End Get
        Set
            ' The value is stored without any clamping or scaling, so the units are whatever the
            ' XML carried.
            Me.q050510Nota10A14903Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14903Specified() As Boolean
        Get
            Return Me.q050510Nota10A14903FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14903FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Positions 4 to 8 of A1490 repeat the pattern. Every one of them is independent, so any
    ''' subset can appear in a document.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1490-4")>  _
    Public Property Q050510Nota10A14904() As Decimal
        Get
            Return Me.q050510Nota10A14904Field
        End Get
        Set
            Me.q050510Nota10A14904Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag is set to True when A1490-4 is read, even when its content is 0. A deliberate 0
    ''' therefore survives a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14904Specified() As Boolean
        Get
            Return Me.q050510Nota10A14904FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14904FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A1490-5 is an ordinary Decimal with its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1490-5")>  _
    Public Property Q050510Nota10A14905() As Decimal
        Get
            Return Me.q050510Nota10A14905Field
        End Get
        Set
            Me.q050510Nota10A14905Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14905Specified() As Boolean
        Get
            Return Me.q050510Nota10A14905FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14905FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A1490-6 is an ordinary Decimal with its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1490-6")>  _
    Public Property Q050510Nota10A14906() As Decimal
        Get
            Return Me.q050510Nota10A14906Field
        End Get
        Set
            Me.q050510Nota10A14906Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14906Specified() As Boolean
        Get
            Return Me.q050510Nota10A14906FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14906FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A1490-7 is an ordinary Decimal with its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1490-7")>  _
    Public Property Q050510Nota10A14907() As Decimal
        Get
            Return Me.q050510Nota10A14907Field
        End Get
        Set
            Me.q050510Nota10A14907Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14907Specified() As Boolean
        Get
            Return Me.q050510Nota10A14907FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14907FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A1490-8 is the last plain position before the -soma element of this group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1490-8")>  _
    Public Property Q050510Nota10A14908() As Decimal
        Get
            Return Me.q050510Nota10A14908Field
        End Get
        Set
            Me.q050510Nota10A14908Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14908Specified() As Boolean
        Get
            Return Me.q050510Nota10A14908FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14908FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1490-9-soma element is stored as given. Nothing in these accessors sums positions 1 to
    ''' 8 or checks them against it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1490-9-soma")>  _
    Public Property Q050510Nota10A14909soma() As Decimal
        Get
            Return Me.q050510Nota10A14909somaField
        End Get
        Set
            Me.q050510Nota10A14909somaField = value
        End Set
    End Property

    ''' <summary>
    ''' The -soma flag is independent of the flags for positions 1 to 8. Writing the -soma element
    ''' alone, or leaving it out while they are written, are both possible.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14909somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A14909somaFieldSpecified
        End Get
        Set
            Me.q050510Nota10A14909somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The name Q050510Nota10A149010 again joins group 1490 with position 10; the attribute string
    ''' A1490-10 is what decides the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1490-10")>  _
    Public Property Q050510Nota10A149010() As Decimal
        Get
            Return Me.q050510Nota10A149010Field
        End Get
        Set
            Me.q050510Nota10A149010Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A149010Specified() As Boolean
        Get
            Return Me.q050510Nota10A149010FieldSpecified
        End Get
        Set
            Me.q050510Nota10A149010FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1491 group has the same layout as A1490: positions 1 to 8, then 9-soma, then 10.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1491-1")>  _
    Public Property Q050510Nota10A14911() As Decimal
        Get
            ' With the flag False this still returns whatever was last assigned, so checking the
            ' flag is the only way to know whether the element was present.
            Return Me.q050510Nota10A14911Field
        End Get
        Set
            Me.q050510Nota10A14911Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag for A1491-1; the serializer sets it to True when the element is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14911Specified() As Boolean
        Get
            Return Me.q050510Nota10A14911FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14911FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1491-2")>  _
    Public Property Q050510Nota10A14912() As Decimal
        Get
            Return Me.q050510Nota10A14912Field
        End Get
        Set
            Me.q050510Nota10A14912Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14912Specified() As Boolean
        Get
            Return Me.q050510Nota10A14912FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14912FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1491-3")>  _
    Public Property Q050510Nota10A14913() As Decimal
        Get
            Return Me.q050510Nota10A14913Field
        End Get
        Set
            Me.q050510Nota10A14913Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14913Specified() As Boolean
        Get
            Return Me.q050510Nota10A14913FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14913FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A1491-4 is an ordinary Decimal with its own flag, like the other numbered positions of this
    ''' group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1491-4")>  _
    Public Property Q050510Nota10A14914() As Decimal
        Get
            Return Me.q050510Nota10A14914Field
        End Get
        Set
            ' Stores the value directly, so a later read of the getter returns this exact Decimal,
            ' scale included.
            Me.q050510Nota10A14914Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14914Specified() As Boolean
        Get
            Return Me.q050510Nota10A14914FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14914FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1491-5")>  _
    Public Property Q050510Nota10A14915() As Decimal
        Get
            Return Me.q050510Nota10A14915Field
        End Get
        Set
            Me.q050510Nota10A14915Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14915Specified() As Boolean
        Get
            Return Me.q050510Nota10A14915FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14915FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1491-6")>  _
    Public Property Q050510Nota10A14916() As Decimal
        Get
            Return Me.q050510Nota10A14916Field
        End Get
        Set
            Me.q050510Nota10A14916Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14916Specified() As Boolean
        Get
            Return Me.q050510Nota10A14916FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14916FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1491-7")>  _
    Public Property Q050510Nota10A14917() As Decimal
        Get
            Return Me.q050510Nota10A14917Field
        End Get
        Set
            Me.q050510Nota10A14917Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14917Specified() As Boolean
        Get
            Return Me.q050510Nota10A14917FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14917FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1491-8")>  _
    Public Property Q050510Nota10A14918() As Decimal
        Get
            Return Me.q050510Nota10A14918Field
        End Get
        Set
            Me.q050510Nota10A14918Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14918Specified() As Boolean
        Get
            Return Me.q050510Nota10A14918FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14918FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1491-9-soma element is kept as a separate stored value, not derived from the A1491
    ''' positions.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1491-9-soma")>  _
    Public Property Q050510Nota10A14919soma() As Decimal
        Get
            Return Me.q050510Nota10A14919somaField
        End Get
        Set
            Me.q050510Nota10A14919somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14919somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A14919somaFieldSpecified
        End Get
        Set
            Me.q050510Nota10A14919somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The attribute string A1491-10, not the run-together property name Q050510Nota10A149110,
    ''' determines the element name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1491-10")>  _
    Public Property Q050510Nota10A149110() As Decimal
        Get
            Return Me.q050510Nota10A149110Field
        End Get
        Set
            Me.q050510Nota10A149110Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A149110Specified() As Boolean
        Get
            Return Me.q050510Nota10A149110FieldSpecified
        End Get
        Set
            Me.q050510Nota10A149110FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1492 group repeats the A1490 and A1491 layout.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1492-1")>  _
    Public Property Q050510Nota10A14921() As Decimal
        Get
            Return Me.q050510Nota10A14921Field
        End Get
        Set
            ' Setting a value without its flag is the usual reason an expected A1492 element is
            ' missing from the output.
            Me.q050510Nota10A14921Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14921Specified() As Boolean
        Get
            Return Me.q050510Nota10A14921FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14921FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1492-2")>  _
    Public Property Q050510Nota10A14922() As Decimal
        Get
            Return Me.q050510Nota10A14922Field
        End Get
        Set
            Me.q050510Nota10A14922Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14922Specified() As Boolean
        Get
            Return Me.q050510Nota10A14922FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14922FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1492-3")>  _
    Public Property Q050510Nota10A14923() As Decimal
        Get
            Return Me.q050510Nota10A14923Field
        End Get
        Set
            Me.q050510Nota10A14923Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14923Specified() As Boolean
        Get
            Return Me.q050510Nota10A14923FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14923FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1492-4")>  _
    Public Property Q050510Nota10A14924() As Decimal
        Get
            Return Me.q050510Nota10A14924Field
        End Get
        Set
            Me.q050510Nota10A14924Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14924Specified() As Boolean
        Get
            Return Me.q050510Nota10A14924FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14924FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1492-5")>  _
    Public Property Q050510Nota10A14925() As Decimal
        Get
            Return Me.q050510Nota10A14925Field
        End Get
        Set
            Me.q050510Nota10A14925Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14925Specified() As Boolean
        Get
            Return Me.q050510Nota10A14925FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14925FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1492-6")>  _
    Public Property Q050510Nota10A14926() As Decimal
        Get
            Return Me.q050510Nota10A14926Field
        End Get
        Set
            Me.q050510Nota10A14926Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14926Specified() As Boolean
        Get
            Return Me.q050510Nota10A14926FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14926FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1492-7")>  _
    Public Property Q050510Nota10A14927() As Decimal
        Get
            Return Me.q050510Nota10A14927Field
        End Get
        Set
            Me.q050510Nota10A14927Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14927Specified() As Boolean
        Get
            Return Me.q050510Nota10A14927FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14927FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1492-8")>  _
    Public Property Q050510Nota10A14928() As Decimal
        Get
            Return Me.q050510Nota10A14928Field
        End Get
        Set
            Me.q050510Nota10A14928Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14928Specified() As Boolean
        Get
            Return Me.q050510Nota10A14928FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14928FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1492-9-soma element is stored as assigned, like the earlier -soma elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1492-9-soma")>  _
    Public Property Q050510Nota10A14929soma() As Decimal
        Get
            Return Me.q050510Nota10A14929somaField
        End Get
        Set
            Me.q050510Nota10A14929somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14929somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A14929somaFieldSpecified
        End Get
        Set
            Me.q050510Nota10A14929somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The attribute string A1492-10 settles the element name for the run-together property name
    ''' Q050510Nota10A149210.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1492-10")>  _
    Public Property Q050510Nota10A149210() As Decimal
        Get
            Return Me.q050510Nota10A149210Field
        End Get
        Set
            Me.q050510Nota10A149210Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A149210Specified() As Boolean
        Get
            Return Me.q050510Nota10A149210FieldSpecified
        End Get
        Set
            Me.q050510Nota10A149210FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' From A1493 on, groups are shorter. In A1493 to A1498, positions 1 to 3 are followed by
    ''' 4-soma, and no position 10 appears.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1493-1")>  _
    Public Property Q050510Nota10A14931() As Decimal
        Get
            Return Me.q050510Nota10A14931Field
        End Get
        Set
            Me.q050510Nota10A14931Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14931Specified() As Boolean
        Get
            Return Me.q050510Nota10A14931FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14931FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1493-2")>  _
    Public Property Q050510Nota10A14932() As Decimal
        Get
            Return Me.q050510Nota10A14932Field
        End Get
        Set
            Me.q050510Nota10A14932Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14932Specified() As Boolean
        Get
            Return Me.q050510Nota10A14932FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14932FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1493-3")>  _
    Public Property Q050510Nota10A14933() As Decimal
        Get
            Return Me.q050510Nota10A14933Field
        End Get
        Set
            Me.q050510Nota10A14933Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14933Specified() As Boolean
        Get
            Return Me.q050510Nota10A14933FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14933FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' In the short groups, the -soma element sits at position 4. Its value and flag work
    ''' independently of positions 1 to 3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1493-4-soma")>  _
    Public Property Q050510Nota10A14934soma() As Decimal
        Get
            Return Me.q050510Nota10A14934somaField
        End Get
        Set
            Me.q050510Nota10A14934somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14934somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A14934somaFieldSpecified
        End Get
        Set
            Me.q050510Nota10A14934somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A1494 has the same shape as A1493: three values, then the -soma element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1494-1")>  _
    Public Property Q050510Nota10A14941() As Decimal
        Get
            Return Me.q050510Nota10A14941Field
        End Get
        Set
            Me.q050510Nota10A14941Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14941Specified() As Boolean
        Get
            Return Me.q050510Nota10A14941FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14941FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1494-2")>  _
    Public Property Q050510Nota10A14942() As Decimal
        Get
            Return Me.q050510Nota10A14942Field
        End Get
        Set
            Me.q050510Nota10A14942Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14942Specified() As Boolean
        Get
            Return Me.q050510Nota10A14942FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14942FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1494-3")>  _
    Public Property Q050510Nota10A14943() As Decimal
        Get
            Return Me.q050510Nota10A14943Field
        End Get
        Set
            Me.q050510Nota10A14943Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14943Specified() As Boolean
        Get
            Return Me.q050510Nota10A14943FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14943FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1494-4-soma element is not computed from A1494-1 to A1494-3 by anything in these
    ''' accessors.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1494-4-soma")>  _
    Public Property Q050510Nota10A14944soma() As Decimal
        Get
            Return Me.q050510Nota10A14944somaField
        End Get
        Set
            Me.q050510Nota10A14944somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14944somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A14944somaFieldSpecified
        End Get
        Set
            Me.q050510Nota10A14944somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A1495 repeats the short layout.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1495-1")>  _
    Public Property Q050510Nota10A14951() As Decimal
        Get
            Return Me.q050510Nota10A14951Field
        End Get
        Set
            Me.q050510Nota10A14951Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14951Specified() As Boolean
        Get
            Return Me.q050510Nota10A14951FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14951FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1495-2")>  _
    Public Property Q050510Nota10A14952() As Decimal
        Get
            Return Me.q050510Nota10A14952Field
        End Get
        Set
            Me.q050510Nota10A14952Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14952Specified() As Boolean
        Get
            Return Me.q050510Nota10A14952FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14952FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1495-3")>  _
    Public Property Q050510Nota10A14953() As Decimal
        Get
            Return Me.q050510Nota10A14953Field
        End Get
        Set
            Me.q050510Nota10A14953Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14953Specified() As Boolean
        Get
            Return Me.q050510Nota10A14953FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14953FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1495-4-soma element is kept as its own stored value, controlled by its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1495-4-soma")>  _
    Public Property Q050510Nota10A14954soma() As Decimal
        Get
            Return Me.q050510Nota10A14954somaField
        End Get
        Set
            Me.q050510Nota10A14954somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14954somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A14954somaFieldSpecified
        End Get
        Set
            Me.q050510Nota10A14954somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A1496 repeats the short layout.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1496-1")>  _
    Public Property Q050510Nota10A14961() As Decimal
        Get
            Return Me.q050510Nota10A14961Field
        End Get
        Set
            Me.q050510Nota10A14961Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14961Specified() As Boolean
        Get
            Return Me.q050510Nota10A14961FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14961FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1496-2")>  _
    Public Property Q050510Nota10A14962() As Decimal
        Get
            Return Me.q050510Nota10A14962Field
        End Get
        Set
            Me.q050510Nota10A14962Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14962Specified() As Boolean
        Get
            Return Me.q050510Nota10A14962FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14962FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1496-3")>  _
    Public Property Q050510Nota10A14963() As Decimal
        Get
            Return Me.q050510Nota10A14963Field
        End Get
        Set
            Me.q050510Nota10A14963Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14963Specified() As Boolean
        Get
            Return Me.q050510Nota10A14963FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14963FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like every -soma element in this file, A1496-4-soma is written only while its own flag is
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1496-4-soma")>  _
    Public Property Q050510Nota10A14964soma() As Decimal
        Get
            Return Me.q050510Nota10A14964somaField
        End Get
        Set
            Me.q050510Nota10A14964somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14964somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A14964somaFieldSpecified
        End Get
        Set
            Me.q050510Nota10A14964somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A1497 repeats the short layout.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1497-1")>  _
    Public Property Q050510Nota10A14971() As Decimal
        Get
            Return Me.q050510Nota10A14971Field
        End Get
        Set
            Me.q050510Nota10A14971Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14971Specified() As Boolean
        Get
            Return Me.q050510Nota10A14971FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14971FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1497-2")>  _
    Public Property Q050510Nota10A14972() As Decimal
        Get
            Return Me.q050510Nota10A14972Field
        End Get
        Set
            Me.q050510Nota10A14972Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14972Specified() As Boolean
        Get
            Return Me.q050510Nota10A14972FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14972FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1497-3")>  _
    Public Property Q050510Nota10A14973() As Decimal
        Get
            Return Me.q050510Nota10A14973Field
        End Get
        Set
            Me.q050510Nota10A14973Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14973Specified() As Boolean
        Get
            Return Me.q050510Nota10A14973FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14973FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1497-4-soma element carries whatever value was assigned, with no link to A1497-1 to
    ''' A1497-3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1497-4-soma")>  _
    Public Property Q050510Nota10A14974soma() As Decimal
        Get
            Return Me.q050510Nota10A14974somaField
        End Get
        Set
            Me.q050510Nota10A14974somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14974somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A14974somaFieldSpecified
        End Get
        Set
            Me.q050510Nota10A14974somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A1498 is the last of the short groups with a -soma element in this file.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1498-1")>  _
    Public Property Q050510Nota10A14981() As Decimal
        Get
            Return Me.q050510Nota10A14981Field
        End Get
        Set
            Me.q050510Nota10A14981Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14981Specified() As Boolean
        Get
            Return Me.q050510Nota10A14981FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14981FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1498-2")>  _
    Public Property Q050510Nota10A14982() As Decimal
        Get
            Return Me.q050510Nota10A14982Field
        End Get
        Set
            Me.q050510Nota10A14982Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14982Specified() As Boolean
        Get
            Return Me.q050510Nota10A14982FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14982FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1498-3")>  _
    Public Property Q050510Nota10A14983() As Decimal
        Get
            Return Me.q050510Nota10A14983Field
        End Get
        Set
            Me.q050510Nota10A14983Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14983Specified() As Boolean
        Get
            Return Me.q050510Nota10A14983FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14983FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A1498-4-soma is stored and written exactly as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1498-4-soma")>  _
    Public Property Q050510Nota10A14984soma() As Decimal
        Get
            Return Me.q050510Nota10A14984somaField
        End Get
        Set
            Me.q050510Nota10A14984somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14984somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A14984somaFieldSpecified
        End Get
        Set
            Me.q050510Nota10A14984somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A1499 begins here. In this file it covers positions 1 to 3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1499-1")>  _
    Public Property Q050510Nota10A14991() As Decimal
        Get
            Return Me.q050510Nota10A14991Field
        End Get
        Set
            Me.q050510Nota10A14991Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14991Specified() As Boolean
        Get
            Return Me.q050510Nota10A14991FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14991FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A1499-2 is an ordinary Decimal with its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1499-2")>  _
    Public Property Q050510Nota10A14992() As Decimal
        Get
            Return Me.q050510Nota10A14992Field
        End Get
        Set
            Me.q050510Nota10A14992Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14992Specified() As Boolean
        Get
            Return Me.q050510Nota10A14992FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14992FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A1499-3 is the last element in this file; its Decimal is stored in its backing field with no
    ''' validation.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1499-3")>  _
    Public Property Q050510Nota10A14993() As Decimal
        Get
            Return Me.q050510Nota10A14993Field
        End Get
        Set
            Me.q050510Nota10A14993Field = value
        End Set
    End Property

End Class
