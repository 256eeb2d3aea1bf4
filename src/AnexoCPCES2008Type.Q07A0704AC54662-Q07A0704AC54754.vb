' Exposes a run of numeric XML elements, each named by the string in its XmlElementAttribute, as
' public properties that XmlSerializer reads and writes through private backing fields. The values
' sit in rows of up to seven, keyed by the middle part of the element name: the -1 element of a
' row is a Long and the -2 to -7 elements are Decimal. Each value is paired by name with an
' XmlIgnore'd Boolean ending in Specified. XmlSerializer writes an element only while its flag is
' True, and sets the flag to True when it reads that element. No member validates or links a value
' to its flag, so callers must set both.
Partial Public Class AnexoCPCES2008Type

    ''' <summary>
    ''' Paired by name with the Q07A-0704A-C5466-2 value, this flag decides whether XmlSerializer
    ''' writes that element. On reading, the serializer sets it to True when the element appears.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54662Specified() As Boolean
        Get
            Return Me.q07A0704AC54662FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Storing False hides the element on the next write but leaves the stored number
            ' untouched, so setting True again brings the old value back out.
            Me.q07A0704AC54662FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A fresh instance returns 0 here. That 0 reaches the XML only once the matching Specified
    ''' flag is set to True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5466-3")>
    Public Property Q07A0704AC54663() As Decimal
        Get
            ' Returns the field unchanged, with no rounding, so a scale such as 10.125 set by a
            ' caller is exactly what gets serialized.
            Return Me.q07A0704AC54663Field
        End Get
        Set(ByVal value As Decimal)
            ' Accepts any Decimal, negative or zero included. Nothing checks range or touches the
            ' Specified flag, so a caller that wants the element written must set both.
            Me.q07A0704AC54663Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps this Boolean from becoming an element of its own, while the serializer still
    ''' finds it through the Specified suffix on the member name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54663Specified() As Boolean
        Get
            Return Me.q07A0704AC54663FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54663FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Example: setting this to 150.75D and leaving Q07A0704AC54664Specified False produces no
    ''' element. With the flag True, the element carries 150.75.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5466-4")>
    Public Property Q07A0704AC54664() As Decimal
        Get
            Return Me.q07A0704AC54664Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54664Field = value
        End Set
    End Property

    ''' <summary>
    ''' After deserializing, True means the element was present in the input, even when its content
    ''' was 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54664Specified() As Boolean
        Get
            Return Me.q07A0704AC54664FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54664FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimals are written with invariant culture, so 1234.5D appears as 1234.5 with a dot
    ''' separator whatever the thread culture. The value is read back the same way.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5466-5")>
    Public Property Q07A0704AC54665() As Decimal
        Get
            Return Me.q07A0704AC54665Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54665Field = value
        End Set
    End Property

    ''' <summary>
    ''' An element holding 0 leaves the value 0 and this flag True. An absent element leaves the
    ''' value 0 and this flag False, so only the flag separates the two cases.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54665Specified() As Boolean
        Get
            Return Me.q07A0704AC54665FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54665FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal keeps the scale it was given, so 2.50D is written as 2.50 while 2.5D is written as
    ''' 2.5. Both read back as equal numbers.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5466-6")>
    Public Property Q07A0704AC54666() As Decimal
        Get
            Return Me.q07A0704AC54666Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54666Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54666Specified() As Boolean
        Get
            Return Me.q07A0704AC54666FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54666FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Decimal of the 5466 row. The element after it opens the 5467 row with a Long.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5466-7")>
    Public Property Q07A0704AC54667() As Decimal
        Get
            Return Me.q07A0704AC54667Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54667Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54667Specified() As Boolean
        Get
            Return Me.q07A0704AC54667FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54667FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This row head is a Long, not a Decimal. Content such as 3.5 fails to parse when
    ''' deserialized, while whole numbers up to 9223372036854775807 fit.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5467-1")>
    Public Property Q07A0704AC54671() As Long
        Get
            Return Me.q07A0704AC54671Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54671Field = value
        End Set
    End Property

    ''' <summary>
    ''' A Long field also defaults to 0, so this flag is what tells an absent element from one that
    ''' holds 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54671Specified() As Boolean
        Get
            Return Me.q07A0704AC54671FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54671FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Back to Decimal after the Long head, so this element may carry a fraction that the -1
    ''' element of the same row cannot.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5467-2")>
    Public Property Q07A0704AC54672() As Decimal
        Get
            Return Me.q07A0704AC54672Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54672Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54672Specified() As Boolean
        Get
            Return Me.q07A0704AC54672FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54672FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Changing this number does not mark it present, since the setter writes only its own field.
    ''' Pair it with Q07A0704AC54673Specified = True to have it written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5467-3")>
    Public Property Q07A0704AC54673() As Decimal
        Get
            Return Me.q07A0704AC54673Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54673Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54673Specified() As Boolean
        Get
            Return Me.q07A0704AC54673FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54673FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Leading and trailing whitespace around the number is tolerated on read. A thousands
    ''' separator, as in 1,000.5, is not, and fails to parse.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5467-4")>
    Public Property Q07A0704AC54674() As Decimal
        Get
            Return Me.q07A0704AC54674Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54674Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54674Specified() As Boolean
        Get
            Return Me.q07A0704AC54674FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54674FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Negative amounts round-trip with a leading minus sign: for example, -42.10D is written as
    ''' -42.10 and read back as the same value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5467-5")>
    Public Property Q07A0704AC54675() As Decimal
        Get
            Return Me.q07A0704AC54675Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54675Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54675Specified() As Boolean
        Get
            Return Me.q07A0704AC54675FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54675FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Exponent notation such as 1E3 is not accepted for Decimal content on read, so the number
    ''' must appear written out, as 1000.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5467-6")>
    Public Property Q07A0704AC54676() As Decimal
        Get
            Return Me.q07A0704AC54676Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54676Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54676Specified() As Boolean
        Get
            Return Me.q07A0704AC54676FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54676FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Ends the 5467 row. The rows below use the same layout, a Long head followed by Decimal
    ''' members, each with its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5467-7")>
    Public Property Q07A0704AC54677() As Decimal
        Get
            Return Me.q07A0704AC54677Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54677Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54677Specified() As Boolean
        Get
            Return Me.q07A0704AC54677FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54677FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Long head of the 5468 row. A caller holding a Decimal must convert it, and CLng rounds
    ''' halves to even, so 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5468-1")>
    Public Property Q07A0704AC54681() As Long
        Get
            Return Me.q07A0704AC54681Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54681Field = value
        End Set
    End Property

    ''' <summary>
    ''' To drop this element from the output, set this flag False. Setting the value to 0 instead
    ''' still writes the element, with content 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54681Specified() As Boolean
        Get
            Return Me.q07A0704AC54681FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54681FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Content beyond Decimal's range of roughly plus or minus 7.9E28 fails to parse on read, which
    ''' stops deserialization with an error rather than clamping.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5468-2")>
    Public Property Q07A0704AC54682() As Decimal
        Get
            Return Me.q07A0704AC54682Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54682Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54682Specified() As Boolean
        Get
            Return Me.q07A0704AC54682FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54682FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The getter has no side effects, so repeated reads by the serializer or by callers return the
    ''' same value until a setter runs.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5468-3")>
    Public Property Q07A0704AC54683() As Decimal
        Get
            Return Me.q07A0704AC54683Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54683Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54683Specified() As Boolean
        Get
            Return Me.q07A0704AC54683FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54683FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The XML element name comes only from the attribute string. Renaming the property leaves the
    ''' XML unchanged, but editing the string changes which element is read and written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5468-4")>
    Public Property Q07A0704AC54684() As Decimal
        Get
            Return Me.q07A0704AC54684Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54684Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54684Specified() As Boolean
        Get
            Return Me.q07A0704AC54684FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54684FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element name must match the input exactly, including case and hyphens. Otherwise the
    ''' element is ignored as unknown, and the value stays 0 with its flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5468-5")>
    Public Property Q07A0704AC54685() As Decimal
        Get
            Return Me.q07A0704AC54685Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54685Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54685Specified() As Boolean
        Get
            Return Me.q07A0704AC54685FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54685FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A flag set True with the value never assigned writes 0 for this element, since the backing
    ''' Decimal starts at zero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5468-6")>
    Public Property Q07A0704AC54686() As Decimal
        Get
            Return Me.q07A0704AC54686Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54686Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54686Specified() As Boolean
        Get
            Return Me.q07A0704AC54686FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54686FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Setting the value before or after its flag gives the same output, because only the state at
    ''' the moment of serialization is consulted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5468-7")>
    Public Property Q07A0704AC54687() As Decimal
        Get
            Return Me.q07A0704AC54687Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54687Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54687Specified() As Boolean
        Get
            Return Me.q07A0704AC54687FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54687FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Long head of the 5469 row. A leading plus sign, as in +12, parses, while 12.0 fails because
    ''' Long content allows no decimal point.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5469-1")>
    Public Property Q07A0704AC54691() As Long
        Get
            Return Me.q07A0704AC54691Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54691Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag belongs to the instance. Copying only the numeric properties of this object into
    ''' another therefore writes nothing for them until the flags are copied as well.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54691Specified() As Boolean
        Get
            Return Me.q07A0704AC54691FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54691FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5469-2")>
    Public Property Q07A0704AC54692() As Decimal
        Get
            Return Me.q07A0704AC54692Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54692Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54692Specified() As Boolean
        Get
            Return Me.q07A0704AC54692FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54692FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing here clamps or rounds, so a caller needing two places must round first.
    ''' Math.Round(1.005D, 2) yields 1.00 under the default half-to-even rule.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5469-3")>
    Public Property Q07A0704AC54693() As Decimal
        Get
            Return Me.q07A0704AC54693Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54693Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54693Specified() As Boolean
        Get
            Return Me.q07A0704AC54693FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54693FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5469-4")>
    Public Property Q07A0704AC54694() As Decimal
        Get
            Return Me.q07A0704AC54694Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54694Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54694Specified() As Boolean
        Get
            Return Me.q07A0704AC54694FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54694FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal addition keeps the larger scale. Storing 1.1D + 2.25D here writes 3.35, and 1.50D +
    ''' 1.50D writes 3.00.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5469-5")>
    Public Property Q07A0704AC54695() As Decimal
        Get
            Return Me.q07A0704AC54695Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54695Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54695Specified() As Boolean
        Get
            Return Me.q07A0704AC54695FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54695FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5469-6")>
    Public Property Q07A0704AC54696() As Decimal
        Get
            Return Me.q07A0704AC54696Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54696Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54696Specified() As Boolean
        Get
            Return Me.q07A0704AC54696FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54696FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closing Decimal of the 5469 row. Its flag below follows the same absent-versus-zero rule as
    ''' every other pair in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5469-7")>
    Public Property Q07A0704AC54697() As Decimal
        Get
            Return Me.q07A0704AC54697Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54697Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54697Specified() As Boolean
        Get
            Return Me.q07A0704AC54697FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54697FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Long head of the 5470 row. Its range of -9223372036854775808 to 9223372036854775807 is far
    ''' narrower than a Decimal's, so values converted from a Decimal neighbour can overflow.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5470-1")>
    Public Property Q07A0704AC54701() As Long
        Get
            Return Me.q07A0704AC54701Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54701Field = value
        End Set
    End Property

    ''' <summary>
    ''' Leaving this False while the value is nonzero is allowed: the number is kept in memory but
    ''' never written, so a later reader sees it as absent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54701Specified() As Boolean
        Get
            Return Me.q07A0704AC54701FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54701FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5470-2")>
    Public Property Q07A0704AC54702() As Decimal
        Get
            Return Me.q07A0704AC54702Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54702Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54702Specified() As Boolean
        Get
            Return Me.q07A0704AC54702FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54702FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Integer values assigned to this Decimal are written without a fraction: 7 appears as 7, and
    ''' 7.0D appears as 7.0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5470-3")>
    Public Property Q07A0704AC54703() As Decimal
        Get
            Return Me.q07A0704AC54703Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54703Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54703Specified() As Boolean
        Get
            Return Me.q07A0704AC54703FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54703FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5470-4")>
    Public Property Q07A0704AC54704() As Decimal
        Get
            Return Me.q07A0704AC54704Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54704Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54704Specified() As Boolean
        Get
            Return Me.q07A0704AC54704FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54704FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading replaces whatever the instance held, but only for elements present. An absent
    ''' element leaves any earlier value and flag on a reused instance as they were.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5470-5")>
    Public Property Q07A0704AC54705() As Decimal
        Get
            Return Me.q07A0704AC54705Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54705Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54705Specified() As Boolean
        Get
            Return Me.q07A0704AC54705FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54705FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5470-6")>
    Public Property Q07A0704AC54706() As Decimal
        Get
            Return Me.q07A0704AC54706Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54706Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54706Specified() As Boolean
        Get
            Return Me.q07A0704AC54706FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54706FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Decimal of the 5470 row. Two instances compared by value alone can look equal even when
    ''' one has this element flagged present and the other does not.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5470-7")>
    Public Property Q07A0704AC54707() As Decimal
        Get
            Return Me.q07A0704AC54707Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54707Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54707Specified() As Boolean
        Get
            Return Me.q07A0704AC54707FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54707FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Long head of the 5471 row. Whitespace around the digits is tolerated when reading, so
    ''' content of 15 surrounded by spaces parses as 15.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5471-1")>
    Public Property Q07A0704AC54711() As Long
        Get
            Return Me.q07A0704AC54711Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54711Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54711Specified() As Boolean
        Get
            Return Me.q07A0704AC54711FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54711FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal zero with scale, such as 0.00D, is written as 0.00, not 0. It still compares equal
    ''' to 0, so tests on the value cannot tell these apart.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5471-2")>
    Public Property Q07A0704AC54712() As Decimal
        Get
            Return Me.q07A0704AC54712Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54712Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54712Specified() As Boolean
        Get
            Return Me.q07A0704AC54712FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54712FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The setter stores exactly what it is given. Dividing 10D by 3D before assigning writes
    ''' 3.3333333333333333333333333333, with 28 digits after the point.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5471-3")>
    Public Property Q07A0704AC54713() As Decimal
        Get
            Return Me.q07A0704AC54713Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54713Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54713Specified() As Boolean
        Get
            Return Me.q07A0704AC54713FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54713FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5471-4")>
    Public Property Q07A0704AC54714() As Decimal
        Get
            Return Me.q07A0704AC54714Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54714Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54714Specified() As Boolean
        Get
            Return Me.q07A0704AC54714FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54714FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Because the getter and setter only forward to the field, a data-binding or copy routine can
    ''' fill this safely in any order relative to the other members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5471-5")>
    Public Property Q07A0704AC54715() As Decimal
        Get
            Return Me.q07A0704AC54715Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54715Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54715Specified() As Boolean
        Get
            Return Me.q07A0704AC54715FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54715FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5471-6")>
    Public Property Q07A0704AC54716() As Decimal
        Get
            Return Me.q07A0704AC54716Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54716Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54716Specified() As Boolean
        Get
            Return Me.q07A0704AC54716FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54716FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Ends the 5471 row. Clearing every flag in a row leaves none of its elements in the written
    ''' XML, while the stored numbers remain available to code.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5471-7")>
    Public Property Q07A0704AC54717() As Decimal
        Get
            Return Me.q07A0704AC54717Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54717Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54717Specified() As Boolean
        Get
            Return Me.q07A0704AC54717FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54717FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Long head of the 5472 row. Negative whole numbers such as -300 parse and round-trip
    ''' unchanged; a minus placed after the digits does not parse.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5472-1")>
    Public Property Q07A0704AC54721() As Long
        Get
            Return Me.q07A0704AC54721Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54721Field = value
        End Set
    End Property

    ''' <summary>
    ''' Set True by the serializer only when the element is found. Constructing the object directly
    ''' leaves this False until code sets it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54721Specified() As Boolean
        Get
            Return Me.q07A0704AC54721FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54721FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5472-2")>
    Public Property Q07A0704AC54722() As Decimal
        Get
            Return Me.q07A0704AC54722Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54722Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54722Specified() As Boolean
        Get
            Return Me.q07A0704AC54722FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54722FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Example: with 99.99D stored and its flag True, output holds that element with content 99.99.
    ''' Flipping the flag to False omits it while 99.99 remains readable here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5472-3")>
    Public Property Q07A0704AC54723() As Decimal
        Get
            Return Me.q07A0704AC54723Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54723Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54723Specified() As Boolean
        Get
            Return Me.q07A0704AC54723FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54723FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5472-4")>
    Public Property Q07A0704AC54724() As Decimal
        Get
            Return Me.q07A0704AC54724Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54724Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54724Specified() As Boolean
        Get
            Return Me.q07A0704AC54724FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54724FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal arithmetic on this value is exact for base-ten fractions, so 0.1D + 0.2D stored here
    ''' writes 0.3, unlike a binary floating-point sum.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5472-5")>
    Public Property Q07A0704AC54725() As Decimal
        Get
            Return Me.q07A0704AC54725Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54725Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54725Specified() As Boolean
        Get
            Return Me.q07A0704AC54725FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54725FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5472-6")>
    Public Property Q07A0704AC54726() As Decimal
        Get
            Return Me.q07A0704AC54726Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54726Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54726Specified() As Boolean
        Get
            Return Me.q07A0704AC54726FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54726FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes the 5472 row. The Long head of the next row keeps the same convention of rejecting
    ''' fractional content on read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5472-7")>
    Public Property Q07A0704AC54727() As Decimal
        Get
            Return Me.q07A0704AC54727Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54727Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54727Specified() As Boolean
        Get
            Return Me.q07A0704AC54727FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54727FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Long head of the 5473 row. Multiplying two large Long values before assigning here can
    ''' overflow and raise an error in the caller, since the setter never sees the result.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5473-1")>
    Public Property Q07A0704AC54731() As Long
        Get
            Return Me.q07A0704AC54731Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54731Field = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other flags, this is separate state from the value, so serializing twice without
    ''' changes produces the same output both times.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54731Specified() As Boolean
        Get
            Return Me.q07A0704AC54731FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54731FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5473-2")>
    Public Property Q07A0704AC54732() As Decimal
        Get
            Return Me.q07A0704AC54732Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54732Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54732Specified() As Boolean
        Get
            Return Me.q07A0704AC54732FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54732FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A Decimal assigned from a Double goes through conversion, which may round. Assigning 0.1 as
    ''' a Double yields 0.1D here, written as 0.1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5473-3")>
    Public Property Q07A0704AC54733() As Decimal
        Get
            Return Me.q07A0704AC54733Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54733Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54733Specified() As Boolean
        Get
            Return Me.q07A0704AC54733FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54733FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5473-4")>
    Public Property Q07A0704AC54734() As Decimal
        Get
            Return Me.q07A0704AC54734Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54734Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54734Specified() As Boolean
        Get
            Return Me.q07A0704AC54734FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54734FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element content uses no currency symbol or grouping on write. A value of 1234567.89D
    ''' appears as 1234567.89.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5473-5")>
    Public Property Q07A0704AC54735() As Decimal
        Get
            Return Me.q07A0704AC54735Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54735Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54735Specified() As Boolean
        Get
            Return Me.q07A0704AC54735FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54735FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5473-6")>
    Public Property Q07A0704AC54736() As Decimal
        Get
            Return Me.q07A0704AC54736Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54736Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54736Specified() As Boolean
        Get
            Return Me.q07A0704AC54736FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54736FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Decimal of the 5473 row. Removing a pair from this class would leave matching elements
    ''' in existing input ignored on read, so their values would stay 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5473-7")>
    Public Property Q07A0704AC54737() As Decimal
        Get
            Return Me.q07A0704AC54737Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54737Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54737Specified() As Boolean
        Get
            Return Me.q07A0704AC54737FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54737FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Long head of the 5474 row. A value of 0 here is written as 0 when flagged, and the element
    ''' vanishes entirely when the flag is False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5474-1")>
    Public Property Q07A0704AC54741() As Long
        Get
            Return Me.q07A0704AC54741Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54741Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54741Specified() As Boolean
        Get
            Return Me.q07A0704AC54741FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54741FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Content of -0.0 parses to a Decimal zero that keeps its scale. It is written back as 0.0, so
    ''' the round trip keeps the text shape.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5474-2")>
    Public Property Q07A0704AC54742() As Decimal
        Get
            Return Me.q07A0704AC54742Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54742Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54742Specified() As Boolean
        Get
            Return Me.q07A0704AC54742FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54742FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5474-3")>
    Public Property Q07A0704AC54743() As Decimal
        Get
            Return Me.q07A0704AC54743Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54743Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54743Specified() As Boolean
        Get
            Return Me.q07A0704AC54743FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54743FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Any thread that writes this property while another serializes the instance races on the
    ''' field, since no member here takes a lock.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5474-4")>
    Public Property Q07A0704AC54744() As Decimal
        Get
            Return Me.q07A0704AC54744Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54744Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54744Specified() As Boolean
        Get
            Return Me.q07A0704AC54744FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54744FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5474-5")>
    Public Property Q07A0704AC54745() As Decimal
        Get
            Return Me.q07A0704AC54745Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54745Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54745Specified() As Boolean
        Get
            Return Me.q07A0704AC54745FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54745FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5474-6")>
    Public Property Q07A0704AC54746() As Decimal
        Get
            Return Me.q07A0704AC54746Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54746Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54746Specified() As Boolean
        Get
            Return Me.q07A0704AC54746FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54746FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes the 5474 row. Each Decimal in it keeps its own scale independently of its neighbours.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5474-7")>
    Public Property Q07A0704AC54747() As Decimal
        Get
            Return Me.q07A0704AC54747Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54747Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54747Specified() As Boolean
        Get
            Return Me.q07A0704AC54747FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54747FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Long head of the 5475 row. As with the other heads, fractional text in this element stops
    ''' deserialization with a parse error rather than being truncated.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5475-1")>
    Public Property Q07A0704AC54751() As Long
        Get
            Return Me.q07A0704AC54751Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54751Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54751Specified() As Boolean
        Get
            Return Me.q07A0704AC54751FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54751FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal member of the final row. It follows the same rule: written only while its flag is
    ''' True, and read back with that flag set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5475-2")>
    Public Property Q07A0704AC54752() As Decimal
        Get
            Return Me.q07A0704AC54752Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54752Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54752Specified() As Boolean
        Get
            Return Me.q07A0704AC54752FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54752FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5475-3")>
    Public Property Q07A0704AC54753() As Decimal
        Get
            Return Me.q07A0704AC54753Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54753Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the -3 element of the last row. Setting it True with no value assigned writes 0 for
    ''' that element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54753Specified() As Boolean
        Get
            Return Me.q07A0704AC54753FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54753FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Final value member. Its getter and setter touch only its own field, so assigning here leaves
    ''' every other element and flag unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5475-4")>
    Public Property Q07A0704AC54754() As Decimal
        Get
            Return Me.q07A0704AC54754Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54754Field = value
        End Set
    End Property

End Class
