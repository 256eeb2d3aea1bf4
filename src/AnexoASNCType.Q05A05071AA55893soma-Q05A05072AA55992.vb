' Maps a block of decimal values of AnexoASNCType to and from XML elements through
' System.Xml.Serialization, as one part of a partial class. Each value property carries an
' XmlElementAttribute whose hyphenated element name cannot be a VB identifier, and each is paired
' with a Boolean Specified property marked XmlIgnore. The XmlSerializer writes a value element
' only when its Specified flag is True, and it sets that flag to True when it reads the element.
' Code that fills the object must therefore set both the value and its flag. Getters and setters
' only read and write backing fields, with no validation or arithmetic.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType

#Region "Membros"


    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05071AA55893somaSpecified() As Boolean
        Get
            ' Returns the flag as stored. A new instance reports False until a setter or the
            ' serializer changes it. By the serializer's naming convention, this flag governs the
            ' member named Q05A05071AA55893soma.
            Return Me.q05A05071AA55893somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Storing False makes the serializer skip the Q05A05071AA55893soma element on output
            ' even when its value is nonzero. The value itself stays in memory untouched.
            Me.q05A05071AA55893somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5589-4-soma")> _
    Public Property Q05A05071AA55894soma() As Decimal
        Get
            ' Returns the stored Decimal as a copy, since Decimal is a value type, so changing the
            ' returned value does not change this object. Reads 0 until set.
            Return Me.q05A05071AA55894somaField
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value as given, with no range or sign check, so -5D and 0D are kept as
            ' they are. It does not touch Q05A05071AA55894somaSpecified, so setting 150.25D alone
            ' still emits no "Q05A-05071A-A5589-4-soma" element.
            Me.q05A05071AA55894somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05071AA55894somaSpecified() As Boolean
        Get
            ' True here is what lets the serializer write the element. With value 150.25 and this
            ' flag True, the output is
            ' <Q05A-05071A-A5589-4-soma>150.25</Q05A-05071A-A5589-4-soma>.
            Return Me.q05A05071AA55894somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The value setter and this setter are independent, so they may be called in either
            ' order before serializing. Only their final states matter.
            Me.q05A05071AA55894somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5589-5-soma")> _
    Public Property Q05A05071AA55895soma() As Decimal
        Get
            ' After deserializing a document with no "Q05A-05071A-A5589-5-soma" element, this
            ' returns 0 and the paired flag stays False. That is how an absent element is told
            ' apart from an explicit 0.
            Return Me.q05A05071AA55895somaField
        End Get
        Set(ByVal value As Decimal)
            ' No rounding happens on store. A value with scale, such as 10.50D, keeps both decimal
            ' places and is written back as "10.50", not "10.5".
            Me.q05A05071AA55895somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05071AA55895somaSpecified() As Boolean
        Get
            ' The serializer sets this to True by itself when "Q05A-05071A-A5589-5-soma" appears
            ' in the input, even if the element holds 0.
            Return Me.q05A05071AA55895somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting True while the value is still 0 makes the serializer write the element with
            ' text "0". Callers that mean "no value" must leave this False.
            Me.q05A05071AA55895somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5589-6-soma")> _
    Public Property Q05A05071AA55896soma() As Decimal
        Get
            ' Plain field read with no lock. A Decimal is 16 bytes, so its reads and writes are
            ' not guaranteed atomic, and concurrent writers on one instance need outside
            ' synchronization.
            Return Me.q05A05071AA55896somaField
        End Get
        Set(ByVal value As Decimal)
            ' The serializer writes this value as "Q05A-05071A-A5589-6-soma" text using the
            ' invariant culture. So 1234.5 always appears with a dot separator, whatever the
            ' thread culture.
            Me.q05A05071AA55896somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05071AA55896somaSpecified() As Boolean
        Get
            ' XmlIgnore keeps the flag itself out of the XML. Only its effect on the paired
            ' element is visible in the output.
            Return Me.q05A05071AA55896somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Clearing this after loading a document drops "Q05A-05071A-A5589-6-soma" from the
            ' next serialization. The loaded number is still readable through
            ' Q05A05071AA55896soma.
            Me.q05A05071AA55896somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5589-7-soma")> _
    Public Property Q05A05071AA55897soma() As Decimal
        Get
            ' Returns exactly what was last stored. No total is computed from other properties on
            ' read.
            Return Me.q05A05071AA55897somaField
        End Get
        Set(ByVal value As Decimal)
            ' Any Decimal fits, up to the type's limit of about 7.9E28 in magnitude. XML text for
            ' "Q05A-05071A-A5589-7-soma" beyond that range makes deserialization fail before any
            ' value is assigned here.
            Me.q05A05071AA55897somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05071AA55897somaSpecified() As Boolean
        Get
            ' Reports whether "Q05A-05071A-A5589-7-soma" takes part in output. The value getter
            ' gives no such hint, since 0 is both the default and a legal value.
            Return Me.q05A05071AA55897somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting True for a value that was never assigned writes
            ' <Q05A-05071A-A5589-7-soma>0</Q05A-05071A-A5589-7-soma>.
            Me.q05A05071AA55897somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5589-8-soma")> _
    Public Property Q05A05071AA55898soma() As Decimal
        Get
            ' Comparisons on the returned Decimal ignore scale. So 1.0D and 1.00D compare equal
            ' here, even though they serialize as different text.
            Return Me.q05A05071AA55898somaField
        End Get
        Set(ByVal value As Decimal)
            ' Renaming this property leaves the XML unchanged, while editing the attribute string
            ' "Q05A-05071A-A5589-8-soma" changes which element is read and written.
            Me.q05A05071AA55898somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05071AA55898somaSpecified() As Boolean
        Get
            ' The default of False means a freshly built object serializes with no
            ' "Q05A-05071A-A5589-8-soma" element at all.
            Return Me.q05A05071AA55898somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' When building output by hand, set this to True after assigning Q05A05071AA55898soma,
            ' because the value setter does not do it.
            Me.q05A05071AA55898somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5590-1")> _
    Public Property Q05A05071AA55901() As Decimal
        Get
            ' Returns the number mapped to "Q05A-05071A-A5590-1". It is declared the same way as
            ' the members whose element names end in "-soma" and differs from them only in its
            ' names.
            Return Me.q05A05071AA55901Field
        End Get
        Set(ByVal value As Decimal)
            ' No check links this value to "Q05A-05071A-A5590-8-soma". Each is stored on its own,
            ' and either can change without the other following.
            Me.q05A05071AA55901Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05071AA55901Specified() As Boolean
        Get
            ' Reading this after Deserialize tells whether the input held "Q05A-05071A-A5590-1".
            ' For an input that lacks it, the result is False.
            Return Me.q05A05071AA55901FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' This is the only switch that decides whether Q05A05071AA55901 is written. Assigning
            ' a value alone is not enough.
            Me.q05A05071AA55901FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5590-2")> _
    Public Property Q05A05071AA55902() As Decimal
        Get
            ' Direct field read with no side effects, so calling it repeatedly, or from a
            ' debugger, changes nothing.
            Return Me.q05A05071AA55902Field
        End Get
        Set(ByVal value As Decimal)
            ' Negative inputs such as -200.75D are stored and then serialized as "-200.75".
            ' Nothing here rejects them.
            Me.q05A05071AA55902Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05071AA55902Specified() As Boolean
        Get
            ' Flipping this between two Serialize calls makes "Q05A-05071A-A5590-2" appear in only
            ' one of the two outputs.
            Return Me.q05A05071AA55902FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Keep this in step with Q05A05071AA55902: set it True when the value should go out,
            ' and False to drop the element.
            Me.q05A05071AA55902FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5590-3")> _
    Public Property Q05A05071AA55903() As Decimal
        Get
            ' Returns 0 for "Q05A-05071A-A5590-3" until a value is set or read from XML.
            Return Me.q05A05071AA55903Field
        End Get
        Set(ByVal value As Decimal)
            ' Input text such as "1,000" or "1E3" does not parse as a decimal. Deserialization
            ' then fails before this setter is reached.
            Me.q05A05071AA55903Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05071AA55903Specified() As Boolean
        Get
            ' A True here after loading means "Q05A-05071A-A5590-3" was in the input, whatever
            ' number it held.
            Return Me.q05A05071AA55903FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Because XmlIgnore hides it, this flag never appears as an element or attribute of
            ' its own.
            Me.q05A05071AA55903FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5590-4")> _
    Public Property Q05A05071AA55904() As Decimal
        Get
            ' Returns the stored value for "Q05A-05071A-A5590-4" as a copy.
            Return Me.q05A05071AA55904Field
        End Get
        Set(ByVal value As Decimal)
            ' Leading and trailing white space around the element text is accepted when reading,
            ' so " 42.1 " arrives here as 42.1.
            Me.q05A05071AA55904Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05071AA55904Specified() As Boolean
        Get
            ' Reports whether Q05A05071AA55904 takes part in serialization.
            Return Me.q05A05071AA55904FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Storing True while the value is 42.1 yields
            ' <Q05A-05071A-A5590-4>42.1</Q05A-05071A-A5590-4>.
            Me.q05A05071AA55904FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5590-5")> _
    Public Property Q05A05071AA55905() As Decimal
        Get
            ' The getter for "Q05A-05071A-A5590-5" is a plain field read, with no lazy
            ' computation.
            Return Me.q05A05071AA55905Field
        End Get
        Set(ByVal value As Decimal)
            ' An empty element such as <Q05A-05071A-A5590-5/> has no decimal text. Reading it
            ' fails rather than storing 0 here.
            Me.q05A05071AA55905Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05071AA55905Specified() As Boolean
        Get
            ' Returns False for a fresh instance, so "Q05A-05071A-A5590-5" is left out unless
            ' something sets this flag.
            Return Me.q05A05071AA55905FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Writing False here is how a caller removes the element without losing the number.
            Me.q05A05071AA55905FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5590-6")> _
    Public Property Q05A05071AA55906() As Decimal
        Get
            ' Field read for the element "Q05A-05071A-A5590-6".
            Return Me.q05A05071AA55906Field
        End Get
        Set(ByVal value As Decimal)
            ' Scale is kept on store. So 3D and 3.000D are held differently and serialize as "3"
            ' and "3.000".
            Me.q05A05071AA55906Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05071AA55906Specified() As Boolean
        Get
            ' Shows whether the serializer will emit "Q05A-05071A-A5590-6".
            Return Me.q05A05071AA55906FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer sets this during reading when the element occurs. Callers may
            ' override it afterwards.
            Me.q05A05071AA55906FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5590-7")> _
    Public Property Q05A05071AA55907() As Decimal
        Get
            ' There is no fallback for "Q05A-05071A-A5590-7" other than the Decimal default of 0.
            Return Me.q05A05071AA55907Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value without raising any event, so nothing else in the class learns of
            ' the change.
            Me.q05A05071AA55907Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05071AA55907Specified() As Boolean
        Get
            ' True means "Q05A-05071A-A5590-7" is written, and False means it is skipped.
            Return Me.q05A05071AA55907FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting False on an element that was loaded makes a load-and-save round trip drop
            ' it.
            Me.q05A05071AA55907FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5590-8-soma")> _
    Public Property Q05A05071AA55908soma() As Decimal
        Get
            ' Returns the value stored for "Q05A-05071A-A5590-8-soma" as it was stored. It is not
            ' recomputed from Q05A05071AA55901 through Q05A05071AA55907.
            Return Me.q05A05071AA55908somaField
        End Get
        Set(ByVal value As Decimal)
            ' This setter only stores. If a caller needs this figure to match some combination of
            ' other fields, it must compute and assign that figure itself.
            Me.q05A05071AA55908somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05071AA55908somaSpecified() As Boolean
        Get
            ' False leaves "Q05A-05071A-A5590-8-soma" out of the XML even when a value was set.
            Return Me.q05A05071AA55908somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting this True does not mark any other member for output. Each flag is
            ' independent.
            Me.q05A05071AA55908somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5591-1")> _
    Public Property Q05A05072AA55911() As Decimal
        Get
            ' Returns the first figure mapped under "Q05A-05072A". It is stored and read the same
            ' way as the "Q05A-05071A" members.
            Return Me.q05A05072AA55911Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the number as given. For example, 0.01D is later written as "0.01".
            Me.q05A05072AA55911Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55911Specified() As Boolean
        Get
            ' Decides whether "Q05A-05072A-A5591-1" appears in the output.
            Return Me.q05A05072AA55911FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting True with no value assigned writes "0", which a reader of the XML cannot
            ' tell apart from an entered 0.
            Me.q05A05072AA55911FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5591-2")> _
    Public Property Q05A05072AA55912() As Decimal
        Get
            ' Returns the stored number for "Q05A-05072A-A5591-2".
            Return Me.q05A05072AA55912Field
        End Get
        Set(ByVal value As Decimal)
            ' Stored without validation, so the caller is responsible for any limits on this
            ' figure.
            Me.q05A05072AA55912Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55912Specified() As Boolean
        Get
            ' After Deserialize, tells callers whether "Q05A-05072A-A5591-2" was present.
            Return Me.q05A05072AA55912FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Must be True for Q05A05072AA55912 to reach the output.
            Me.q05A05072AA55912FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5591-3")> _
    Public Property Q05A05072AA55913() As Decimal
        Get
            ' Returns 0 for "Q05A-05072A-A5591-3" until it is assigned.
            Return Me.q05A05072AA55913Field
        End Get
        Set(ByVal value As Decimal)
            ' Decimal holds 28 to 29 significant digits in base ten, so 0.1D stays exactly 0.1
            ' here, with no binary rounding.
            Me.q05A05072AA55913Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55913Specified() As Boolean
        Get
            ' Output switch for "Q05A-05072A-A5591-3".
            Return Me.q05A05072AA55913FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer sets this True when it reads the element, and code may reset it.
            Me.q05A05072AA55913FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5591-4")> _
    Public Property Q05A05072AA55914() As Decimal
        Get
            ' Returns the number for "Q05A-05072A-A5591-4".
            Return Me.q05A05072AA55914Field
        End Get
        Set(ByVal value As Decimal)
            ' Writes the field only. The paired flag keeps its prior state.
            Me.q05A05072AA55914Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55914Specified() As Boolean
        Get
            ' Output switch for "Q05A-05072A-A5591-4".
            Return Me.q05A05072AA55914FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' A Boolean has no "unknown" state, so False covers both "never set" and "deliberately
            ' hidden".
            Me.q05A05072AA55914FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5591-5")> _
    Public Property Q05A05072AA55915() As Decimal
        Get
            ' Returns the number for "Q05A-05072A-A5591-5".
            Return Me.q05A05072AA55915Field
        End Get
        Set(ByVal value As Decimal)
            ' This setter does no arithmetic, so no overflow can arise in it.
            Me.q05A05072AA55915Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55915Specified() As Boolean
        Get
            ' Reports whether "Q05A-05072A-A5591-5" is emitted.
            Return Me.q05A05072AA55915FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Toggle for emitting "Q05A-05072A-A5591-5". Its state is kept across Serialize calls
            ' until changed.
            Me.q05A05072AA55915FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5591-6-soma")> _
    Public Property Q05A05072AA55916soma() As Decimal
        Get
            ' Returns the stored value for "Q05A-05072A-A5591-6-soma". It is not a figure derived
            ' from Q05A05072AA55911 through Q05A05072AA55915.
            Return Me.q05A05072AA55916somaField
        End Get
        Set(ByVal value As Decimal)
            ' Assigning here updates no other member, and changing those members does not update
            ' this one.
            Me.q05A05072AA55916somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55916somaSpecified() As Boolean
        Get
            ' Controls whether "Q05A-05072A-A5591-6-soma" appears in the output.
            Return Me.q05A05072AA55916somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Leave this True only when the stored figure is meant to be written.
            Me.q05A05072AA55916somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5592-1-soma")> _
    Public Property Q05A05072AA55921soma() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5592-1-soma" unchanged.
            Return Me.q05A05072AA55921somaField
        End Get
        Set(ByVal value As Decimal)
            ' Stored as passed. For example, 0D with the flag True is written as "0".
            Me.q05A05072AA55921somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55921somaSpecified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5592-1-soma".
            Return Me.q05A05072AA55921somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Must be set explicitly after assigning a value when composing XML in code.
            Me.q05A05072AA55921somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5592-2-soma")> _
    Public Property Q05A05072AA55922soma() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5592-2-soma".
            Return Me.q05A05072AA55922somaField
        End Get
        Set(ByVal value As Decimal)
            ' Replaces the previous value outright, with no history kept.
            Me.q05A05072AA55922somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55922somaSpecified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5592-2-soma".
            Return Me.q05A05072AA55922somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting this True while the value is 7.5 writes
            ' <Q05A-05072A-A5592-2-soma>7.5</Q05A-05072A-A5592-2-soma>.
            Me.q05A05072AA55922somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5592-3-soma")> _
    Public Property Q05A05072AA55923soma() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5592-3-soma" unchanged.
            Return Me.q05A05072AA55923somaField
        End Get
        Set(ByVal value As Decimal)
            ' Accepts any Decimal, including Decimal.MaxValue, which serializes in full as a
            ' 29-digit integer.
            Me.q05A05072AA55923somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55923somaSpecified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5592-3-soma".
            Return Me.q05A05072AA55923somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Calling either this setter or the value setter alone leaves the other member as it
            ' was.
            Me.q05A05072AA55923somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5592-4-soma")> _
    Public Property Q05A05072AA55924soma() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5592-4-soma".
            Return Me.q05A05072AA55924somaField
        End Get
        Set(ByVal value As Decimal)
            ' Replaces the stored figure without touching any total or flag.
            Me.q05A05072AA55924somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55924somaSpecified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5592-4-soma".
            Return Me.q05A05072AA55924somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' True after a read means the element was in the input.
            Me.q05A05072AA55924somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5592-5-soma")> _
    Public Property Q05A05072AA55925soma() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5592-5-soma".
            Return Me.q05A05072AA55925somaField
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value as given, sign and scale included.
            Me.q05A05072AA55925somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55925somaSpecified() As Boolean
        Get
            ' Decides whether "Q05A-05072A-A5592-5-soma" is written.
            Return Me.q05A05072AA55925somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Clear this to omit the element while keeping the number.
            Me.q05A05072AA55925somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5592-6-soma")> _
    Public Property Q05A05072AA55926soma() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5592-6-soma".
            Return Me.q05A05072AA55926somaField
        End Get
        Set(ByVal value As Decimal)
            ' There is no link to Q05A05072AA55921soma through Q05A05072AA55925soma. Each is
            ' stored separately.
            Me.q05A05072AA55926somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55926somaSpecified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5592-6-soma".
            Return Me.q05A05072AA55926somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Defaults to False, so new instances produce no such element.
            Me.q05A05072AA55926somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5593-1")> _
    Public Property Q05A05072AA55931() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5593-1".
            Return Me.q05A05072AA55931Field
        End Get
        Set(ByVal value As Decimal)
            ' With 2.5D stored and the flag True, the element text is "2.5".
            Me.q05A05072AA55931Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55931Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5593-1".
            Return Me.q05A05072AA55931FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer sets this when the element is read.
            Me.q05A05072AA55931FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5593-2")> _
    Public Property Q05A05072AA55932() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5593-2".
            Return Me.q05A05072AA55932Field
        End Get
        Set(ByVal value As Decimal)
            ' When this value is written back, invariant formatting means thousands separators
            ' never appear: 1000D becomes "1000".
            Me.q05A05072AA55932Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55932Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5593-2".
            Return Me.q05A05072AA55932FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Leaving this False hides the element even after a value is assigned.
            Me.q05A05072AA55932FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5593-3")> _
    Public Property Q05A05072AA55933() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5593-3".
            Return Me.q05A05072AA55933Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores without checks. A value such as -0.5D is kept and written as "-0.5".
            Me.q05A05072AA55933Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55933Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5593-3".
            Return Me.q05A05072AA55933FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set True together with the value when the element must appear.
            Me.q05A05072AA55933FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5593-4")> _
    Public Property Q05A05072AA55934() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5593-4".
            Return Me.q05A05072AA55934Field
        End Get
        Set(ByVal value As Decimal)
            ' Plain assignment with no side effects.
            Me.q05A05072AA55934Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55934Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5593-4".
            Return Me.q05A05072AA55934FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer sets True when the element occurs, and it is False otherwise.
            Me.q05A05072AA55934FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5593-5")> _
    Public Property Q05A05072AA55935() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5593-5".
            Return Me.q05A05072AA55935Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value. Reading " 8 " from XML lands here as 8.
            Me.q05A05072AA55935Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55935Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5593-5".
            Return Me.q05A05072AA55935FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Changing this affects only the next serialization, not the stored number.
            Me.q05A05072AA55935FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5593-6-soma")> _
    Public Property Q05A05072AA55936soma() As Decimal
        Get
            ' Returns the stored value for "Q05A-05072A-A5593-6-soma". It is not computed from
            ' Q05A05072AA55931 through Q05A05072AA55935.
            Return Me.q05A05072AA55936somaField
        End Get
        Set(ByVal value As Decimal)
            ' A caller that changes related fields must assign this one separately, because
            ' nothing here keeps it in step.
            Me.q05A05072AA55936somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55936somaSpecified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5593-6-soma".
            Return Me.q05A05072AA55936somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Independent of the flags on Q05A05072AA55931 through Q05A05072AA55935.
            Me.q05A05072AA55936somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5594-1-soma")> _
    Public Property Q05A05072AA55941soma() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5594-1-soma".
            Return Me.q05A05072AA55941somaField
        End Get
        Set(ByVal value As Decimal)
            ' Stored as given. A value of 12.345D serializes as "12.345".
            Me.q05A05072AA55941somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55941somaSpecified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5594-1-soma".
            Return Me.q05A05072AA55941somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Must be True for the element to be written.
            Me.q05A05072AA55941somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5594-2-soma")> _
    Public Property Q05A05072AA55942soma() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5594-2-soma".
            Return Me.q05A05072AA55942somaField
        End Get
        Set(ByVal value As Decimal)
            ' Replaces the stored figure, and nothing else changes.
            Me.q05A05072AA55942somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55942somaSpecified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5594-2-soma".
            Return Me.q05A05072AA55942somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer sets True on reading the element.
            Me.q05A05072AA55942somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5594-3-soma")> _
    Public Property Q05A05072AA55943soma() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5594-3-soma".
            Return Me.q05A05072AA55943somaField
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value with no range check.
            Me.q05A05072AA55943somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55943somaSpecified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5594-3-soma".
            Return Me.q05A05072AA55943somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' False drops the element while the number stays in memory.
            Me.q05A05072AA55943somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5594-4-soma")> _
    Public Property Q05A05072AA55944soma() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5594-4-soma".
            Return Me.q05A05072AA55944somaField
        End Get
        Set(ByVal value As Decimal)
            ' Plain store of the Decimal.
            Me.q05A05072AA55944somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55944somaSpecified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5594-4-soma".
            Return Me.q05A05072AA55944somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' It is False on a new instance, so set it for output.
            Me.q05A05072AA55944somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5594-5-soma")> _
    Public Property Q05A05072AA55945soma() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5594-5-soma".
            Return Me.q05A05072AA55945somaField
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value. Scale is preserved, so 5.00D is written as "5.00".
            Me.q05A05072AA55945somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55945somaSpecified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5594-5-soma".
            Return Me.q05A05072AA55945somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Independent of the value setter.
            Me.q05A05072AA55945somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5594-6-soma")> _
    Public Property Q05A05072AA55946soma() As Decimal
        Get
            ' Returns the stored value for "Q05A-05072A-A5594-6-soma". It is not derived from
            ' Q05A05072AA55941soma through Q05A05072AA55945soma.
            Return Me.q05A05072AA55946somaField
        End Get
        Set(ByVal value As Decimal)
            ' Assign this explicitly whenever the figure must reflect other fields.
            Me.q05A05072AA55946somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55946somaSpecified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5594-6-soma".
            Return Me.q05A05072AA55946somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' True after a read means the element was in the input.
            Me.q05A05072AA55946somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5595-1")> _
    Public Property Q05A05072AA55951() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5595-1".
            Return Me.q05A05072AA55951Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value as given.
            Me.q05A05072AA55951Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55951Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5595-1".
            Return Me.q05A05072AA55951FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Must accompany a set value for the element to appear.
            Me.q05A05072AA55951FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5595-2")> _
    Public Property Q05A05072AA55952() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5595-2".
            Return Me.q05A05072AA55952Field
        End Get
        Set(ByVal value As Decimal)
            ' Plain store with no validation.
            Me.q05A05072AA55952Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55952Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5595-2".
            Return Me.q05A05072AA55952FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set by the serializer when the element is present.
            Me.q05A05072AA55952FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5595-3")> _
    Public Property Q05A05072AA55953() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5595-3".
            Return Me.q05A05072AA55953Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value. Input of "abc" fails during reading and never reaches this setter.
            Me.q05A05072AA55953Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55953Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5595-3".
            Return Me.q05A05072AA55953FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Clearing it omits the element.
            Me.q05A05072AA55953FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5595-4")> _
    Public Property Q05A05072AA55954() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5595-4".
            Return Me.q05A05072AA55954Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value as given.
            Me.q05A05072AA55954Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55954Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5595-4".
            Return Me.q05A05072AA55954FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' False by default on new instances.
            Me.q05A05072AA55954FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5595-5")> _
    Public Property Q05A05072AA55955() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5595-5".
            Return Me.q05A05072AA55955Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value, sign included.
            Me.q05A05072AA55955Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55955Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5595-5".
            Return Me.q05A05072AA55955FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Must be True for output.
            Me.q05A05072AA55955FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5595-6-soma")> _
    Public Property Q05A05072AA55956soma() As Decimal
        Get
            ' Returns the stored value for "Q05A-05072A-A5595-6-soma". It is not recomputed from
            ' Q05A05072AA55951 through Q05A05072AA55955.
            Return Me.q05A05072AA55956somaField
        End Get
        Set(ByVal value As Decimal)
            ' Only stores. Keeping it consistent with other fields is up to the caller.
            Me.q05A05072AA55956somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55956somaSpecified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5595-6-soma".
            Return Me.q05A05072AA55956somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Independent of the other flags.
            Me.q05A05072AA55956somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5596-1")> _
    Public Property Q05A05072AA55961() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5596-1".
            Return Me.q05A05072AA55961Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value as given.
            Me.q05A05072AA55961Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55961Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5596-1".
            Return Me.q05A05072AA55961FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer sets True when the element is read.
            Me.q05A05072AA55961FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5596-2")> _
    Public Property Q05A05072AA55962() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5596-2".
            Return Me.q05A05072AA55962Field
        End Get
        Set(ByVal value As Decimal)
            ' Plain store of the Decimal.
            Me.q05A05072AA55962Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55962Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5596-2".
            Return Me.q05A05072AA55962FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' False omits the element.
            Me.q05A05072AA55962FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5596-3")> _
    Public Property Q05A05072AA55963() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5596-3".
            Return Me.q05A05072AA55963Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores without checks.
            Me.q05A05072AA55963Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55963Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5596-3".
            Return Me.q05A05072AA55963FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Must be set alongside the value.
            Me.q05A05072AA55963FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5596-4")> _
    Public Property Q05A05072AA55964() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5596-4".
            Return Me.q05A05072AA55964Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value as given.
            Me.q05A05072AA55964Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55964Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5596-4".
            Return Me.q05A05072AA55964FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' True after loading means the element was present.
            Me.q05A05072AA55964FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5596-5")> _
    Public Property Q05A05072AA55965() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5596-5".
            Return Me.q05A05072AA55965Field
        End Get
        Set(ByVal value As Decimal)
            ' Plain store.
            Me.q05A05072AA55965Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55965Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5596-5".
            Return Me.q05A05072AA55965FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' False by default.
            Me.q05A05072AA55965FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5596-6-soma")> _
    Public Property Q05A05072AA55966soma() As Decimal
        Get
            ' Returns the stored value for "Q05A-05072A-A5596-6-soma". It is not derived from
            ' Q05A05072AA55961 through Q05A05072AA55965.
            Return Me.q05A05072AA55966somaField
        End Get
        Set(ByVal value As Decimal)
            ' Assign explicitly. No other setter updates it.
            Me.q05A05072AA55966somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55966somaSpecified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5596-6-soma".
            Return Me.q05A05072AA55966somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Independent of the other flags.
            Me.q05A05072AA55966somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5597-1")> _
    Public Property Q05A05072AA55971() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5597-1".
            Return Me.q05A05072AA55971Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value as given.
            Me.q05A05072AA55971Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55971Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5597-1".
            Return Me.q05A05072AA55971FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set by the serializer when the element occurs.
            Me.q05A05072AA55971FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5597-2")> _
    Public Property Q05A05072AA55972() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5597-2".
            Return Me.q05A05072AA55972Field
        End Get
        Set(ByVal value As Decimal)
            ' Plain store.
            Me.q05A05072AA55972Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55972Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5597-2".
            Return Me.q05A05072AA55972FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' False omits the element.
            Me.q05A05072AA55972FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5597-3")> _
    Public Property Q05A05072AA55973() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5597-3".
            Return Me.q05A05072AA55973Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores without validation.
            Me.q05A05072AA55973Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55973Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5597-3".
            Return Me.q05A05072AA55973FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Must accompany the value for output.
            Me.q05A05072AA55973FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5597-4")> _
    Public Property Q05A05072AA55974() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5597-4".
            Return Me.q05A05072AA55974Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value as given.
            Me.q05A05072AA55974Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55974Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5597-4".
            Return Me.q05A05072AA55974FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' True after a read means the element was present.
            Me.q05A05072AA55974FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5597-5")> _
    Public Property Q05A05072AA55975() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5597-5".
            Return Me.q05A05072AA55975Field
        End Get
        Set(ByVal value As Decimal)
            ' Plain store.
            Me.q05A05072AA55975Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55975Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5597-5".
            Return Me.q05A05072AA55975FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' False by default.
            Me.q05A05072AA55975FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5597-6-soma")> _
    Public Property Q05A05072AA55976soma() As Decimal
        Get
            ' Returns the stored value for "Q05A-05072A-A5597-6-soma". It is not recomputed from
            ' Q05A05072AA55971 through Q05A05072AA55975.
            Return Me.q05A05072AA55976somaField
        End Get
        Set(ByVal value As Decimal)
            ' Assign explicitly when it must match other fields.
            Me.q05A05072AA55976somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55976somaSpecified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5597-6-soma".
            Return Me.q05A05072AA55976somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Independent of the other flags.
            Me.q05A05072AA55976somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5598-1")> _
    Public Property Q05A05072AA55981() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5598-1".
            Return Me.q05A05072AA55981Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value as given.
            Me.q05A05072AA55981Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55981Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5598-1".
            Return Me.q05A05072AA55981FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set by the serializer on reading the element.
            Me.q05A05072AA55981FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5598-2")> _
    Public Property Q05A05072AA55982() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5598-2".
            Return Me.q05A05072AA55982Field
        End Get
        Set(ByVal value As Decimal)
            ' Plain store.
            Me.q05A05072AA55982Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55982Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5598-2".
            Return Me.q05A05072AA55982FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' False omits the element.
            Me.q05A05072AA55982FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5598-3")> _
    Public Property Q05A05072AA55983() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5598-3".
            Return Me.q05A05072AA55983Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores without checks.
            Me.q05A05072AA55983Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55983Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5598-3".
            Return Me.q05A05072AA55983FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set alongside the value.
            Me.q05A05072AA55983FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5598-4")> _
    Public Property Q05A05072AA55984() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5598-4".
            Return Me.q05A05072AA55984Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value as given.
            Me.q05A05072AA55984Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55984Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5598-4".
            Return Me.q05A05072AA55984FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' True after a read means the element was present.
            Me.q05A05072AA55984FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5598-5")> _
    Public Property Q05A05072AA55985() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5598-5".
            Return Me.q05A05072AA55985Field
        End Get
        Set(ByVal value As Decimal)
            ' Plain store.
            Me.q05A05072AA55985Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55985Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5598-5".
            Return Me.q05A05072AA55985FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' False by default.
            Me.q05A05072AA55985FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5598-6-soma")> _
    Public Property Q05A05072AA55986soma() As Decimal
        Get
            ' Returns the stored value for "Q05A-05072A-A5598-6-soma". It is not derived from
            ' Q05A05072AA55981 through Q05A05072AA55985.
            Return Me.q05A05072AA55986somaField
        End Get
        Set(ByVal value As Decimal)
            ' Only stores. Callers keep it consistent.
            Me.q05A05072AA55986somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55986somaSpecified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5598-6-soma".
            Return Me.q05A05072AA55986somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Independent of the other flags.
            Me.q05A05072AA55986somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5599-1")> _
    Public Property Q05A05072AA55991() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5599-1".
            Return Me.q05A05072AA55991Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value as given.
            Me.q05A05072AA55991Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55991Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5599-1".
            Return Me.q05A05072AA55991FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set by the serializer when the element occurs.
            Me.q05A05072AA55991FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5599-2")> _
    Public Property Q05A05072AA55992() As Decimal
        Get
            ' Returns the value of "Q05A-05072A-A5599-2". It reads 0 when absent from the input.
            Return Me.q05A05072AA55992Field
        End Get
        Set(ByVal value As Decimal)
            ' Plain store. A value of 99.99D is written as "99.99" once the flag is True.
            Me.q05A05072AA55992Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05072AA55992Specified() As Boolean
        Get
            ' Output flag for "Q05A-05072A-A5599-2".
            Return Me.q05A05072AA55992FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' False leaves the element out, even when a value was assigned.
            Me.q05A05072AA55992FieldSpecified = value
        End Set
    End Property

#End Region

End Class
