' Holds Decimal values that XmlSerializer reads from and writes to hyphenated XML elements, each
' under its own property. Most values are followed by a Boolean "Specified" property that the
' serializer looks up by name. When writing, that flag decides whether the element appears at all.
' When reading, the serializer sets it True for each element it finds. Value and flag sit in
' separate backing fields that this code never keeps in step, so a caller who assigns a value must
' also set its flag before serializing. Nothing here validates, rounds or computes any value.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5701-6")> _
    Public Property Q05A05111AA57016() As Decimal
        Get
            ' Returns the stored Decimal unchanged. If nothing was read or assigned it is 0, and 0
            ' alone cannot tell "absent" from "zero"; the flag below does that.
            Return Me.q05A05111AA57016Field
        End Get
        Set(ByVal value As Decimal)
            ' Only the value field changes here and Q05A05111AA57016Specified keeps its old state.
            ' For example, assigning 12.5 while the flag is still False leaves element
            ' Q05A-05111A-A5701-6 out of the serialized XML.
            Me.q05A05111AA57016Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57016Specified() As Boolean
        Get
            ' XmlSerializer finds this getter through the naming convention of the value
            ' property's name plus "Specified". It checks the flag before writing the element;
            ' False means no element, not an element holding 0.
            Return Me.q05A05111AA57016FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' During deserialization the serializer calls this setter with True when the element
            ' is present in the input. After a read, a False flag therefore marks an element that
            ' did not appear.
            Me.q05A05111AA57016FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5701-7")> _
    Public Property Q05A05111AA57017() As Decimal
        Get
            ' A VB identifier cannot contain hyphens, so the attribute gives the real element name
            ' "Q05A-05111A-A5701-7". The property name is that text with the hyphens removed.
            Return Me.q05A05111AA57017Field
        End Get
        Set(ByVal value As Decimal)
            ' Accepts any Decimal, negative, zero or with many decimal places. No range or scale
            ' check happens here, so limits on these values must be enforced by callers.
            Me.q05A05111AA57017Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57017Specified() As Boolean
        Get
            ' XmlIgnore keeps the flag itself out of the XML. It exists only to steer the
            ' serializer and to report presence to callers.
            Return Me.q05A05111AA57017FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting this to False drops an already assigned value from output without erasing
            ' it. The stored Decimal survives and is written again once the flag returns to True.
            Me.q05A05111AA57017FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5701-8")> _
    Public Property Q05A05111AA57018() As Decimal
        Get
            ' Decimal is a value type, so callers receive a copy. Altering that copy does not
            ' change this object.
            Return Me.q05A05111AA57018Field
        End Get
        Set(ByVal value As Decimal)
            ' Zero is a real value once flagged. Value 0 with flag True emits the element
            ' containing 0, while value 0 with flag False emits nothing.
            Me.q05A05111AA57018Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57018Specified() As Boolean
        Get
            ' Reading this flag is the only way in this class to know whether Q05A-05111A-A5701-8
            ' came from the input or was set by code. The value getter gives no such signal.
            Return Me.q05A05111AA57018FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' No lock guards the value and flag fields. A thread reading between another thread's
            ' two assignments can see a new value with an old flag, or the reverse.
            Me.q05A05111AA57018FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5701-9")> _
    Public Property Q05A05111AA57019() As Decimal
        Get
            ' Decimal is written with invariant formatting, using a period as the separator
            ' whatever the thread culture. For example, 1234.5 is written as 1234.5, never as
            ' 1234,5.
            Return Me.q05A05111AA57019Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning the same value twice has no further effect. The setter simply overwrites
            ' the field, with no change tracking or notification.
            Me.q05A05111AA57019Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57019Specified() As Boolean
        Get
            ' If the flag stays False, a value read earlier from XML is still present in the
            ' field. It is only left out when the object is serialized again.
            Return Me.q05A05111AA57019FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57019FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5702-1")> _
    Public Property Q05A05111AA57021() As Decimal
        Get
            ' The group part of the element name advances here from A5701 to A5702.
            ' "Q05A-05111A-A5702-1" becomes Q05A05111AA57021 by dropping its three hyphens.
            Return Me.q05A05111AA57021Field
        End Get
        Set(ByVal value As Decimal)
            ' Element text that is not a valid xs:decimal, such as "1.234,5" or an empty element,
            ' makes the serializer's Deserialize call fail with InvalidOperationException. In that
            ' case this setter is never reached.
            Me.q05A05111AA57021Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57021Specified() As Boolean
        Get
            ' After a successful read, True here guarantees that Q05A05111AA57021 holds the parsed
            ' element text and not the default 0.
            Return Me.q05A05111AA57021FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57021FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5702-2")> _
    Public Property Q05A05111AA57022() As Decimal
        Get
            ' In groups A5702 through A5709 the final digit of the element name runs 1, 2, 3, 4,
            ' 5, 8, 9. The property names keep that sequence, so the name after Q05A05111AA57025
            ' is Q05A05111AA57028.
            Return Me.q05A05111AA57022Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57022Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57022Specified() As Boolean
        Get
            ' The serializer checks the flag per element, so each flag affects only its own
            ' element. Clearing it hides Q05A-05111A-A5702-2 and leaves every neighbouring element
            ' as it was.
            Return Me.q05A05111AA57022FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57022FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5702-3")> _
    Public Property Q05A05111AA57023() As Decimal
        Get
            ' Nothing in the class ties this value to any other property. Reading it performs no
            ' lookup or calculation.
            Return Me.q05A05111AA57023Field
        End Get
        Set(ByVal value As Decimal)
            ' Because the value and flag setters are independent, the order of the two assignments
            ' does not matter. Both must be done before serializing for the element to appear.
            Me.q05A05111AA57023Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57023Specified() As Boolean
        Get
            ' A freshly created object has every flag False, the Boolean default. Serializing it
            ' as it stands writes none of these elements.
            Return Me.q05A05111AA57023FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57023FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5702-4")> _
    Public Property Q05A05111AA57024() As Decimal
        Get
            ' Returns 0 both for an element read with text "0" and for one never read.
            ' Q05A05111AA57024Specified is what separates the two cases.
            Return Me.q05A05111AA57024Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57024Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57024Specified() As Boolean
        Get
            ' The element name mapping applies only to the value property. This flag has no
            ' element of its own because XmlIgnore excludes it.
            Return Me.q05A05111AA57024FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57024FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5702-5")> _
    Public Property Q05A05111AA57025() As Decimal
        Get
            ' Decimal keeps trailing scale, so a value read as "10.50" stays 10.50 in the field.
            ' Exact amounts are kept without the binary rounding a Double would add.
            Return Me.q05A05111AA57025Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57025Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57025Specified() As Boolean
        Get
            ' A caller copying values between two instances must copy this flag too. Otherwise a
            ' copied Q05A05111AA57025 is silently dropped from the copy's output.
            Return Me.q05A05111AA57025FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57025FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5702-8")> _
    Public Property Q05A05111AA57028() As Decimal
        Get
            ' The jump from suffix 5 to suffix 8 in the element name is reflected unchanged in the
            ' property name Q05A05111AA57028. No property for 6 or 7 exists in this group.
            Return Me.q05A05111AA57028Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57028Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57028Specified() As Boolean
        Get
            ' True tells the serializer to emit Q05A-05111A-A5702-8 even when the value is the
            ' default 0. This is how an explicit zero can be sent.
            Return Me.q05A05111AA57028FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57028FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5702-9")> _
    Public Property Q05A05111AA57029() As Decimal
        Get
            ' The getter has no side effect and may be called any number of times. The serializer
            ' calls it only when the matching flag is True.
            Return Me.q05A05111AA57029Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57029Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57029Specified() As Boolean
        Get
            ' The flag is a plain stored Boolean and is not computed from the value. A non-zero
            ' value therefore does not make it True by itself.
            Return Me.q05A05111AA57029FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57029FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5703-1")> _
    Public Property Q05A05111AA57031() As Decimal
        Get
            ' Group A5703 begins here. "Q05A-05111A-A5703-1" maps to Q05A05111AA57031 by the same
            ' rule of removing hyphens.
            Return Me.q05A05111AA57031Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57031Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57031Specified() As Boolean
        Get
            ' After reading a document that lacks Q05A-05111A-A5703-1, this returns False and
            ' Q05A05111AA57031 returns 0.
            Return Me.q05A05111AA57031FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57031FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5703-2")> _
    Public Property Q05A05111AA57032() As Decimal
        Get
            ' Values of any size up to Decimal's limit round-trip through XML unchanged, because
            ' the text form carries all significant digits.
            Return Me.q05A05111AA57032Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57032Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57032Specified() As Boolean
        Get
            Return Me.q05A05111AA57032FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57032FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5703-3")> _
    Public Property Q05A05111AA57033() As Decimal
        Get
            ' As with every value getter here, no default other than 0 is applied. A missing
            ' element is never replaced by a configured fallback.
            Return Me.q05A05111AA57033Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57033Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57033Specified() As Boolean
        Get
            Return Me.q05A05111AA57033FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57033FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5703-4")> _
    Public Property Q05A05111AA57034() As Decimal
        Get
            ' The stored value keeps its sign. A negative amount is written with a leading minus
            ' and read back as negative.
            Return Me.q05A05111AA57034Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57034Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57034Specified() As Boolean
        Get
            Return Me.q05A05111AA57034FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57034FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5703-5")> _
    Public Property Q05A05111AA57035() As Decimal
        Get
            ' Returns the last value assigned or read, whichever came later. Deserializing into a
            ' fresh object means only the read value can be present.
            Return Me.q05A05111AA57035Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57035Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57035Specified() As Boolean
        Get
            Return Me.q05A05111AA57035FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57035FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5703-8")> _
    Public Property Q05A05111AA57038() As Decimal
        Get
            ' Suffix 8 in group A5703 maps to Q05A05111AA57038, mirroring the 1–5, 8, 9 pattern of
            ' the groups before it.
            Return Me.q05A05111AA57038Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57038Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57038Specified() As Boolean
        Get
            Return Me.q05A05111AA57038FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57038FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5703-9")> _
    Public Property Q05A05111AA57039() As Decimal
        Get
            ' Like every value getter in the class, this returns the field directly. Any rounding
            ' for display must be done by callers.
            Return Me.q05A05111AA57039Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57039Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57039Specified() As Boolean
        Get
            Return Me.q05A05111AA57039FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57039FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5704-1")> _
    Public Property Q05A05111AA57041() As Decimal
        Get
            ' Group A5704 starts here with element "Q05A-05111A-A5704-1". Its properties follow
            ' the same suffix pattern as A5702 and A5703.
            Return Me.q05A05111AA57041Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57041Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57041Specified() As Boolean
        Get
            Return Me.q05A05111AA57041FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57041FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5704-2")> _
    Public Property Q05A05111AA57042() As Decimal
        Get
            ' A value read from XML stays in memory exactly as parsed until a caller assigns a new
            ' one. Nothing resets it between serializations.
            Return Me.q05A05111AA57042Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57042Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57042Specified() As Boolean
        Get
            Return Me.q05A05111AA57042FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57042FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5704-3")> _
    Public Property Q05A05111AA57043() As Decimal
        Get
            Return Me.q05A05111AA57043Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57043Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57043Specified() As Boolean
        Get
            Return Me.q05A05111AA57043FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57043FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5704-4")> _
    Public Property Q05A05111AA57044() As Decimal
        Get
            Return Me.q05A05111AA57044Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57044Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57044Specified() As Boolean
        Get
            Return Me.q05A05111AA57044FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57044FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5704-5")> _
    Public Property Q05A05111AA57045() As Decimal
        Get
            ' Reading this getter does not touch Q05A05111AA57045Specified. Checking presence
            ' always takes a separate call to the flag.
            Return Me.q05A05111AA57045Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57045Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57045Specified() As Boolean
        Get
            Return Me.q05A05111AA57045FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57045FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5704-8")> _
    Public Property Q05A05111AA57048() As Decimal
        Get
            ' The element "Q05A-05111A-A5704-8" is written only while Q05A05111AA57048Specified is
            ' True, even for a non-zero value stored here.
            Return Me.q05A05111AA57048Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57048Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57048Specified() As Boolean
        Get
            Return Me.q05A05111AA57048FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57048FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5704-9")> _
    Public Property Q05A05111AA57049() As Decimal
        Get
            Return Me.q05A05111AA57049Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57049Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57049Specified() As Boolean
        Get
            Return Me.q05A05111AA57049FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57049FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5705-1")> _
    Public Property Q05A05111AA57051() As Decimal
        Get
            ' Group A5705 starts here. As in the other groups, the hyphenated element name is
            ' fixed by the attribute, so renaming the property does not change the XML.
            Return Me.q05A05111AA57051Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57051Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57051Specified() As Boolean
        Get
            Return Me.q05A05111AA57051FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57051FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5705-2")> _
    Public Property Q05A05111AA57052() As Decimal
        Get
            Return Me.q05A05111AA57052Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57052Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57052Specified() As Boolean
        Get
            Return Me.q05A05111AA57052FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57052FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5705-3")> _
    Public Property Q05A05111AA57053() As Decimal
        Get
            Return Me.q05A05111AA57053Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57053Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57053Specified() As Boolean
        Get
            Return Me.q05A05111AA57053FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57053FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5705-4")> _
    Public Property Q05A05111AA57054() As Decimal
        Get
            ' Changing the string in the attribute above changes the element name read and
            ' written. Documents using the old name would then deserialize with this flag left
            ' False.
            Return Me.q05A05111AA57054Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57054Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57054Specified() As Boolean
        Get
            Return Me.q05A05111AA57054FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57054FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5705-5")> _
    Public Property Q05A05111AA57055() As Decimal
        Get
            Return Me.q05A05111AA57055Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57055Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57055Specified() As Boolean
        Get
            Return Me.q05A05111AA57055FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57055FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5705-8")> _
    Public Property Q05A05111AA57058() As Decimal
        Get
            ' Holds the value for "Q05A-05111A-A5705-8". Like every other property here, it is
            ' stored on its own with no link to the other A5705 entries.
            Return Me.q05A05111AA57058Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57058Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57058Specified() As Boolean
        Get
            Return Me.q05A05111AA57058FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57058FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5705-9")> _
    Public Property Q05A05111AA57059() As Decimal
        Get
            Return Me.q05A05111AA57059Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57059Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57059Specified() As Boolean
        Get
            Return Me.q05A05111AA57059FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57059FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5706-1")> _
    Public Property Q05A05111AA57061() As Decimal
        Get
            ' Group A5706 starts with element "Q05A-05111A-A5706-1". The property name again drops
            ' the hyphens, giving Q05A05111AA57061.
            Return Me.q05A05111AA57061Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57061Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57061Specified() As Boolean
        Get
            Return Me.q05A05111AA57061FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57061FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5706-2")> _
    Public Property Q05A05111AA57062() As Decimal
        Get
            Return Me.q05A05111AA57062Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57062Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57062Specified() As Boolean
        Get
            Return Me.q05A05111AA57062FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57062FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5706-3")> _
    Public Property Q05A05111AA57063() As Decimal
        Get
            Return Me.q05A05111AA57063Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57063Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57063Specified() As Boolean
        Get
            Return Me.q05A05111AA57063FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57063FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5706-4")> _
    Public Property Q05A05111AA57064() As Decimal
        Get
            ' A default-constructed object returns 0 here until XML is read or a value is
            ' assigned.
            Return Me.q05A05111AA57064Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57064Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57064Specified() As Boolean
        Get
            Return Me.q05A05111AA57064FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57064FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5706-5")> _
    Public Property Q05A05111AA57065() As Decimal
        Get
            Return Me.q05A05111AA57065Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57065Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57065Specified() As Boolean
        Get
            Return Me.q05A05111AA57065FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57065FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5706-8")> _
    Public Property Q05A05111AA57068() As Decimal
        Get
            Return Me.q05A05111AA57068Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57068Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57068Specified() As Boolean
        Get
            Return Me.q05A05111AA57068FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57068FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5706-9")> _
    Public Property Q05A05111AA57069() As Decimal
        Get
            Return Me.q05A05111AA57069Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57069Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57069Specified() As Boolean
        Get
            Return Me.q05A05111AA57069FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57069FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5707-1")> _
    Public Property Q05A05111AA57071() As Decimal
        Get
            ' Group A5707 starts here. Its value and flag pairs work like all the earlier ones, so
            ' serialization needs both the value and Q05A05111AA57071Specified set.
            Return Me.q05A05111AA57071Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57071Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57071Specified() As Boolean
        Get
            Return Me.q05A05111AA57071FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57071FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5707-2")> _
    Public Property Q05A05111AA57072() As Decimal
        Get
            Return Me.q05A05111AA57072Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57072Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57072Specified() As Boolean
        Get
            Return Me.q05A05111AA57072FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57072FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5707-3")> _
    Public Property Q05A05111AA57073() As Decimal
        Get
            Return Me.q05A05111AA57073Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57073Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57073Specified() As Boolean
        Get
            Return Me.q05A05111AA57073FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57073FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5707-4")> _
    Public Property Q05A05111AA57074() As Decimal
        Get
            ' The serializer parses element text only into this property's field. A malformed
            ' value in a different element aborts the whole read, not just that entry.
            Return Me.q05A05111AA57074Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57074Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57074Specified() As Boolean
        Get
            Return Me.q05A05111AA57074FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57074FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5707-5")> _
    Public Property Q05A05111AA57075() As Decimal
        Get
            Return Me.q05A05111AA57075Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57075Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57075Specified() As Boolean
        Get
            Return Me.q05A05111AA57075FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57075FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5707-8")> _
    Public Property Q05A05111AA57078() As Decimal
        Get
            Return Me.q05A05111AA57078Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57078Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57078Specified() As Boolean
        Get
            Return Me.q05A05111AA57078FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57078FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5707-9")> _
    Public Property Q05A05111AA57079() As Decimal
        Get
            ' Returns the stored Decimal for "Q05A-05111A-A5707-9", the last element of group
            ' A5707.
            Return Me.q05A05111AA57079Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57079Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57079Specified() As Boolean
        Get
            Return Me.q05A05111AA57079FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57079FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5708-1")> _
    Public Property Q05A05111AA57081() As Decimal
        Get
            ' Group A5708 starts here. As before, the property name comes from the element name
            ' without hyphens, e.g. "Q05A-05111A-A5708-1" gives Q05A05111AA57081.
            Return Me.q05A05111AA57081Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57081Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57081Specified() As Boolean
        Get
            Return Me.q05A05111AA57081FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57081FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5708-2")> _
    Public Property Q05A05111AA57082() As Decimal
        Get
            Return Me.q05A05111AA57082Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57082Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57082Specified() As Boolean
        Get
            Return Me.q05A05111AA57082FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57082FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5708-3")> _
    Public Property Q05A05111AA57083() As Decimal
        Get
            Return Me.q05A05111AA57083Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57083Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57083Specified() As Boolean
        Get
            Return Me.q05A05111AA57083FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57083FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5708-4")> _
    Public Property Q05A05111AA57084() As Decimal
        Get
            ' Reading gives no hint of presence. Pair this call with Q05A05111AA57084Specified
            ' whenever absent and zero must be told apart.
            Return Me.q05A05111AA57084Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57084Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57084Specified() As Boolean
        Get
            Return Me.q05A05111AA57084FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57084FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5708-5")> _
    Public Property Q05A05111AA57085() As Decimal
        Get
            Return Me.q05A05111AA57085Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57085Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57085Specified() As Boolean
        Get
            Return Me.q05A05111AA57085FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57085FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5708-8")> _
    Public Property Q05A05111AA57088() As Decimal
        Get
            Return Me.q05A05111AA57088Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57088Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57088Specified() As Boolean
        Get
            Return Me.q05A05111AA57088FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57088FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5708-9")> _
    Public Property Q05A05111AA57089() As Decimal
        Get
            Return Me.q05A05111AA57089Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57089Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57089Specified() As Boolean
        Get
            Return Me.q05A05111AA57089FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57089FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5709-1")> _
    Public Property Q05A05111AA57091() As Decimal
        Get
            ' Group A5709, the last numbered group before the "-soma" elements, starts here with
            ' suffix 1.
            Return Me.q05A05111AA57091Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57091Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57091Specified() As Boolean
        Get
            Return Me.q05A05111AA57091FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57091FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5709-2")> _
    Public Property Q05A05111AA57092() As Decimal
        Get
            Return Me.q05A05111AA57092Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57092Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57092Specified() As Boolean
        Get
            Return Me.q05A05111AA57092FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57092FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5709-3")> _
    Public Property Q05A05111AA57093() As Decimal
        Get
            Return Me.q05A05111AA57093Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57093Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57093Specified() As Boolean
        Get
            Return Me.q05A05111AA57093FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57093FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5709-4")> _
    Public Property Q05A05111AA57094() As Decimal
        Get
            Return Me.q05A05111AA57094Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57094Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57094Specified() As Boolean
        Get
            Return Me.q05A05111AA57094FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57094FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5709-5")> _
    Public Property Q05A05111AA57095() As Decimal
        Get
            ' Returns the field as stored. Trailing zeros read from the input, such as "7.00", are
            ' kept in the Decimal's scale.
            Return Me.q05A05111AA57095Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57095Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57095Specified() As Boolean
        Get
            Return Me.q05A05111AA57095FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57095FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5709-8")> _
    Public Property Q05A05111AA57098() As Decimal
        Get
            Return Me.q05A05111AA57098Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57098Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57098Specified() As Boolean
        Get
            Return Me.q05A05111AA57098FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57098FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5709-9")> _
    Public Property Q05A05111AA57099() As Decimal
        Get
            ' This is the final entry of group A5709, for element "Q05A-05111A-A5709-9". The
            ' elements after it carry a "-soma" suffix.
            Return Me.q05A05111AA57099Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57099Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57099Specified() As Boolean
        Get
            Return Me.q05A05111AA57099FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57099FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5710-1-soma")> _
    Public Property Q05A05111AA57101soma() As Decimal
        Get
            ' This element name ends in "-soma", and the suffix is kept as "soma" in the property
            ' name: "Q05A-05111A-A5710-1-soma" becomes Q05A05111AA57101soma. The getter returns
            ' only what was stored or read, and nothing in this class derives it from the other
            ' properties.
            Return Me.q05A05111AA57101somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57101somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57101somaSpecified() As Boolean
        Get
            ' Works like the earlier flags. True writes "Q05A-05111A-A5710-1-soma", and after a
            ' read True means that element was present.
            Return Me.q05A05111AA57101somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57101somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5710-2-soma")> _
    Public Property Q05A05111AA57102soma() As Decimal
        Get
            ' Returns the stored value for "Q05A-05111A-A5710-2-soma" as is. A caller that changes
            ' the numbered values above must update this one itself if they are meant to agree.
            Return Me.q05A05111AA57102somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57102somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57102somaSpecified() As Boolean
        Get
            ' Starts False, so this entry is not written until a caller sets the flag or a read
            ' finds the element.
            Return Me.q05A05111AA57102somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57102somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5710-3-soma")> _
    Public Property Q05A05111AA57103soma() As Decimal
        Get
            Return Me.q05A05111AA57103somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57103somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57103somaSpecified() As Boolean
        Get
            Return Me.q05A05111AA57103somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57103somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5710-4-soma")> _
    Public Property Q05A05111AA57104soma() As Decimal
        Get
            ' Returns the value for "Q05A-05111A-A5710-4-soma" without checking it against any
            ' other property.
            Return Me.q05A05111AA57104somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05111AA57104somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05111AA57104somaSpecified() As Boolean
        Get
            ' A False flag here leaves "Q05A-05111A-A5710-4-soma" out of the output even when
            ' Q05A05111AA57104soma holds a non-zero value.
            Return Me.q05A05111AA57104somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05111AA57104somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5710-5-soma")> _
    Public Property Q05A05111AA57105soma() As Decimal
        Get
            ' Returns the value mapped to "Q05A-05111A-A5710-5-soma". As with the others, 0 is
            ' returned when nothing was read or assigned.
            Return Me.q05A05111AA57105somaField
        End Get
        Set(ByVal value As Decimal)
            ' Stores any Decimal without checks. No Specified property follows this one in the
            ' class, so nothing here decides whether its element is written.
            Me.q05A05111AA57105somaField = value
        End Set
    End Property

End Class
