' Maps part of the partial class AnexoASNCType onto XML for XmlSerializer: each Decimal, Boolean
' or String property is bound by XmlElementAttribute to a hyphenated element name, and the Decimal
' and Boolean values in this file are written or skipped according to a companion Boolean
' ...Specified property marked XmlIgnore. On write, XmlSerializer emits a value element only when
' its companion flag is True. On read, it sets that flag to True when the element appears, so a
' missing element and an explicit zero or False stay distinguishable. Every accessor only reads or
' writes one backing field, and no accessor updates its partner, so callers must set a flag
' themselves after assigning a value. The two String properties have no flag; a Nothing value
' leaves their element out.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A0516AA58362somaSpecified() As Boolean
    Get
        ' Returns the flag XmlSerializer checks before writing the Q05A0516AA58362soma value; its
        ' Boolean field starts False, so a new instance writes no element for that value until a
        ' caller sets this to True.
        Return Me.q05A0516AA58362somaFieldSpecified
    End Get
    Set
        ' During Deserialize, XmlSerializer calls this setter with True when the matching element
        ' is read; no accessor here resets it, so an instance reused across reads keeps True from
        ' an earlier document until a caller clears it.
        Me.q05A0516AA58362somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5836-3-soma")>
    Public Property Q05A0516AA58363soma() As Decimal
        Get
            ' Returns the stored Decimal unchanged; before any assignment or read it is 0D, which
            ' cannot be told apart from an explicit zero without also checking
            ' Q05A0516AA58363somaSpecified.
            Return Me.q05A0516AA58363somaField
        End Get
        Set
            ' Stores the value without touching the flag: assigning 12.5D alone still writes no
            ' Q05A-0516A-A5836-3-soma element, and only once Q05A0516AA58363somaSpecified is also
            ' True does the output carry that element with the text 12.5.
            Me.q05A0516AA58363somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A0516AA58363somaSpecified() As Boolean
    Get
        ' The pairing with Q05A0516AA58363soma comes only from this name ending in Specified; if
        ' either property is renamed without the other, XmlSerializer no longer finds the pair and
        ' writes that element on every serialization.
        Return Me.q05A0516AA58363somaFieldSpecified
    End Get
    Set
        ' XmlIgnoreAttribute keeps this flag itself out of the XML; its only effect is to steer
        ' whether the sibling element is emitted on write and to record that the element was
        ' present on read.
        Me.q05A0516AA58363somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5836-4-soma")>
    Public Property Q05A0516AA58364soma() As Decimal
        Get
            ' The string in XmlElementAttribute, not the property name, is the element name
            ' matched on read and emitted on write, so renaming the property leaves the XML
            ' unchanged while editing the string changes which element feeds this field.
            Return Me.q05A0516AA58364somaField
        End Get
        Set
            ' Example: reading a Q05A-0516A-A5836-4-soma element with text -3.75 stores -3.75D
            ' here and sets the flag True; the setter applies no range check, so negative and very
            ' large Decimal values are kept as given.
            Me.q05A0516AA58364somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A0516AA58364somaSpecified() As Boolean
    Get
        ' After a read this is True only if the Q05A-0516A-A5836-4-soma element was in the
        ' document; for an absent element it keeps whatever it held before.
        Return Me.q05A0516AA58364somaFieldSpecified
    End Get
    Set
        ' A caller that puts the value back to 0D should also set this to False if the element
        ' must disappear, because a True flag writes the element with the text 0.
        Me.q05A0516AA58364somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5836-5-soma")>
    Public Property Q05A0516AA58365soma() As Decimal
        Get
            ' XmlSerializer formats Decimal text with XmlConvert under the invariant culture, so
            ' 1234.5D is written as 1234.5 whatever the thread culture is, never with a comma
            ' separator.
            Return Me.q05A0516AA58365somaField
        End Get
        Set
            ' Element text that XmlConvert cannot parse as a Decimal, such as 1,5 or an empty
            ' element, makes Deserialize throw InvalidOperationException rather than reach this
            ' setter.
            Me.q05A0516AA58365somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A0516AA58365somaSpecified() As Boolean
    Get
        ' Flag and value live in separate fields, so this getter never looks at
        ' Q05A0516AA58365soma; a True flag with a 0D value is a valid state that writes a zero
        ' element.
        Return Me.q05A0516AA58365somaFieldSpecified
    End Get
    Set
        ' Setting True while Q05A0516AA58365soma was never assigned emits the default 0 for
        ' Q05A-0516A-A5836-5-soma, not an empty element.
        Me.q05A0516AA58365somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5836-6-soma")>
    Public Property Q05A0516AA58366soma() As Decimal
        Get
            ' Decimal keeps its scale, so a value read from the text 7.10 comes back here as 7.10D
            ' and is written out again as 7.10 rather than 7.1.
            Return Me.q05A0516AA58366somaField
        End Get
        Set
            ' Assignment overwrites the field; none of these accessors derives this value from the
            ' other Q05A-0516A properties, so a caller that needs them consistent must compute and
            ' store it.
            Me.q05A0516AA58366somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A0516AA58366somaSpecified() As Boolean
    Get
        ' Used only by XmlSerializer's Specified convention and by callers; reading it has no side
        ' effect on Q05A0516AA58366soma.
        Return Me.q05A0516AA58366somaFieldSpecified
    End Get
    Set
        ' Writing False here after a read suppresses Q05A-0516A-A5836-6-soma on the next
        ' serialization while the Decimal field still holds the value read.
        Me.q05A0516AA58366somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5836-7-soma")>
    Public Property Q05A0516AA58367soma() As Decimal
        Get
            ' Returns the field as stored; two instances with equal values here can still
            ' serialize differently if their Q05A0516AA58367somaSpecified flags differ.
            Return Me.q05A0516AA58367somaField
        End Get
        Set
            ' As with the other Decimal setters, the assignment alone leaves the element out of
            ' the output; set Q05A0516AA58367somaSpecified to True as a second step.
            Me.q05A0516AA58367somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A0516AA58367somaSpecified() As Boolean
    Get
        ' Stays False for a document that lacks Q05A-0516A-A5836-7-soma, which is how a reader
        ' tells "not supplied" from a supplied 0.
        Return Me.q05A0516AA58367somaFieldSpecified
    End Get
    Set
        ' XmlSerializer only ever writes True through this setter; clearing it is always left to
        ' calling code.
        Me.q05A0516AA58367somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-divulgacao")>
    Public Property Q05A0516Adivulgacao() As String
        Get
            ' Returns Nothing when the string was never assigned or its element was absent; this
            ' property has no Specified flag, and XmlSerializer decides presence from whether the
            ' reference is Nothing.
            Return Me.q05A0516AdivulgacaoField
        End Get
        Set
            ' Setting Nothing leaves Q05A-0516A-divulgacao out of the output, while an empty
            ' string writes an empty element that reads back as an empty string, so the two states
            ' stay distinct across a round trip.
            Me.q05A0516AdivulgacaoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0517A-indicador")>
    Public Property Q05A0517Aindicador() As Boolean
        Get
            ' Boolean defaults to False, so without Q05A0517AindicadorSpecified a missing element
            ' and an explicit false look the same through this getter.
            Return Me.q05A0517AindicadorField
        End Get
        Set
            ' XmlSerializer writes this as true or false; on read XmlConvert also accepts 1 and 0,
            ' so either form lands here as the same Boolean.
            Me.q05A0517AindicadorField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A0517AindicadorSpecified() As Boolean
    Get
        ' True after a read means the Q05A-0517A-indicador element was present, whatever its
        ' value; check this before trusting a False from Q05A0517Aindicador.
        Return Me.q05A0517AindicadorFieldSpecified
    End Get
    Set
        ' Nothing links this flag to the Q05A-0517A-A5837 to A5842 values; each of those has its
        ' own flag and is written or skipped independently of this one.
        Me.q05A0517AindicadorFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0517A-A5837")>
    Public Property Q05A0517AA5837() As Decimal
        Get
            ' Returns the stored Decimal for Q05A-0517A-A5837 even when Q05A0517Aindicador is
            ' False; no accessor here gates one value on another.
            Return Me.q05A0517AA5837Field
        End Get
        Set
            ' Example: setting this to 250D and Q05A0517AA5837Specified to True writes the
            ' Q05A-0517A-A5837 element with the text 250; without the flag the 250 stays in memory
            ' only.
            Me.q05A0517AA5837Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A0517AA5837Specified() As Boolean
    Get
        ' Reads its own field; the flag is not computed from whether Q05A0517AA5837 is non-zero.
        Return Me.q05A0517AA5837FieldSpecified
    End Get
    Set
        ' Setting True is enough to emit the element, even for the default 0D.
        Me.q05A0517AA5837FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0517A-A5838")>
    Public Property Q05A0517AA5838() As Decimal
        Get
            ' The getter for Q05A-0517A-A5838 has no fallback; an absent element leaves the
            ' previous or default value, so pair it with Q05A0517AA5838Specified.
            Return Me.q05A0517AA5838Field
        End Get
        Set
            ' Keeps the value's scale as assigned, so 10D and 10.00D are equal as numbers yet
            ' serialize as 10 and 10.00.
            Me.q05A0517AA5838Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A0517AA5838Specified() As Boolean
    Get
        ' Read by XmlSerializer before writing Q05A-0517A-A5838; False skips the element entirely
        ' rather than writing an empty one.
        Return Me.q05A0517AA5838FieldSpecified
    End Get
    Set
        ' Deserialize sets this True only on elements it actually meets; elements earlier or later
        ' in the document do not affect it.
        Me.q05A0517AA5838FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0517A-A5839")>
    Public Property Q05A0517AA5839() As Decimal
        Get
            ' Returns the Q05A-0517A-A5839 value untouched; no rounding is applied, so whatever
            ' precision was read or assigned comes back.
            Return Me.q05A0517AA5839Field
        End Get
        Set
            ' Plain field store; setting the same value twice has no further effect, and the flag
            ' is left as it was.
            Me.q05A0517AA5839Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A0517AA5839Specified() As Boolean
    Get
        ' False by default, so a freshly built instance writes none of the Q05A-0517A value
        ' elements until flags are set one by one.
        Return Me.q05A0517AA5839FieldSpecified
    End Get
    Set
        ' The flag is independent per element, so setting Q05A0517AA5839Specified does not bring
        ' A5837, A5838 or A5840 into the output.
        Me.q05A0517AA5839FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0517A-A5840")>
    Public Property Q05A0517AA5840() As Decimal
        Get
            ' Returns the Q05A-0517A-A5840 value; like its neighbours it reads as 0D when the
            ' element was never supplied.
            Return Me.q05A0517AA5840Field
        End Get
        Set
            ' Stores the value only; the Q05A-0517A-A5840 element appears in output once
            ' Q05A0517AA5840Specified is True.
            Me.q05A0517AA5840Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A0517AA5840Specified() As Boolean
    Get
        ' XmlIgnore keeps this out of the document; there is no Q05A0517AA5840Specified element to
        ' read or write.
        Return Me.q05A0517AA5840FieldSpecified
    End Get
    Set
        Me.q05A0517AA5840FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0517A-A5841")>
    Public Property Q05A0517AA5841() As Decimal
        Get
            ' Getter for Q05A-0517A-A5841; callers distinguishing "absent" from "zero" must
            ' consult Q05A0517AA5841Specified, not this value.
            Return Me.q05A0517AA5841Field
        End Get
        Set
            ' Example: reading the element with text 0.5 stores 0.5D here and flags it present;
            ' writing it back gives 0.5, with the culture-invariant point.
            Me.q05A0517AA5841Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A0517AA5841Specified() As Boolean
    Get
        Return Me.q05A0517AA5841FieldSpecified
    End Get
    Set
        ' Clearing this to False is the only way in these accessors to drop Q05A-0517A-A5841 from
        ' a later serialization.
        Me.q05A0517AA5841FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0517A-A5842")>
    Public Property Q05A0517AA5842() As Decimal
        Get
            ' Returns the Q05A-0517A-A5842 value as last assigned or read.
            Return Me.q05A0517AA5842Field
        End Get
        Set
            ' Assignment does not mark the value present; set Q05A0517AA5842Specified as well
            ' before serializing.
            Me.q05A0517AA5842Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A0517AA5842Specified() As Boolean
    Get
        Return Me.q05A0517AA5842FieldSpecified
    End Get
    Set
        ' XmlSerializer writes True here on reading Q05A-0517A-A5842; it never writes False.
        Me.q05A0517AA5842FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0517A-divulgacao")>
    Public Property Q05A0517Adivulgacao() As String
        Get
            ' Returns Nothing when Q05A-0517A-divulgacao was absent; the string is stored as read,
            ' with no trimming or case change.
            Return Me.q05A0517AdivulgacaoField
        End Get
        Set
            ' Like Q05A0516Adivulgacao, Nothing omits the element and an empty string writes an
            ' empty one; there is no flag to override this.
            Me.q05A0517AdivulgacaoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0518A-indicador")>
    Public Property Q05A0518Aindicador() As Boolean
        Get
            ' Defaults to False; read it together with Q05A0518AindicadorSpecified to know whether
            ' Q05A-0518A-indicador was present.
            Return Me.q05A0518AindicadorField
        End Get
        Set
            ' Accepts any Boolean; written as true or false, and 1 or 0 in the input map to True
            ' or False here.
            Me.q05A0518AindicadorField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A0518AindicadorSpecified() As Boolean
    Get
        ' This flag concerns the indicator element only; the Q05A-05181A values each carry their
        ' own flag.
        Return Me.q05A0518AindicadorFieldSpecified
    End Get
    Set
        ' Set True by XmlSerializer on reading Q05A-0518A-indicador; callers building output must
        ' set it themselves to emit the indicator.
        Me.q05A0518AindicadorFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5843-3")>
    Public Property Q05A05181AA58433() As Decimal
        Get
            ' Returns the Q05A-05181A-A5843-3 value; it is not affected by Q05A0518Aindicador in
            ' these accessors.
            Return Me.q05A05181AA58433Field
        End Get
        Set
            ' Example: with Q05A05181AA58433 = 100D and Q05A05181AA58434 = 50D, nothing here
            ' updates Q05A05181AA58435soma; it keeps its own stored value until assigned.
            Me.q05A05181AA58433Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58433Specified() As Boolean
    Get
        Return Me.q05A05181AA58433FieldSpecified
    End Get
    Set
        ' Set True to emit Q05A-05181A-A5843-3, including when the value is 0D.
        Me.q05A05181AA58433FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5843-4")>
    Public Property Q05A05181AA58434() As Decimal
        Get
            ' Returns the Q05A-05181A-A5843-4 value; an element missing from the input leaves it
            ' at its prior value.
            Return Me.q05A05181AA58434Field
        End Get
        Set
            ' Stores the value only; Q05A05181AA58434Specified must also be True for it to be
            ' written.
            Me.q05A05181AA58434Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58434Specified() As Boolean
    Get
        Return Me.q05A05181AA58434FieldSpecified
    End Get
    Set
        Me.q05A05181AA58434FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5843-5-soma")>
    Public Property Q05A05181AA58435soma() As Decimal
        Get
            ' Returns the stored Q05A-05181A-A5843-5-soma value, which in these accessors is
            ' independent of the -3 and -4 values beside it.
            Return Me.q05A05181AA58435somaField
        End Get
        Set
            ' Overwrites the field with the given value; any total the caller wants here must be
            ' computed before assignment.
            Me.q05A05181AA58435somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58435somaSpecified() As Boolean
    Get
        Return Me.q05A05181AA58435somaFieldSpecified
    End Get
    Set
        ' XmlSerializer writes True here when Q05A-05181A-A5843-5-soma is read; false means the
        ' element was not in the document or was cleared.
        Me.q05A05181AA58435somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5844-3")>
    Public Property Q05A05181AA58443() As Decimal
        Get
            ' Getter for Q05A-05181A-A5844-3; read Q05A05181AA58443Specified to tell a supplied 0
            ' from an absent element.
            Return Me.q05A05181AA58443Field
        End Get
        Set
            ' Keeps the given scale, so 3.000D serializes as 3.000.
            Me.q05A05181AA58443Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58443Specified() As Boolean
    Get
        Return Me.q05A05181AA58443FieldSpecified
    End Get
    Set
        Me.q05A05181AA58443FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5844-4")>
    Public Property Q05A05181AA58444() As Decimal
        Get
            Return Me.q05A05181AA58444Field
        End Get
        Set
            Me.q05A05181AA58444Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58444Specified() As Boolean
    Get
        Return Me.q05A05181AA58444FieldSpecified
    End Get
    Set
        Me.q05A05181AA58444FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5844-5-soma")>
    Public Property Q05A05181AA58445soma() As Decimal
        Get
            ' Returns the Q05A-05181A-A5844-5-soma value, independent of Q05A05181AA58443 and
            ' Q05A05181AA58444 here.
            Return Me.q05A05181AA58445somaField
        End Get
        Set
            ' Assignment does not mark presence; set Q05A05181AA58445somaSpecified as well.
            Me.q05A05181AA58445somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58445somaSpecified() As Boolean
    Get
        Return Me.q05A05181AA58445somaFieldSpecified
    End Get
    Set
        Me.q05A05181AA58445somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5845-3")>
    Public Property Q05A05181AA58453() As Decimal
        Get
            ' Getter for Q05A-05181A-A5845-3, default 0D before any read or assignment.
            Return Me.q05A05181AA58453Field
        End Get
        Set
            Me.q05A05181AA58453Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58453Specified() As Boolean
    Get
        Return Me.q05A05181AA58453FieldSpecified
    End Get
    Set
        ' Per-element flag; it does not affect Q05A-05181A-A5845-4 or -5-soma.
        Me.q05A05181AA58453FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5845-4")>
    Public Property Q05A05181AA58454() As Decimal
        Get
            Return Me.q05A05181AA58454Field
        End Get
        Set
            Me.q05A05181AA58454Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58454Specified() As Boolean
    Get
        Return Me.q05A05181AA58454FieldSpecified
    End Get
    Set
        Me.q05A05181AA58454FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5845-5-soma")>
    Public Property Q05A05181AA58455soma() As Decimal
        Get
            ' Returns the Q05A-05181A-A5845-5-soma value as stored; no accessor recomputes it from
            ' the -3 and -4 values.
            Return Me.q05A05181AA58455somaField
        End Get
        Set
            Me.q05A05181AA58455somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58455somaSpecified() As Boolean
    Get
        Return Me.q05A05181AA58455somaFieldSpecified
    End Get
    Set
        Me.q05A05181AA58455somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5846-1")>
    Public Property Q05A05181AA58461() As Decimal
        Get
            ' Getter for Q05A-05181A-A5846-1; non-numeric element text fails Deserialize before
            ' this field is reached.
            Return Me.q05A05181AA58461Field
        End Get
        Set
            Me.q05A05181AA58461Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58461Specified() As Boolean
    Get
        Return Me.q05A05181AA58461FieldSpecified
    End Get
    Set
        ' True only after the Q05A-05181A-A5846-1 element was read or a caller set it.
        Me.q05A05181AA58461FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5846-2")>
    Public Property Q05A05181AA58462() As Decimal
        Get
            Return Me.q05A05181AA58462Field
        End Get
        Set
            Me.q05A05181AA58462Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58462Specified() As Boolean
    Get
        Return Me.q05A05181AA58462FieldSpecified
    End Get
    Set
        Me.q05A05181AA58462FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5846-3-soma")>
    Public Property Q05A05181AA58463soma() As Decimal
        Get
            ' Returns the Q05A-05181A-A5846-3-soma value; Q05A05181AA58461 and Q05A05181AA58462 do
            ' not feed it in these accessors.
            Return Me.q05A05181AA58463somaField
        End Get
        Set
            Me.q05A05181AA58463somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58463somaSpecified() As Boolean
    Get
        Return Me.q05A05181AA58463somaFieldSpecified
    End Get
    Set
        Me.q05A05181AA58463somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5846-4-soma")>
    Public Property Q05A05181AA58464soma() As Decimal
        Get
            ' Getter for Q05A-05181A-A5846-4-soma; pair it with its Specified flag to detect
            ' absence.
            Return Me.q05A05181AA58464somaField
        End Get
        Set
            Me.q05A05181AA58464somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58464somaSpecified() As Boolean
    Get
        Return Me.q05A05181AA58464somaFieldSpecified
    End Get
    Set
        Me.q05A05181AA58464somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5846-5-soma")>
    Public Property Q05A05181AA58465soma() As Decimal
        Get
            Return Me.q05A05181AA58465somaField
        End Get
        Set
            Me.q05A05181AA58465somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58465somaSpecified() As Boolean
    Get
        Return Me.q05A05181AA58465somaFieldSpecified
    End Get
    Set
        Me.q05A05181AA58465somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5847-1-soma")>
    Public Property Q05A05181AA58471soma() As Decimal
        Get
            ' Returns the Q05A-05181A-A5847-1-soma value; the A5847 group has one flag per element
            ' like the groups before it.
            Return Me.q05A05181AA58471somaField
        End Get
        Set
            Me.q05A05181AA58471somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58471somaSpecified() As Boolean
    Get
        Return Me.q05A05181AA58471somaFieldSpecified
    End Get
    Set
        Me.q05A05181AA58471somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5847-2-soma")>
    Public Property Q05A05181AA58472soma() As Decimal
        Get
            Return Me.q05A05181AA58472somaField
        End Get
        Set
            Me.q05A05181AA58472somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58472somaSpecified() As Boolean
    Get
        Return Me.q05A05181AA58472somaFieldSpecified
    End Get
    Set
        Me.q05A05181AA58472somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5847-3-soma")>
    Public Property Q05A05181AA58473soma() As Decimal
        Get
            Return Me.q05A05181AA58473somaField
        End Get
        Set
            ' Example: assigning 42D and setting Q05A05181AA58473somaSpecified True writes the
            ' Q05A-05181A-A5847-3-soma element with the text 42.
            Me.q05A05181AA58473somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58473somaSpecified() As Boolean
    Get
        Return Me.q05A05181AA58473somaFieldSpecified
    End Get
    Set
        Me.q05A05181AA58473somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5847-4-soma")>
    Public Property Q05A05181AA58474soma() As Decimal
        Get
            Return Me.q05A05181AA58474somaField
        End Get
        Set
            Me.q05A05181AA58474somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58474somaSpecified() As Boolean
    Get
        Return Me.q05A05181AA58474somaFieldSpecified
    End Get
    Set
        Me.q05A05181AA58474somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5847-5-soma")>
    Public Property Q05A05181AA58475soma() As Decimal
        Get
            Return Me.q05A05181AA58475somaField
        End Get
        Set
            Me.q05A05181AA58475somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58475somaSpecified() As Boolean
    Get
        Return Me.q05A05181AA58475somaFieldSpecified
    End Get
    Set
        Me.q05A05181AA58475somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5848-1-soma")>
    Public Property Q05A05181AA58481soma() As Decimal
        Get
            ' Returns the Q05A-05181A-A5848-1-soma value, 0D by default.
            Return Me.q05A05181AA58481somaField
        End Get
        Set
            Me.q05A05181AA58481somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58481somaSpecified() As Boolean
    Get
        Return Me.q05A05181AA58481somaFieldSpecified
    End Get
    Set
        Me.q05A05181AA58481somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5848-2-soma")>
    Public Property Q05A05181AA58482soma() As Decimal
        Get
            Return Me.q05A05181AA58482somaField
        End Get
        Set
            Me.q05A05181AA58482somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58482somaSpecified() As Boolean
    Get
        Return Me.q05A05181AA58482somaFieldSpecified
    End Get
    Set
        Me.q05A05181AA58482somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5848-3-soma")>
    Public Property Q05A05181AA58483soma() As Decimal
        Get
            Return Me.q05A05181AA58483somaField
        End Get
        Set
            Me.q05A05181AA58483somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58483somaSpecified() As Boolean
    Get
        Return Me.q05A05181AA58483somaFieldSpecified
    End Get
    Set
        ' Clearing this to False removes Q05A-05181A-A5848-3-soma from the next output without
        ' altering the stored value.
        Me.q05A05181AA58483somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5848-4-soma")>
    Public Property Q05A05181AA58484soma() As Decimal
        Get
            Return Me.q05A05181AA58484somaField
        End Get
        Set
            Me.q05A05181AA58484somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58484somaSpecified() As Boolean
    Get
        Return Me.q05A05181AA58484somaFieldSpecified
    End Get
    Set
        Me.q05A05181AA58484somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5848-5-soma")>
    Public Property Q05A05181AA58485soma() As Decimal
        Get
            Return Me.q05A05181AA58485somaField
        End Get
        Set
            Me.q05A05181AA58485somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58485somaSpecified() As Boolean
    Get
        Return Me.q05A05181AA58485somaFieldSpecified
    End Get
    Set
        Me.q05A05181AA58485somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5849-1")>
    Public Property Q05A05181AA58491() As Decimal
        Get
            ' Getter for Q05A-05181A-A5849-1; an absent element leaves this at its previous or
            ' default value.
            Return Me.q05A05181AA58491Field
        End Get
        Set
            Me.q05A05181AA58491Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58491Specified() As Boolean
    Get
        Return Me.q05A05181AA58491FieldSpecified
    End Get
    Set
        Me.q05A05181AA58491FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5849-2")>
    Public Property Q05A05181AA58492() As Decimal
        Get
            Return Me.q05A05181AA58492Field
        End Get
        Set
            Me.q05A05181AA58492Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58492Specified() As Boolean
    Get
        Return Me.q05A05181AA58492FieldSpecified
    End Get
    Set
        Me.q05A05181AA58492FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5849-3")>
    Public Property Q05A05181AA58493() As Decimal
        Get
            Return Me.q05A05181AA58493Field
        End Get
        Set
            Me.q05A05181AA58493Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58493Specified() As Boolean
    Get
        Return Me.q05A05181AA58493FieldSpecified
    End Get
    Set
        Me.q05A05181AA58493FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5849-4")>
    Public Property Q05A05181AA58494() As Decimal
        Get
            Return Me.q05A05181AA58494Field
        End Get
        Set
            Me.q05A05181AA58494Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58494Specified() As Boolean
    Get
        Return Me.q05A05181AA58494FieldSpecified
    End Get
    Set
        Me.q05A05181AA58494FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5849-5-soma")>
    Public Property Q05A05181AA58495soma() As Decimal
        Get
            ' Returns the Q05A-05181A-A5849-5-soma value; the A5849 values -1 to -4 are stored
            ' separately and do not update it.
            Return Me.q05A05181AA58495somaField
        End Get
        Set
            Me.q05A05181AA58495somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58495somaSpecified() As Boolean
    Get
        Return Me.q05A05181AA58495somaFieldSpecified
    End Get
    Set
        Me.q05A05181AA58495somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5850-1")>
    Public Property Q05A05181AA58501() As Decimal
        Get
            ' Getter for Q05A-05181A-A5850-1; use Q05A05181AA58501Specified to tell zero from
            ' absent.
            Return Me.q05A05181AA58501Field
        End Get
        Set
            Me.q05A05181AA58501Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58501Specified() As Boolean
    Get
        Return Me.q05A05181AA58501FieldSpecified
    End Get
    Set
        Me.q05A05181AA58501FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5850-2")>
    Public Property Q05A05181AA58502() As Decimal
        Get
            Return Me.q05A05181AA58502Field
        End Get
        Set
            Me.q05A05181AA58502Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58502Specified() As Boolean
    Get
        Return Me.q05A05181AA58502FieldSpecified
    End Get
    Set
        Me.q05A05181AA58502FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5850-5-soma")>
    Public Property Q05A05181AA58505soma() As Decimal
        Get
            ' Returns the Q05A-05181A-A5850-5-soma value, bound to that element name by the
            ' attribute above.
            Return Me.q05A05181AA58505somaField
        End Get
        Set
            Me.q05A05181AA58505somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58505somaSpecified() As Boolean
    Get
        Return Me.q05A05181AA58505somaFieldSpecified
    End Get
    Set
        Me.q05A05181AA58505somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5851-3")>
    Public Property Q05A05181AA58513() As Decimal
        Get
            ' Getter for Q05A-05181A-A5851-3, default 0D.
            Return Me.q05A05181AA58513Field
        End Get
        Set
            Me.q05A05181AA58513Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58513Specified() As Boolean
    Get
        Return Me.q05A05181AA58513FieldSpecified
    End Get
    Set
        Me.q05A05181AA58513FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5851-4")>
    Public Property Q05A05181AA58514() As Decimal
        Get
            Return Me.q05A05181AA58514Field
        End Get
        Set
            Me.q05A05181AA58514Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58514Specified() As Boolean
    Get
        Return Me.q05A05181AA58514FieldSpecified
    End Get
    Set
        Me.q05A05181AA58514FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5851-5-soma")>
    Public Property Q05A05181AA58515soma() As Decimal
        Get
            ' Returns the Q05A-05181A-A5851-5-soma value, stored independently of the -3 and -4
            ' values.
            Return Me.q05A05181AA58515somaField
        End Get
        Set
            Me.q05A05181AA58515somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58515somaSpecified() As Boolean
    Get
        Return Me.q05A05181AA58515somaFieldSpecified
    End Get
    Set
        Me.q05A05181AA58515somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5852-1")>
    Public Property Q05A05181AA58521() As Decimal
        Get
            ' Getter for Q05A-05181A-A5852-1; its flag decides whether it is written.
            Return Me.q05A05181AA58521Field
        End Get
        Set
            Me.q05A05181AA58521Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58521Specified() As Boolean
    Get
        Return Me.q05A05181AA58521FieldSpecified
    End Get
    Set
        Me.q05A05181AA58521FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5852-2")>
    Public Property Q05A05181AA58522() As Decimal
        Get
            Return Me.q05A05181AA58522Field
        End Get
        Set
            Me.q05A05181AA58522Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58522Specified() As Boolean
    Get
        Return Me.q05A05181AA58522FieldSpecified
    End Get
    Set
        Me.q05A05181AA58522FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5852-3")>
    Public Property Q05A05181AA58523() As Decimal
        Get
            Return Me.q05A05181AA58523Field
        End Get
        Set
            Me.q05A05181AA58523Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58523Specified() As Boolean
    Get
        Return Me.q05A05181AA58523FieldSpecified
    End Get
    Set
        Me.q05A05181AA58523FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5852-4")>
    Public Property Q05A05181AA58524() As Decimal
        Get
            Return Me.q05A05181AA58524Field
        End Get
        Set
            Me.q05A05181AA58524Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58524Specified() As Boolean
    Get
        Return Me.q05A05181AA58524FieldSpecified
    End Get
    Set
        Me.q05A05181AA58524FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5852-5-soma")>
    Public Property Q05A05181AA58525soma() As Decimal
        Get
            ' Returns the Q05A-05181A-A5852-5-soma value; the -1 to -4 values in this group do not
            ' update it here.
            Return Me.q05A05181AA58525somaField
        End Get
        Set
            Me.q05A05181AA58525somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58525somaSpecified() As Boolean
    Get
        Return Me.q05A05181AA58525somaFieldSpecified
    End Get
    Set
        Me.q05A05181AA58525somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5853-1-soma")>
    Public Property Q05A05181AA58531soma() As Decimal
        Get
            ' Returns the Q05A-05181A-A5853-1-soma value, written only when its Specified flag is
            ' True.
            Return Me.q05A05181AA58531somaField
        End Get
        Set
            Me.q05A05181AA58531somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58531somaSpecified() As Boolean
    Get
        Return Me.q05A05181AA58531somaFieldSpecified
    End Get
    Set
        Me.q05A05181AA58531somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5853-2-soma")>
    Public Property Q05A05181AA58532soma() As Decimal
        Get
            Return Me.q05A05181AA58532somaField
        End Get
        Set
            Me.q05A05181AA58532somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58532somaSpecified() As Boolean
    Get
        Return Me.q05A05181AA58532somaFieldSpecified
    End Get
    Set
        Me.q05A05181AA58532somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5853-3-soma")>
    Public Property Q05A05181AA58533soma() As Decimal
        Get
            Return Me.q05A05181AA58533somaField
        End Get
        Set
            Me.q05A05181AA58533somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58533somaSpecified() As Boolean
    Get
        Return Me.q05A05181AA58533somaFieldSpecified
    End Get
    Set
        Me.q05A05181AA58533somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5853-4-soma")>
    Public Property Q05A05181AA58534soma() As Decimal
        Get
            Return Me.q05A05181AA58534somaField
        End Get
        Set
            Me.q05A05181AA58534somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58534somaSpecified() As Boolean
    Get
        Return Me.q05A05181AA58534somaFieldSpecified
    End Get
    Set
        Me.q05A05181AA58534somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5853-5-soma")>
    Public Property Q05A05181AA58535soma() As Decimal
        Get
            Return Me.q05A05181AA58535somaField
        End Get
        Set
            ' Stores the value only; Q05A05181AA58535somaSpecified must be True for
            ' Q05A-05181A-A5853-5-soma to appear.
            Me.q05A05181AA58535somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58535somaSpecified() As Boolean
    Get
        Return Me.q05A05181AA58535somaFieldSpecified
    End Get
    Set
        Me.q05A05181AA58535somaFieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5854-1")>
    Public Property Q05A05181AA58541() As Decimal
        Get
            ' Getter for Q05A-05181A-A5854-1, 0D until assigned or read.
            Return Me.q05A05181AA58541Field
        End Get
        Set
            Me.q05A05181AA58541Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58541Specified() As Boolean
    Get
        Return Me.q05A05181AA58541FieldSpecified
    End Get
    Set
        Me.q05A05181AA58541FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5854-2")>
    Public Property Q05A05181AA58542() As Decimal
        Get
            Return Me.q05A05181AA58542Field
        End Get
        Set
            Me.q05A05181AA58542Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58542Specified() As Boolean
    Get
        Return Me.q05A05181AA58542FieldSpecified
    End Get
    Set
        Me.q05A05181AA58542FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5854-3")>
    Public Property Q05A05181AA58543() As Decimal
        Get
            Return Me.q05A05181AA58543Field
        End Get
        Set
            ' Stores the Q05A-05181A-A5854-3 value verbatim; pair it with
            ' Q05A05181AA58543Specified to emit it.
            Me.q05A05181AA58543Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
Public Property Q05A05181AA58543Specified() As Boolean
    Get
        Return Me.q05A05181AA58543FieldSpecified
    End Get
    Set
        Me.q05A05181AA58543FieldSpecified = value
    End Set
End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5854-4")>
    Public Property Q05A05181AA58544() As Decimal
        Get
            ' Returns the Q05A-05181A-A5854-4 value as last stored or read, with its scale kept.
            Return Me.q05A05181AA58544Field
        End Get
        Set
            ' Stores the value verbatim; Decimal keeps trailing zeros, so 2.50D is written as 2.50
            ' while 2.5D is written as 2.5.
            Me.q05A05181AA58544Field = value
        End Set
    End Property

End Class
