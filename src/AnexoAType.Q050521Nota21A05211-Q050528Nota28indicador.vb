' Exposes part of AnexoAType to XmlSerializer. Each property is mapped by XmlElementAttribute to a
' hyphenated element name, which a VB identifier cannot spell. Each Decimal, Long or Boolean
' property has an XmlIgnore'd partner named after it plus Specified. The serializer sets that
' partner when it reads the element and checks it before writing, so presence is tracked apart
' from the value. String comment properties have no partner, and Nothing means the element is
' absent. Each accessor only reads or writes its backing field, with no validation and no link
' between a value and its flag, so callers set both.
Imports System.Xml.Serialization

Partial Public Class AnexoAType

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05211Specified() As Boolean
        Get
            ' The serializer calls this getter before writing the paired Q050521Nota21A05211 value
            ' and skips that element while it returns False. A Decimal can never be Nothing, so
            ' this flag is the only thing that tells an unreported amount apart from a reported 0.
            Return Me.q050521Nota21A05211FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer calls this setter with True when it meets the paired element during
            ' deserialization. Assigning it leaves the value alone. Setting False keeps the old
            ' number in memory but drops the element from the next output. Setting True with no
            ' value ever assigned writes the Decimal default, 0.
            Me.q050521Nota21A05211FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0521-2")> _
    Public Property Q050521Nota21A05212() As Decimal
        Get
            ' Returns a copy of the stored Decimal. If the source XML had no
            ' Q05-0521-Nota21-A0521-2 element, the field still holds 0, so check
            ' Q050521Nota21A05212Specified before treating 0 as a reported figure.
            Return Me.q050521Nota21A05212Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value without raising the flag. After obj.Q050521Nota21A05212 = 150.25D
            ' alone, the element is still left out of the XML; obj.Q050521Nota21A05212Specified =
            ' True is needed as well. No sign, range or scale check is made here.
            Me.q050521Nota21A05212Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05212Specified() As Boolean
        Get
            ' XmlIgnoreAttribute keeps this flag out of the XML. The serializer finds it only
            ' through the name pattern: value property name plus Specified. Renaming either member
            ' of the pair breaks that link without any compile error, and the Decimal element
            ' would then be written every time, 0 included.
            Return Me.q050521Nota21A05212FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Round trip, traced. Value 0D with flag True writes the element holding 0, and
            ' reading that back gives 0 with flag True. Value 0D with flag False writes nothing,
            ' and reading that back gives 0 with flag False. The two cases stay distinct only
            ' through this flag.
            Me.q050521Nota21A05212FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0521-3")> _
    Public Property Q050521Nota21A05213() As Decimal
        Get
            ' When reading, the element text is parsed with invariant culture, so a period is the
            ' only decimal separator whatever the machine locale. Text such as 1.234,5 makes
            ' deserialization fail rather than producing a number, and an empty element fails the
            ' same way.
            Return Me.q050521Nota21A05213Field
        End Get
        Set(ByVal value As Decimal)
            ' On writing, the value is formatted with invariant culture and keeps the scale the
            ' Decimal carries. 1200.50D is written as 1200.50 and 1200.5D as 1200.5, so the number
            ' of decimals in the output follows how the caller built the value, not this setter.
            Me.q050521Nota21A05213Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05213Specified() As Boolean
        Get
            Return Me.q050521Nota21A05213FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' A flag set to True by hand, with no value ever assigned, produces the element with 0
            ' in it. A caller that raises flags in bulk therefore writes zeros for every figure it
            ' did not fill in.
            Me.q050521Nota21A05213FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0521-4")> _
    Public Property Q050521Nota21A05214() As Decimal
        Get
            Return Me.q050521Nota21A05214Field
        End Get
        Set(ByVal value As Decimal)
            ' A negative value is stored and written with a leading minus sign; for example,
            ' -75.10D becomes -75.10. A leading minus is also accepted when reading. Nothing here
            ' limits the sign, so any rule about negative amounts has to live with the caller.
            Me.q050521Nota21A05214Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05214Specified() As Boolean
        Get
            Return Me.q050521Nota21A05214FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Flags of different elements are independent. Raising this one neither raises nor
            ' clears any other Specified member, so output can include some elements of a group
            ' and omit others.
            Me.q050521Nota21A05214FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0522-1-soma")> _
    Public Property Q050521Nota21A05221soma() As Decimal
        Get
            ' The -soma element is held like any other value. The getter returns what was last
            ' stored or read, and nothing in this class derives it from other properties or
            ' compares it with them.
            Return Me.q050521Nota21A05221somaField
        End Get
        Set(ByVal value As Decimal)
            ' Whatever figure is assigned is what gets written once the flag is True, even if it
            ' matches no other property. Any check across properties has to be made by whoever
            ' fills the object.
            Me.q050521Nota21A05221somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05221somaSpecified() As Boolean
        Get
            Return Me.q050521Nota21A05221somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' A read of XML that lacks the element leaves this flag False. Code consuming a
            ' deserialized object can branch on it to tell a missing -soma element from one
            ' containing 0.
            Me.q050521Nota21A05221somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0522-2-soma")> _
    Public Property Q050521Nota21A05222soma() As Decimal
        Get
            ' A Decimal read from XML must fit the type's range of about plus or minus 7.9 times
            ' 10 to the 28th. Larger text makes deserialization fail, so no overflowing figure
            ' reaches this field through the serializer.
            Return Me.q050521Nota21A05222somaField
        End Get
        Set(ByVal value As Decimal)
            ' Assignment replaces the field outright, with no change notification or history. A
            ' value overwritten before serialization is lost, and only the last assignment is
            ' written.
            Me.q050521Nota21A05222somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05222somaSpecified() As Boolean
        Get
            Return Me.q050521Nota21A05222somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050521Nota21A05222somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0522-3-soma")> _
    Public Property Q050521Nota21A05223soma() As Decimal
        Get
            Return Me.q050521Nota21A05223somaField
        End Get
        Set(ByVal value As Decimal)
            ' Leading and trailing whitespace around the number in the element text is tolerated
            ' when reading, so an element holding ' 42.00 ' yields 42.00. Other stray characters
            ' make the read fail.
            Me.q050521Nota21A05223somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05223somaSpecified() As Boolean
        Get
            Return Me.q050521Nota21A05223somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050521Nota21A05223somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0522-4-soma")> _
    Public Property Q050521Nota21A05224soma() As Decimal
        Get
            Return Me.q050521Nota21A05224somaField
        End Get
        Set(ByVal value As Decimal)
            ' Exponent notation is not accepted for a Decimal element. Text such as 1E3 makes
            ' deserialization fail while 1000 reads correctly, so producers of the XML must write
            ' plain digits.
            Me.q050521Nota21A05224somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05224somaSpecified() As Boolean
        Get
            Return Me.q050521Nota21A05224somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Clearing this flag is how a caller withdraws an element after filling it. The stored
            ' figure stays, and raising the flag again later restores the same number to the
            ' output.
            Me.q050521Nota21A05224somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0523-1")> _
    Public Property Q050521Nota21A05231() As Decimal
        Get
            Return Me.q050521Nota21A05231Field
        End Get
        Set(ByVal value As Decimal)
            ' The element name is matched exactly when reading, hyphens and letter case included.
            ' An element spelled Q05-0521-nota21-A0523-1 would not bind here: the value would stay
            ' 0 and Q050521Nota21A05231Specified would stay False.
            Me.q050521Nota21A05231Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05231Specified() As Boolean
        Get
            Return Me.q050521Nota21A05231FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The flag setter is public, so code outside the serializer can raise it. The flag
            ' then claims presence for whatever the paired field holds, which after a read of XML
            ' without the element is 0.
            Me.q050521Nota21A05231FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0523-2")> _
    Public Property Q050521Nota21A05232() As Decimal
        Get
            Return Me.q050521Nota21A05232Field
        End Get
        Set(ByVal value As Decimal)
            ' Decimal is a value type, so the setter copies the number into the field. Later
            ' changes to the caller's variable do not reach this object.
            Me.q050521Nota21A05232Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05232Specified() As Boolean
        Get
            Return Me.q050521Nota21A05232FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050521Nota21A05232FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0523-3")> _
    Public Property Q050521Nota21A05233() As Decimal
        Get
            Return Me.q050521Nota21A05233Field
        End Get
        Set(ByVal value As Decimal)
            ' A Decimal keeps up to 28 or 29 significant digits exactly, so figures with many
            ' decimals come back with the same digits after a round trip, with no binary
            ' floating-point drift.
            Me.q050521Nota21A05233Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05233Specified() As Boolean
        Get
            Return Me.q050521Nota21A05233FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050521Nota21A05233FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0523-4")> _
    Public Property Q050521Nota21A05234() As Decimal
        Get
            Return Me.q050521Nota21A05234Field
        End Get
        Set(ByVal value As Decimal)
            ' The -1 to -4 members of each A05xx group follow the same pattern, and no accessor
            ' refers to another. Each of them is therefore read and set on its own, along with its
            ' own flag.
            Me.q050521Nota21A05234Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05234Specified() As Boolean
        Get
            Return Me.q050521Nota21A05234FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050521Nota21A05234FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0524-1")> _
    Public Property Q050521Nota21A05241() As Decimal
        Get
            Return Me.q050521Nota21A05241Field
        End Get
        Set(ByVal value As Decimal)
            ' A value set here while the flag stays False is absent from the output. It is still
            ' returned to any code that reads the property directly, since the getter ignores the
            ' flag.
            Me.q050521Nota21A05241Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05241Specified() As Boolean
        Get
            Return Me.q050521Nota21A05241FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050521Nota21A05241FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0524-2")> _
    Public Property Q050521Nota21A05242() As Decimal
        Get
            Return Me.q050521Nota21A05242Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050521Nota21A05242Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05242Specified() As Boolean
        Get
            Return Me.q050521Nota21A05242FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer consults this getter during writing. If it returns True, the value
            ' element is emitted even when the number is 0, so zero figures must be withdrawn by
            ' clearing the flag, not by assigning 0.
            Me.q050521Nota21A05242FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0524-3")> _
    Public Property Q050521Nota21A05243() As Decimal
        Get
            Return Me.q050521Nota21A05243Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050521Nota21A05243Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05243Specified() As Boolean
        Get
            Return Me.q050521Nota21A05243FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050521Nota21A05243FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0524-4")> _
    Public Property Q050521Nota21A05244() As Decimal
        Get
            Return Me.q050521Nota21A05244Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050521Nota21A05244Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05244Specified() As Boolean
        Get
            Return Me.q050521Nota21A05244FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer assigns the value and raises the flag together when it finds the
            ' element, so a read leaves this False only when the element is absent. A False flag
            ' beside a stored number comes from code setting one member without the other.
            Me.q050521Nota21A05244FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0525-1")> _
    Public Property Q050521Nota21A05251() As Decimal
        Get
            Return Me.q050521Nota21A05251Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050521Nota21A05251Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05251Specified() As Boolean
        Get
            Return Me.q050521Nota21A05251FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050521Nota21A05251FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0525-2")> _
    Public Property Q050521Nota21A05252() As Decimal
        Get
            Return Me.q050521Nota21A05252Field
        End Get
        Set(ByVal value As Decimal)
            ' Output is decided at write time, not at assignment time. The flag value at the
            ' moment Serialize runs is the one that counts, so flags can be adjusted freely up to
            ' that call.
            Me.q050521Nota21A05252Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05252Specified() As Boolean
        Get
            Return Me.q050521Nota21A05252FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050521Nota21A05252FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0525-3")> _
    Public Property Q050521Nota21A05253() As Decimal
        Get
            Return Me.q050521Nota21A05253Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050521Nota21A05253Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05253Specified() As Boolean
        Get
            Return Me.q050521Nota21A05253FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050521Nota21A05253FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0525-4")> _
    Public Property Q050521Nota21A05254() As Decimal
        Get
            Return Me.q050521Nota21A05254Field
        End Get
        Set(ByVal value As Decimal)
            ' Numbers are written without thousands separators or currency symbols, as in
            ' 1234567.89. Reading text that contains them fails, so amounts shown to users need
            ' formatting outside this class.
            Me.q050521Nota21A05254Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05254Specified() As Boolean
        Get
            Return Me.q050521Nota21A05254FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050521Nota21A05254FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0526-1")> _
    Public Property Q050521Nota21A05261() As Decimal
        Get
            Return Me.q050521Nota21A05261Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050521Nota21A05261Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05261Specified() As Boolean
        Get
            Return Me.q050521Nota21A05261FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Every member is settable on its own. Copying A0526 figures from one AnexoAType to
            ' another therefore needs both each value and its flag copied, or the target omits
            ' them.
            Me.q050521Nota21A05261FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0526-2")> _
    Public Property Q050521Nota21A05262() As Decimal
        Get
            Return Me.q050521Nota21A05262Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050521Nota21A05262Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05262Specified() As Boolean
        Get
            Return Me.q050521Nota21A05262FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050521Nota21A05262FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0526-3")> _
    Public Property Q050521Nota21A05263() As Decimal
        Get
            Return Me.q050521Nota21A05263Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050521Nota21A05263Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05263Specified() As Boolean
        Get
            Return Me.q050521Nota21A05263FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The getter has no side effect and cannot throw, so it can be called any number of
            ' times without changing what is serialized.
            Me.q050521Nota21A05263FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0526-4")> _
    Public Property Q050521Nota21A05264() As Decimal
        Get
            Return Me.q050521Nota21A05264Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050521Nota21A05264Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05264Specified() As Boolean
        Get
            Return Me.q050521Nota21A05264FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050521Nota21A05264FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0527-1")> _
    Public Property Q050521Nota21A05271() As Decimal
        Get
            Return Me.q050521Nota21A05271Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050521Nota21A05271Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05271Specified() As Boolean
        Get
            Return Me.q050521Nota21A05271FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050521Nota21A05271FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0527-2")> _
    Public Property Q050521Nota21A05272() As Decimal
        Get
            Return Me.q050521Nota21A05272Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050521Nota21A05272Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05272Specified() As Boolean
        Get
            Return Me.q050521Nota21A05272FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' When the flag is False, the serializer writes nothing at all for the element, not an
            ' empty tag. Readers of the produced XML see it as missing rather than blank.
            Me.q050521Nota21A05272FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0527-3")> _
    Public Property Q050521Nota21A05273() As Decimal
        Get
            Return Me.q050521Nota21A05273Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050521Nota21A05273Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05273Specified() As Boolean
        Get
            Return Me.q050521Nota21A05273FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050521Nota21A05273FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0527-4")> _
    Public Property Q050521Nota21A05274() As Decimal
        Get
            Return Me.q050521Nota21A05274Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050521Nota21A05274Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05274Specified() As Boolean
        Get
            Return Me.q050521Nota21A05274FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050521Nota21A05274FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0528-1")> _
    Public Property Q050521Nota21A05281() As Decimal
        Get
            Return Me.q050521Nota21A05281Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050521Nota21A05281Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05281Specified() As Boolean
        Get
            Return Me.q050521Nota21A05281FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050521Nota21A05281FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0528-2")> _
    Public Property Q050521Nota21A05282() As Decimal
        Get
            Return Me.q050521Nota21A05282Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050521Nota21A05282Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05282Specified() As Boolean
        Get
            Return Me.q050521Nota21A05282FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050521Nota21A05282FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0528-3")> _
    Public Property Q050521Nota21A05283() As Decimal
        Get
            Return Me.q050521Nota21A05283Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050521Nota21A05283Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05283Specified() As Boolean
        Get
            Return Me.q050521Nota21A05283FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050521Nota21A05283FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0528-4")> _
    Public Property Q050521Nota21A05284() As Decimal
        Get
            Return Me.q050521Nota21A05284Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050521Nota21A05284Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05284Specified() As Boolean
        Get
            Return Me.q050521Nota21A05284FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050521Nota21A05284FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0529-1-soma")> _
    Public Property Q050521Nota21A05291soma() As Decimal
        Get
            Return Me.q050521Nota21A05291somaField
        End Get
        Set(ByVal value As Decimal)
            ' This -soma member is a stored figure, not a calculation. With Q050521Nota21A05281 =
            ' 10D and Q050521Nota21A05282 = 5D set, this property still returns 0 until a value is
            ' assigned here or read from XML.
            Me.q050521Nota21A05291somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05291somaSpecified() As Boolean
        Get
            Return Me.q050521Nota21A05291somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050521Nota21A05291somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0529-2-soma")> _
    Public Property Q050521Nota21A05292soma() As Decimal
        Get
            Return Me.q050521Nota21A05292somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q050521Nota21A05292somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05292somaSpecified() As Boolean
        Get
            Return Me.q050521Nota21A05292somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050521Nota21A05292somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0529-3-soma")> _
    Public Property Q050521Nota21A05293soma() As Decimal
        Get
            Return Me.q050521Nota21A05293somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q050521Nota21A05293somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05293somaSpecified() As Boolean
        Get
            Return Me.q050521Nota21A05293somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050521Nota21A05293somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-A0529-4-soma")> _
    Public Property Q050521Nota21A05294soma() As Decimal
        Get
            Return Me.q050521Nota21A05294somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q050521Nota21A05294somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050521Nota21A05294somaSpecified() As Boolean
        Get
            Return Me.q050521Nota21A05294somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050521Nota21A05294somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0521-Nota21-comentario")> _
    Public Property Q050521Nota21comentario() As String
        Get
            ' String properties carry no Specified partner. Nothing leaves the element out, while
            ' an empty string writes an empty element, and reading an empty element back gives an
            ' empty string, not Nothing. The getter returns whichever the object holds.
            Return Me.q050521Nota21comentarioField
        End Get
        Set(ByVal value As String)
            ' Text is escaped by the XML writer, so characters such as < and & may be assigned as
            ' they are and come back unchanged after a round trip. No length limit or trimming is
            ' applied here.
            Me.q050521Nota21comentarioField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0522-Nota22-indicador")> _
    Public Property Q050522Nota22indicador() As Boolean
        Get
            ' A Boolean read from XML accepts true, false, 1 and 0 in lowercase only; True or yes
            ' makes deserialization fail. When written, the value always appears as true or false.
            Return Me.q050522Nota22indicadorField
        End Get
        Set(ByVal value As Boolean)
            ' Assigning False without raising Q050522Nota22indicadorSpecified leaves the element
            ' out, and so does leaving both untouched. Only with the flag True does the output
            ' distinguish a stated false from no answer.
            Me.q050522Nota22indicadorField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050522Nota22indicadorSpecified() As Boolean
        Get
            ' In effect there are three states. Flag False means no element, flag True with value
            ' False writes false, and flag True with value True writes true. Code reading a
            ' deserialized object should test this flag first, since the value alone reads False
            ' in two of the three cases.
            Return Me.q050522Nota22indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050522Nota22indicadorFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0522-Nota22-A0530")> _
    Public Property Q050522Nota22A0530() As Decimal
        Get
            ' The A0530 to A0533 figures do not depend on Q050522Nota22indicador in this class.
            ' They are written whenever their own flags are True, whatever the indicator holds.
            Return Me.q050522Nota22A0530Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050522Nota22A0530Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050522Nota22A0530Specified() As Boolean
        Get
            Return Me.q050522Nota22A0530FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050522Nota22A0530FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0522-Nota22-A0531")> _
    Public Property Q050522Nota22A0531() As Decimal
        Get
            Return Me.q050522Nota22A0531Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050522Nota22A0531Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050522Nota22A0531Specified() As Boolean
        Get
            Return Me.q050522Nota22A0531FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050522Nota22A0531FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0522-Nota22-A0532")> _
    Public Property Q050522Nota22A0532() As Decimal
        Get
            Return Me.q050522Nota22A0532Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050522Nota22A0532Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050522Nota22A0532Specified() As Boolean
        Get
            Return Me.q050522Nota22A0532FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050522Nota22A0532FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0522-Nota22-A0533-soma")> _
    Public Property Q050522Nota22A0533soma() As Decimal
        Get
            Return Me.q050522Nota22A0533somaField
        End Get
        Set(ByVal value As Decimal)
            ' Traced: with A0530 = 100D, A0531 = 20D and A0532 = 5D and their flags True, output
            ' holds those three elements. This one appears only if its own flag is True, holding
            ' whatever was assigned (0 by default); nothing here derives a value from the other
            ' three.
            Me.q050522Nota22A0533somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050522Nota22A0533somaSpecified() As Boolean
        Get
            Return Me.q050522Nota22A0533somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050522Nota22A0533somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0522-Nota22-comentario")> _
    Public Property Q050522Nota22comentario() As String
        Get
            Return Me.q050522Nota22comentarioField
        End Get
        Set(ByVal value As String)
            ' Each comentario property is independent of its group's indicator and figures. A
            ' comment can be written for a group whose indicator is absent, and clearing the
            ' indicator flag does not remove the comment.
            Me.q050522Nota22comentarioField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0523-Nota23-indicador")> _
    Public Property Q050523Nota23indicador() As Boolean
        Get
            Return Me.q050523Nota23indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q050523Nota23indicadorField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050523Nota23indicadorSpecified() As Boolean
        Get
            Return Me.q050523Nota23indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer sets this flag while reading only when the element is present. After
            ' reading a file produced by code that never raised it, both this flag and
            ' Q050523Nota23indicador remain False.
            Me.q050523Nota23indicadorFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0523-Nota23-A0534")> _
    Public Property Q050523Nota23A0534() As Decimal
        Get
            Return Me.q050523Nota23A0534Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050523Nota23A0534Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050523Nota23A0534Specified() As Boolean
        Get
            Return Me.q050523Nota23A0534FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050523Nota23A0534FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0523-Nota23-A0535")> _
    Public Property Q050523Nota23A0535() As Decimal
        Get
            Return Me.q050523Nota23A0535Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050523Nota23A0535Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050523Nota23A0535Specified() As Boolean
        Get
            Return Me.q050523Nota23A0535FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050523Nota23A0535FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0523-Nota23-A0536")> _
    Public Property Q050523Nota23A0536() As Decimal
        Get
            Return Me.q050523Nota23A0536Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050523Nota23A0536Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050523Nota23A0536Specified() As Boolean
        Get
            Return Me.q050523Nota23A0536FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050523Nota23A0536FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0523-Nota23-A0537-soma")> _
    Public Property Q050523Nota23A0537soma() As Decimal
        Get
            Return Me.q050523Nota23A0537somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q050523Nota23A0537somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050523Nota23A0537somaSpecified() As Boolean
        Get
            Return Me.q050523Nota23A0537somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050523Nota23A0537somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0523-Nota23-comentario")> _
    Public Property Q050523Nota23comentario() As String
        Get
            Return Me.q050523Nota23comentarioField
        End Get
        Set(ByVal value As String)
            Me.q050523Nota23comentarioField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0524-Nota24-indicador")> _
    Public Property Q050524Nota24indicador() As Boolean
        Get
            Return Me.q050524Nota24indicadorField
        End Get
        Set(ByVal value As Boolean)
            ' Q05-0524 has only an indicator and a comment, with no figures. Its presence in the
            ' output is governed by Q050524Nota24indicadorSpecified and by whether
            ' Q050524Nota24comentario is Nothing.
            Me.q050524Nota24indicadorField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050524Nota24indicadorSpecified() As Boolean
        Get
            Return Me.q050524Nota24indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050524Nota24indicadorFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0524-Nota24-comentario")> _
    Public Property Q050524Nota24comentario() As String
        Get
            Return Me.q050524Nota24comentarioField
        End Get
        Set(ByVal value As String)
            ' Assigning Nothing is the way to remove a previously set comment from the output;
            ' assigning an empty string keeps an empty element in it.
            Me.q050524Nota24comentarioField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0525-Nota25-indicador")> _
    Public Property Q050525Nota25indicador() As Boolean
        Get
            Return Me.q050525Nota25indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q050525Nota25indicadorField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050525Nota25indicadorSpecified() As Boolean
        Get
            Return Me.q050525Nota25indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050525Nota25indicadorFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0525-Nota25-A0538")> _
    Public Property Q050525Nota25A0538() As Decimal
        Get
            Return Me.q050525Nota25A0538Field
        End Get
        Set(ByVal value As Decimal)
            ' These figures behave like every other Decimal member. A reader that wants them only
            ' when the indicator is True must check Q050525Nota25indicador and its flag itself,
            ' since nothing in this class ties them together.
            Me.q050525Nota25A0538Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050525Nota25A0538Specified() As Boolean
        Get
            Return Me.q050525Nota25A0538FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050525Nota25A0538FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0525-Nota25-A0539")> _
    Public Property Q050525Nota25A0539() As Decimal
        Get
            Return Me.q050525Nota25A0539Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050525Nota25A0539Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050525Nota25A0539Specified() As Boolean
        Get
            Return Me.q050525Nota25A0539FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050525Nota25A0539FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0525-Nota25-comentario")> _
    Public Property Q050525Nota25comentario() As String
        Get
            Return Me.q050525Nota25comentarioField
        End Get
        Set(ByVal value As String)
            Me.q050525Nota25comentarioField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0526-Nota26-indicador")> _
    Public Property Q050526Nota26indicador() As Boolean
        Get
            Return Me.q050526Nota26indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q050526Nota26indicadorField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050526Nota26indicadorSpecified() As Boolean
        Get
            Return Me.q050526Nota26indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050526Nota26indicadorFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0526-Nota26-comentario")> _
    Public Property Q050526Nota26comentario() As String
        Get
            Return Me.q050526Nota26comentarioField
        End Get
        Set(ByVal value As String)
            Me.q050526Nota26comentarioField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0527-Nota27-indicador")> _
    Public Property Q050527Nota27indicador() As Boolean
        Get
            Return Me.q050527Nota27indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q050527Nota27indicadorField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050527Nota27indicadorSpecified() As Boolean
        Get
            Return Me.q050527Nota27indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050527Nota27indicadorFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0527-Nota27-A0540-1")> _
    Public Property Q050527Nota27A05401() As Long
        Get
            ' This element holds an integer. The text must be whole digits with an optional sign,
            ' so 12.0 or 12.5 makes deserialization fail. The value is written without a decimal
            ' point, for example 12.
            Return Me.q050527Nota27A05401Field
        End Get
        Set(ByVal value As Long)
            ' A Long spans about plus or minus 9.2 times 10 to the 18th, and text beyond that
            ' fails to read. The -1 members of A0540 to A0542 are Long while the -2 members are
            ' Decimal, so a fractional figure fits only the -2 members.
            Me.q050527Nota27A05401Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050527Nota27A05401Specified() As Boolean
        Get
            ' A Long also defaults to 0, so this flag serves the same purpose as for the Decimal
            ' members: 0 with the flag True is written as 0, and 0 with the flag False is omitted.
            Return Me.q050527Nota27A05401FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050527Nota27A05401FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0527-Nota27-A0540-2")> _
    Public Property Q050527Nota27A05402() As Decimal
        Get
            Return Me.q050527Nota27A05402Field
        End Get
        Set(ByVal value As Decimal)
            ' Traced pair: A05401 = 3 and A05402 = 1500.75D, with both flags True, write 3 and
            ' 1500.75. Raising only Q050527Nota27A05402Specified writes 1500.75 alone, because the
            ' two A0540 members are serialized independently.
            Me.q050527Nota27A05402Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050527Nota27A05402Specified() As Boolean
        Get
            Return Me.q050527Nota27A05402FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050527Nota27A05402FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0527-Nota27-A0541-1")> _
    Public Property Q050527Nota27A05411() As Long
        Get
            Return Me.q050527Nota27A05411Field
        End Get
        Set(ByVal value As Long)
            Me.q050527Nota27A05411Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050527Nota27A05411Specified() As Boolean
        Get
            Return Me.q050527Nota27A05411FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050527Nota27A05411FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0527-Nota27-A0541-2")> _
    Public Property Q050527Nota27A05412() As Decimal
        Get
            Return Me.q050527Nota27A05412Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050527Nota27A05412Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050527Nota27A05412Specified() As Boolean
        Get
            Return Me.q050527Nota27A05412FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050527Nota27A05412FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0527-Nota27-A0542-1")> _
    Public Property Q050527Nota27A05421() As Long
        Get
            Return Me.q050527Nota27A05421Field
        End Get
        Set(ByVal value As Long)
            Me.q050527Nota27A05421Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050527Nota27A05421Specified() As Boolean
        Get
            Return Me.q050527Nota27A05421FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050527Nota27A05421FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0527-Nota27-A0542-2")> _
    Public Property Q050527Nota27A05422() As Decimal
        Get
            Return Me.q050527Nota27A05422Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050527Nota27A05422Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050527Nota27A05422Specified() As Boolean
        Get
            Return Me.q050527Nota27A05422FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050527Nota27A05422FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0527-Nota27-comentario")> _
    Public Property Q050527Nota27comentario() As String
        Get
            Return Me.q050527Nota27comentarioField
        End Get
        Set(ByVal value As String)
            ' Like the other comentario members, this has no flag, so its presence in the output
            ' is decided solely by whether it holds Nothing.
            Me.q050527Nota27comentarioField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0528-Nota28-indicador")> _
    Public Property Q050528Nota28indicador() As Boolean
        Get
            Return Me.q050528Nota28indicadorField
        End Get
        Set(ByVal value As Boolean)
            ' A Boolean left unassigned is False. An indicator that should appear as false must
            ' therefore be paired with Q050528Nota28indicadorSpecified = True; otherwise the
            ' output carries no element and a reader cannot tell false from unanswered.
            Me.q050528Nota28indicadorField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050528Nota28indicadorSpecified() As Boolean
        Get
            Return Me.q050528Nota28indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' This flag follows the same contract as every other Specified member here. The
            ' serializer raises it on reading Q05-0528-Nota28-indicador, and code that raises or
            ' clears it decides whether the indicator is written.
            Me.q050528Nota28indicadorFieldSpecified = value
        End Set
    End Property


End Class
