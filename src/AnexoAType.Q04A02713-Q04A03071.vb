' Holds a long run of optional Decimal values for AnexoAType and ties each one to an XML element
' whose name contains hyphens, such as Q04-A0271-3, which a Visual Basic identifier cannot
' contain. Each value property is paired with a Boolean property that has the same name plus
' Specified, and XmlSerializer relies on that pair: when writing, it emits the element only if the
' flag is True, and when reading, it sets the flag to True for each element it finds. Both kinds
' of accessor only read and write their backing fields, with no checks and no link between them.
' Code that builds output must therefore assign a value and also set its flag. Code that consumes
' input must test the flag before it trusts the value.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization
Imports System.Xml.Schema
Imports System.Xml
Imports Microsoft.VisualBasic


Partial Public Class AnexoAType
    
    ''' <summary>
    ''' Element Q04-A0271-3 maps to property Q04A02713: the property name is the element name with
    ''' its hyphens dropped, and every pair below follows that rule. The attribute string is the
    ''' only link between the XML and this member. Changing the string changes what is written and
    ''' what is matched on reading, so documents that use the old name would no longer fill this
    ''' property. Renaming only the property leaves the XML unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0271-3")>  _
    Public Property Q04A02713() As Decimal
        Get
            ' Returns the stored number whether or not Q04A02713Specified is True. When
            ' Q04-A0271-3 was missing from the input, this reads as whatever the field already
            ' held, so it cannot be told apart from an explicit value without checking the flag.
            Return Me.q04A02713Field
        End Get
        Set
            ' Storing a value does not touch Q04A02713Specified. A caller that assigns 12.5 here
            ' but leaves the flag False gets no Q04-A0271-3 element in the output. With Option
            ' Strict Off, a Double such as 2.5 or an Integer converts to Decimal on assignment
            ' without a cast. A String that is not numeric raises InvalidCastException at run time
            ' instead.
            Me.q04A02713Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag from being written as an element of its own. XmlSerializer still
    ''' pairs it with Q04A02713 by the name pattern member plus Specified, so both names must change
    ''' together. If only the value property were renamed, the pairing would be lost and its element
    ''' would be written on every serialization.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02713Specified() As Boolean
        Get
            ' The serializer queries this getter before it touches Q04A02713. When this returns
            ' False, the value is not written and no Q04-A0271-3 element appears, even if the
            ' stored number is nonzero.
            Return Me.q04A02713FieldSpecified
        End Get
        Set
            ' The serializer calls this setter with True when it reads a Q04-A0271-3 element. When
            ' that element is missing, the setter is not called, so the flag keeps whatever value
            ' the freshly constructed instance started with.
            Me.q04A02713FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Output uses XmlConvert formatting, which is culture-invariant and keeps a Decimal's scale. A
    ''' stored 1000.50 is written as 1000.50, never as 1000.5 or 1.000,50, whatever the current
    ''' thread culture is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0271-4")>  _
    Public Property Q04A02714() As Decimal
        Get
            Return Me.q04A02714Field
        End Get
        Set
            ' Overwriting the value leaves Q04A02714Specified as it was, so once the flag is True
            ' the latest number assigned is the one written. No rounding, sign check or range
            ' check happens here, and a negative such as -3.2 is stored and written as given.
            Me.q04A02714Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this flag back to False is how Q04-A0271-4 is dropped from output, because Decimal
    ''' is a value type and cannot be set to Nothing to mean absent. The stored number is kept and
    ''' is written again if the flag is later set to True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02714Specified() As Boolean
        Get
            Return Me.q04A02714FieldSpecified
        End Get
        Set
            Me.q04A02714FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' On reading, the element text is parsed with XmlConvert. It accepts a leading sign, a decimal
    ''' point and surrounding whitespace, but not exponents or group separators. So -12.75 loads as
    ''' -12.75, while 1E3 or 1,000.00 makes the Deserialize call fail with
    ''' InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0272-1")>  _
    Public Property Q04A02721() As Decimal
        Get
            ' The getter applies no conversion, so the scale survives a read. Text 3.10 loads with
            ' two decimal places, comes back here as 3.10, and is written out again as 3.10.
            Return Me.q04A02721Field
        End Get
        Set
            Me.q04A02721Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' An empty element such as &lt;Q04-A0272-1/&gt; is not treated as absent. The serializer tries
    ''' to parse the empty text as a Decimal, and the whole Deserialize call fails rather than
    ''' leaving this flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02721Specified() As Boolean
        Get
            Return Me.q04A02721FieldSpecified
        End Get
        Set
            Me.q04A02721FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The value and its flag are independent fields. Code that copies one AnexoAType into another
    ''' must copy both Q04A02723 and Q04A02723Specified. Copying only the value produces an object
    ''' that writes nothing for Q04-A0272-3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0272-3")>  _
    Public Property Q04A02723() As Decimal
        Get
            Return Me.q04A02723Field
        End Get
        Set
            ' Whatever is assigned here is written with its full precision, up to 28 decimal
            ' places, when the flag is True.
            Me.q04A02723Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02723Specified() As Boolean
        Get
            Return Me.q04A02723FieldSpecified
        End Get
        Set
            Me.q04A02723FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' When Q04A02724Specified is True and the value is 0, the element is still written, as
    ''' &lt;Q04-A0272-4&gt;0&lt;/Q04-A0272-4&gt;. Only the flag decides whether the element appears;
    ''' the number never does.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0272-4")>  _
    Public Property Q04A02724() As Decimal
        Get
            Return Me.q04A02724Field
        End Get
        Set
            Me.q04A02724Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer fills a single-valued member like this one from the first matching element. If
    ''' the input holds Q04-A0272-4 twice, the second occurrence goes to the serializer's
    ''' unknown-element handling, and its number never reaches this pair.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02724Specified() As Boolean
        Get
            Return Me.q04A02724FieldSpecified
        End Get
        Set
            Me.q04A02724FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The -soma suffix is part of the element name, so Q04-A0273-1-soma maps to Q04A02731soma by
    ''' the same hyphen-dropping rule. These accessors compute nothing from other members: the
    ''' number written is exactly the one last assigned or read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0273-1-soma")>  _
    Public Property Q04A02731soma() As Decimal
        Get
            Return Me.q04A02731somaField
        End Get
        Set
            ' Nothing else in these members writes this field, so it changes only through this
            ' setter or through deserialization, never as a side effect of setting another
            ' property.
            Me.q04A02731somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag name is built from the whole property name, suffix included. It is
    ''' Q04A02731somaSpecified and not Q04A02731Specified, and any mismatch would break the pairing
    ''' for Q04-A0273-1-soma.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02731somaSpecified() As Boolean
        Get
            Return Me.q04A02731somaFieldSpecified
        End Get
        Set
            Me.q04A02731somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Any Decimal fits here, up to 79,228,162,514,264,337,593,543,950,335 in magnitude. Input text
    ''' beyond that range cannot be parsed into this property and makes Deserialize fail instead of
    ''' being clipped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0273-3-soma")>  _
    Public Property Q04A02733soma() As Decimal
        Get
            Return Me.q04A02733somaField
        End Get
        Set
            Me.q04A02733somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' After a load, a True flag means Q04-A0273-3-soma was present even if its text was 0. This
    ''' flag, not a nonzero test on Q04A02733soma, is what separates "given as zero" from "not
    ''' given".
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02733somaSpecified() As Boolean
        Get
            Return Me.q04A02733somaFieldSpecified
        End Get
        Set
            Me.q04A02733somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XML names are case-sensitive, so an element spelled q04-a0273-4-soma does not fill this
    ''' pair. It is passed to the serializer's unknown-element handling, and this flag stays
    ''' unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0273-4-soma")>  _
    Public Property Q04A02734soma() As Decimal
        Get
            Return Me.q04A02734somaField
        End Get
        Set
            Me.q04A02734somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02734somaSpecified() As Boolean
        Get
            Return Me.q04A02734somaFieldSpecified
        End Get
        Set
            Me.q04A02734somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A read followed by a write reproduces this element digit for digit: text 7.00 is parsed with
    ''' scale two and written back as 7.00, not 7.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0274-2-soma")>  _
    Public Property Q04A02742soma() As Decimal
        Get
            Return Me.q04A02742somaField
        End Get
        Set
            Me.q04A02742somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02742somaSpecified() As Boolean
        Get
            Return Me.q04A02742somaFieldSpecified
        End Get
        Set
            Me.q04A02742somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' To clear this pair before reuse, set Q04A02752somaSpecified to False. Setting Q04A02752soma
    ''' to 0 alone would still emit &lt;Q04-A0275-2-soma&gt;0&lt;/Q04-A0275-2-soma&gt; while the
    ''' flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0275-2-soma")>  _
    Public Property Q04A02752soma() As Decimal
        Get
            Return Me.q04A02752somaField
        End Get
        Set
            Me.q04A02752somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02752somaSpecified() As Boolean
        Get
            Return Me.q04A02752somaFieldSpecified
        End Get
        Set
            Me.q04A02752somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-A0276-1-soma through Q04-A0276-4-soma are four separate pairs, each with its own flag.
    ''' Marking one as specified has no effect on the other three, so a document may carry any
    ''' subset of them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0276-1-soma")>  _
    Public Property Q04A02761soma() As Decimal
        Get
            Return Me.q04A02761somaField
        End Get
        Set
            Me.q04A02761somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02761somaSpecified() As Boolean
        Get
            Return Me.q04A02761somaFieldSpecified
        End Get
        Set
            Me.q04A02761somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0276-2-soma")>  _
    Public Property Q04A02762soma() As Decimal
        Get
            Return Me.q04A02762somaField
        End Get
        Set
            ' As with every setter here, the value is stored without comparison or validation, so
            ' assigning the same number twice is harmless and assigning a different one simply
            ' replaces it.
            Me.q04A02762somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02762somaSpecified() As Boolean
        Get
            Return Me.q04A02762somaFieldSpecified
        End Get
        Set
            Me.q04A02762somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0276-3-soma")>  _
    Public Property Q04A02763soma() As Decimal
        Get
            Return Me.q04A02763somaField
        End Get
        Set
            Me.q04A02763somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag for Q04-A0276-3-soma is set only by the serializer on reading or by a caller. The
    ''' setter of Q04A02763soma never sets it, so populating the value from code always needs a
    ''' second assignment here.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02763somaSpecified() As Boolean
        Get
            Return Me.q04A02763somaFieldSpecified
        End Get
        Set
            Me.q04A02763somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0276-4-soma")>  _
    Public Property Q04A02764soma() As Decimal
        Get
            Return Me.q04A02764somaField
        End Get
        Set
            Me.q04A02764somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02764somaSpecified() As Boolean
        Get
            Return Me.q04A02764somaFieldSpecified
        End Get
        Set
            Me.q04A02764somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-A0277-1 has no -soma suffix, unlike the pairs just above it. The suffix matters only as
    ''' part of the attribute string, and the accessors of both kinds behave identically.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0277-1")>  _
    Public Property Q04A02771() As Decimal
        Get
            Return Me.q04A02771Field
        End Get
        Set
            Me.q04A02771Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02771Specified() As Boolean
        Get
            Return Me.q04A02771FieldSpecified
        End Get
        Set
            ' Setting this True without ever assigning Q04A02771 writes whatever the field
            ' currently holds. The pair has no check that a value was actually supplied.
            Me.q04A02771FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0277-2")>  _
    Public Property Q04A02772() As Decimal
        Get
            Return Me.q04A02772Field
        End Get
        Set
            Me.q04A02772Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02772Specified() As Boolean
        Get
            Return Me.q04A02772FieldSpecified
        End Get
        Set
            Me.q04A02772FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The attribute names only the element, with no Namespace or Type argument. Q04-A0278-1 is
    ''' therefore written and matched in the same namespace the serializer uses for the other
    ''' elements of this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0278-1")>  _
    Public Property Q04A02781() As Decimal
        Get
            Return Me.q04A02781Field
        End Get
        Set
            Me.q04A02781Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02781Specified() As Boolean
        Get
            Return Me.q04A02781FieldSpecified
        End Get
        Set
            Me.q04A02781FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0278-2")>  _
    Public Property Q04A02782() As Decimal
        Get
            Return Me.q04A02782Field
        End Get
        Set
            ' Because the field is Decimal, base-ten fractions are exact. A caller storing 0.1D +
            ' 0.2D here gets 0.3 and writes 0.3, with no binary rounding residue of the kind a
            ' Double would carry.
            Me.q04A02782Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02782Specified() As Boolean
        Get
            Return Me.q04A02782FieldSpecified
        End Get
        Set
            Me.q04A02782FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-A0279-1 and Q04-A0279-2 each carry their own flag. If only Q04A02791Specified is True,
    ''' the output contains Q04-A0279-1 and no Q04-A0279-2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0279-1")>  _
    Public Property Q04A02791() As Decimal
        Get
            Return Me.q04A02791Field
        End Get
        Set
            Me.q04A02791Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02791Specified() As Boolean
        Get
            Return Me.q04A02791FieldSpecified
        End Get
        Set
            Me.q04A02791FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0279-2")>  _
    Public Property Q04A02792() As Decimal
        Get
            Return Me.q04A02792Field
        End Get
        Set
            Me.q04A02792Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02792Specified() As Boolean
        Get
            Return Me.q04A02792FieldSpecified
        End Get
        Set
            Me.q04A02792FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element number moves from 0279 to 0280 here, and the mapping still only drops hyphens:
    ''' Q04-A0280-1 becomes Q04A02801 and Q04-A0280-2 becomes Q04A02802.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0280-1")>  _
    Public Property Q04A02801() As Decimal
        Get
            Return Me.q04A02801Field
        End Get
        Set
            Me.q04A02801Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02801Specified() As Boolean
        Get
            Return Me.q04A02801FieldSpecified
        End Get
        Set
            Me.q04A02801FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0280-2")>  _
    Public Property Q04A02802() As Decimal
        Get
            Return Me.q04A02802Field
        End Get
        Set
            Me.q04A02802Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02802Specified() As Boolean
        Get
            Return Me.q04A02802FieldSpecified
        End Get
        Set
            Me.q04A02802FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0281-1")>  _
    Public Property Q04A02811() As Decimal
        Get
            Return Me.q04A02811Field
        End Get
        Set
            Me.q04A02811Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02811Specified() As Boolean
        Get
            Return Me.q04A02811FieldSpecified
        End Get
        Set
            ' Setting this flag to False after a load leaves Q04A02811 holding the number that was
            ' read, but the next serialization omits Q04-A0281-1 as if it had never been present.
            Me.q04A02811FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0281-2")>  _
    Public Property Q04A02812() As Decimal
        Get
            Return Me.q04A02812Field
        End Get
        Set
            Me.q04A02812Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02812Specified() As Boolean
        Get
            Return Me.q04A02812FieldSpecified
        End Get
        Set
            Me.q04A02812FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0282-1")>  _
    Public Property Q04A02821() As Decimal
        Get
            Return Me.q04A02821Field
        End Get
        Set
            Me.q04A02821Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02821Specified() As Boolean
        Get
            Return Me.q04A02821FieldSpecified
        End Get
        Set
            Me.q04A02821FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0282-2")>  _
    Public Property Q04A02822() As Decimal
        Get
            Return Me.q04A02822Field
        End Get
        Set
            Me.q04A02822Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02822Specified() As Boolean
        Get
            Return Me.q04A02822FieldSpecified
        End Get
        Set
            Me.q04A02822FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Neither accessor enforces a lower bound, an upper bound or a digit count. Any Decimal
    ''' assigned to Q04A02831 is written as given, so such limits would have to be applied by the
    ''' caller.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0283-1")>  _
    Public Property Q04A02831() As Decimal
        Get
            Return Me.q04A02831Field
        End Get
        Set
            Me.q04A02831Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02831Specified() As Boolean
        Get
            Return Me.q04A02831FieldSpecified
        End Get
        Set
            Me.q04A02831FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0283-2")>  _
    Public Property Q04A02832() As Decimal
        Get
            Return Me.q04A02832Field
        End Get
        Set
            Me.q04A02832Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02832Specified() As Boolean
        Get
            Return Me.q04A02832FieldSpecified
        End Get
        Set
            Me.q04A02832FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0284-1")>  _
    Public Property Q04A02841() As Decimal
        Get
            Return Me.q04A02841Field
        End Get
        Set
            Me.q04A02841Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02841Specified() As Boolean
        Get
            Return Me.q04A02841FieldSpecified
        End Get
        Set
            Me.q04A02841FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading fills Q04A02842 and sets its flag only when the element appears. A document lacking
    ''' Q04-A0284-2 leaves both untouched rather than resetting them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0284-2")>  _
    Public Property Q04A02842() As Decimal
        Get
            Return Me.q04A02842Field
        End Get
        Set
            Me.q04A02842Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02842Specified() As Boolean
        Get
            Return Me.q04A02842FieldSpecified
        End Get
        Set
            Me.q04A02842FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0285-1")>  _
    Public Property Q04A02851() As Decimal
        Get
            Return Me.q04A02851Field
        End Get
        Set
            Me.q04A02851Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02851Specified() As Boolean
        Get
            Return Me.q04A02851FieldSpecified
        End Get
        Set
            Me.q04A02851FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0285-2")>  _
    Public Property Q04A02852() As Decimal
        Get
            Return Me.q04A02852Field
        End Get
        Set
            Me.q04A02852Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02852Specified() As Boolean
        Get
            Return Me.q04A02852FieldSpecified
        End Get
        Set
            Me.q04A02852FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' When writing, the serializer checks Q04A02861Specified first and only then reads this value.
    ''' Code that must see exactly what would be written should apply the same test.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0286-1")>  _
    Public Property Q04A02861() As Decimal
        Get
            Return Me.q04A02861Field
        End Get
        Set
            Me.q04A02861Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02861Specified() As Boolean
        Get
            Return Me.q04A02861FieldSpecified
        End Get
        Set
            Me.q04A02861FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0286-2")>  _
    Public Property Q04A02862() As Decimal
        Get
            Return Me.q04A02862Field
        End Get
        Set
            Me.q04A02862Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02862Specified() As Boolean
        Get
            Return Me.q04A02862FieldSpecified
        End Get
        Set
            Me.q04A02862FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0287-1")>  _
    Public Property Q04A02871() As Decimal
        Get
            Return Me.q04A02871Field
        End Get
        Set
            Me.q04A02871Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02871Specified() As Boolean
        Get
            Return Me.q04A02871FieldSpecified
        End Get
        Set
            Me.q04A02871FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0287-2")>  _
    Public Property Q04A02872() As Decimal
        Get
            Return Me.q04A02872Field
        End Get
        Set
            Me.q04A02872Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02872Specified() As Boolean
        Get
            Return Me.q04A02872FieldSpecified
        End Get
        Set
            Me.q04A02872FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0288-1")>  _
    Public Property Q04A02881() As Decimal
        Get
            ' Any caller reading this getter sees a number even when Q04-A0288-1 was never
            ' supplied. Displays or totals built from it should consult Q04A02881Specified first,
            ' or they will treat a missing element as a real figure.
            Return Me.q04A02881Field
        End Get
        Set
            Me.q04A02881Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02881Specified() As Boolean
        Get
            Return Me.q04A02881FieldSpecified
        End Get
        Set
            Me.q04A02881FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0288-2")>  _
    Public Property Q04A02882() As Decimal
        Get
            Return Me.q04A02882Field
        End Get
        Set
            Me.q04A02882Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02882Specified() As Boolean
        Get
            Return Me.q04A02882FieldSpecified
        End Get
        Set
            Me.q04A02882FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0289-1")>  _
    Public Property Q04A02891() As Decimal
        Get
            Return Me.q04A02891Field
        End Get
        Set
            Me.q04A02891Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02891Specified() As Boolean
        Get
            Return Me.q04A02891FieldSpecified
        End Get
        Set
            Me.q04A02891FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0289-2")>  _
    Public Property Q04A02892() As Decimal
        Get
            Return Me.q04A02892Field
        End Get
        Set
            Me.q04A02892Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02892Specified() As Boolean
        Get
            Return Me.q04A02892FieldSpecified
        End Get
        Set
            Me.q04A02892FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The mapping is purely positional within the name: Q04-A0290-1 becomes Q04A02901 because the
    ''' digits 0290 and 1 are kept and only the two hyphens are removed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0290-1")>  _
    Public Property Q04A02901() As Decimal
        Get
            Return Me.q04A02901Field
        End Get
        Set
            Me.q04A02901Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02901Specified() As Boolean
        Get
            Return Me.q04A02901FieldSpecified
        End Get
        Set
            Me.q04A02901FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0290-2")>  _
    Public Property Q04A02902() As Decimal
        Get
            Return Me.q04A02902Field
        End Get
        Set
            Me.q04A02902Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02902Specified() As Boolean
        Get
            Return Me.q04A02902FieldSpecified
        End Get
        Set
            Me.q04A02902FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-A0291-1-soma and Q04-A0291-2-soma are separate elements with separate flags. The shared
    ''' 0291 in their names creates no link in code between Q04A02911soma and Q04A02912soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0291-1-soma")>  _
    Public Property Q04A02911soma() As Decimal
        Get
            Return Me.q04A02911somaField
        End Get
        Set
            Me.q04A02911somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02911somaSpecified() As Boolean
        Get
            Return Me.q04A02911somaFieldSpecified
        End Get
        Set
            Me.q04A02911somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0291-2-soma")>  _
    Public Property Q04A02912soma() As Decimal
        Get
            Return Me.q04A02912somaField
        End Get
        Set
            Me.q04A02912somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02912somaSpecified() As Boolean
        Get
            Return Me.q04A02912somaFieldSpecified
        End Get
        Set
            ' Setting this to True on an object built in code, when Q04A02912soma was never
            ' assigned, emits the field's current content for Q04-A0291-2-soma rather than
            ' omitting it.
            Me.q04A02912somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0292-1")>  _
    Public Property Q04A02921() As Decimal
        Get
            Return Me.q04A02921Field
        End Get
        Set
            Me.q04A02921Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02921Specified() As Boolean
        Get
            Return Me.q04A02921FieldSpecified
        End Get
        Set
            Me.q04A02921FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0292-2")>  _
    Public Property Q04A02922() As Decimal
        Get
            Return Me.q04A02922Field
        End Get
        Set
            Me.q04A02922Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02922Specified() As Boolean
        Get
            Return Me.q04A02922FieldSpecified
        End Get
        Set
            Me.q04A02922FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like every value getter here, this one never throws, so a missing Q04-A0293-1 shows up only
    ''' through the flag, never through an exception.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0293-1")>  _
    Public Property Q04A02931() As Decimal
        Get
            Return Me.q04A02931Field
        End Get
        Set
            Me.q04A02931Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02931Specified() As Boolean
        Get
            Return Me.q04A02931FieldSpecified
        End Get
        Set
            Me.q04A02931FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0293-2")>  _
    Public Property Q04A02932() As Decimal
        Get
            Return Me.q04A02932Field
        End Get
        Set
            Me.q04A02932Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02932Specified() As Boolean
        Get
            Return Me.q04A02932FieldSpecified
        End Get
        Set
            Me.q04A02932FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0294-1")>  _
    Public Property Q04A02941() As Decimal
        Get
            Return Me.q04A02941Field
        End Get
        Set
            Me.q04A02941Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02941Specified() As Boolean
        Get
            Return Me.q04A02941FieldSpecified
        End Get
        Set
            Me.q04A02941FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0294-2")>  _
    Public Property Q04A02942() As Decimal
        Get
            Return Me.q04A02942Field
        End Get
        Set
            Me.q04A02942Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02942Specified() As Boolean
        Get
            Return Me.q04A02942FieldSpecified
        End Get
        Set
            Me.q04A02942FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The suffix rule holds again: Q04-A0295-1-soma becomes Q04A02951soma, and its flag is
    ''' Q04A02951somaSpecified. Both names must change together if either is renamed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0295-1-soma")>  _
    Public Property Q04A02951soma() As Decimal
        Get
            Return Me.q04A02951somaField
        End Get
        Set
            Me.q04A02951somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02951somaSpecified() As Boolean
        Get
            Return Me.q04A02951somaFieldSpecified
        End Get
        Set
            Me.q04A02951somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0295-2-soma")>  _
    Public Property Q04A02952soma() As Decimal
        Get
            Return Me.q04A02952somaField
        End Get
        Set
            Me.q04A02952somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02952somaSpecified() As Boolean
        Get
            Return Me.q04A02952somaFieldSpecified
        End Get
        Set
            Me.q04A02952somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-A0296-1 is parsed with the same invariant rules as every element here, so text such as
    ''' 12,50 written with a comma as the decimal mark fails to load instead of becoming 12.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0296-1")>  _
    Public Property Q04A02961() As Decimal
        Get
            Return Me.q04A02961Field
        End Get
        Set
            Me.q04A02961Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02961Specified() As Boolean
        Get
            Return Me.q04A02961FieldSpecified
        End Get
        Set
            Me.q04A02961FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0296-2")>  _
    Public Property Q04A02962() As Decimal
        Get
            Return Me.q04A02962Field
        End Get
        Set
            Me.q04A02962Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02962Specified() As Boolean
        Get
            Return Me.q04A02962FieldSpecified
        End Get
        Set
            Me.q04A02962FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0297-1")>  _
    Public Property Q04A02971() As Decimal
        Get
            Return Me.q04A02971Field
        End Get
        Set
            Me.q04A02971Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02971Specified() As Boolean
        Get
            Return Me.q04A02971FieldSpecified
        End Get
        Set
            Me.q04A02971FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0297-2")>  _
    Public Property Q04A02972() As Decimal
        Get
            Return Me.q04A02972Field
        End Get
        Set
            Me.q04A02972Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02972Specified() As Boolean
        Get
            Return Me.q04A02972FieldSpecified
        End Get
        Set
            Me.q04A02972FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Deserialize either succeeds for the whole document or fails. A bad number in Q04-A0298-1
    ''' does not leave this pair half set while the other pairs are filled.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0298-1")>  _
    Public Property Q04A02981() As Decimal
        Get
            Return Me.q04A02981Field
        End Get
        Set
            Me.q04A02981Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02981Specified() As Boolean
        Get
            Return Me.q04A02981FieldSpecified
        End Get
        Set
            Me.q04A02981FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0298-2")>  _
    Public Property Q04A02982() As Decimal
        Get
            Return Me.q04A02982Field
        End Get
        Set
            Me.q04A02982Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02982Specified() As Boolean
        Get
            Return Me.q04A02982FieldSpecified
        End Get
        Set
            Me.q04A02982FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0299-1")>  _
    Public Property Q04A02991() As Decimal
        Get
            Return Me.q04A02991Field
        End Get
        Set
            Me.q04A02991Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02991Specified() As Boolean
        Get
            Return Me.q04A02991FieldSpecified
        End Get
        Set
            Me.q04A02991FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0299-2")>  _
    Public Property Q04A02992() As Decimal
        Get
            Return Me.q04A02992Field
        End Get
        Set
            Me.q04A02992Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02992Specified() As Boolean
        Get
            Return Me.q04A02992FieldSpecified
        End Get
        Set
            Me.q04A02992FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' At element 0300 the numbers still keep four digits: Q04-A0300-1 becomes Q04A03001 and
    ''' Q04-A0300-2 becomes Q04A03002, with no padding or trimming of zeros.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0300-1")>  _
    Public Property Q04A03001() As Decimal
        Get
            Return Me.q04A03001Field
        End Get
        Set
            Me.q04A03001Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A03001Specified() As Boolean
        Get
            Return Me.q04A03001FieldSpecified
        End Get
        Set
            Me.q04A03001FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0300-2")>  _
    Public Property Q04A03002() As Decimal
        Get
            Return Me.q04A03002Field
        End Get
        Set
            Me.q04A03002Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A03002Specified() As Boolean
        Get
            Return Me.q04A03002FieldSpecified
        End Get
        Set
            Me.q04A03002FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0301-1")>  _
    Public Property Q04A03011() As Decimal
        Get
            Return Me.q04A03011Field
        End Get
        Set
            Me.q04A03011Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A03011Specified() As Boolean
        Get
            Return Me.q04A03011FieldSpecified
        End Get
        Set
            Me.q04A03011FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0301-2")>  _
    Public Property Q04A03012() As Decimal
        Get
            Return Me.q04A03012Field
        End Get
        Set
            Me.q04A03012Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A03012Specified() As Boolean
        Get
            Return Me.q04A03012FieldSpecified
        End Get
        Set
            Me.q04A03012FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0302-1")>  _
    Public Property Q04A03021() As Decimal
        Get
            Return Me.q04A03021Field
        End Get
        Set
            Me.q04A03021Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer flips this flag to True only for Q04-A0302-1 as read. It never sets it to
    ''' False, so reusing one object for several loads can leave a True flag left over from an
    ''' earlier document.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A03021Specified() As Boolean
        Get
            Return Me.q04A03021FieldSpecified
        End Get
        Set
            Me.q04A03021FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0302-2")>  _
    Public Property Q04A03022() As Decimal
        Get
            Return Me.q04A03022Field
        End Get
        Set
            Me.q04A03022Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A03022Specified() As Boolean
        Get
            Return Me.q04A03022FieldSpecified
        End Get
        Set
            Me.q04A03022FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0303-1")>  _
    Public Property Q04A03031() As Decimal
        Get
            Return Me.q04A03031Field
        End Get
        Set
            Me.q04A03031Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A03031Specified() As Boolean
        Get
            Return Me.q04A03031FieldSpecified
        End Get
        Set
            Me.q04A03031FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0303-2")>  _
    Public Property Q04A03032() As Decimal
        Get
            Return Me.q04A03032Field
        End Get
        Set
            Me.q04A03032Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A03032Specified() As Boolean
        Get
            Return Me.q04A03032FieldSpecified
        End Get
        Set
            Me.q04A03032FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A stored -0.00 keeps its scale and is written as 0.00, because Decimal formatting drops the
    ''' sign of a zero. The element still appears when Q04A03041Specified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0304-1")>  _
    Public Property Q04A03041() As Decimal
        Get
            Return Me.q04A03041Field
        End Get
        Set
            Me.q04A03041Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A03041Specified() As Boolean
        Get
            Return Me.q04A03041FieldSpecified
        End Get
        Set
            Me.q04A03041FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0304-2")>  _
    Public Property Q04A03042() As Decimal
        Get
            Return Me.q04A03042Field
        End Get
        Set
            Me.q04A03042Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A03042Specified() As Boolean
        Get
            Return Me.q04A03042FieldSpecified
        End Get
        Set
            Me.q04A03042FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0305-1")>  _
    Public Property Q04A03051() As Decimal
        Get
            Return Me.q04A03051Field
        End Get
        Set
            Me.q04A03051Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A03051Specified() As Boolean
        Get
            Return Me.q04A03051FieldSpecified
        End Get
        Set
            Me.q04A03051FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0305-2")>  _
    Public Property Q04A03052() As Decimal
        Get
            Return Me.q04A03052Field
        End Get
        Set
            Me.q04A03052Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A03052Specified() As Boolean
        Get
            Return Me.q04A03052FieldSpecified
        End Get
        Set
            Me.q04A03052FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No synchronization guards this pair. Code that changes Q04A03061 and Q04A03061Specified
    ''' while another thread serializes the same object can have the element written with the old
    ''' number or the new one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0306-1")>  _
    Public Property Q04A03061() As Decimal
        Get
            Return Me.q04A03061Field
        End Get
        Set
            Me.q04A03061Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A03061Specified() As Boolean
        Get
            Return Me.q04A03061FieldSpecified
        End Get
        Set
            Me.q04A03061FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0306-2")>  _
    Public Property Q04A03062() As Decimal
        Get
            Return Me.q04A03062Field
        End Get
        Set
            Me.q04A03062Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A03062Specified() As Boolean
        Get
            Return Me.q04A03062FieldSpecified
        End Get
        Set
            Me.q04A03062FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-A0307-1 is the last element mapped by these members, and it follows the same contract as
    ''' the rest. Its value is written only while Q04A03071Specified is True and is read back only
    ''' when the element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0307-1")>  _
    Public Property Q04A03071() As Decimal
        Get
            Return Me.q04A03071Field
        End Get
        Set
            Me.q04A03071Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A03071Specified() As Boolean
        Get
            ' After a successful load, this returns True exactly when Q04-A0307-1 appeared in the
            ' input. That makes it the test for whether Q04A03071 came from the document or was
            ' left at its prior value.
            Return Me.q04A03071FieldSpecified
        End Get
        Set
            Me.q04A03071FieldSpecified = value
        End Set
    End Property
    
End Class
