' Holds a flat block of optional numeric values that XmlSerializer maps to and from XML elements
' whose hyphenated names, such as Q062-B0646-1, are fixed by the attributes. Fourteen four-element
' groups, Q062-B0646 through Q062-B0659, use Long at positions 1 and 3 and Decimal at positions 2
' and 4. Fifteen Q063-B0801 and six Q063-B0802 Decimal elements follow. Value properties are
' paired with an XmlIgnore'd Boolean ending in Specified, which the serializer reads to decide
' whether to write the element and sets when it reads one. Neither setter touches the other, so
' callers set the value and its flag together.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization


Partial Public Class AnexoBType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0646-1")>  _
    Public Property Q062B06461() As Long
        Get
            ' Returns the Long field as stored. When the element was absent from the input, the
            ' field keeps its default of 0, so a 0 here cannot tell an explicit zero from a
            ' missing element; Q062B06461Specified makes that distinction.
            Return Me.q062B06461Field
        End Get
        Set
            ' Stores the value without changing q062B06461FieldSpecified. Setting 42 alone leaves
            ' the flag False, so XmlSerializer writes no Q062-B0646-1 element and the 42 does not
            ' survive a write and read; set Q062B06461Specified to True as well.
            Me.q062B06461Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06461Specified() As Boolean
        Get
            ' XmlSerializer calls this getter while writing. True emits the Q062-B0646-1 element;
            ' False omits it entirely rather than writing an empty or zero element. XmlIgnore
            ' keeps the flag itself out of the XML.
            Return Me.q062B06461FieldSpecified
        End Get
        Set
            ' The serializer sets this to True when it reads a Q062-B0646-1 element, so after
            ' deserialization it shows whether the input carried that element. Setting it to False
            ' later hides the stored value from the next write but does not clear the value.
            Me.q062B06461FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0646-2")>  _
    Public Property Q062B06462() As Decimal
        Get
            ' Decimal keeps the scale it was given. A value read as 150.50 comes back as 150.50
            ' and is written again with the trailing zero; 150.5 and 150.50 compare equal but
            ' format differently.
            Return Me.q062B06462Field
        End Get
        Set
            ' Under Option Strict Off, a String or Double assigned here is converted implicitly.
            ' String text is parsed with the current culture's rules, and text that does not parse
            ' throws InvalidCastException at the assignment.
            Me.q062B06462Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06462Specified() As Boolean
        Get
            ' Gates the Q062-B0646-2 element. A Decimal 0 with this flag True is written as an
            ' element containing 0; with the flag False, nothing is written for it.
            Return Me.q062B06462FieldSpecified
        End Get
        Set
            ' Kept apart from the value so that an explicit zero and an absent element stay
            ' distinguishable. After reading input without Q062-B0646-2, this stays False and the
            ' value stays 0.
            Me.q062B06462FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0646-3")>  _
    Public Property Q062B06463() As Long
        Get
            ' Long covers -9223372036854775808 to 9223372036854775807. Input text outside that
            ' range, or with a fractional part such as 3.5, makes deserialization of the whole
            ' document fail instead of truncating.
            Return Me.q062B06463Field
        End Get
        Set
            ' With Option Strict Off, a Decimal or Double assigned here is narrowed implicitly
            ' with banker's rounding: 2.5 stores 2 and 3.5 stores 4. A value beyond the Long range
            ' throws OverflowException.
            Me.q062B06463Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06463Specified() As Boolean
        Get
            ' Gates Q062-B0646-3 on write. Every pair is independent, so any mix of a group's four
            ' elements can be present; nothing here requires a group to be complete.
            Return Me.q062B06463FieldSpecified
        End Get
        Set
            ' Setting this to True while the value is still at its default makes the serializer
            ' write an explicit 0 for Q062-B0646-3.
            Me.q062B06463FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0646-4")>  _
    Public Property Q062B06464() As Decimal
        Get
            ' Returns a copy, since Decimal is a value type. The serializer formats it with the
            ' invariant culture, so 1234.56 is written with a dot separator whatever the machine's
            ' regional settings.
            Return Me.q062B06464Field
        End Get
        Set
            ' Decimal holds about 28 to 29 significant digits and has no NaN or infinity, so any
            ' assigned value can be written. Reading text such as INF, or a magnitude above about
            ' 7.9E28, fails deserialization.
            Me.q062B06464Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06464Specified() As Boolean
        Get
            ' Controls output of Q062-B0646-4, which closes the first four-element group. Groups
            ' Q062-B0647 through Q062-B0659 repeat the same value and flag pattern with the same
            ' Long, Decimal, Long, Decimal types.
            Return Me.q062B06464FieldSpecified
        End Get
        Set
            ' Clearing this after a read drops Q062-B0646-4 from the next write while the Decimal
            ' stays in memory.
            Me.q062B06464FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0647-1")>  _
    Public Property Q062B06471() As Long
        Get
            ' The XML name comes from the attribute, not the property. Renaming Q062B06471 leaves
            ' the element Q062-B0647-1 unchanged, while editing the attribute string changes both
            ' what is written and which input element is matched.
            Return Me.q062B06471Field
        End Get
        Set
            ' Element names match exactly and case-sensitively. An input element spelled
            ' q062-b0647-1 is treated as unknown and skipped, leaving this field at 0 and its flag
            ' False.
            Me.q062B06471Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06471Specified() As Boolean
        Get
            ' False on write means the element is omitted. A reader that parses the XML then sees
            ' no Q062-B0647-1 at all, not a zero.
            Return Me.q062B06471FieldSpecified
        End Get
        Set
            ' To copy this value between instances with the same result on write, copy both the
            ' value and this flag; copying only the value gives an instance that writes nothing
            ' for Q062-B0647-1.
            Me.q062B06471FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0647-2")>  _
    Public Property Q062B06472() As Decimal
        Get
            ' A negative amount such as -45.10 is kept with its sign and scale and written as
            ' -45.10.
            Return Me.q062B06472Field
        End Get
        Set
            ' An Integer or Long assigned here widens to Decimal without loss, so 7 becomes 7 and
            ' is written without a fractional part.
            Me.q062B06472Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06472Specified() As Boolean
        Get
            Return Me.q062B06472FieldSpecified
        End Get
        Set
            Me.q062B06472FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0647-3")>  _
    Public Property Q062B06473() As Long
        Get
            ' Position 3 of each group is Long like position 1, so it accepts only whole numbers
            ' from the XML. Text such as 12.0 fails to parse rather than being read as 12.
            Return Me.q062B06473Field
        End Get
        Set
            ' An implicit conversion from a String such as "12" succeeds and stores 12 under
            ' Option Strict Off; "12,5" either throws or converts through culture-dependent
            ' Decimal parsing and then rounds, depending on the machine's culture settings.
            Me.q062B06473Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06473Specified() As Boolean
        Get
            Return Me.q062B06473FieldSpecified
        End Get
        Set
            Me.q062B06473FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0647-4")>  _
    Public Property Q062B06474() As Decimal
        Get
            ' Position 4 of the Q062-B0647 group is Decimal; it reads and writes like position 2.
            Return Me.q062B06474Field
        End Get
        Set
            Me.q062B06474Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06474Specified() As Boolean
        Get
            Return Me.q062B06474FieldSpecified
        End Get
        Set
            Me.q062B06474FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0648-1")>  _
    Public Property Q062B06481() As Long
        Get
            ' Returns the Long for Q062-B0648-1. The field starts at 0 for a new instance, before
            ' any assignment or read.
            Return Me.q062B06481Field
        End Get
        Set
            Me.q062B06481Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06481Specified() As Boolean
        Get
            ' Checked by the serializer each time an instance is written, so toggling this between
            ' two writes of the same object changes whether Q062-B0648-1 appears.
            Return Me.q062B06481FieldSpecified
        End Get
        Set
            Me.q062B06481FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0648-2")>  _
    Public Property Q062B06482() As Decimal
        Get
            ' Returns the Decimal for Q062-B0648-2. 0.1 plus 0.2 gives exactly 0.3 in Decimal, so
            ' sums built from these values keep exact cents.
            Return Me.q062B06482Field
        End Get
        Set
            Me.q062B06482Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06482Specified() As Boolean
        Get
            Return Me.q062B06482FieldSpecified
        End Get
        Set
            Me.q062B06482FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0648-3")>  _
    Public Property Q062B06483() As Long
        Get
            ' Returns the Long for Q062-B0648-3. Leading zeros in input such as 007 parse to 7 and
            ' are written back as 7.
            Return Me.q062B06483Field
        End Get
        Set
            Me.q062B06483Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06483Specified() As Boolean
        Get
            Return Me.q062B06483FieldSpecified
        End Get
        Set
            Me.q062B06483FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0648-4")>  _
    Public Property Q062B06484() As Decimal
        Get
            ' Returns the Decimal for Q062-B0648-4, as read or as last assigned.
            Return Me.q062B06484Field
        End Get
        Set
            Me.q062B06484Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06484Specified() As Boolean
        Get
            ' Gates Q062-B0648-4. A True flag with value 0.00 writes 0.00, because Decimal keeps
            ' the two-digit scale.
            Return Me.q062B06484FieldSpecified
        End Get
        Set
            Me.q062B06484FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0649-1")>  _
    Public Property Q062B06491() As Long
        Get
            ' Returns the Long for Q062-B0649-1, the first position of the Q062-B0649 group.
            Return Me.q062B06491Field
        End Get
        Set
            Me.q062B06491Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06491Specified() As Boolean
        Get
            ' After a read, this is False exactly when Q062-B0649-1 was absent, which lets callers
            ' separate unanswered items from zero answers.
            Return Me.q062B06491FieldSpecified
        End Get
        Set
            Me.q062B06491FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0649-2")>  _
    Public Property Q062B06492() As Decimal
        Get
            ' Returns the Decimal for Q062-B0649-2. Input written in exponent form, such as 1E2,
            ' is rejected by the XML Decimal format, so only plain digits with an optional sign
            ' and point are read.
            Return Me.q062B06492Field
        End Get
        Set
            Me.q062B06492Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06492Specified() As Boolean
        Get
            Return Me.q062B06492FieldSpecified
        End Get
        Set
            Me.q062B06492FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0649-3")>  _
    Public Property Q062B06493() As Long
        Get
            ' Returns the Long for Q062-B0649-3. An empty element, with no text between the tags,
            ' does not parse as a Long and fails the read.
            Return Me.q062B06493Field
        End Get
        Set
            Me.q062B06493Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06493Specified() As Boolean
        Get
            Return Me.q062B06493FieldSpecified
        End Get
        Set
            Me.q062B06493FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0649-4")>  _
    Public Property Q062B06494() As Decimal
        Get
            ' Returns the Decimal for Q062-B0649-4 unchanged; no rounding to a fixed number of
            ' places is applied.
            Return Me.q062B06494Field
        End Get
        Set
            Me.q062B06494Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06494Specified() As Boolean
        Get
            Return Me.q062B06494FieldSpecified
        End Get
        Set
            Me.q062B06494FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0650-1")>  _
    Public Property Q062B06501() As Long
        Get
            ' Returns the Long for Q062-B0650-1, which starts the Q062-B0650 group.
            Return Me.q062B06501Field
        End Get
        Set
            Me.q062B06501Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06501Specified() As Boolean
        Get
            Return Me.q062B06501FieldSpecified
        End Get
        Set
            ' Setting True here without assigning a value writes Q062-B0650-1 as 0; this is the
            ' only way to emit an explicit zero.
            Me.q062B06501FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0650-2")>  _
    Public Property Q062B06502() As Decimal
        Get
            ' Returns the Decimal for Q062-B0650-2. A value such as 99999999.99 fits easily within
            ' Decimal's range and is written digit for digit.
            Return Me.q062B06502Field
        End Get
        Set
            Me.q062B06502Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06502Specified() As Boolean
        Get
            Return Me.q062B06502FieldSpecified
        End Get
        Set
            Me.q062B06502FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0650-3")>  _
    Public Property Q062B06503() As Long
        Get
            Return Me.q062B06503Field
        End Get
        Set
            ' Stores a whole number for Q062-B0650-3. A negative value such as -3 is written with
            ' its minus sign, because Long has no non-negative restriction.
            Me.q062B06503Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06503Specified() As Boolean
        Get
            Return Me.q062B06503FieldSpecified
        End Get
        Set
            Me.q062B06503FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0650-4")>  _
    Public Property Q062B06504() As Decimal
        Get
            ' Returns the Decimal for Q062-B0650-4, the last position of the Q062-B0650 group.
            Return Me.q062B06504Field
        End Get
        Set
            Me.q062B06504Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06504Specified() As Boolean
        Get
            Return Me.q062B06504FieldSpecified
        End Get
        Set
            Me.q062B06504FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0651-1")>  _
    Public Property Q062B06511() As Long
        Get
            ' Returns the Long for Q062-B0651-1.
            Return Me.q062B06511Field
        End Get
        Set
            Me.q062B06511Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06511Specified() As Boolean
        Get
            Return Me.q062B06511FieldSpecified
        End Get
        Set
            ' Set by the serializer only when Q062-B0651-1 is present. An instance created in code
            ' starts with this flag False, whatever value is assigned.
            Me.q062B06511FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0651-2")>  _
    Public Property Q062B06512() As Decimal
        Get
            ' Returns the Decimal for Q062-B0651-2. Whitespace around the number in the element
            ' text is tolerated when it is read.
            Return Me.q062B06512Field
        End Get
        Set
            Me.q062B06512Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06512Specified() As Boolean
        Get
            Return Me.q062B06512FieldSpecified
        End Get
        Set
            Me.q062B06512FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0651-3")>  _
    Public Property Q062B06513() As Long
        Get
            ' Returns the Long for Q062-B0651-3. A positive value written as +5 in the input
            ' parses to 5 and is written back without the plus sign.
            Return Me.q062B06513Field
        End Get
        Set
            Me.q062B06513Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06513Specified() As Boolean
        Get
            Return Me.q062B06513FieldSpecified
        End Get
        Set
            Me.q062B06513FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0651-4")>  _
    Public Property Q062B06514() As Decimal
        Get
            ' Returns the Decimal for Q062-B0651-4.
            Return Me.q062B06514Field
        End Get
        Set
            Me.q062B06514Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06514Specified() As Boolean
        Get
            Return Me.q062B06514FieldSpecified
        End Get
        Set
            Me.q062B06514FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0652-1")>  _
    Public Property Q062B06521() As Long
        Get
            ' Returns the Long for Q062-B0652-1, the first position of the Q062-B0652 group.
            Return Me.q062B06521Field
        End Get
        Set
            Me.q062B06521Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06521Specified() As Boolean
        Get
            Return Me.q062B06521FieldSpecified
        End Get
        Set
            ' Flag for Q062-B0652-1; if the input repeats this element, the value from the last
            ' occurrence read ends up in the field and this flag stays True.
            Me.q062B06521FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0652-2")>  _
    Public Property Q062B06522() As Decimal
        Get
            ' Returns the Decimal for Q062-B0652-2. Scale is kept, so 10.000 reads and writes with
            ' three places.
            Return Me.q062B06522Field
        End Get
        Set
            Me.q062B06522Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06522Specified() As Boolean
        Get
            Return Me.q062B06522FieldSpecified
        End Get
        Set
            Me.q062B06522FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0652-3")>  _
    Public Property Q062B06523() As Long
        Get
            ' Returns the Long for Q062-B0652-3.
            Return Me.q062B06523Field
        End Get
        Set
            Me.q062B06523Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06523Specified() As Boolean
        Get
            Return Me.q062B06523FieldSpecified
        End Get
        Set
            Me.q062B06523FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0652-4")>  _
    Public Property Q062B06524() As Decimal
        Get
            Return Me.q062B06524Field
        End Get
        Set
            ' Stores the Decimal for Q062-B0652-4; pair it with Q062B06524Specified so the element
            ' is written.
            Me.q062B06524Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06524Specified() As Boolean
        Get
            Return Me.q062B06524FieldSpecified
        End Get
        Set
            Me.q062B06524FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0653-1")>  _
    Public Property Q062B06531() As Long
        Get
            ' Returns the Long for Q062-B0653-1.
            Return Me.q062B06531Field
        End Get
        Set
            Me.q062B06531Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06531Specified() As Boolean
        Get
            Return Me.q062B06531FieldSpecified
        End Get
        Set
            ' Flag for Q062-B0653-1. Resetting an instance for reuse means clearing every flag,
            ' not only zeroing values, or stale elements are written again.
            Me.q062B06531FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0653-2")>  _
    Public Property Q062B06532() As Decimal
        Get
            ' Returns the Decimal for Q062-B0653-2.
            Return Me.q062B06532Field
        End Get
        Set
            Me.q062B06532Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06532Specified() As Boolean
        Get
            Return Me.q062B06532FieldSpecified
        End Get
        Set
            Me.q062B06532FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0653-3")>  _
    Public Property Q062B06533() As Long
        Get
            ' Returns the Long for Q062-B0653-3. A value like 3000000000 exceeds Integer but fits
            ' Long, so it reads and writes without overflow.
            Return Me.q062B06533Field
        End Get
        Set
            Me.q062B06533Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06533Specified() As Boolean
        Get
            Return Me.q062B06533FieldSpecified
        End Get
        Set
            Me.q062B06533FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0653-4")>  _
    Public Property Q062B06534() As Decimal
        Get
            ' Returns the Decimal for Q062-B0653-4.
            Return Me.q062B06534Field
        End Get
        Set
            Me.q062B06534Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06534Specified() As Boolean
        Get
            Return Me.q062B06534FieldSpecified
        End Get
        Set
            Me.q062B06534FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0654-1")>  _
    Public Property Q062B06541() As Long
        Get
            ' Returns the Long for Q062-B0654-1, the first position of the Q062-B0654 group.
            Return Me.q062B06541Field
        End Get
        Set
            Me.q062B06541Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06541Specified() As Boolean
        Get
            Return Me.q062B06541FieldSpecified
        End Get
        Set
            ' Flag for Q062-B0654-1, with the same read and write behaviour as the earlier groups'
            ' flags.
            Me.q062B06541FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0654-2")>  _
    Public Property Q062B06542() As Decimal
        Get
            ' Returns the Decimal for Q062-B0654-2.
            Return Me.q062B06542Field
        End Get
        Set
            Me.q062B06542Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06542Specified() As Boolean
        Get
            Return Me.q062B06542FieldSpecified
        End Get
        Set
            Me.q062B06542FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0654-3")>  _
    Public Property Q062B06543() As Long
        Get
            ' Returns the Long for Q062-B0654-3.
            Return Me.q062B06543Field
        End Get
        Set
            Me.q062B06543Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06543Specified() As Boolean
        Get
            Return Me.q062B06543FieldSpecified
        End Get
        Set
            Me.q062B06543FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0654-4")>  _
    Public Property Q062B06544() As Decimal
        Get
            ' Returns the Decimal for Q062-B0654-4.
            Return Me.q062B06544Field
        End Get
        Set
            Me.q062B06544Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06544Specified() As Boolean
        Get
            Return Me.q062B06544FieldSpecified
        End Get
        Set
            Me.q062B06544FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0655-1")>  _
    Public Property Q062B06551() As Long
        Get
            ' Returns the Long for Q062-B0655-1.
            Return Me.q062B06551Field
        End Get
        Set
            Me.q062B06551Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06551Specified() As Boolean
        Get
            Return Me.q062B06551FieldSpecified
        End Get
        Set
            Me.q062B06551FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0655-2")>  _
    Public Property Q062B06552() As Decimal
        Get
            ' Returns the Decimal for Q062-B0655-2. 2.5 stays 2.5 here; the banker's rounding seen
            ' on the Long properties does not apply to Decimal fields.
            Return Me.q062B06552Field
        End Get
        Set
            Me.q062B06552Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06552Specified() As Boolean
        Get
            Return Me.q062B06552FieldSpecified
        End Get
        Set
            Me.q062B06552FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0655-3")>  _
    Public Property Q062B06553() As Long
        Get
            ' Returns the Long for Q062-B0655-3.
            Return Me.q062B06553Field
        End Get
        Set
            Me.q062B06553Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06553Specified() As Boolean
        Get
            Return Me.q062B06553FieldSpecified
        End Get
        Set
            Me.q062B06553FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0655-4")>  _
    Public Property Q062B06554() As Decimal
        Get
            ' Returns the Decimal for Q062-B0655-4.
            Return Me.q062B06554Field
        End Get
        Set
            Me.q062B06554Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06554Specified() As Boolean
        Get
            Return Me.q062B06554FieldSpecified
        End Get
        Set
            Me.q062B06554FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0656-1")>  _
    Public Property Q062B06561() As Long
        Get
            ' Returns the Long for Q062-B0656-1.
            Return Me.q062B06561Field
        End Get
        Set
            Me.q062B06561Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06561Specified() As Boolean
        Get
            Return Me.q062B06561FieldSpecified
        End Get
        Set
            Me.q062B06561FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0656-2")>  _
    Public Property Q062B06562() As Decimal
        Get
            ' Returns the Decimal for Q062-B0656-2.
            Return Me.q062B06562Field
        End Get
        Set
            Me.q062B06562Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06562Specified() As Boolean
        Get
            Return Me.q062B06562FieldSpecified
        End Get
        Set
            Me.q062B06562FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0656-3")>  _
    Public Property Q062B06563() As Long
        Get
            ' Returns the Long for Q062-B0656-3.
            Return Me.q062B06563Field
        End Get
        Set
            Me.q062B06563Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06563Specified() As Boolean
        Get
            Return Me.q062B06563FieldSpecified
        End Get
        Set
            Me.q062B06563FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0656-4")>  _
    Public Property Q062B06564() As Decimal
        Get
            ' Returns the Decimal for Q062-B0656-4.
            Return Me.q062B06564Field
        End Get
        Set
            Me.q062B06564Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06564Specified() As Boolean
        Get
            Return Me.q062B06564FieldSpecified
        End Get
        Set
            Me.q062B06564FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0657-1")>  _
    Public Property Q062B06571() As Long
        Get
            ' Returns the Long for Q062-B0657-1.
            Return Me.q062B06571Field
        End Get
        Set
            Me.q062B06571Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06571Specified() As Boolean
        Get
            Return Me.q062B06571FieldSpecified
        End Get
        Set
            Me.q062B06571FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0657-2")>  _
    Public Property Q062B06572() As Decimal
        Get
            ' Returns the Decimal for Q062-B0657-2.
            Return Me.q062B06572Field
        End Get
        Set
            Me.q062B06572Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06572Specified() As Boolean
        Get
            Return Me.q062B06572FieldSpecified
        End Get
        Set
            Me.q062B06572FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0657-3")>  _
    Public Property Q062B06573() As Long
        Get
            ' Returns the Long for Q062-B0657-3.
            Return Me.q062B06573Field
        End Get
        Set
            Me.q062B06573Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06573Specified() As Boolean
        Get
            Return Me.q062B06573FieldSpecified
        End Get
        Set
            Me.q062B06573FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0657-4")>  _
    Public Property Q062B06574() As Decimal
        Get
            ' Returns the Decimal for Q062-B0657-4.
            Return Me.q062B06574Field
        End Get
        Set
            Me.q062B06574Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06574Specified() As Boolean
        Get
            Return Me.q062B06574FieldSpecified
        End Get
        Set
            Me.q062B06574FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0658-1")>  _
    Public Property Q062B06581() As Long
        Get
            ' Returns the Long for Q062-B0658-1.
            Return Me.q062B06581Field
        End Get
        Set
            Me.q062B06581Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06581Specified() As Boolean
        Get
            Return Me.q062B06581FieldSpecified
        End Get
        Set
            Me.q062B06581FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0658-2")>  _
    Public Property Q062B06582() As Decimal
        Get
            ' Returns the Decimal for Q062-B0658-2.
            Return Me.q062B06582Field
        End Get
        Set
            Me.q062B06582Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06582Specified() As Boolean
        Get
            Return Me.q062B06582FieldSpecified
        End Get
        Set
            Me.q062B06582FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0658-3")>  _
    Public Property Q062B06583() As Long
        Get
            ' Returns the Long for Q062-B0658-3.
            Return Me.q062B06583Field
        End Get
        Set
            Me.q062B06583Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06583Specified() As Boolean
        Get
            Return Me.q062B06583FieldSpecified
        End Get
        Set
            Me.q062B06583FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0658-4")>  _
    Public Property Q062B06584() As Decimal
        Get
            ' Returns the Decimal for Q062-B0658-4.
            Return Me.q062B06584Field
        End Get
        Set
            Me.q062B06584Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06584Specified() As Boolean
        Get
            Return Me.q062B06584FieldSpecified
        End Get
        Set
            Me.q062B06584FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0659-1")>  _
    Public Property Q062B06591() As Long
        Get
            ' Returns the Long for Q062-B0659-1, the first position of Q062-B0659, the last of the
            ' mixed Long and Decimal groups.
            Return Me.q062B06591Field
        End Get
        Set
            Me.q062B06591Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06591Specified() As Boolean
        Get
            Return Me.q062B06591FieldSpecified
        End Get
        Set
            Me.q062B06591FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0659-2")>  _
    Public Property Q062B06592() As Decimal
        Get
            ' Returns the Decimal for Q062-B0659-2.
            Return Me.q062B06592Field
        End Get
        Set
            Me.q062B06592Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06592Specified() As Boolean
        Get
            Return Me.q062B06592FieldSpecified
        End Get
        Set
            Me.q062B06592FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0659-3")>  _
    Public Property Q062B06593() As Long
        Get
            ' Returns the Long for Q062-B0659-3, the last Long-typed element in this block.
            Return Me.q062B06593Field
        End Get
        Set
            Me.q062B06593Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06593Specified() As Boolean
        Get
            Return Me.q062B06593FieldSpecified
        End Get
        Set
            Me.q062B06593FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0659-4")>  _
    Public Property Q062B06594() As Decimal
        Get
            ' Returns the Decimal for Q062-B0659-4.
            Return Me.q062B06594Field
        End Get
        Set
            Me.q062B06594Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06594Specified() As Boolean
        Get
            Return Me.q062B06594FieldSpecified
        End Get
        Set
            ' Flag for Q062-B0659-4; this ends the repeating four-element groups.
            Me.q062B06594FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0801-1")>  _
    Public Property Q063B08011() As Decimal
        Get
            ' From here on every element is Decimal, including position 1 of Q063-B0801. Whole
            ' numbers are written as they were produced: Decimal.Parse("100") writes 100 and
            ' Decimal.Parse("100.00") writes 100.00.
            Return Me.q063B08011Field
        End Get
        Set
            ' Because this is Decimal rather than Long, an assigned 2.5 is stored as 2.5 with no
            ' rounding, unlike the Long positions of the Q062 groups.
            Me.q063B08011Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08011Specified() As Boolean
        Get
            ' Gates Q063-B0801-1 on write. The pairing works exactly as in the Q062 groups.
            Return Me.q063B08011FieldSpecified
        End Get
        Set
            ' Set True by the serializer when Q063-B0801-1 is read; set it yourself when filling
            ' the value in code.
            Me.q063B08011FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0801-2")>  _
    Public Property Q063B08012() As Decimal
        Get
            ' Returns the Decimal for Q063-B0801-2.
            Return Me.q063B08012Field
        End Get
        Set
            Me.q063B08012Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08012Specified() As Boolean
        Get
            Return Me.q063B08012FieldSpecified
        End Get
        Set
            Me.q063B08012FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0801-3")>  _
    Public Property Q063B08013() As Decimal
        Get
            ' Returns the Decimal for Q063-B0801-3.
            Return Me.q063B08013Field
        End Get
        Set
            Me.q063B08013Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08013Specified() As Boolean
        Get
            Return Me.q063B08013FieldSpecified
        End Get
        Set
            Me.q063B08013FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0801-4")>  _
    Public Property Q063B08014() As Decimal
        Get
            ' Returns the Decimal for Q063-B0801-4.
            Return Me.q063B08014Field
        End Get
        Set
            Me.q063B08014Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08014Specified() As Boolean
        Get
            Return Me.q063B08014FieldSpecified
        End Get
        Set
            Me.q063B08014FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0801-5")>  _
    Public Property Q063B08015() As Decimal
        Get
            ' Returns the Decimal for Q063-B0801-5.
            Return Me.q063B08015Field
        End Get
        Set
            Me.q063B08015Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08015Specified() As Boolean
        Get
            Return Me.q063B08015FieldSpecified
        End Get
        Set
            Me.q063B08015FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0801-6")>  _
    Public Property Q063B08016() As Decimal
        Get
            ' Returns the Decimal for Q063-B0801-6.
            Return Me.q063B08016Field
        End Get
        Set
            Me.q063B08016Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08016Specified() As Boolean
        Get
            Return Me.q063B08016FieldSpecified
        End Get
        Set
            Me.q063B08016FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0801-7")>  _
    Public Property Q063B08017() As Decimal
        Get
            ' Returns the Decimal for Q063-B0801-7.
            Return Me.q063B08017Field
        End Get
        Set
            Me.q063B08017Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08017Specified() As Boolean
        Get
            Return Me.q063B08017FieldSpecified
        End Get
        Set
            Me.q063B08017FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0801-8")>  _
    Public Property Q063B08018() As Decimal
        Get
            ' Returns the Decimal for Q063-B0801-8.
            Return Me.q063B08018Field
        End Get
        Set
            Me.q063B08018Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08018Specified() As Boolean
        Get
            Return Me.q063B08018FieldSpecified
        End Get
        Set
            Me.q063B08018FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0801-9")>  _
    Public Property Q063B08019() As Decimal
        Get
            ' Returns the Decimal for Q063-B0801-9, the last single-digit position of Q063-B0801.
            Return Me.q063B08019Field
        End Get
        Set
            Me.q063B08019Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08019Specified() As Boolean
        Get
            Return Me.q063B08019FieldSpecified
        End Get
        Set
            Me.q063B08019FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0801-10")>  _
    Public Property Q063B080110() As Decimal
        Get
            ' The property name Q063B080110 joins the parts without separators, so it differs from
            ' Q063B08011 only by a trailing 0. Identify elements by the attribute string,
            ' Q063-B0801-10, rather than by splitting the property name.
            Return Me.q063B080110Field
        End Get
        Set
            ' Stores the Decimal for Q063-B0801-10; set Q063B080110Specified as well for it to be
            ' written.
            Me.q063B080110Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B080110Specified() As Boolean
        Get
            Return Me.q063B080110FieldSpecified
        End Get
        Set
            Me.q063B080110FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0801-11")>  _
    Public Property Q063B080111() As Decimal
        Get
            ' Returns the Decimal for Q063-B0801-11.
            Return Me.q063B080111Field
        End Get
        Set
            Me.q063B080111Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B080111Specified() As Boolean
        Get
            Return Me.q063B080111FieldSpecified
        End Get
        Set
            Me.q063B080111FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0801-12")>  _
    Public Property Q063B080112() As Decimal
        Get
            ' Returns the Decimal for Q063-B0801-12.
            Return Me.q063B080112Field
        End Get
        Set
            Me.q063B080112Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B080112Specified() As Boolean
        Get
            Return Me.q063B080112FieldSpecified
        End Get
        Set
            Me.q063B080112FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0801-13")>  _
    Public Property Q063B080113() As Decimal
        Get
            ' Returns the Decimal for Q063-B0801-13.
            Return Me.q063B080113Field
        End Get
        Set
            Me.q063B080113Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B080113Specified() As Boolean
        Get
            Return Me.q063B080113FieldSpecified
        End Get
        Set
            Me.q063B080113FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0801-14")>  _
    Public Property Q063B080114() As Decimal
        Get
            ' Returns the Decimal for Q063-B0801-14.
            Return Me.q063B080114Field
        End Get
        Set
            Me.q063B080114Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B080114Specified() As Boolean
        Get
            Return Me.q063B080114FieldSpecified
        End Get
        Set
            Me.q063B080114FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0801-15")>  _
    Public Property Q063B080115() As Decimal
        Get
            ' Returns the Decimal for Q063-B0801-15, the highest position in Q063-B0801.
            Return Me.q063B080115Field
        End Get
        Set
            Me.q063B080115Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B080115Specified() As Boolean
        Get
            ' Flag for Q063-B0801-15; True writes the element even when the value is 0.
            Return Me.q063B080115FieldSpecified
        End Get
        Set
            Me.q063B080115FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0802-1")>  _
    Public Property Q063B08021() As Decimal
        Get
            ' Returns the Decimal for Q063-B0802-1, which starts the six-element Q063-B0802 run.
            Return Me.q063B08021Field
        End Get
        Set
            ' Stores the Decimal for Q063-B0802-1. A Double such as 0.1 assigned under Option
            ' Strict Off converts to Decimal 0.1, not to the Double's full binary expansion.
            Me.q063B08021Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08021Specified() As Boolean
        Get
            Return Me.q063B08021FieldSpecified
        End Get
        Set
            Me.q063B08021FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0802-2")>  _
    Public Property Q063B08022() As Decimal
        Get
            ' Returns the Decimal for Q063-B0802-2.
            Return Me.q063B08022Field
        End Get
        Set
            Me.q063B08022Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08022Specified() As Boolean
        Get
            Return Me.q063B08022FieldSpecified
        End Get
        Set
            Me.q063B08022FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0802-3")>  _
    Public Property Q063B08023() As Decimal
        Get
            ' Returns the Decimal for Q063-B0802-3.
            Return Me.q063B08023Field
        End Get
        Set
            Me.q063B08023Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08023Specified() As Boolean
        Get
            Return Me.q063B08023FieldSpecified
        End Get
        Set
            Me.q063B08023FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0802-4")>  _
    Public Property Q063B08024() As Decimal
        Get
            ' Returns the Decimal for Q063-B0802-4.
            Return Me.q063B08024Field
        End Get
        Set
            Me.q063B08024Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08024Specified() As Boolean
        Get
            Return Me.q063B08024FieldSpecified
        End Get
        Set
            Me.q063B08024FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0802-5")>  _
    Public Property Q063B08025() As Decimal
        Get
            ' Returns the Decimal for Q063-B0802-5.
            Return Me.q063B08025Field
        End Get
        Set
            Me.q063B08025Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08025Specified() As Boolean
        Get
            ' Flag for Q063-B0802-5; after a read it is False when that element was absent.
            Return Me.q063B08025FieldSpecified
        End Get
        Set
            Me.q063B08025FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0802-6")>  _
    Public Property Q063B08026() As Decimal
        Get
            ' Returns the Decimal for Q063-B0802-6, the last element in this block, as read or as
            ' last assigned.
            Return Me.q063B08026Field
        End Get
        Set
            ' Stores the Decimal for Q063-B0802-6. As with the others, an assignment from another
            ' numeric type or a String converts implicitly under Option Strict Off.
            Me.q063B08026Field = value
        End Set
    End Property
    
End Class
