' Holds a run of decimal answers of AnexoBType for XmlSerializer, each bound to a hyphenated XML
' element name such as Q063-B0813-4 through its XmlElementAttribute. Most numbers are paired with
' a Boolean companion named after it plus Specified. XmlSerializer reads that companion to decide
' whether the element is written, and sets it to True when it reads the element in. Every property
' here only reads or writes its backing field, so the only shared state is those number-and-flag
' field pairs. To emit a value, a caller must both store the number and set its Specified flag to
' True, because storing the number alone leaves the element out.
Imports System.Xml.Serialization

Partial Public Class AnexoBType

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08128Specified() As Boolean
        Get
            ' The getter only reports the flag and never looks at the paired number. A zero value
            ' with the flag True still counts as present, and a nonzero value with the flag False
            ' counts as absent.
            Return Me.q063B08128FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' XmlIgnoreAttribute keeps this flag out of the XML itself. XmlSerializer still finds
            ' it by its name ending in Specified and consults it while writing the paired element.
            ' Assigning False here drops the element on the next serialization but keeps the
            ' stored number.
            Me.q063B08128FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0812-9")>
    Public Property Q063B08129() As Decimal
        Get
            ' Decimal is a value type, so an instance whose number was never read from XML or
            ' assigned returns 0 here. Only Q063B08129Specified tells a caller whether that 0 came
            ' from the document or is just the default.
            Return Me.q063B08129Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter stores the number without touching Q063B08129Specified. For example,
            ' setting 150 while the flag stays False produces no Q063-B0812-9 element. Setting the
            ' flag to True afterwards emits <Q063-B0812-9>150</Q063-B0812-9>.
            Me.q063B08129Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08129Specified() As Boolean
        Get
            ' XmlSerializer sets this flag to True as it reads a Q063-B0812-9 element, and leaves
            ' it False when the element is absent. That is how a reader tells an explicit 0 from
            ' an answer that was never given.
            Return Me.q063B08129FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The getter and setter only mirror one field. A caller that copies answers from one
            ' AnexoBType to another must copy this flag as well as the number, or the copy will
            ' serialize differently from its source.
            Me.q063B08129FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0812-10")>
    Public Property Q063B081210() As Decimal
        Get
            ' The element name Q063-B0812-10 differs from the property name only by the removed
            ' hyphens. XmlSerializer matches the attribute string, not the property name, so
            ' renaming the property leaves the XML unchanged. Editing the string, however, stops
            ' existing documents from filling this value.
            Return Me.q063B081210Field
        End Get
        Set(ByVal value As Decimal)
            ' Any Decimal is accepted, including negatives and values with many fractional digits.
            ' No range check or rounding happens before the value is stored, so any such rule has
            ' to be enforced by whoever assigns it.
            Me.q063B081210Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081210Specified() As Boolean
        Get
            ' A True result is the only condition under which Q063-B0812-10 appears in serialized
            ' output. The number's own value, zero or not, plays no part in that decision.
            Return Me.q063B081210FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The two setters never read each other, so the number and the flag may be assigned in
            ' either order. Only their combined state at the moment of serialization decides what
            ' gets written.
            Me.q063B081210FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0812-11")>
    Public Property Q063B081211() As Decimal
        Get
            ' XmlSerializer writes a decimal through XmlConvert, which uses the invariant culture.
            ' A value of 1234.5 is therefore written as 1234.5 with a period, whatever culture the
            ' running machine uses.
            Return Me.q063B081211Field
        End Get
        Set(ByVal value As Decimal)
            ' Decimal keeps the scale it was given, so storing 2.50 here is written back out as
            ' 2.50 rather than 2.5. Two values that compare equal can therefore produce different
            ' element text.
            Me.q063B081211Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081211Specified() As Boolean
        Get
            ' Reading this flag after deserialization is the intended check before trusting
            ' Q063B081211. A document that omits Q063-B0812-11 leaves the number at 0 and this
            ' flag at False.
            Return Me.q063B081211FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Clearing an answer takes only this setter with False. Resetting Q063B081211 to 0 as
            ' well keeps in-memory code that ignores the flag from seeing a stale number.
            Me.q063B081211FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0812-12")>
    Public Property Q063B081212() As Decimal
        Get
            ' When XmlSerializer reads text for Q063-B0812-12 that is not a valid decimal, such as
            ' 12,5 with a comma, Deserialize throws InvalidOperationException. This getter is
            ' never reached with a half-parsed value.
            Return Me.q063B081212Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter has no side effects beyond the field write. No validation, event or
            ' recalculation of other answers depends on it within this class.
            Me.q063B081212Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081212Specified() As Boolean
        Get
            ' True here with a stored 0 serializes as <Q063-B0812-12>0</Q063-B0812-12>. That is
            ' distinct from leaving the element out, which is what False produces.
            Return Me.q063B081212FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting True without ever assigning Q063B081212 still emits an element, carrying the
            ' default 0.
            Me.q063B081212FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0812-13")>
    Public Property Q063B081213() As Decimal
        Get
            ' An empty element such as <Q063-B0812-13/> does not mean 0. Empty text is not a valid
            ' decimal, so Deserialize fails instead of filling this value.
            Return Me.q063B081213Field
        End Get
        Set(ByVal value As Decimal)
            ' XmlConvert accepts an optional leading sign and a decimal point but no exponent. A
            ' document value written as 1E3 is rejected on read, even though this setter would
            ' accept 1000 directly.
            Me.q063B081213Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081213Specified() As Boolean
        Get
            ' The flag travels with its number only by naming convention: the property name must
            ' stay exactly Q063B081213 plus Specified. Otherwise XmlSerializer stops treating it
            ' as the presence switch for Q063-B0812-13.
            Return Me.q063B081213FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' After a round trip through XmlSerializer, this flag comes back True only for
            ' elements that were actually written. An object serialized with the flag False
            ' reloads with both the flag False and the number 0, whatever number it held before.
            Me.q063B081213FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0812-14")>
    Public Property Q063B081214() As Decimal
        Get
            ' Values beyond Decimal's range, about plus or minus 7.9 times ten to the 28th, cannot
            ' come from a document. Parsing such text fails and the whole Deserialize call throws.
            Return Me.q063B081214Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the Q063-B0812-14 answer. Its presence in the output is still governed only
            ' by Q063B081214Specified.
            Me.q063B081214Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081214Specified() As Boolean
        Get
            ' Two instances holding equal numbers but different flags produce different XML.
            ' Comparisons meant to match the serialized form should include this flag.
            Return Me.q063B081214FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' XmlIgnoreAttribute on the property means no Q063B081214Specified element or
            ' attribute is ever written or expected in the document.
            Me.q063B081214FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0812-15")>
    Public Property Q063B081215() As Decimal
        Get
            ' Q063-B0812-15 is the last numbered column of the B0812 group. The next property
            ' restarts the suffix at 1 under B0813, and the element names keep the group and
            ' column apart with hyphens.
            Return Me.q063B081215Field
        End Get
        Set(ByVal value As Decimal)
            ' With the hyphens removed, names like Q063B081215 could be read as more than one
            ' group and column split. The XmlElementAttribute string above is the unambiguous
            ' mapping to rely on when editing.
            Me.q063B081215Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081215Specified() As Boolean
        Get
            ' The getter reports whether Q063-B0812-15 will be written. That is also whether it
            ' was present in the last document read into this instance, unless a caller has
            ' changed the flag since.
            Return Me.q063B081215FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Assigning False drops Q063-B0812-15 from output.
            Me.q063B081215FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0813-1")>
    Public Property Q063B08131() As Decimal
        Get
            ' Q063-B0813-1 opens the B0813 run of elements. Like the others, it reads back as 0
            ' when absent, so Q063B08131Specified has to be checked first.
            Return Me.q063B08131Field
        End Get
        Set(ByVal value As Decimal)
            ' Writes the backing number only. The matching flag below must be set to True
            ' separately for Q063-B0813-1 to appear.
            Me.q063B08131Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08131Specified() As Boolean
        Get
            ' The flag is plain state with no dependency on the number, so it can be True while
            ' Q063B08131 holds its default.
            Return Me.q063B08131FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' XmlSerializer calls this setter with True during deserialization when Q063-B0813-1
            ' is found.
            Me.q063B08131FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0813-2")>
    Public Property Q063B08132() As Decimal
        Get
            ' Returns the last value stored for Q063-B0813-2, whether it came from a document or
            ' from a caller.
            Return Me.q063B08132Field
        End Get
        Set(ByVal value As Decimal)
            ' Culture plays no part when this value is written out. The stored Decimal is
            ' formatted with the invariant culture at serialization time, not when this setter
            ' runs.
            Me.q063B08132Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08132Specified() As Boolean
        Get
            ' Reports whether Q063-B0813-2 is included.
            Return Me.q063B08132FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting False suppresses Q063-B0813-2 while keeping Q063B08132 intact, so setting
            ' True again restores the same output.
            Me.q063B08132FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0813-3")>
    Public Property Q063B08133() As Decimal
        Get
            ' Returns the Q063-B0813-3 number, 0 by default.
            Return Me.q063B08133Field
        End Get
        Set(ByVal value As Decimal)
            ' Accepts any Decimal without checks.
            Me.q063B08133Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08133Specified() As Boolean
        Get
            ' False after reading a document means Q063-B0813-3 was not in it.
            Return Me.q063B08133FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08133FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0813-4")>
    Public Property Q063B08134() As Decimal
        Get
            ' A document value with surrounding whitespace, such as a space before 42, still
            ' parses for Q063-B0813-4, because XmlConvert trims white space before converting.
            Return Me.q063B08134Field
        End Get
        Set(ByVal value As Decimal)
            ' Negative numbers are stored and written as given, for example -7.25 is written as
            ' <Q063-B0813-4>-7.25</Q063-B0813-4>.
            Me.q063B08134Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08134Specified() As Boolean
        Get
            Return Me.q063B08134FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08134FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0813-5")>
    Public Property Q063B08135() As Decimal
        Get
            ' Returns the number for Q063-B0813-5. Callers reading it directly should check
            ' Q063B08135Specified to avoid treating a missing answer as 0.
            Return Me.q063B08135Field
        End Get
        Set(ByVal value As Decimal)
            ' No rounding is applied, so a value like 0.3333333333 is written with every digit it
            ' holds.
            Me.q063B08135Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08135Specified() As Boolean
        Get
            Return Me.q063B08135FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08135FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0813-6")>
    Public Property Q063B08136() As Decimal
        Get
            ' Returns the Q063-B0813-6 value as last stored.
            Return Me.q063B08136Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the number for Q063-B0813-6. The element still appears only when
            ' Q063B08136Specified is True.
            Me.q063B08136Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08136Specified() As Boolean
        Get
            Return Me.q063B08136FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Both flag states are independent of the number, so the combination of True and 0 is
            ' valid and serializes as a zero.
            Me.q063B08136FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0813-7")>
    Public Property Q063B08137() As Decimal
        Get
            Return Me.q063B08137Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08137Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08137Specified() As Boolean
        Get
            Return Me.q063B08137FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08137FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0813-8")>
    Public Property Q063B08138() As Decimal
        Get
            ' Returns the Q063-B0813-8 value.
            Return Me.q063B08138Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08138Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08138Specified() As Boolean
        Get
            Return Me.q063B08138FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' XmlSerializer sets this flag to True when it reads Q063-B0813-8.
            Me.q063B08138FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0813-9")>
    Public Property Q063B08139() As Decimal
        Get
            Return Me.q063B08139Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08139Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08139Specified() As Boolean
        Get
            Return Me.q063B08139FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08139FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0813-10")>
    Public Property Q063B081310() As Decimal
        Get
            ' Two-digit suffixes such as -10 continue the same pattern, and Q063-B0813-10 maps to
            ' the property Q063B081310.
            Return Me.q063B081310Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B081310Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081310Specified() As Boolean
        Get
            Return Me.q063B081310FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting False removes Q063-B0813-10 from the next serialized output.
            Me.q063B081310FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0813-11")>
    Public Property Q063B081311() As Decimal
        Get
            Return Me.q063B081311Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B081311Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081311Specified() As Boolean
        Get
            Return Me.q063B081311FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B081311FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0813-12")>
    Public Property Q063B081312() As Decimal
        Get
            ' Returns the Q063-B0813-12 answer.
            Return Me.q063B081312Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B081312Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081312Specified() As Boolean
        Get
            Return Me.q063B081312FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B081312FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0813-13")>
    Public Property Q063B081313() As Decimal
        Get
            Return Me.q063B081313Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B081313Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081313Specified() As Boolean
        Get
            Return Me.q063B081313FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The flag decides whether Q063-B0813-13 is written.
            Me.q063B081313FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0813-14")>
    Public Property Q063B081314() As Decimal
        Get
            Return Me.q063B081314Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B081314Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081314Specified() As Boolean
        Get
            Return Me.q063B081314FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B081314FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0813-15")>
    Public Property Q063B081315() As Decimal
        Get
            ' Q063-B0813-15 closes the B0813 group. Its getter and setter behave like every other
            ' decimal in this class.
            Return Me.q063B081315Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B081315Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081315Specified() As Boolean
        Get
            Return Me.q063B081315FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B081315FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0814-1")>
    Public Property Q063B08141() As Decimal
        Get
            ' Q063-B0814-1 opens the B0814 group. It is absent from output until
            ' Q063B08141Specified is True.
            Return Me.q063B08141Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores without validation. A caller-side limit has to be applied before this point.
            Me.q063B08141Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08141Specified() As Boolean
        Get
            Return Me.q063B08141FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08141FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0814-2")>
    Public Property Q063B08142() As Decimal
        Get
            Return Me.q063B08142Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08142Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08142Specified() As Boolean
        Get
            ' A False value after reading means Q063-B0814-2 was missing, not that it was zero.
            Return Me.q063B08142FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08142FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0814-3")>
    Public Property Q063B08143() As Decimal
        Get
            Return Me.q063B08143Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08143Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08143Specified() As Boolean
        Get
            Return Me.q063B08143FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08143FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0814-4")>
    Public Property Q063B08144() As Decimal
        Get
            Return Me.q063B08144Field
        End Get
        Set(ByVal value As Decimal)
            ' Any Decimal is kept exactly, with its scale, until serialization formats it.
            Me.q063B08144Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08144Specified() As Boolean
        Get
            Return Me.q063B08144FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08144FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0814-5")>
    Public Property Q063B08145() As Decimal
        Get
            Return Me.q063B08145Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08145Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08145Specified() As Boolean
        Get
            ' The flag alone controls whether Q063-B0814-5 appears.
            Return Me.q063B08145FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08145FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0814-6")>
    Public Property Q063B08146() As Decimal
        Get
            Return Me.q063B08146Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08146Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08146Specified() As Boolean
        Get
            Return Me.q063B08146FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08146FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0814-7")>
    Public Property Q063B08147() As Decimal
        Get
            Return Me.q063B08147Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08147Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08147Specified() As Boolean
        Get
            Return Me.q063B08147FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08147FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0814-8")>
    Public Property Q063B08148() As Decimal
        Get
            Return Me.q063B08148Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the Q063-B0814-8 value and leaves its flag alone.
            Me.q063B08148Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08148Specified() As Boolean
        Get
            Return Me.q063B08148FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08148FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0814-9")>
    Public Property Q063B08149() As Decimal
        Get
            Return Me.q063B08149Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08149Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08149Specified() As Boolean
        Get
            Return Me.q063B08149FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08149FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0814-10")>
    Public Property Q063B081410() As Decimal
        Get
            ' Returns the Q063-B0814-10 number, which is 0 if it was never set.
            Return Me.q063B081410Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B081410Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081410Specified() As Boolean
        Get
            Return Me.q063B081410FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B081410FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0814-11")>
    Public Property Q063B081411() As Decimal
        Get
            Return Me.q063B081411Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B081411Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081411Specified() As Boolean
        Get
            Return Me.q063B081411FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B081411FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0814-12")>
    Public Property Q063B081412() As Decimal
        Get
            Return Me.q063B081412Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B081412Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081412Specified() As Boolean
        Get
            Return Me.q063B081412FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Clearing the flag hides Q063-B0814-12 but keeps the number.
            Me.q063B081412FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0814-13")>
    Public Property Q063B081413() As Decimal
        Get
            Return Me.q063B081413Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B081413Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081413Specified() As Boolean
        Get
            Return Me.q063B081413FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B081413FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0814-14")>
    Public Property Q063B081414() As Decimal
        Get
            Return Me.q063B081414Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B081414Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081414Specified() As Boolean
        Get
            Return Me.q063B081414FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B081414FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0814-15")>
    Public Property Q063B081415() As Decimal
        Get
            ' Q063-B0814-15 ends the B0814 group.
            Return Me.q063B081415Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B081415Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081415Specified() As Boolean
        Get
            Return Me.q063B081415FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B081415FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0815-1")>
    Public Property Q063B08151() As Decimal
        Get
            ' Q063-B0815-1 starts the B0815 group. Absent elements read back as 0 with a False
            ' flag.
            Return Me.q063B08151Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08151Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08151Specified() As Boolean
        Get
            Return Me.q063B08151FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08151FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0815-2")>
    Public Property Q063B08152() As Decimal
        Get
            Return Me.q063B08152Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08152Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08152Specified() As Boolean
        Get
            Return Me.q063B08152FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' XmlSerializer sets this flag to True on reading Q063-B0815-2.
            Me.q063B08152FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0815-3")>
    Public Property Q063B08153() As Decimal
        Get
            Return Me.q063B08153Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08153Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08153Specified() As Boolean
        Get
            Return Me.q063B08153FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08153FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0815-4")>
    Public Property Q063B08154() As Decimal
        Get
            Return Me.q063B08154Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08154Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08154Specified() As Boolean
        Get
            Return Me.q063B08154FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08154FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0815-5")>
    Public Property Q063B08155() As Decimal
        Get
            Return Me.q063B08155Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter stores Q063-B0815-5 only. Output also needs Q063B08155Specified set to
            ' True.
            Me.q063B08155Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08155Specified() As Boolean
        Get
            Return Me.q063B08155FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08155FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0815-6")>
    Public Property Q063B08156() As Decimal
        Get
            Return Me.q063B08156Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08156Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08156Specified() As Boolean
        Get
            Return Me.q063B08156FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08156FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0815-7")>
    Public Property Q063B08157() As Decimal
        Get
            Return Me.q063B08157Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08157Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08157Specified() As Boolean
        Get
            Return Me.q063B08157FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08157FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0815-8")>
    Public Property Q063B08158() As Decimal
        Get
            Return Me.q063B08158Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08158Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08158Specified() As Boolean
        Get
            ' A True value here with a default number emits <Q063-B0815-8>0</Q063-B0815-8>.
            Return Me.q063B08158FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08158FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0815-9")>
    Public Property Q063B08159() As Decimal
        Get
            Return Me.q063B08159Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08159Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08159Specified() As Boolean
        Get
            Return Me.q063B08159FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08159FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0815-10")>
    Public Property Q063B081510() As Decimal
        Get
            Return Me.q063B081510Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B081510Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081510Specified() As Boolean
        Get
            Return Me.q063B081510FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B081510FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0815-11")>
    Public Property Q063B081511() As Decimal
        Get
            Return Me.q063B081511Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores Q063-B0815-11 exactly as given.
            Me.q063B081511Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081511Specified() As Boolean
        Get
            Return Me.q063B081511FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B081511FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0815-12")>
    Public Property Q063B081512() As Decimal
        Get
            Return Me.q063B081512Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B081512Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081512Specified() As Boolean
        Get
            Return Me.q063B081512FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B081512FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0815-13")>
    Public Property Q063B081513() As Decimal
        Get
            Return Me.q063B081513Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B081513Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081513Specified() As Boolean
        Get
            Return Me.q063B081513FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B081513FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0815-14")>
    Public Property Q063B081514() As Decimal
        Get
            Return Me.q063B081514Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B081514Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081514Specified() As Boolean
        Get
            Return Me.q063B081514FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B081514FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0815-15")>
    Public Property Q063B081515() As Decimal
        Get
            ' Q063-B0815-15 closes the B0815 group.
            Return Me.q063B081515Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B081515Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081515Specified() As Boolean
        Get
            Return Me.q063B081515FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B081515FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0816-1")>
    Public Property Q063B08161() As Decimal
        Get
            ' Q063-B0816-1 opens the B0816 group. Check Q063B08161Specified before reading.
            Return Me.q063B08161Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08161Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08161Specified() As Boolean
        Get
            Return Me.q063B08161FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08161FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0816-2")>
    Public Property Q063B08162() As Decimal
        Get
            Return Me.q063B08162Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08162Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08162Specified() As Boolean
        Get
            Return Me.q063B08162FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08162FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0816-3")>
    Public Property Q063B08163() As Decimal
        Get
            Return Me.q063B08163Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08163Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08163Specified() As Boolean
        Get
            Return Me.q063B08163FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The flag governs only Q063-B0816-3 and is not written itself.
            Me.q063B08163FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0816-4")>
    Public Property Q063B08164() As Decimal
        Get
            Return Me.q063B08164Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08164Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08164Specified() As Boolean
        Get
            Return Me.q063B08164FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08164FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0816-5")>
    Public Property Q063B08165() As Decimal
        Get
            Return Me.q063B08165Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08165Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08165Specified() As Boolean
        Get
            Return Me.q063B08165FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08165FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0816-6")>
    Public Property Q063B08166() As Decimal
        Get
            Return Me.q063B08166Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08166Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08166Specified() As Boolean
        Get
            Return Me.q063B08166FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08166FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0816-7")>
    Public Property Q063B08167() As Decimal
        Get
            ' Returns the Q063-B0816-7 value.
            Return Me.q063B08167Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08167Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08167Specified() As Boolean
        Get
            Return Me.q063B08167FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08167FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0816-8")>
    Public Property Q063B08168() As Decimal
        Get
            Return Me.q063B08168Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08168Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08168Specified() As Boolean
        Get
            Return Me.q063B08168FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08168FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0816-9")>
    Public Property Q063B08169() As Decimal
        Get
            Return Me.q063B08169Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08169Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08169Specified() As Boolean
        Get
            Return Me.q063B08169FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08169FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0816-10")>
    Public Property Q063B081610() As Decimal
        Get
            Return Me.q063B081610Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B081610Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081610Specified() As Boolean
        Get
            Return Me.q063B081610FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' False leaves Q063-B0816-10 out of the output.
            Me.q063B081610FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0816-11")>
    Public Property Q063B081611() As Decimal
        Get
            Return Me.q063B081611Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B081611Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081611Specified() As Boolean
        Get
            Return Me.q063B081611FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B081611FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0816-12")>
    Public Property Q063B081612() As Decimal
        Get
            Return Me.q063B081612Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B081612Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081612Specified() As Boolean
        Get
            Return Me.q063B081612FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B081612FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0816-13")>
    Public Property Q063B081613() As Decimal
        Get
            Return Me.q063B081613Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B081613Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081613Specified() As Boolean
        Get
            Return Me.q063B081613FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B081613FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0816-14")>
    Public Property Q063B081614() As Decimal
        Get
            Return Me.q063B081614Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B081614Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081614Specified() As Boolean
        Get
            Return Me.q063B081614FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B081614FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0816-15")>
    Public Property Q063B081615() As Decimal
        Get
            ' Q063-B0816-15 ends the B0816 group.
            Return Me.q063B081615Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B081615Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B081615Specified() As Boolean
        Get
            Return Me.q063B081615FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B081615FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0817-1")>
    Public Property Q063B08171() As Decimal
        Get
            ' Q063-B0817-1 starts the B0817 group. It follows the same number-plus-flag handling.
            Return Me.q063B08171Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08171Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08171Specified() As Boolean
        Get
            Return Me.q063B08171FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08171FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0817-2")>
    Public Property Q063B08172() As Decimal
        Get
            Return Me.q063B08172Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08172Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08172Specified() As Boolean
        Get
            Return Me.q063B08172FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08172FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0817-3")>
    Public Property Q063B08173() As Decimal
        Get
            Return Me.q063B08173Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08173Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08173Specified() As Boolean
        Get
            Return Me.q063B08173FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' True here makes Q063-B0817-3 appear even when its value is 0.
            Me.q063B08173FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0817-4")>
    Public Property Q063B08174() As Decimal
        Get
            Return Me.q063B08174Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08174Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08174Specified() As Boolean
        Get
            Return Me.q063B08174FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08174FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0817-5")>
    Public Property Q063B08175() As Decimal
        Get
            Return Me.q063B08175Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08175Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08175Specified() As Boolean
        Get
            Return Me.q063B08175FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08175FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0817-6")>
    Public Property Q063B08176() As Decimal
        Get
            ' Returns the Q063-B0817-6 value.
            Return Me.q063B08176Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08176Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08176Specified() As Boolean
        Get
            Return Me.q063B08176FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08176FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0817-7")>
    Public Property Q063B08177() As Decimal
        Get
            Return Me.q063B08177Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08177Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08177Specified() As Boolean
        Get
            Return Me.q063B08177FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08177FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0817-8")>
    Public Property Q063B08178() As Decimal
        Get
            Return Me.q063B08178Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08178Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08178Specified() As Boolean
        Get
            Return Me.q063B08178FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' XmlSerializer sets this flag to True when Q063-B0817-8 is read.
            Me.q063B08178FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0817-9")>
    Public Property Q063B08179() As Decimal
        Get
            ' Returns the stored Q063-B0817-9 value, whose element name is set by the attribute
            ' above.
            Return Me.q063B08179Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the Q063-B0817-9 number exactly as given, with its scale kept and no range
            ' check.
            Me.q063B08179Field = value
        End Set
    End Property

End Class
