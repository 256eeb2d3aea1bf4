' Holds a run of decimal amounts on AnexoASNCType for XmlSerializer, each bound through
' XmlElementAttribute to a hyphenated element name such as Q05A-0516A-A5827-3. Apart from the
' final Q05A0516AA58362soma, every amount is paired with an XmlIgnore'd Boolean ending in
' Specified, which XmlSerializer treats as the optional-element switch: on Serialize the element
' is written only when the flag is True, and on Deserialize the flag is set True when the element
' is present. Amount and flag live in separate backing fields, so assigning an amount never raises
' its flag; callers set both, in either order, before serializing. No arithmetic happens here:
' each -soma element is stored exactly as supplied and never reconciled with the other entries of
' its group.
Partial Public Class AnexoASNCType

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5826-3")>
    Public Property Q05A0516AA58263() As Decimal
        Get
            ' An absent Q05A-0516A-A5826-3 element leaves the Decimal default, so this returns 0
            ' either way; only Q05A0516AA58263Specified tells a missing element from an explicit
            ' zero.
            Return Me.q05A0516AA58263Field
        End Get
        Set(value As Decimal)
            ' VB is case-insensitive, so Value here is the setter's own value parameter. Storing
            ' it leaves the Specified flag untouched, so 150.25D assigned with the flag still
            ' False produces no Q05A-0516A-A5826-3 element on output.
            Me.q05A0516AA58263Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58263Specified() As Boolean
        Get
            ' XmlSerializer finds this flag through its Name plus Specified naming pattern;
            ' XmlIgnore keeps the Boolean itself from being written as an element of its own.
            Return Me.q05A0516AA58263FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this False suppresses Q05A-0516A-A5826-3 on Serialize even when the amount
            ' is non-zero, which is the only way in this class to omit a value that has been set.
            Me.q05A0516AA58263FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5826-4")>
    Public Property Q05A0516AA58264() As Decimal
        Get
            ' Deserialize fills this from the element text using invariant-culture decimal
            ' parsing, so the input must use a dot separator, for example 1234.56 rather than
            ' 1234,56; text that does not parse makes Deserialize throw.
            Return Me.q05A0516AA58264Field
        End Get
        Set(value As Decimal)
            ' Overwrites any earlier amount with no range or sign check; negative values such as
            ' -10.5D are kept and written as they are.
            Me.q05A0516AA58264Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58264Specified() As Boolean
        Get
            ' Reads True after deserializing a document that contains Q05A-0516A-A5826-4, even an
            ' empty-valued one would fail parsing before reaching here.
            Return Me.q05A0516AA58264FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing the flag does not reset the stored amount, so turning it back on later
            ' re-emits the previous value.
            Me.q05A0516AA58264FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5826-5")>
    Public Property Q05A0516AA58265() As Decimal
        Get
            ' Returns whatever was last stored or parsed for Q05A-0516A-A5826-5, with the full
            ' Decimal precision preserved rather than rounded.
            Return Me.q05A0516AA58265Field
        End Get
        Set(value As Decimal)
            ' Assigning here and flagging with Q05A0516AA58265Specified are independent steps; the
            ' order between them does not matter as long as both happen before Serialize.
            Me.q05A0516AA58265Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58265Specified() As Boolean
        Get
            ' False on a freshly constructed object, since Boolean fields start False, so nothing
            ' in this group is written until a caller opts in.
            Return Me.q05A0516AA58265FieldSpecified
        End Get
        Set(value As Boolean)
            ' Deserialize sets this to True itself when the element is read, so round-tripping a
            ' loaded document preserves which elements were present.
            Me.q05A0516AA58265FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5826-7-soma")>
    Public Property Q05A0516AA58267soma() As Decimal
        Get
            ' The -7-soma element follows the -3 to -5 entries of the A5826 group; this getter
            ' only hands back the stored value and never adds those entries up.
            Return Me.q05A0516AA58267somaField
        End Get
        Set(value As Decimal)
            ' A caller who wants this total consistent with Q05A0516AA58263 through
            ' Q05A0516AA58265 must compute and assign it; for 10, 20 and 30 nothing here produces
            ' 60 automatically.
            Me.q05A0516AA58267somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58267somaSpecified() As Boolean
        Get
            ' Governs only the -7-soma element; the flags of the individual A5826 entries are
            ' separate, so a group can be written with its total but without its parts, or the
            ' reverse.
            Return Me.q05A0516AA58267somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Like every flag here, it records presence, not validity: True with an amount of 0
            ' writes an explicit zero element.
            Me.q05A0516AA58267somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5827-1")>
    Public Property Q05A0516AA58271() As Decimal
        Get
            ' First entry of the A5827 group, which in this class runs from -1 through -6 before
            ' its -7-soma element.
            Return Me.q05A0516AA58271Field
        End Get
        Set(value As Decimal)
            ' Stored as given; XmlSerializer writes it back using the invariant format, so 7.50D
            ' is emitted with its trailing zero kept as 7.50.
            Me.q05A0516AA58271Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58271Specified() As Boolean
        Get
            ' Separate from the amount field, so reading the amount alone cannot reveal whether
            ' Q05A-0516A-A5827-1 was in the loaded document.
            Return Me.q05A0516AA58271FieldSpecified
        End Get
        Set(value As Boolean)
            ' Deserializing <Q05A-0516A-A5827-1>0</Q05A-0516A-A5827-1> sets the amount to 0 and
            ' this flag True, whereas omitting the element leaves 0 and False.
            Me.q05A0516AA58271FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5827-2")>
    Public Property Q05A0516AA58272() As Decimal
        Get
            ' Plain field read with no conversion; the value reflects the most recent setter call
            ' or Deserialize, whichever came last.
            Return Me.q05A0516AA58272Field
        End Get
        Set(value As Decimal)
            ' No validation or notification happens on assignment, so bindings or totals elsewhere
            ' are not refreshed by this setter.
            Me.q05A0516AA58272Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58272Specified() As Boolean
        Get
            ' Checked by XmlSerializer during Serialize to decide whether Q05A-0516A-A5827-2 is
            ' written at all.
            Return Me.q05A0516AA58272FieldSpecified
        End Get
        Set(value As Boolean)
            ' Flipping this is the intended way to drop the element from output without disturbing
            ' the stored amount.
            Me.q05A0516AA58272FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5827-3")>
    Public Property Q05A0516AA58273() As Decimal
        Get
            ' Returns 0 both for an untouched object and for an explicit zero; consult
            ' Q05A0516AA58273Specified to tell them apart.
            Return Me.q05A0516AA58273Field
        End Get
        Set(value As Decimal)
            ' Assigning Decimal.MaxValue is accepted; no overflow can occur here because no
            ' arithmetic is done on the value.
            Me.q05A0516AA58273Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58273Specified() As Boolean
        Get
            ' Not serialized itself because of XmlIgnore; its only effect on XML is gating the
            ' Q05A-0516A-A5827-3 element.
            Return Me.q05A0516AA58273FieldSpecified
        End Get
        Set(value As Boolean)
            ' Must be True before Serialize for this entry to appear, regardless of the amount
            ' held.
            Me.q05A0516AA58273FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5827-4")>
    Public Property Q05A0516AA58274() As Decimal
        Get
            ' Value of Q05A-0516A-A5827-4 as last set or read, unchanged by any other property of
            ' the class.
            Return Me.q05A0516AA58274Field
        End Get
        Set(value As Decimal)
            ' Leaves Q05A0516AA58274Specified as it was; a value set after a load of a document
            ' lacking this element stays hidden until the flag is raised.
            Me.q05A0516AA58274Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58274Specified() As Boolean
        Get
            ' True only after either a caller sets it or Deserialize meets the element.
            Return Me.q05A0516AA58274FieldSpecified
        End Get
        Set(value As Boolean)
            ' Stored directly; nothing links this flag to the value, so True with an unset amount
            ' emits a zero.
            Me.q05A0516AA58274FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5827-5")>
    Public Property Q05A0516AA58275() As Decimal
        Get
            ' Returns the stored amount for Q05A-0516A-A5827-5 with no rounding applied.
            Return Me.q05A0516AA58275Field
        End Get
        Set(value As Decimal)
            ' Assignment is the whole operation: no bounds, no sign rules, no side effects on
            ' neighbouring entries.
            Me.q05A0516AA58275Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58275Specified() As Boolean
        Get
            ' Consulted only at serialization time; changing it later has no effect on XML already
            ' produced.
            Return Me.q05A0516AA58275FieldSpecified
        End Get
        Set(value As Boolean)
            ' Deserialize calls this with True when the element appears, so callers rarely set it
            ' on loaded data.
            Me.q05A0516AA58275FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5827-6")>
    Public Property Q05A0516AA58276() As Decimal
        Get
            ' -6 is the last individual entry of the A5827 group before its -7-soma element.
            Return Me.q05A0516AA58276Field
        End Get
        Set(value As Decimal)
            ' Overwrites the previous amount; the group total in Q05A0516AA58277soma is not
            ' recomputed.
            Me.q05A0516AA58276Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58276Specified() As Boolean
        Get
            ' False by default, so a new object emits none of the A5827 group until flags are set.
            Return Me.q05A0516AA58276FieldSpecified
        End Get
        Set(value As Boolean)
            ' Raising this flag is what makes Q05A-0516A-A5827-6 appear in the output.
            Me.q05A0516AA58276FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5827-7-soma")>
    Public Property Q05A0516AA58277soma() As Decimal
        Get
            ' The stored total for the A5827 group, independent of its -1 to -6 entries; with
            ' entries 1 through 6 each 5, it still reads whatever was assigned, not 30.
            Return Me.q05A0516AA58277somaField
        End Get
        Set(value As Decimal)
            ' Whoever fills the group is responsible for keeping this total in step with the six
            ' entries above.
            Me.q05A0516AA58277somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58277somaSpecified() As Boolean
        Get
            ' Gates only Q05A-0516A-A5827-7-soma, leaving the group's individual flags unaffected.
            Return Me.q05A0516AA58277somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting True with no total assigned writes a zero total even when the entries are
            ' non-zero.
            Me.q05A0516AA58277somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5828-1")>
    Public Property Q05A0516AA58281() As Decimal
        Get
            ' First entry of the A5828 group, which here runs -1 through -5 ahead of its -7-soma
            ' element, with no -6.
            Return Me.q05A0516AA58281Field
        End Get
        Set(value As Decimal)
            ' Stored unchanged; negative and fractional values are accepted alike.
            Me.q05A0516AA58281Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58281Specified() As Boolean
        Get
            ' Lets callers tell an absent Q05A-0516A-A5828-1 from one present with value 0.
            Return Me.q05A0516AA58281FieldSpecified
        End Get
        Set(value As Boolean)
            ' Independent of the amount, so the two can disagree; XmlSerializer only looks at this
            ' flag when choosing to write.
            Me.q05A0516AA58281FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5828-2")>
    Public Property Q05A0516AA58282() As Decimal
        Get
            ' Returns the raw amount with no formatting; invariant-culture formatting happens only
            ' when XmlSerializer writes it.
            Return Me.q05A0516AA58282Field
        End Get
        Set(value As Decimal)
            ' Does not mark the entry for output; pair with Q05A0516AA58282Specified.
            Me.q05A0516AA58282Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58282Specified() As Boolean
        Get
            ' Reflects presence of Q05A-0516A-A5828-2 in the last loaded document or the last
            ' explicit assignment.
            Return Me.q05A0516AA58282FieldSpecified
        End Get
        Set(value As Boolean)
            ' Plain assignment with no effect on other entries of the group.
            Me.q05A0516AA58282FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5828-3")>
    Public Property Q05A0516AA58283() As Decimal
        Get
            ' Zero when never set or when the element was absent on load.
            Return Me.q05A0516AA58283Field
        End Get
        Set(value As Decimal)
            ' Accepts any Decimal; scale is kept, so 1.000D is written with three decimal places.
            Me.q05A0516AA58283Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58283Specified() As Boolean
        Get
            ' Read by XmlSerializer before writing Q05A-0516A-A5828-3.
            Return Me.q05A0516AA58283FieldSpecified
        End Get
        Set(value As Boolean)
            ' True here alone is enough to emit the element, whatever the amount.
            Me.q05A0516AA58283FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5828-4")>
    Public Property Q05A0516AA58284() As Decimal
        Get
            ' Last value assigned or read for Q05A-0516A-A5828-4.
            Return Me.q05A0516AA58284Field
        End Get
        Set(value As Decimal)
            ' Leaves the A5828 total in Q05A0516AA58287soma untouched.
            Me.q05A0516AA58284Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58284Specified() As Boolean
        Get
            ' Becomes True on Deserialize only if Q05A-0516A-A5828-4 is in the input.
            Return Me.q05A0516AA58284FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing it hides the entry on output while keeping the amount in memory.
            Me.q05A0516AA58284FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5828-5")>
    Public Property Q05A0516AA58285() As Decimal
        Get
            ' Last individual entry of the A5828 group.
            Return Me.q05A0516AA58285Field
        End Get
        Set(value As Decimal)
            ' Stored as given with no rounding.
            Me.q05A0516AA58285Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58285Specified() As Boolean
        Get
            ' Controls only Q05A-0516A-A5828-5.
            Return Me.q05A0516AA58285FieldSpecified
        End Get
        Set(value As Boolean)
            ' Must be set explicitly when building output from scratch.
            Me.q05A0516AA58285FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5828-7-soma")>
    Public Property Q05A0516AA58287soma() As Decimal
        Get
            ' Stored total of the A5828 group; with entries 1, 2, 3, 4 and 5 it still returns only
            ' what was assigned, not 15.
            Return Me.q05A0516AA58287somaField
        End Get
        Set(value As Decimal)
            ' No consistency check against the -1 to -5 entries is made on assignment.
            Me.q05A0516AA58287somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58287somaSpecified() As Boolean
        Get
            ' Independent of the entry flags, so a total can be written without any of its
            ' entries.
            Return Me.q05A0516AA58287somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Deserialize raises this when Q05A-0516A-A5828-7-soma is present.
            Me.q05A0516AA58287somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5829-1")>
    Public Property Q05A0516AA58291() As Decimal
        Get
            ' Opens the A5829 group, laid out like A5828 with entries -1 to -5 and a -7-soma
            ' total.
            Return Me.q05A0516AA58291Field
        End Get
        Set(value As Decimal)
            ' Replaces any previous amount; the Specified flag is a separate step.
            Me.q05A0516AA58291Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58291Specified() As Boolean
        Get
            ' False until the element is loaded or a caller sets it.
            Return Me.q05A0516AA58291FieldSpecified
        End Get
        Set(value As Boolean)
            ' Only this flag decides whether Q05A-0516A-A5829-1 reaches the XML.
            Me.q05A0516AA58291FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5829-2")>
    Public Property Q05A0516AA58292() As Decimal
        Get
            ' Returns the amount unchanged, including any trailing-zero scale.
            Return Me.q05A0516AA58292Field
        End Get
        Set(value As Decimal)
            ' No side effects beyond the single backing field.
            Me.q05A0516AA58292Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58292Specified() As Boolean
        Get
            ' Consulted during Serialize only.
            Return Me.q05A0516AA58292FieldSpecified
        End Get
        Set(value As Boolean)
            ' Raised automatically on Deserialize when the element is found.
            Me.q05A0516AA58292FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5829-3")>
    Public Property Q05A0516AA58293() As Decimal
        Get
            ' Zero here may mean absent; check Q05A0516AA58293Specified.
            Return Me.q05A0516AA58293Field
        End Get
        Set(value As Decimal)
            ' Assignment does not touch Q05A0516AA58297soma.
            Me.q05A0516AA58293Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58293Specified() As Boolean
        Get
            ' Flag for Q05A-0516A-A5829-3 alone.
            Return Me.q05A0516AA58293FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set True to emit this entry, False to omit it.
            Me.q05A0516AA58293FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5829-4")>
    Public Property Q05A0516AA58294() As Decimal
        Get
            ' Last stored value for Q05A-0516A-A5829-4.
            Return Me.q05A0516AA58294Field
        End Get
        Set(value As Decimal)
            ' Any Decimal accepted, with no range enforced.
            Me.q05A0516AA58294Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58294Specified() As Boolean
        Get
            ' Indicates presence rather than a non-zero amount.
            Return Me.q05A0516AA58294FieldSpecified
        End Get
        Set(value As Boolean)
            ' Independent of the amount field it accompanies.
            Me.q05A0516AA58294FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5829-5")>
    Public Property Q05A0516AA58295() As Decimal
        Get
            ' Final individual entry of the A5829 group.
            Return Me.q05A0516AA58295Field
        End Get
        Set(value As Decimal)
            ' Stored exactly; no rounding or clamping.
            Me.q05A0516AA58295Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58295Specified() As Boolean
        Get
            ' Gates Q05A-0516A-A5829-5 during Serialize.
            Return Me.q05A0516AA58295FieldSpecified
        End Get
        Set(value As Boolean)
            ' Kept True after load if the element was present.
            Me.q05A0516AA58295FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5829-7-soma")>
    Public Property Q05A0516AA58297soma() As Decimal
        Get
            ' Stored A5829 total, never derived from entries -1 to -5.
            Return Me.q05A0516AA58297somaField
        End Get
        Set(value As Decimal)
            ' Callers computing the total must assign it here themselves.
            Me.q05A0516AA58297somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58297somaSpecified() As Boolean
        Get
            ' Separate from the entry flags, so totals and entries can be emitted independently.
            Return Me.q05A0516AA58297somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' True writes the total even when it is zero.
            Me.q05A0516AA58297somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5830-1")>
    Public Property Q05A0516AA58301() As Decimal
        Get
            ' Opens the A5830 group, with entries -1 to -5 and a -7-soma total.
            Return Me.q05A0516AA58301Field
        End Get
        Set(value As Decimal)
            ' Plain store into the backing field.
            Me.q05A0516AA58301Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58301Specified() As Boolean
        Get
            ' Tells an explicit zero from an absent Q05A-0516A-A5830-1.
            Return Me.q05A0516AA58301FieldSpecified
        End Get
        Set(value As Boolean)
            ' Only this flag governs output of the element.
            Me.q05A0516AA58301FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5830-2")>
    Public Property Q05A0516AA58302() As Decimal
        Get
            ' Returns the stored amount unchanged.
            Return Me.q05A0516AA58302Field
        End Get
        Set(value As Decimal)
            ' Does not raise Q05A0516AA58302Specified.
            Me.q05A0516AA58302Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58302Specified() As Boolean
        Get
            ' Read by XmlSerializer when writing.
            Return Me.q05A0516AA58302FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set by Deserialize when Q05A-0516A-A5830-2 appears.
            Me.q05A0516AA58302FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5830-3")>
    Public Property Q05A0516AA58303() As Decimal
        Get
            ' Zero by default until set or loaded.
            Return Me.q05A0516AA58303Field
        End Get
        Set(value As Decimal)
            ' Accepts negatives and fractions alike.
            Me.q05A0516AA58303Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58303Specified() As Boolean
        Get
            ' Flag for Q05A-0516A-A5830-3.
            Return Me.q05A0516AA58303FieldSpecified
        End Get
        Set(value As Boolean)
            ' Stored directly, no cross-checks.
            Me.q05A0516AA58303FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5830-4")>
    Public Property Q05A0516AA58304() As Decimal
        Get
            ' Last value set or read for Q05A-0516A-A5830-4.
            Return Me.q05A0516AA58304Field
        End Get
        Set(value As Decimal)
            ' Leaves the group total untouched.
            Me.q05A0516AA58304Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58304Specified() As Boolean
        Get
            ' True only when present or explicitly set.
            Return Me.q05A0516AA58304FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing hides the entry while keeping its amount.
            Me.q05A0516AA58304FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5830-5")>
    Public Property Q05A0516AA58305() As Decimal
        Get
            ' Last individual entry of A5830.
            Return Me.q05A0516AA58305Field
        End Get
        Set(value As Decimal)
            ' Stored as supplied.
            Me.q05A0516AA58305Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58305Specified() As Boolean
        Get
            ' Controls output of Q05A-0516A-A5830-5.
            Return Me.q05A0516AA58305FieldSpecified
        End Get
        Set(value As Boolean)
            ' Must be set when building output from scratch.
            Me.q05A0516AA58305FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5830-7-soma")>
    Public Property Q05A0516AA58307soma() As Decimal
        Get
            ' Stored A5830 total, not computed from its entries.
            Return Me.q05A0516AA58307somaField
        End Get
        Set(value As Decimal)
            ' No check against the -1 to -5 entries on assignment.
            Me.q05A0516AA58307somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58307somaSpecified() As Boolean
        Get
            ' Gates Q05A-0516A-A5830-7-soma alone.
            Return Me.q05A0516AA58307somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Raised on Deserialize when the total element exists.
            Me.q05A0516AA58307somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5831-1")>
    Public Property Q05A0516AA58311() As Decimal
        Get
            ' Opens the A5831 group, also -1 to -5 plus -7-soma.
            Return Me.q05A0516AA58311Field
        End Get
        Set(value As Decimal)
            ' Assignment leaves the Specified flag as it was.
            Me.q05A0516AA58311Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58311Specified() As Boolean
        Get
            ' Distinguishes absent from explicit zero.
            Return Me.q05A0516AA58311FieldSpecified
        End Get
        Set(value As Boolean)
            ' Only this decides emission of Q05A-0516A-A5831-1.
            Me.q05A0516AA58311FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5831-2")>
    Public Property Q05A0516AA58312() As Decimal
        Get
            ' Returns the stored amount without formatting.
            Return Me.q05A0516AA58312Field
        End Get
        Set(value As Decimal)
            ' Single-field store, no side effects.
            Me.q05A0516AA58312Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58312Specified() As Boolean
        Get
            ' Consulted during Serialize.
            Return Me.q05A0516AA58312FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set True automatically on load when present.
            Me.q05A0516AA58312FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5831-3")>
    Public Property Q05A0516AA58313() As Decimal
        Get
            ' Zero here may just mean not supplied.
            Return Me.q05A0516AA58313Field
        End Get
        Set(value As Decimal)
            ' Does not affect Q05A0516AA58317soma.
            Me.q05A0516AA58313Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58313Specified() As Boolean
        Get
            ' Flag for Q05A-0516A-A5831-3.
            Return Me.q05A0516AA58313FieldSpecified
        End Get
        Set(value As Boolean)
            ' True emits the entry, False omits it.
            Me.q05A0516AA58313FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5831-4")>
    Public Property Q05A0516AA58314() As Decimal
        Get
            ' Last stored value for Q05A-0516A-A5831-4.
            Return Me.q05A0516AA58314Field
        End Get
        Set(value As Decimal)
            ' Any Decimal accepted.
            Me.q05A0516AA58314Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58314Specified() As Boolean
        Get
            ' Marks presence, not a non-zero amount.
            Return Me.q05A0516AA58314FieldSpecified
        End Get
        Set(value As Boolean)
            ' Independent of the amount field.
            Me.q05A0516AA58314FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5831-5")>
    Public Property Q05A0516AA58315() As Decimal
        Get
            ' Last individual entry of A5831.
            Return Me.q05A0516AA58315Field
        End Get
        Set(value As Decimal)
            ' Stored exactly as given.
            Me.q05A0516AA58315Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58315Specified() As Boolean
        Get
            ' Gates Q05A-0516A-A5831-5 on output.
            Return Me.q05A0516AA58315FieldSpecified
        End Get
        Set(value As Boolean)
            ' Preserved across a load-and-save round trip.
            Me.q05A0516AA58315FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5831-7-soma")>
    Public Property Q05A0516AA58317soma() As Decimal
        Get
            ' Stored A5831 total, independent of its entries.
            Return Me.q05A0516AA58317somaField
        End Get
        Set(value As Decimal)
            ' Caller keeps it in step with entries -1 to -5.
            Me.q05A0516AA58317somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58317somaSpecified() As Boolean
        Get
            ' Separate from the entry flags.
            Return Me.q05A0516AA58317somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' True writes the total even at zero.
            Me.q05A0516AA58317somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5832-1")>
    Public Property Q05A0516AA58321() As Decimal
        Get
            ' Opens the A5832 group, which like A5827 has entries -1 to -6 before its total.
            Return Me.q05A0516AA58321Field
        End Get
        Set(value As Decimal)
            ' Plain store; flag handled separately.
            Me.q05A0516AA58321Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58321Specified() As Boolean
        Get
            ' Distinguishes absent from zero for Q05A-0516A-A5832-1.
            Return Me.q05A0516AA58321FieldSpecified
        End Get
        Set(value As Boolean)
            ' Sole control over emitting this element.
            Me.q05A0516AA58321FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5832-2")>
    Public Property Q05A0516AA58322() As Decimal
        Get
            ' Returns the amount unchanged.
            Return Me.q05A0516AA58322Field
        End Get
        Set(value As Decimal)
            ' Does not raise its Specified flag.
            Me.q05A0516AA58322Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58322Specified() As Boolean
        Get
            ' Read at serialization time.
            Return Me.q05A0516AA58322FieldSpecified
        End Get
        Set(value As Boolean)
            ' Raised by Deserialize when present.
            Me.q05A0516AA58322FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5832-3")>
    Public Property Q05A0516AA58323() As Decimal
        Get
            ' Zero by default.
            Return Me.q05A0516AA58323Field
        End Get
        Set(value As Decimal)
            ' No range or sign checks.
            Me.q05A0516AA58323Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58323Specified() As Boolean
        Get
            ' Flag for Q05A-0516A-A5832-3.
            Return Me.q05A0516AA58323FieldSpecified
        End Get
        Set(value As Boolean)
            ' Stored directly.
            Me.q05A0516AA58323FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5832-4")>
    Public Property Q05A0516AA58324() As Decimal
        Get
            ' Last value for Q05A-0516A-A5832-4.
            Return Me.q05A0516AA58324Field
        End Get
        Set(value As Decimal)
            ' Group total is not refreshed.
            Me.q05A0516AA58324Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58324Specified() As Boolean
        Get
            ' True only if present or set.
            Return Me.q05A0516AA58324FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing hides the entry but keeps the amount.
            Me.q05A0516AA58324FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5832-5")>
    Public Property Q05A0516AA58325() As Decimal
        Get
            ' Value of Q05A-0516A-A5832-5.
            Return Me.q05A0516AA58325Field
        End Get
        Set(value As Decimal)
            ' Stored as supplied.
            Me.q05A0516AA58325Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58325Specified() As Boolean
        Get
            ' Gates Q05A-0516A-A5832-5.
            Return Me.q05A0516AA58325FieldSpecified
        End Get
        Set(value As Boolean)
            ' Must be set for output from scratch.
            Me.q05A0516AA58325FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5832-6")>
    Public Property Q05A0516AA58326() As Decimal
        Get
            ' Sixth and last entry of the A5832 group.
            Return Me.q05A0516AA58326Field
        End Get
        Set(value As Decimal)
            ' Total in Q05A0516AA58327soma is not recomputed.
            Me.q05A0516AA58326Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58326Specified() As Boolean
        Get
            ' Flag for Q05A-0516A-A5832-6.
            Return Me.q05A0516AA58326FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set by Deserialize when present.
            Me.q05A0516AA58326FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5832-7-soma")>
    Public Property Q05A0516AA58327soma() As Decimal
        Get
            ' Stored A5832 total, never summed here from the six entries.
            Return Me.q05A0516AA58327somaField
        End Get
        Set(value As Decimal)
            ' Caller must assign a consistent total.
            Me.q05A0516AA58327somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58327somaSpecified() As Boolean
        Get
            ' Independent of the six entry flags.
            Return Me.q05A0516AA58327somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' True emits even a zero total.
            Me.q05A0516AA58327somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5833-1")>
    Public Property Q05A0516AA58331() As Decimal
        Get
            ' Opens the A5833 group, entries -1 to -6 and a total.
            Return Me.q05A0516AA58331Field
        End Get
        Set(value As Decimal)
            ' Assignment leaves the flag unchanged.
            Me.q05A0516AA58331Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58331Specified() As Boolean
        Get
            ' Tells absent from explicit zero.
            Return Me.q05A0516AA58331FieldSpecified
        End Get
        Set(value As Boolean)
            ' Only control over Q05A-0516A-A5833-1 output.
            Me.q05A0516AA58331FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5833-2")>
    Public Property Q05A0516AA58332() As Decimal
        Get
            ' Returns the stored amount.
            Return Me.q05A0516AA58332Field
        End Get
        Set(value As Decimal)
            ' Single-field store.
            Me.q05A0516AA58332Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58332Specified() As Boolean
        Get
            ' Consulted during Serialize.
            Return Me.q05A0516AA58332FieldSpecified
        End Get
        Set(value As Boolean)
            ' Raised on load when present.
            Me.q05A0516AA58332FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5833-3")>
    Public Property Q05A0516AA58333() As Decimal
        Get
            ' Zero may mean not supplied.
            Return Me.q05A0516AA58333Field
        End Get
        Set(value As Decimal)
            ' Accepts any Decimal.
            Me.q05A0516AA58333Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58333Specified() As Boolean
        Get
            ' Flag for Q05A-0516A-A5833-3.
            Return Me.q05A0516AA58333FieldSpecified
        End Get
        Set(value As Boolean)
            ' True emits, False omits.
            Me.q05A0516AA58333FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5833-4")>
    Public Property Q05A0516AA58334() As Decimal
        Get
            ' Last value for Q05A-0516A-A5833-4.
            Return Me.q05A0516AA58334Field
        End Get
        Set(value As Decimal)
            ' No effect on the group total.
            Me.q05A0516AA58334Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58334Specified() As Boolean
        Get
            ' Marks presence only.
            Return Me.q05A0516AA58334FieldSpecified
        End Get
        Set(value As Boolean)
            ' Independent of the amount.
            Me.q05A0516AA58334FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5833-5")>
    Public Property Q05A0516AA58335() As Decimal
        Get
            ' Value of Q05A-0516A-A5833-5.
            Return Me.q05A0516AA58335Field
        End Get
        Set(value As Decimal)
            ' Stored exactly.
            Me.q05A0516AA58335Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58335Specified() As Boolean
        Get
            ' Gates Q05A-0516A-A5833-5.
            Return Me.q05A0516AA58335FieldSpecified
        End Get
        Set(value As Boolean)
            ' Preserved on round trip.
            Me.q05A0516AA58335FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5833-6")>
    Public Property Q05A0516AA58336() As Decimal
        Get
            ' Last individual entry of A5833.
            Return Me.q05A0516AA58336Field
        End Get
        Set(value As Decimal)
            ' Stored as given.
            Me.q05A0516AA58336Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58336Specified() As Boolean
        Get
            ' Flag for Q05A-0516A-A5833-6.
            Return Me.q05A0516AA58336FieldSpecified
        End Get
        Set(value As Boolean)
            ' Must be set to emit.
            Me.q05A0516AA58336FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5833-7-soma")>
    Public Property Q05A0516AA58337soma() As Decimal
        Get
            ' Stored A5833 total, independent of its entries.
            Return Me.q05A0516AA58337somaField
        End Get
        Set(value As Decimal)
            ' No check against entries -1 to -6.
            Me.q05A0516AA58337somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58337somaSpecified() As Boolean
        Get
            ' Separate from entry flags.
            Return Me.q05A0516AA58337somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Raised on load when the total is present.
            Me.q05A0516AA58337somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5834-1")>
    Public Property Q05A0516AA58341() As Decimal
        Get
            ' Opens the A5834 group, entries -1 to -6 and a total.
            Return Me.q05A0516AA58341Field
        End Get
        Set(value As Decimal)
            ' Plain store, flag separate.
            Me.q05A0516AA58341Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58341Specified() As Boolean
        Get
            ' Distinguishes absent from zero.
            Return Me.q05A0516AA58341FieldSpecified
        End Get
        Set(value As Boolean)
            ' Sole control over Q05A-0516A-A5834-1 output.
            Me.q05A0516AA58341FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5834-2")>
    Public Property Q05A0516AA58342() As Decimal
        Get
            ' Returns the amount unchanged.
            Return Me.q05A0516AA58342Field
        End Get
        Set(value As Decimal)
            ' Does not raise the flag.
            Me.q05A0516AA58342Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58342Specified() As Boolean
        Get
            ' Read during Serialize.
            Return Me.q05A0516AA58342FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set on load when present.
            Me.q05A0516AA58342FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5834-3")>
    Public Property Q05A0516AA58343() As Decimal
        Get
            ' Zero by default.
            Return Me.q05A0516AA58343Field
        End Get
        Set(value As Decimal)
            ' No range checks.
            Me.q05A0516AA58343Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58343Specified() As Boolean
        Get
            ' Flag for Q05A-0516A-A5834-3.
            Return Me.q05A0516AA58343FieldSpecified
        End Get
        Set(value As Boolean)
            ' Stored directly.
            Me.q05A0516AA58343FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5834-4")>
    Public Property Q05A0516AA58344() As Decimal
        Get
            ' Value of Q05A-0516A-A5834-4.
            Return Me.q05A0516AA58344Field
        End Get
        Set(value As Decimal)
            ' Group total untouched.
            Me.q05A0516AA58344Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58344Specified() As Boolean
        Get
            ' True only if present or set.
            Return Me.q05A0516AA58344FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing keeps the amount.
            Me.q05A0516AA58344FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5834-5")>
    Public Property Q05A0516AA58345() As Decimal
        Get
            ' Value of Q05A-0516A-A5834-5.
            Return Me.q05A0516AA58345Field
        End Get
        Set(value As Decimal)
            ' Stored as supplied.
            Me.q05A0516AA58345Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58345Specified() As Boolean
        Get
            ' Gates Q05A-0516A-A5834-5.
            Return Me.q05A0516AA58345FieldSpecified
        End Get
        Set(value As Boolean)
            ' Must be set for output.
            Me.q05A0516AA58345FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5834-6")>
    Public Property Q05A0516AA58346() As Decimal
        Get
            ' Last individual entry of A5834.
            Return Me.q05A0516AA58346Field
        End Get
        Set(value As Decimal)
            ' Total is not recomputed.
            Me.q05A0516AA58346Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58346Specified() As Boolean
        Get
            ' Flag for Q05A-0516A-A5834-6.
            Return Me.q05A0516AA58346FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set on load when present.
            Me.q05A0516AA58346FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5834-7-soma")>
    Public Property Q05A0516AA58347soma() As Decimal
        Get
            ' Stored A5834 total, not summed here.
            Return Me.q05A0516AA58347somaField
        End Get
        Set(value As Decimal)
            ' Caller assigns a consistent total.
            Me.q05A0516AA58347somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58347somaSpecified() As Boolean
        Get
            ' Independent of entry flags.
            Return Me.q05A0516AA58347somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' True emits even zero.
            Me.q05A0516AA58347somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5835-1")>
    Public Property Q05A0516AA58351() As Decimal
        Get
            ' Opens the A5835 group, the last with entries -1 to -6.
            Return Me.q05A0516AA58351Field
        End Get
        Set(value As Decimal)
            ' Assignment leaves the flag unchanged.
            Me.q05A0516AA58351Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58351Specified() As Boolean
        Get
            ' Tells absent from zero.
            Return Me.q05A0516AA58351FieldSpecified
        End Get
        Set(value As Boolean)
            ' Sole control over Q05A-0516A-A5835-1.
            Me.q05A0516AA58351FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5835-2")>
    Public Property Q05A0516AA58352() As Decimal
        Get
            ' Returns the stored amount.
            Return Me.q05A0516AA58352Field
        End Get
        Set(value As Decimal)
            ' Single-field store.
            Me.q05A0516AA58352Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58352Specified() As Boolean
        Get
            ' Consulted during Serialize.
            Return Me.q05A0516AA58352FieldSpecified
        End Get
        Set(value As Boolean)
            ' Raised on load when present.
            Me.q05A0516AA58352FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5835-3")>
    Public Property Q05A0516AA58353() As Decimal
        Get
            ' Zero may mean not supplied.
            Return Me.q05A0516AA58353Field
        End Get
        Set(value As Decimal)
            ' Any Decimal accepted.
            Me.q05A0516AA58353Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58353Specified() As Boolean
        Get
            ' Flag for Q05A-0516A-A5835-3.
            Return Me.q05A0516AA58353FieldSpecified
        End Get
        Set(value As Boolean)
            ' True emits, False omits.
            Me.q05A0516AA58353FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5835-4")>
    Public Property Q05A0516AA58354() As Decimal
        Get
            ' Value of Q05A-0516A-A5835-4.
            Return Me.q05A0516AA58354Field
        End Get
        Set(value As Decimal)
            ' No effect on the group total.
            Me.q05A0516AA58354Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58354Specified() As Boolean
        Get
            ' Marks presence only.
            Return Me.q05A0516AA58354FieldSpecified
        End Get
        Set(value As Boolean)
            ' Independent of the amount.
            Me.q05A0516AA58354FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5835-5")>
    Public Property Q05A0516AA58355() As Decimal
        Get
            ' Value of Q05A-0516A-A5835-5.
            Return Me.q05A0516AA58355Field
        End Get
        Set(value As Decimal)
            ' Stored exactly.
            Me.q05A0516AA58355Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58355Specified() As Boolean
        Get
            ' Gates Q05A-0516A-A5835-5.
            Return Me.q05A0516AA58355FieldSpecified
        End Get
        Set(value As Boolean)
            ' Preserved on round trip.
            Me.q05A0516AA58355FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5835-6")>
    Public Property Q05A0516AA58356() As Decimal
        Get
            ' Last individual entry of A5835.
            Return Me.q05A0516AA58356Field
        End Get
        Set(value As Decimal)
            ' Stored as given.
            Me.q05A0516AA58356Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58356Specified() As Boolean
        Get
            ' Flag for Q05A-0516A-A5835-6.
            Return Me.q05A0516AA58356FieldSpecified
        End Get
        Set(value As Boolean)
            ' Must be set to emit.
            Me.q05A0516AA58356FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5835-7-soma")>
    Public Property Q05A0516AA58357soma() As Decimal
        Get
            ' Stored A5835 total, independent of its entries.
            Return Me.q05A0516AA58357somaField
        End Get
        Set(value As Decimal)
            ' No check against entries -1 to -6.
            Me.q05A0516AA58357somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58357somaSpecified() As Boolean
        Get
            ' Separate from entry flags.
            Return Me.q05A0516AA58357somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Raised on load when present.
            Me.q05A0516AA58357somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5836-1-soma")>
    Public Property Q05A0516AA58361soma() As Decimal
        Get
            ' A5836 has no individual entries in this class, only the -1-soma and -2-soma totals,
            ' both stored as assigned.
            Return Me.q05A0516AA58361somaField
        End Get
        Set(value As Decimal)
            ' Nothing here derives this value from the earlier group totals; the caller supplies
            ' it.
            Me.q05A0516AA58361somaField = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58361somaSpecified() As Boolean
        Get
            ' Gates Q05A-0516A-A5836-1-soma on output, False by default.
            Return Me.q05A0516AA58361somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Raised by Deserialize when the element is present.
            Me.q05A0516AA58361somaFieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5836-2-soma")>
    Public Property Q05A0516AA58362soma() As Decimal
        Get
            ' Returns the stored second A5836 total, 0 when never set or loaded.
            Return Me.q05A0516AA58362somaField
        End Get
        Set(value As Decimal)
            ' Stored as given; no Specified flag is declared beside it in this class, so its
            ' output is not gated the way the other amounts are.
            Me.q05A0516AA58362somaField = Value
        End Set
    End Property

End Class
