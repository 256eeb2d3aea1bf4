' Maps a run of schema elements, from Q062A-B3627-5 through Q062A-B3642-2, to properties that
' XmlSerializer reads and writes. Each element is a pair of public properties over backing fields.
' The value property carries the hyphenated element name in XmlElementAttribute, and its Boolean
' companion, named with a Specified suffix, decides whether the element is written and records
' whether it was read. Every "-1" entry is a Long count and every other entry is a Decimal amount.
' The accessors only store and return: none checks range or sign, and none touches another pair.
' Callers fill a value and set its flag, in either order, before serializing.
Imports System.Xml.Serialization

Partial Public Class AnexoBType

    ''' <summary>
    ''' A hyphen cannot appear in a Visual Basic identifier, so the exact element name lives in the
    ''' attribute. "Q062A-B3627-5" maps to Q062AB36275 with both hyphens dropped. The string must
    ''' match the schema character for character, case included. Otherwise the value is written
    ''' under a name the schema does not know, and on reading the real element is skipped, leaving
    ''' the property at 0 and its flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3627-5")>
    Public Property Q062AB36275() As Decimal
        Get
            ' The stored number is returned whatever the flag says. For an element that was absent
            ' when reading, this yields 0 rather than an error. Check Q062AB36275Specified before
            ' treating 0 as a real amount.
            Return Me.q062AB36275Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning a value leaves the flag alone. Suppose Q062AB36275 is set to 150.25 while
            ' Q062AB36275Specified stays False. The element is then left out of the output, so a
            ' caller must set both properties. Likewise, clearing the flag hides a value without
            ' resetting it to 0.
            Me.q062AB36275Field = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer pairs this Boolean with Q062AB36275 by name alone: the value property's name
    ''' followed by "Specified". The element "Q062A-B3627-5" is written only while this is True.
    ''' XmlIgnore keeps the flag itself out of the XML. The same pairing holds for every value and
    ''' flag below. Renaming either half of a pair breaks it without any error, and the value
    ''' element is then written every time, even when it is 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36275Specified() As Boolean
        Get
            ' Reading <Q062A-B3627-5>0</Q062A-B3627-5> makes this True with the value 0. A
            ' document without the element leaves it False, so the pair together tells a declared
            ' zero from a missing one.
            Return Me.q062AB36275FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' When reading, the serializer sets this to True if the element is present. If the
            ' element is absent, the flag stays False and the value stays 0. Decimal and Long
            ' cannot hold Nothing, so this flag is the only way to tell a declared zero from an
            ' entry that was never given. With the flag True and the value 0, an explicit zero
            ' element is written.
            Me.q062AB36275FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The properties appear in the numeric order of their element names, running from
    ''' Q062A-B3627-5 through Q062A-B3642-2. The serializer emits elements in the order it finds the
    ''' properties. Inserting a new pair out of sequence therefore moves its element in the output,
    ''' which matters if the schema fixes the element order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3628-1")>
    Public Property Q062AB36281() As Long
        Get
            ' A Long entry reads back exactly as written. Take 7: with Q062AB36281Specified True
            ' it is written as "7", and reading it again yields 7 with the flag True.
            Return Me.q062AB36281Field
        End Get
        Set(ByVal value As Long)
            ' As with the Decimal entries, setting this count does not mark it present.
            ' Q062AB36281Specified must also be set to True, or the count is not written.
            Me.q062AB36281Field = value
        End Set
    End Property

    ''' <summary>
    ''' Companion flag for the count Q062AB36281, found by the serializer through the property name
    ''' plus "Specified". Because the count is Long, a 0 here cannot be told from an unset count
    ''' unless this flag is read with it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36281Specified() As Boolean
        Get
            Return Me.q062AB36281FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Storing False drops <Q062A-B3628-1> from the next write but leaves Q062AB36281
            ' untouched. Setting the flag True again later brings the old count back into the
            ' output, so a 7 reappears exactly as it was before.
            Me.q062AB36281FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The "-2" to "-5" entries of each group are Decimal, so amounts such as 0.01 survive a write
    ''' and read unchanged. Values beyond the Decimal range, about 7.9E28, or with more than 28 to
    ''' 29 significant digits, cannot be stored here. Reading such text fails with an exception.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3628-2")>
    Public Property Q062AB36282() As Decimal
        Get
            ' Decimal amounts are written with culture-invariant formatting: a "." separator and
            ' no digit grouping. So 1234567.5 appears as "1234567.5" on any machine. Input text
            ' with a comma separator, such as "1,5", cannot be read back and makes deserialization
            ' fail.
            Return Me.q062AB36282Field
        End Get
        Set(ByVal value As Decimal)
            ' The scale given here is kept on output. Storing 2.50 writes "2.50" and storing 2.5
            ' writes "2.5". Both compare equal as Decimal, yet the XML text differs, which matters
            ' to any comparison made on the serialized document.
            Me.q062AB36282Field = value
        End Set
    End Property

    ''' <summary>
    ''' Like every flag here, this one is the sole control over whether "Q062A-B3628-2" appears. A
    ''' zero amount the declaration must show needs this set to True. An amount that must stay
    ''' absent needs it False, whatever the value holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36282Specified() As Boolean
        Get
            Return Me.q062AB36282FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting this True while the amount is still 0 writes the element as "0". A caller
            ' that flags an entry before computing it sends a zero if the computation is then
            ' skipped.
            Me.q062AB36282FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q062A-B3628-3 follows the drop-both-hyphens mapping, giving Q062AB36283. Values are stored
    ''' exactly as passed, without rounding, so 10.005 is written as "10.005" and not cut to two
    ''' places.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3628-3")>
    Public Property Q062AB36283() As Decimal
        Get
            Return Me.q062AB36283Field
        End Get
        Set(ByVal value As Decimal)
            ' Assignment runs no sign check. A negative amount such as -42.10 is stored and, with
            ' the flag True, written as "-42.10". Any rule that amounts be non-negative has to be
            ' enforced before this setter is called.
            Me.q062AB36283Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36283Specified() As Boolean
        Get
            Return Me.q062AB36283FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36283FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3628-4")>
    Public Property Q062AB36284() As Decimal
        Get
            Return Me.q062AB36284Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36284Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36284Specified() As Boolean
        Get
            Return Me.q062AB36284FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Flags and values can be set in either order, since neither accessor reads the other.
            ' Only their state at the moment the serializer runs decides the output.
            Me.q062AB36284FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3628-5")>
    Public Property Q062AB36285() As Decimal
        Get
            Return Me.q062AB36285Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36285Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36285Specified() As Boolean
        Get
            Return Me.q062AB36285FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36285FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Counts are Long, so reading text such as "3.5" or "1.0" into &lt;Q062A-B3629-1&gt; fails,
    ''' even though the second names a whole number. The Deserialize call then throws
    ''' InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3629-1")>
    Public Property Q062AB36291() As Long
        Get
            Return Me.q062AB36291Field
        End Get
        Set(ByVal value As Long)
            ' Any Long is accepted, from -9223372036854775808 to 9223372036854775807. Summing
            ' counts from several groups throws OverflowException on overflow instead of wrapping,
            ' as long as integer overflow checks are on, which is the Visual Basic default.
            Me.q062AB36291Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36291Specified() As Boolean
        Get
            Return Me.q062AB36291FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36291FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An empty element such as &lt;Q062A-B3629-2&gt;&lt;/Q062A-B3629-2&gt; cannot be read into a
    ''' Decimal. The flag pattern shows a missing amount by leaving the element out; the serializer
    ''' never writes it empty.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3629-2")>
    Public Property Q062AB36292() As Decimal
        Get
            Return Me.q062AB36292Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36292Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36292Specified() As Boolean
        Get
            Return Me.q062AB36292FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Copying an entry from one AnexoBType to another needs both this flag and
            ' Q062AB36292. If only the value is copied, the target keeps its old flag, so the
            ' amount is either dropped or written on a stale decision.
            Me.q062AB36292FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3629-3")>
    Public Property Q062AB36293() As Decimal
        Get
            Return Me.q062AB36293Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36293Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36293Specified() As Boolean
        Get
            Return Me.q062AB36293FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36293FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal arithmetic on these amounts is exact in base ten: 0.10 plus 0.20 gives 0.30, which
    ''' is written as "0.30". Converting to Double for calculations can change what is later written
    ''' back.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3629-4")>
    Public Property Q062AB36294() As Decimal
        Get
            Return Me.q062AB36294Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36294Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36294Specified() As Boolean
        Get
            Return Me.q062AB36294FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36294FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3629-5")>
    Public Property Q062AB36295() As Decimal
        Get
            Return Me.q062AB36295Field
        End Get
        Set(ByVal value As Decimal)
            ' Reading <Q062A-B3629-5>-0.75</Q062A-B3629-5> stores -0.75 here and sets
            ' Q062AB36295Specified to True. The serializer calls this setter while reading, so any
            ' logic added here also runs during reads.
            Me.q062AB36295Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36295Specified() As Boolean
        Get
            Return Me.q062AB36295FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36295FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' With Q062AB36301 at 12 and its flag True, the output carries
    ''' &lt;Q062A-B3630-1&gt;12&lt;/Q062A-B3630-1&gt; as a child of the element holding this object,
    ''' because XmlElementAttribute maps to an element and not to an XML attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3630-1")>
    Public Property Q062AB36301() As Long
        Get
            Return Me.q062AB36301Field
        End Get
        Set(ByVal value As Long)
            Me.q062AB36301Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36301Specified() As Boolean
        Get
            Return Me.q062AB36301FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The flag decides presence only, whatever the count's sign or size. A count of -1
            ' with this True is written as "-1", and a count of 0 with it False is left out.
            Me.q062AB36301FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3630-2")>
    Public Property Q062AB36302() As Decimal
        Get
            Return Me.q062AB36302Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36302Field = value
        End Set
    End Property

    ''' <summary>
    ''' When reading, this amount accepts only plain digits with an optional sign and decimal point;
    ''' spaces around the number are tolerated. Exponent form such as "1E3" is rejected and makes
    ''' Deserialize throw.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36302Specified() As Boolean
        Get
            Return Me.q062AB36302FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36302FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3630-3")>
    Public Property Q062AB36303() As Decimal
        Get
            Return Me.q062AB36303Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter performs no conversion of its own. A Long or Integer widens implicitly on
            ' assignment. A Double compiles only with Option Strict off, and is then converted to
            ' Decimal before it is stored.
            Me.q062AB36303Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36303Specified() As Boolean
        Get
            Return Me.q062AB36303FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36303FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3630-4")>
    Public Property Q062AB36304() As Decimal
        Get
            Return Me.q062AB36304Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36304Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36304Specified() As Boolean
        Get
            Return Me.q062AB36304FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36304FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q062A-B3630-5 closes the group that begins at Q062A-B3630-1: one Long count and four Decimal
    ''' amounts, each with its own flag. Every group from 3628 to 3641 repeats this shape.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3630-5")>
    Public Property Q062AB36305() As Decimal
        Get
            Return Me.q062AB36305Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36305Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36305Specified() As Boolean
        Get
            Return Me.q062AB36305FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36305FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q062A-B3631-1 maps to Q062AB36311: the digits after "B" are kept and the suffix after the
    ''' second hyphen is appended, so "3631" plus "1" gives "36311".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3631-1")>
    Public Property Q062AB36311() As Long
        Get
            Return Me.q062AB36311Field
        End Get
        Set(ByVal value As Long)
            Me.q062AB36311Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36311Specified() As Boolean
        Get
            Return Me.q062AB36311FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' A count above 9223372036854775807 in the input, such as 9223372036854775808,
            ' overflows Long and makes Deserialize throw. Such a document cannot be loaded into
            ' this object at all.
            Me.q062AB36311FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3631-2")>
    Public Property Q062AB36312() As Decimal
        Get
            Return Me.q062AB36312Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36312Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36312Specified() As Boolean
        Get
            Return Me.q062AB36312FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36312FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A totals routine over a group has to check each amount's flag as well as its value. If
    ''' Q062AB36312 holds 100 with its flag False and Q062AB36313 holds 50 with its flag True,
    ''' summing the values gives 150, while the written document shows only 50.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3631-3")>
    Public Property Q062AB36313() As Decimal
        Get
            Return Me.q062AB36313Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36313Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36313Specified() As Boolean
        Get
            Return Me.q062AB36313FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36313FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3631-4")>
    Public Property Q062AB36314() As Decimal
        Get
            Return Me.q062AB36314Field
        End Get
        Set(ByVal value As Decimal)
            ' Writing the object twice without changes yields the same text for this amount each
            ' time. The formatting depends only on the stored Decimal and its scale, not on the
            ' current culture.
            Me.q062AB36314Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36314Specified() As Boolean
        Get
            Return Me.q062AB36314FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36314FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3631-5")>
    Public Property Q062AB36315() As Decimal
        Get
            Return Me.q062AB36315Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36315Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36315Specified() As Boolean
        Get
            Return Me.q062AB36315FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36315FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q062A-B3632-1 opens group 3632. Like the other counts, it is written in plain digits, so
    ''' 1500 appears as "1500" with no separators.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3632-1")>
    Public Property Q062AB36321() As Long
        Get
            Return Me.q062AB36321Field
        End Get
        Set(ByVal value As Long)
            Me.q062AB36321Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36321Specified() As Boolean
        Get
            Return Me.q062AB36321FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36321FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' To withdraw this amount from the output, clear Q062AB36322Specified. Assigning 0 to the
    ''' value instead writes an explicit zero element while the flag is still True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3632-2")>
    Public Property Q062AB36322() As Decimal
        Get
            Return Me.q062AB36322Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36322Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36322Specified() As Boolean
        Get
            Return Me.q062AB36322FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36322FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3632-3")>
    Public Property Q062AB36323() As Decimal
        Get
            Return Me.q062AB36323Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36323Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36323Specified() As Boolean
        Get
            Return Me.q062AB36323FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The flag has no link to the value, so turning it False and then True again restores
            ' exactly the amount last assigned. An 88.40 stays 88.40 throughout.
            Me.q062AB36323FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3632-4")>
    Public Property Q062AB36324() As Decimal
        Get
            Return Me.q062AB36324Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36324Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36324Specified() As Boolean
        Get
            Return Me.q062AB36324FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36324FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like every "-5" entry, Q062A-B3632-5 is a Decimal. On reading, a leading plus sign is
    ''' allowed, so "+3.20" stores 3.20, and it is written back without the sign.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3632-5")>
    Public Property Q062AB36325() As Decimal
        Get
            Return Me.q062AB36325Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36325Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36325Specified() As Boolean
        Get
            Return Me.q062AB36325FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36325FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each count from Q062A-B3628-1 through Q062A-B3642-1 is Long, so an Integer widens into it
    ''' without loss. Going the other way, converting this value to Integer throws OverflowException
    ''' above 2147483647.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3633-1")>
    Public Property Q062AB36331() As Long
        Get
            Return Me.q062AB36331Field
        End Get
        Set(ByVal value As Long)
            Me.q062AB36331Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36331Specified() As Boolean
        Get
            Return Me.q062AB36331FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36331FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3633-2")>
    Public Property Q062AB36332() As Decimal
        Get
            Return Me.q062AB36332Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36332Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36332Specified() As Boolean
        Get
            Return Me.q062AB36332FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' After reading, this flag True with Q062AB36332 at 0 means the input carried a zero.
            ' The flag False with 0 means the input said nothing. Reports have to keep the two
            ' apart.
            Me.q062AB36332FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3633-3")>
    Public Property Q062AB36333() As Decimal
        Get
            Return Me.q062AB36333Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36333Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36333Specified() As Boolean
        Get
            Return Me.q062AB36333FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36333FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The name Q062AB36334 comes from "Q062A-B3633-4" with both hyphens removed. Reading
    ''' &lt;Q062A-B3633-4&gt;2500.00&lt;/Q062A-B3633-4&gt; stores 2500.00 and sets
    ''' Q062AB36334Specified to True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3633-4")>
    Public Property Q062AB36334() As Decimal
        Get
            Return Me.q062AB36334Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36334Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36334Specified() As Boolean
        Get
            Return Me.q062AB36334FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36334FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3633-5")>
    Public Property Q062AB36335() As Decimal
        Get
            Return Me.q062AB36335Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36335Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36335Specified() As Boolean
        Get
            Return Me.q062AB36335FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36335FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q062A-B3634-1 is the count of group 3634. Counts and amounts are never linked by these
    ''' accessors, so a count of 0 beside nonzero amounts in the same group, or the reverse, is
    ''' stored and written as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3634-1")>
    Public Property Q062AB36341() As Long
        Get
            Return Me.q062AB36341Field
        End Get
        Set(ByVal value As Long)
            Me.q062AB36341Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36341Specified() As Boolean
        Get
            Return Me.q062AB36341FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' This flag controls only whether <Q062A-B3634-1> is written, never its text. Toggling
            ' it between two writes changes nothing but the presence of that one element.
            Me.q062AB36341FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3634-2")>
    Public Property Q062AB36342() As Decimal
        Get
            Return Me.q062AB36342Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36342Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36342Specified() As Boolean
        Get
            Return Me.q062AB36342FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36342FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Scale survives a round trip: writing 5.000 produces "5.000", and reading that text back
    ''' yields 5.000 and not 5. The two are equal in comparison but give different ToString results.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3634-3")>
    Public Property Q062AB36343() As Decimal
        Get
            Return Me.q062AB36343Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36343Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36343Specified() As Boolean
        Get
            Return Me.q062AB36343FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36343FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3634-4")>
    Public Property Q062AB36344() As Decimal
        Get
            Return Me.q062AB36344Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36344Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36344Specified() As Boolean
        Get
            Return Me.q062AB36344FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36344FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3634-5")>
    Public Property Q062AB36345() As Decimal
        Get
            Return Me.q062AB36345Field
        End Get
        Set(ByVal value As Decimal)
            ' Any Decimal is accepted, including Decimal.MaxValue, which is written in full as
            ' 79228162514264337593543950335 and reads back as the same value.
            Me.q062AB36345Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36345Specified() As Boolean
        Get
            Return Me.q062AB36345FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36345FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q062A-B3635-1 maps to Q062AB36351. A search for the hyphenated element name finds only this
    ''' attribute, so a search for the property name is needed to find where the count is used.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3635-1")>
    Public Property Q062AB36351() As Long
        Get
            Return Me.q062AB36351Field
        End Get
        Set(ByVal value As Long)
            Me.q062AB36351Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36351Specified() As Boolean
        Get
            Return Me.q062AB36351FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36351FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3635-2")>
    Public Property Q062AB36352() As Decimal
        Get
            Return Me.q062AB36352Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36352Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36352Specified() As Boolean
        Get
            Return Me.q062AB36352FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' If the object might be serialized before a calculation finishes, set this flag True
            ' only once the amount is final, since the output shows whatever value is stored at
            ' write time.
            Me.q062AB36352FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3635-3")>
    Public Property Q062AB36353() As Decimal
        Get
            Return Me.q062AB36353Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36353Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36353Specified() As Boolean
        Get
            Return Me.q062AB36353FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36353FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3635-4")>
    Public Property Q062AB36354() As Decimal
        Get
            Return Me.q062AB36354Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36354Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36354Specified() As Boolean
        Get
            Return Me.q062AB36354FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36354FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An amount of 0.01 written here reads back as 0.01. An amount with three places, such as
    ''' 0.015, keeps all three, since nothing here rounds to a currency precision.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3635-5")>
    Public Property Q062AB36355() As Decimal
        Get
            Return Me.q062AB36355Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36355Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36355Specified() As Boolean
        Get
            Return Me.q062AB36355FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36355FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' For the count Q062A-B3636-1, reading leading zeros such as "007" gives 7, and writing it
    ''' back produces "7". The output therefore need not match the input text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3636-1")>
    Public Property Q062AB36361() As Long
        Get
            Return Me.q062AB36361Field
        End Get
        Set(ByVal value As Long)
            Me.q062AB36361Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36361Specified() As Boolean
        Get
            Return Me.q062AB36361FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36361FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3636-2")>
    Public Property Q062AB36362() As Decimal
        Get
            Return Me.q062AB36362Field
        End Get
        Set(ByVal value As Decimal)
            ' Reading "0.00" gives an amount equal to 0 but with scale 2, so with the flag True it
            ' is written back as "0.00" and not as "0".
            Me.q062AB36362Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36362Specified() As Boolean
        Get
            Return Me.q062AB36362FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36362FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3636-3")>
    Public Property Q062AB36363() As Decimal
        Get
            Return Me.q062AB36363Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36363Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36363Specified() As Boolean
        Get
            Return Me.q062AB36363FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36363FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each amount in group 3636 has its own field. Setting Q062AB36364 changes nothing about
    ''' Q062AB36362, Q062AB36363 or Q062AB36365, and no total or cross-check links them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3636-4")>
    Public Property Q062AB36364() As Decimal
        Get
            Return Me.q062AB36364Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36364Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36364Specified() As Boolean
        Get
            Return Me.q062AB36364FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36364FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3636-5")>
    Public Property Q062AB36365() As Decimal
        Get
            Return Me.q062AB36365Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36365Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36365Specified() As Boolean
        Get
            Return Me.q062AB36365FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36365FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 3627 carries only its "-5" amount. Group 3637, in contrast, has all five entries,
    ''' starting with this count, Q062AB36371.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3637-1")>
    Public Property Q062AB36371() As Long
        Get
            Return Me.q062AB36371Field
        End Get
        Set(ByVal value As Long)
            Me.q062AB36371Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36371Specified() As Boolean
        Get
            Return Me.q062AB36371FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36371FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3637-2")>
    Public Property Q062AB36372() As Decimal
        Get
            Return Me.q062AB36372Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36372Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36372Specified() As Boolean
        Get
            Return Me.q062AB36372FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting Q062AB36372 to 0 while this flag stays True writes
            ' <Q062A-B3637-2>0</Q062A-B3637-2>, not an absent element.
            Me.q062AB36372FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3637-3")>
    Public Property Q062AB36373() As Decimal
        Get
            Return Me.q062AB36373Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36373Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36373Specified() As Boolean
        Get
            Return Me.q062AB36373FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36373FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3637-4")>
    Public Property Q062AB36374() As Decimal
        Get
            Return Me.q062AB36374Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36374Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36374Specified() As Boolean
        Get
            Return Me.q062AB36374FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36374FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q062AB36375 differs from Q062AB36275 only in its group digit, and both are Decimal "-5"
    ''' entries. The compiler cannot tell them apart if one is used in place of the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3637-5")>
    Public Property Q062AB36375() As Decimal
        Get
            Return Me.q062AB36375Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36375Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36375Specified() As Boolean
        Get
            Return Me.q062AB36375FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36375FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The count Q062A-B3638-1 is parsed with invariant rules like every count. A thousands
    ''' separator in the input, such as "1,000", makes reading fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3638-1")>
    Public Property Q062AB36381() As Long
        Get
            Return Me.q062AB36381Field
        End Get
        Set(ByVal value As Long)
            Me.q062AB36381Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36381Specified() As Boolean
        Get
            Return Me.q062AB36381FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36381FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3638-2")>
    Public Property Q062AB36382() As Decimal
        Get
            Return Me.q062AB36382Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36382Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36382Specified() As Boolean
        Get
            Return Me.q062AB36382FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' When <Q062A-B3638-2> is read, the serializer sets this flag True itself, so code
            ' that loads a document does not set it. Code that builds a document must.
            Me.q062AB36382FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3638-3")>
    Public Property Q062AB36383() As Decimal
        Get
            Return Me.q062AB36383Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36383Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36383Specified() As Boolean
        Get
            Return Me.q062AB36383FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36383FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3638-4")>
    Public Property Q062AB36384() As Decimal
        Get
            Return Me.q062AB36384Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36384Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36384Specified() As Boolean
        Get
            Return Me.q062AB36384FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36384FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Amount text with surrounding spaces, such as " 12.5 ", is accepted on reading and stored as
    ''' 12.5. The output never includes those spaces.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3638-5")>
    Public Property Q062AB36385() As Decimal
        Get
            Return Me.q062AB36385Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36385Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36385Specified() As Boolean
        Get
            Return Me.q062AB36385FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36385FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q062A-B3639-1 maps to Q062AB36391. Its getter returns the stored Long as it is, with nothing
    ''' derived or cached on the way.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3639-1")>
    Public Property Q062AB36391() As Long
        Get
            Return Me.q062AB36391Field
        End Get
        Set(ByVal value As Long)
            Me.q062AB36391Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36391Specified() As Boolean
        Get
            Return Me.q062AB36391FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36391FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3639-2")>
    Public Property Q062AB36392() As Decimal
        Get
            Return Me.q062AB36392Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36392Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36392Specified() As Boolean
        Get
            Return Me.q062AB36392FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36392FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Multiplying an amount by a rate keeps Decimal precision but grows the scale. For example,
    ''' 19.99 times 1.23 is 24.5877, which is written with four places unless it is rounded first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3639-3")>
    Public Property Q062AB36393() As Decimal
        Get
            Return Me.q062AB36393Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36393Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36393Specified() As Boolean
        Get
            Return Me.q062AB36393FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36393FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3639-4")>
    Public Property Q062AB36394() As Decimal
        Get
            Return Me.q062AB36394Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36394Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36394Specified() As Boolean
        Get
            Return Me.q062AB36394FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36394FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing here rounds for the caller. Math.Round(value, 2) applied before assigning turns
    ''' 2.345 into 2.34, under the default round-half-to-even rule.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3639-5")>
    Public Property Q062AB36395() As Decimal
        Get
            Return Me.q062AB36395Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36395Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36395Specified() As Boolean
        Get
            Return Me.q062AB36395FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36395FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q062A-B3640-1 opens group 3640. With value 4 and its flag True, it is written as
    ''' &lt;Q062A-B3640-1&gt;4&lt;/Q062A-B3640-1&gt;, ahead of the group's four amounts.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3640-1")>
    Public Property Q062AB36401() As Long
        Get
            Return Me.q062AB36401Field
        End Get
        Set(ByVal value As Long)
            Me.q062AB36401Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36401Specified() As Boolean
        Get
            Return Me.q062AB36401FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36401FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3640-2")>
    Public Property Q062AB36402() As Decimal
        Get
            Return Me.q062AB36402Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36402Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36402Specified() As Boolean
        Get
            Return Me.q062AB36402FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' If a document contains none of the 3640 elements, all five flags of this group stay
            ' False after reading, and the whole group is left out again when the object is
            ' written back.
            Me.q062AB36402FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3640-3")>
    Public Property Q062AB36403() As Decimal
        Get
            Return Me.q062AB36403Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36403Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36403Specified() As Boolean
        Get
            Return Me.q062AB36403FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36403FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3640-4")>
    Public Property Q062AB36404() As Decimal
        Get
            Return Me.q062AB36404Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36404Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36404Specified() As Boolean
        Get
            Return Me.q062AB36404FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36404FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Setting 12.3 on Q062AB36405 and True on its flag writes
    ''' &lt;Q062A-B3640-5&gt;12.3&lt;/Q062A-B3640-5&gt; at the end of group 3640, just before the
    ''' count of group 3641.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3640-5")>
    Public Property Q062AB36405() As Decimal
        Get
            Return Me.q062AB36405Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36405Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36405Specified() As Boolean
        Get
            Return Me.q062AB36405FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36405FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The count of group 3641 behaves like every count here. Reading "12" into
    ''' &lt;Q062A-B3641-1&gt; stores 12 and marks its flag True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3641-1")>
    Public Property Q062AB36411() As Long
        Get
            Return Me.q062AB36411Field
        End Get
        Set(ByVal value As Long)
            Me.q062AB36411Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36411Specified() As Boolean
        Get
            Return Me.q062AB36411FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36411FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3641-2")>
    Public Property Q062AB36412() As Decimal
        Get
            Return Me.q062AB36412Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36412Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36412Specified() As Boolean
        Get
            Return Me.q062AB36412FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' A flag adds no XML of its own. False causes the paired element to be skipped, and
            ' True lets it be written with the current value.
            Me.q062AB36412FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3641-3")>
    Public Property Q062AB36413() As Decimal
        Get
            Return Me.q062AB36413Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36413Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36413Specified() As Boolean
        Get
            Return Me.q062AB36413FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36413FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3641-4")>
    Public Property Q062AB36414() As Decimal
        Get
            Return Me.q062AB36414Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36414Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36414Specified() As Boolean
        Get
            Return Me.q062AB36414FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36414FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q062A-B3641-5 is the last entry of the last five-entry group. Only group 3642 follows it,
    ''' with a count and a single amount.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3641-5")>
    Public Property Q062AB36415() As Decimal
        Get
            Return Me.q062AB36415Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB36415Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36415Specified() As Boolean
        Get
            Return Me.q062AB36415FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36415FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The last group holds only the "-1" count and the "-2" amount. These follow the same rules as
    ''' the earlier groups: Long for "-1", Decimal for "-2", and each is written only when its own
    ''' flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3642-1")>
    Public Property Q062AB36421() As Long
        Get
            ' Reading "42" here gives 42 with Q062AB36421Specified True. Text such as "42.0" makes
            ' Deserialize throw instead, since a count accepts only whole digits.
            Return Me.q062AB36421Field
        End Get
        Set(ByVal value As Long)
            Me.q062AB36421Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the final count. Setting it True while the count is 0 writes "0", which a reader
    ''' then takes as a declared zero and not as an absent entry.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36421Specified() As Boolean
        Get
            Return Me.q062AB36421FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB36421FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q062A-B3642-2 is the last element mapped here, so when its flag is True its output follows
    ''' every other entry in this listing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3642-2")>
    Public Property Q062AB36422() As Decimal
        Get
            Return Me.q062AB36422Field
        End Get
        Set(ByVal value As Decimal)
            ' A value such as -0.01 is accepted and, with the flag True, written as "-0.01". The
            ' setter takes any Decimal without a range or sign check.
            Me.q062AB36422Field = value
        End Set
    End Property

    ''' <summary>
    ''' The last flag behaves like all the others. Leaving it False omits "Q062A-B3642-2" even when
    ''' Q062AB36422 holds a nonzero amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36422Specified() As Boolean
        Get
            ' Reading a document containing <Q062A-B3642-2>15.40</Q062A-B3642-2> makes this True
            ' and stores 15.40. A document without that element leaves this False.
            Return Me.q062AB36422FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer calls this setter while reading, so any side effect added here would
            ' run once for each document in which the final amount appears.
            Me.q062AB36422FieldSpecified = value
        End Set
    End Property

End Class
