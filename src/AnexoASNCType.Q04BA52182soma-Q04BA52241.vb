' Holds part of the AnexoASNCType XML data shape. Each Decimal property is bound by
' XmlElementAttribute to a hyphenated element name such as Q04B-A5219-7-soma, and most are
' followed by a Boolean partner whose name ends in Specified. XmlSerializer reads and writes the
' Decimal values through these properties. It uses the Specified partners, which
' XmlIgnoreAttribute keeps out of the XML, to decide whether an element is written and to record
' whether it was present when read. Every accessor only moves a value to or from a backing field,
' so each amount and its flag are independent state that callers must keep in step.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52182somaSpecified As System.Boolean
        Get
            ' Returns the presence flag that XmlSerializer checks for the member named
            ' Q04BA52182soma. False is the default on a fresh instance, and it means the element
            ' is left out on write even when a nonzero amount is stored.
            Return Me.q04BA52182somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            ' Deserialize sets this to True when it meets the matching element. Setting it False
            ' before Serialize suppresses the element and leaves the stored amount as it is.
            Me.q04BA52182somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5218-3-soma")> _
    Public Property Q04BA52183soma As Decimal
        Get
            ' Returns 0D both when the Q04B-A5218-3-soma element held 0 and when it was absent
            ' from the input. Callers can tell the two cases apart only through
            ' Q04BA52183somaSpecified.
            Return Me.q04BA52183somaField
        End Get
        Set(value As Decimal)
            ' Assigning a value here leaves Q04BA52183somaSpecified unchanged. Setting 1500.75 on
            ' a new instance and serializing still writes no Q04B-A5218-3-soma element until the
            ' flag is also set to True.
            Me.q04BA52183somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52183somaSpecified As System.Boolean
        Get
            ' The name is the value property's name plus Specified, which is how XmlSerializer
            ' links the two. If one is renamed without the other, the link is lost and the element
            ' is then written on every Serialize call.
            Return Me.q04BA52183somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            ' No check ties this flag to the stored amount. Setting it True on an instance whose
            ' amount was never assigned writes the element with 0 as its text.
            Me.q04BA52183somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5218-4-soma")> _
    Public Property Q04BA52184soma As Decimal
        Get
            ' The string in XmlElementAttribute, not the property name, sets the element name in
            ' the XML. Changing Q04B-A5218-4-soma there changes the XML contract. Renaming the
            ' property keeps the contract only if its Specified partner is renamed with it.
            Return Me.q04BA52184somaField
        End Get
        Set(value As Decimal)
            ' On read, the serializer calls this setter only when the element is present. A
            ' document without Q04B-A5218-4-soma leaves whatever amount the instance already held.
            Me.q04BA52184somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52184somaSpecified As System.Boolean
        Get
            ' Serialize reads this once for each instance it writes. With False, the
            ' Q04B-A5218-4-soma element is skipped entirely rather than written empty.
            Return Me.q04BA52184somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            ' Clearing this flag is the way to drop an element that was read earlier. Assigning
            ' Nothing to the Decimal property only stores 0D, which would still be written while
            ' the flag stays True.
            Me.q04BA52184somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5218-5-soma")> _
    Public Property Q04BA52185soma As Decimal
        Get
            ' The serializer formats the amount with invariant culture, so 1234.5 appears as
            ' 1234.5 with a dot whatever the current thread culture is.
            Return Me.q04BA52185somaField
        End Get
        Set(value As Decimal)
            ' Decimal keeps its scale, so 10.50D set here serializes as 10.50 while 10.5D
            ' serializes as 10.5. Both read back as equal values.
            Me.q04BA52185somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52185somaSpecified As System.Boolean
        Get
            ' Presence survives a round trip through this flag. An input without
            ' Q04B-A5218-5-soma, deserialized and then serialized again, produces output without
            ' that element.
            Return Me.q04BA52185somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            ' Setting True here is what makes an amount assigned to Q04BA52185soma appear in the
            ' output.
            Me.q04BA52185somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5218-6-soma")> _
    Public Property Q04BA52186soma As Decimal
        Get
            ' The text inside Q04B-A5218-6-soma must be a plain decimal literal. For example,
            ' -250.00 is read, but 2.5E2 or 1.234,56 cannot be parsed and make Deserialize throw.
            Return Me.q04BA52186somaField
        End Get
        Set(value As Decimal)
            ' Accepts any Decimal, including negatives and values with up to 28 fractional digits.
            ' There is no range or sign check.
            Me.q04BA52186somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52186somaSpecified As System.Boolean
        Get
            ' XmlIgnoreAttribute means no element is ever produced for this flag itself. Its only
            ' effect is on whether Q04B-A5218-6-soma is written.
            Return Me.q04BA52186somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52186somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5218-7-soma")> _
    Public Property Q04BA52187soma As Decimal
        Get
            ' An element value beyond the Decimal range, about 7.9E28 in magnitude, overflows
            ' during Deserialize instead of being clamped.
            Return Me.q04BA52187somaField
        End Get
        Set(value As Decimal)
            ' Stores the value as given, so the getter returns exactly what was set here, scale
            ' included.
            Me.q04BA52187somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52187somaSpecified As System.Boolean
        Get
            ' Serialize checks this flag on every call. Toggling it between two calls on the same
            ' instance makes one output include Q04B-A5218-7-soma and the other omit it.
            Return Me.q04BA52187somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52187somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5218-8-soma")> _
    Public Property Q04BA52188soma As Decimal
        Get
            ' An empty element such as Q04B-A5218-8-soma written with no text has no digits to
            ' parse, so Deserialize fails rather than yielding 0.
            Return Me.q04BA52188somaField
        End Get
        Set(value As Decimal)
            ' To publish an amount of 42, assign 42D here and set Q04BA52188somaSpecified to True.
            ' The order of the two assignments does not matter, because neither accessor reads the
            ' other.
            Me.q04BA52188somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52188somaSpecified As System.Boolean
        Get
            Return Me.q04BA52188somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            ' A flag left True after the amount is reset to 0 still emits the element, now with 0
            ' as its text.
            Me.q04BA52188somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5218-9-soma")> _
    Public Property Q04BA52189soma As Decimal
        Get
            ' Whitespace before or after the number inside Q04B-A5218-9-soma is accepted on read,
            ' so a value surrounded by spaces or line breaks still parses.
            Return Me.q04BA52189somaField
        End Get
        Set(value As Decimal)
            Me.q04BA52189somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52189somaSpecified As System.Boolean
        Get
            ' A field-by-field copy of an instance has to copy this flag as well. Otherwise the
            ' copy drops Q04B-A5218-9-soma on output even though it holds the same amount.
            Return Me.q04BA52189somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52189somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5218-10-soma")> _
    Public Property Q04BA521810soma As Decimal
        Get
            ' The element name ends in -10-soma, while the property name runs the digits together
            ' as Q04BA521810soma. The two-digit suffix is unambiguous only in the attribute
            ' string.
            Return Me.q04BA521810somaField
        End Get
        Set(value As Decimal)
            ' Nothing here marks the element as present; the serializer decides that from
            ' Q04BA521810somaSpecified alone.
            Me.q04BA521810somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA521810somaSpecified As System.Boolean
        Get
            ' The serializer pairs this flag with Q04BA521810soma purely by name, so Q04BA52181
            ' and Q04BA521810 never share a flag even though their names start the same way.
            Return Me.q04BA521810somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA521810somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5218-11-soma")> _
    Public Property Q04BA521811soma As Decimal
        Get
            ' When the flag is False this getter is still callable and returns the last stored
            ' amount. The flag affects only what the serializer writes.
            Return Me.q04BA521811somaField
        End Get
        Set(value As Decimal)
            ' Deserialize passes the parsed value to this setter first and then sets
            ' Q04BA521811somaSpecified to True.
            Me.q04BA521811somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA521811somaSpecified As System.Boolean
        Get
            ' On a new instance this returns False until either Deserialize finds
            ' Q04B-A5218-11-soma or a caller sets it.
            Return Me.q04BA521811somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA521811somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5218-12-soma")> _
    Public Property Q04BA521812soma As Decimal
        Get
            ' Q04B-A5218-12-soma closes the Q04B-A5218 run. In this group every element name shown
            ' carries the -soma suffix.
            Return Me.q04BA521812somaField
        End Get
        Set(value As Decimal)
            ' Overwrites any amount read earlier without touching the flag. After reading an input
            ' with this element and assigning 0, the next Serialize writes 0.
            Me.q04BA521812somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA521812somaSpecified As System.Boolean
        Get
            ' When reused across several documents, an instance keeps True here from an earlier
            ' read. Deserialize into a new instance, or clear the flag, so an element absent from
            ' the later input is not written from stale state.
            Return Me.q04BA521812somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA521812somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5219-1-soma")> _
    Public Property Q04BA52191soma As Decimal
        Get
            ' Starts the Q04B-A5219 run, whose element names all end in -soma, like those of the
            ' Q04B-A5218 run before it.
            Return Me.q04BA52191somaField
        End Get
        Set(value As Decimal)
            ' A value with more fractional digits than Decimal can hold is rounded when the text
            ' is parsed on read. A value assigned here is stored exactly as given.
            Me.q04BA52191somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52191somaSpecified As System.Boolean
        Get
            ' A serializer reading a document in which Q04B-A5219-1-soma occurs sets this to True
            ' even when the element's text is 0.
            Return Me.q04BA52191somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52191somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5219-2-soma")> _
    Public Property Q04BA52192soma As Decimal
        Get
            ' Reading this getter never changes Q04BA52192somaSpecified, so it is free of side
            ' effects on what is later serialized.
            Return Me.q04BA52192somaField
        End Get
        Set(value As Decimal)
            ' An assignment such as 99.999D is stored with its three fractional digits and written
            ' back as 99.999.
            Me.q04BA52192somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52192somaSpecified As System.Boolean
        Get
            ' Checked by Serialize before it calls the Q04BA52192soma getter. With False, that
            ' getter is not needed to produce output.
            Return Me.q04BA52192somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52192somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5219-3-soma")> _
    Public Property Q04BA52193soma As Decimal
        Get
            ' The element name is matched case-sensitively on read, so an element spelled
            ' q04b-a5219-3-soma does not bind to this property.
            Return Me.q04BA52193somaField
        End Get
        Set(value As Decimal)
            ' No rounding happens here. Any rounding to a fixed number of decimal places has to be
            ' done before assigning.
            Me.q04BA52193somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52193somaSpecified As System.Boolean
        Get
            ' The serializer never writes this flag as XML, so a receiver sees only whether
            ' Q04B-A5219-3-soma is present and never the flag's value.
            Return Me.q04BA52193somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52193somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5219-4-soma")> _
    Public Property Q04BA52194soma As Decimal
        Get
            ' Returns the amount regardless of the flag. Code that sums these properties must
            ' check Q04BA52194somaSpecified itself if absent elements are to be treated
            ' differently from zero.
            Return Me.q04BA52194somaField
        End Get
        Set(value As Decimal)
            ' A negative assignment such as -0.01D is stored and written as -0.01, since nothing
            ' here restricts the sign.
            Me.q04BA52194somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52194somaSpecified As System.Boolean
        Get
            ' Both accessors only move the flag to and from its field. There is no event or
            ' validation to hook into when presence changes.
            Return Me.q04BA52194somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52194somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5219-5-soma")> _
    Public Property Q04BA52195soma As Decimal
        Get
            ' Serialized through the invariant format, so a Decimal of 1000000 becomes 1000000
            ' with no grouping separators.
            Return Me.q04BA52195somaField
        End Get
        Set(value As Decimal)
            ' Deserialize overwrites this from the element text even when a value was assigned
            ' earlier on the same instance.
            Me.q04BA52195somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52195somaSpecified As System.Boolean
        Get
            ' With the default False, an instance built in code produces output with no
            ' Q04B-A5219-5-soma element even after its amount is set.
            Return Me.q04BA52195somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52195somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5219-6-soma")> _
    Public Property Q04BA52196soma As Decimal
        Get
            ' The amount returned here is the exact Decimal stored, so no binary floating-point
            ' error creeps in when values are added.
            Return Me.q04BA52196somaField
        End Get
        Set(value As Decimal)
            ' Setting 0D keeps the element in the output when Q04BA52196somaSpecified is True, so
            ' zero and absent stay distinguishable on write.
            Me.q04BA52196somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52196somaSpecified As System.Boolean
        Get
            ' The naming pattern Q04BA52196soma plus Specified is what XmlSerializer recognizes.
            ' Any other suffix would make this an ordinary ignored property.
            Return Me.q04BA52196somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52196somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5219-7-soma")> _
    Public Property Q04BA52197soma As Decimal
        Get
            ' Mapped to Q04B-A5219-7-soma. As with the rest of the class, the property name drops
            ' the hyphens, which the attribute restores.
            Return Me.q04BA52197somaField
        End Get
        Set(value As Decimal)
            ' Parsing happens before this setter runs, so bad text in the element fails in the
            ' serializer and never reaches the backing field.
            Me.q04BA52197somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52197somaSpecified As System.Boolean
        Get
            ' Returns True after reading an input in which Q04B-A5219-7-soma appears, whether its
            ' value is positive, negative or zero.
            Return Me.q04BA52197somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52197somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5219-8-soma")> _
    Public Property Q04BA52198soma As Decimal
        Get
            ' A leading plus sign, as in +15.20, is accepted when the element is read and yields
            ' 15.20 here.
            Return Me.q04BA52198somaField
        End Get
        Set(value As Decimal)
            ' The stored scale controls output digits: 3D writes 3, while 3.00D writes 3.00.
            Me.q04BA52198somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52198somaSpecified As System.Boolean
        Get
            ' Clearing this flag and serializing drops Q04B-A5219-8-soma even though the getter
            ' still returns the last stored amount.
            Return Me.q04BA52198somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52198somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5219-9-soma")> _
    Public Property Q04BA52199soma As Decimal
        Get
            ' Returns 0D for an instance that was never read or assigned, the default of Decimal.
            Return Me.q04BA52199somaField
        End Get
        Set(value As Decimal)
            ' Stores a copy of the Decimal, a value type, so later changes to the caller's
            ' variable do not affect this property.
            Me.q04BA52199somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52199somaSpecified As System.Boolean
        Get
            ' This flag and the amount are read separately by the serializer. Setting them from
            ' different threads without coordination can yield output that pairs one state of the
            ' flag with another state of the amount.
            Return Me.q04BA52199somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52199somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5219-10-soma")> _
    Public Property Q04BA521910soma As Decimal
        Get
            ' Q04B-A5219-10-soma uses the same element-name pattern as Q04B-A5218-10-soma in the
            ' other run, which differs only in the A5218 or A5219 part.
            Return Me.q04BA521910somaField
        End Get
        Set(value As Decimal)
            ' Stores the value with no comparison against the other amounts of this run.
            Me.q04BA521910somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA521910somaSpecified As System.Boolean
        Get
            ' Set to True by Deserialize only for this one element. Presence of other Q04B-A5219
            ' elements has no effect on it.
            Return Me.q04BA521910somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA521910somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5219-11-soma")> _
    Public Property Q04BA521911soma As Decimal
        Get
            ' Decimal values whose text is a bare integer such as 7 read back with scale zero and
            ' are written again as 7.
            Return Me.q04BA521911somaField
        End Get
        Set(value As Decimal)
            ' Any scale up to 28 is kept: 0.0000001D is stored and written without exponent
            ' notation.
            Me.q04BA521911somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA521911somaSpecified As System.Boolean
        Get
            ' Serialize uses the flag's value at the moment of the call. It keeps no record of
            ' earlier flag states.
            Return Me.q04BA521911somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA521911somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5219-12-soma")> _
    Public Property Q04BA521912soma As Decimal
        Get
            ' Q04B-A5219-12-soma closes the Q04B-A5219 run with the same -soma suffix as its other
            ' elements.
            Return Me.q04BA521912somaField
        End Get
        Set(value As Decimal)
            ' The amount is kept independently of the eleven other amounts in this run.
            Me.q04BA521912somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA521912somaSpecified As System.Boolean
        Get
            ' After a Deserialize in which Q04B-A5219-12-soma is missing, this stays at whatever
            ' it held before; on a new instance that is False.
            Return Me.q04BA521912somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA521912somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5220-1")> _
    Public Property Q04BA52201 As Decimal
        Get
            ' Starts the Q04B-A5220 run, where the element names carry no -soma suffix except the
            ' twelfth.
            Return Me.q04BA52201Field
        End Get
        Set(value As Decimal)
            ' Assigning any Decimal here is accepted as is. Precision beyond what the receiving
            ' XML allows is not trimmed.
            Me.q04BA52201Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52201Specified As System.Boolean
        Get
            ' Presence flag for Q04B-A5220-1. False keeps that element out of the output, True
            ' writes the stored amount.
            Return Me.q04BA52201FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52201FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5220-2")> _
    Public Property Q04BA52202 As Decimal
        Get
            ' The element name is Q04B-A5220-2 with no suffix, so a document that uses a -soma
            ' form of this name does not bind here.
            Return Me.q04BA52202Field
        End Get
        Set(value As Decimal)
            ' The serializer calls this setter on read only when Q04B-A5220-2 is present in the
            ' input.
            Me.q04BA52202Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52202Specified As System.Boolean
        Get
            ' Defaults to False, so a new instance omits Q04B-A5220-2 until this is set.
            Return Me.q04BA52202FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52202FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5220-3")> _
    Public Property Q04BA52203 As Decimal
        Get
            ' Returns the stored amount even while the flag is False. Only serialization honours
            ' the flag.
            Return Me.q04BA52203Field
        End Get
        Set(value As Decimal)
            ' Setting 0.5D here and True on Q04BA52203Specified writes 0.5 as the text of
            ' Q04B-A5220-3.
            Me.q04BA52203Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52203Specified As System.Boolean
        Get
            ' Deserialize sets this True when Q04B-A5220-3 appears, whatever its numeric value.
            Return Me.q04BA52203FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52203FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5220-4")> _
    Public Property Q04BA52204 As Decimal
        Get
            ' A value read from text such as 00012.30 loses the leading zeros but keeps its two
            ' decimal places, reading back as 12.30.
            Return Me.q04BA52204Field
        End Get
        Set(value As Decimal)
            ' Overwrites any earlier value; there is no history of previous assignments.
            Me.q04BA52204Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52204Specified As System.Boolean
        Get
            ' Clearing this flag is the only way in this class to remove Q04B-A5220-4 from the
            ' next output.
            Return Me.q04BA52204FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52204FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5220-5")> _
    Public Property Q04BA52205 As Decimal
        Get
            ' Written with invariant formatting, so a negative amount appears with a leading minus
            ' sign and a dot as decimal separator.
            Return Me.q04BA52205Field
        End Get
        Set(value As Decimal)
            ' This setter adds no check. Amounts that break a rule of the receiving document pass
            ' through unchanged.
            Me.q04BA52205Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52205Specified As System.Boolean
        Get
            ' Linked to Q04BA52205 by name alone. The serializer reads it on every Serialize call.
            Return Me.q04BA52205FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52205FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5220-6")> _
    Public Property Q04BA52206 As Decimal
        Get
            ' An element Q04B-A5220-6 with text 1e2 fails to parse on read, because exponent
            ' notation is not accepted for these Decimal elements.
            Return Me.q04BA52206Field
        End Get
        Set(value As Decimal)
            ' Assignments made after a Deserialize replace the value read, and the flag is left as
            ' Deserialize set it.
            Me.q04BA52206Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52206Specified As System.Boolean
        Get
            ' When True, Serialize writes the element even for an amount of 0.
            Return Me.q04BA52206FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52206FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5220-7")> _
    Public Property Q04BA52207 As Decimal
        Get
            ' Returns the value exactly as stored, so a value read from input is written out again
            ' with the same scale.
            Return Me.q04BA52207Field
        End Get
        Set(value As Decimal)
            ' The element stays absent on output while Q04BA52207Specified is False, whatever the
            ' assigned amount.
            Me.q04BA52207Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52207Specified As System.Boolean
        Get
            ' No element is ever written for this flag, because XmlIgnoreAttribute excludes it.
            Return Me.q04BA52207FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52207FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5220-8")> _
    Public Property Q04BA52208 As Decimal
        Get
            ' Mapped to Q04B-A5220-8. Renaming the property leaves the element name as it is,
            ' since the attribute sets it.
            Return Me.q04BA52208Field
        End Get
        Set(value As Decimal)
            ' Values are stored exactly. An amount of 1234.567D is written as 1234.567, with no
            ' rounding to two places.
            Me.q04BA52208Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52208Specified As System.Boolean
        Get
            ' False on any instance that neither read Q04B-A5220-8 nor had the flag set by a
            ' caller.
            Return Me.q04BA52208FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52208FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5220-9")> _
    Public Property Q04BA52209 As Decimal
        Get
            ' Bound to Q04B-A5220-9. Input text in a culture-specific format such as 9,5 cannot be
            ' parsed and makes Deserialize fail.
            Return Me.q04BA52209Field
        End Get
        Set(value As Decimal)
            Me.q04BA52209Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52209Specified As System.Boolean
        Get
            ' The serializer decides from this flag alone whether Q04B-A5220-9 appears.
            Return Me.q04BA52209FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52209FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5220-10")> _
    Public Property Q04BA522010 As Decimal
        Get
            ' Q04B-A5220-10 and Q04B-A5220-1 are different elements even though the property names
            ' Q04BA522010 and Q04BA52201 differ only by the trailing zero.
            Return Me.q04BA522010Field
        End Get
        Set(value As Decimal)
            ' Setting this updates only the amount for Q04B-A5220-10. Q04BA52201 and its flag are
            ' untouched.
            Me.q04BA522010Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA522010Specified As System.Boolean
        Get
            ' Must be set together with the amount when building output in code, because the
            ' setter above leaves it alone.
            Return Me.q04BA522010FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA522010FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5220-11")> _
    Public Property Q04BA522011 As Decimal
        Get
            ' Bound to Q04B-A5220-11, the last element of this run without the -soma suffix.
            Return Me.q04BA522011Field
        End Get
        Set(value As Decimal)
            Me.q04BA522011Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA522011Specified As System.Boolean
        Get
            ' Deserialize sets this True when it reads Q04B-A5220-11. Serialize reads it to decide
            ' whether to write that element.
            Return Me.q04BA522011FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA522011FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5220-12-soma")> _
    Public Property Q04BA522012soma As Decimal
        Get
            ' Q04B-A5220-12-soma is the one element of the Q04B-A5220 run whose name ends in
            ' -soma. Input must use that exact spelling.
            Return Me.q04BA522012somaField
        End Get
        Set(value As Decimal)
            ' Nothing here computes this amount from the eleven other Q04B-A5220 values. It holds
            ' only what was read or assigned.
            Me.q04BA522012somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA522012somaSpecified As System.Boolean
        Get
            ' The flag follows the property name Q04BA522012soma, suffix included, so it does not
            ' pair with any unsuffixed member.
            Return Me.q04BA522012somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA522012somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5221-1")> _
    Public Property Q04BA52211 As Decimal
        Get
            ' Starts the Q04B-A5221 run. It uses the same layout as the Q04B-A5220 run: eleven
            ' unsuffixed elements followed by one ending in -soma.
            Return Me.q04BA52211Field
        End Get
        Set(value As Decimal)
            ' Stores the given amount with no side effect on Q04BA52211Specified.
            Me.q04BA52211Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52211Specified As System.Boolean
        Get
            ' Returns False until this element is read or the flag is set. While False,
            ' Q04B-A5221-1 is left out of the output.
            Return Me.q04BA52211FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52211FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5221-2")> _
    Public Property Q04BA52212 As Decimal
        Get
            ' Bound to Q04B-A5221-2. The getter returns 0D when that element was absent from the
            ' input.
            Return Me.q04BA52212Field
        End Get
        Set(value As Decimal)
            Me.q04BA52212Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52212Specified As System.Boolean
        Get
            ' Tells a read 0 apart from a missing Q04B-A5221-2, since both leave the amount at 0D.
            Return Me.q04BA52212FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52212FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5221-3")> _
    Public Property Q04BA52213 As Decimal
        Get
            ' A value read from text such as 5.000 keeps three decimal places and is written back
            ' as 5.000.
            Return Me.q04BA52213Field
        End Get
        Set(value As Decimal)
            Me.q04BA52213Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52213Specified As System.Boolean
        Get
            ' Setting this True without assigning an amount emits Q04B-A5221-3 with 0 as its text.
            Return Me.q04BA52213FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52213FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5221-4")> _
    Public Property Q04BA52214 As Decimal
        Get
            ' Bound to Q04B-A5221-4, which is matched case-sensitively on read.
            Return Me.q04BA52214Field
        End Get
        Set(value As Decimal)
            Me.q04BA52214Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52214Specified As System.Boolean
        Get
            ' XmlIgnoreAttribute keeps this flag out of the XML; its sole role is controlling
            ' Q04B-A5221-4.
            Return Me.q04BA52214FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52214FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5221-5")> _
    Public Property Q04BA52215 As Decimal
        Get
            ' Returns the stored amount unchanged, so callers see values read from input exactly
            ' as parsed.
            Return Me.q04BA52215Field
        End Get
        Set(value As Decimal)
            Me.q04BA52215Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52215Specified As System.Boolean
        Get
            ' False on a new instance, so Q04B-A5221-5 stays out of the output until this is set.
            Return Me.q04BA52215FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52215FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5221-6")> _
    Public Property Q04BA52216 As Decimal
        Get
            ' Bound to Q04B-A5221-6. A number with a leading or trailing decimal point, such as
            ' .5, is accepted on read.
            Return Me.q04BA52216Field
        End Get
        Set(value As Decimal)
            Me.q04BA52216Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52216Specified As System.Boolean
        Get
            ' When the element is read, Deserialize sets this True after storing the parsed
            ' amount.
            Return Me.q04BA52216FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52216FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5221-7")> _
    Public Property Q04BA52217 As Decimal
        Get
            ' Bound to Q04B-A5221-7. Whitespace around the number in the element is tolerated on
            ' read.
            Return Me.q04BA52217Field
        End Get
        Set(value As Decimal)
            Me.q04BA52217Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52217Specified As System.Boolean
        Get
            ' Clearing this after reading an input removes Q04B-A5221-7 from the next Serialize
            ' call and keeps the amount in memory.
            Return Me.q04BA52217FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52217FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5221-8")> _
    Public Property Q04BA52218 As Decimal
        Get
            ' Bound to Q04B-A5221-8. The getter never consults the flag.
            Return Me.q04BA52218Field
        End Get
        Set(value As Decimal)
            Me.q04BA52218Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52218Specified As System.Boolean
        Get
            ' Must be True for Q04B-A5221-8 to appear in the output.
            Return Me.q04BA52218FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52218FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5221-9")> _
    Public Property Q04BA52219 As Decimal
        Get
            ' Bound to Q04B-A5221-9. An amount of -3.25 read from input is returned here as -3.25.
            Return Me.q04BA52219Field
        End Get
        Set(value As Decimal)
            Me.q04BA52219Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52219Specified As System.Boolean
        Get
            ' No link exists between this flag and those of the neighbouring Q04B-A5221 elements;
            ' each element is included or omitted on its own.
            Return Me.q04BA52219FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52219FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5221-10")> _
    Public Property Q04BA522110 As Decimal
        Get
            ' Q04B-A5221-10 is distinct from Q04B-A5221-1 even though the property names differ
            ' only by a trailing zero.
            Return Me.q04BA522110Field
        End Get
        Set(value As Decimal)
            Me.q04BA522110Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA522110Specified As System.Boolean
        Get
            ' Defaults to False, so building an instance in code requires setting this before
            ' Q04B-A5221-10 is written.
            Return Me.q04BA522110FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA522110FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5221-11")> _
    Public Property Q04BA522111 As Decimal
        Get
            ' Bound to Q04B-A5221-11, the last unsuffixed element of this run.
            Return Me.q04BA522111Field
        End Get
        Set(value As Decimal)
            Me.q04BA522111Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA522111Specified As System.Boolean
        Get
            ' Set to True by Deserialize only when Q04B-A5221-11 occurs in the input.
            Return Me.q04BA522111FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA522111FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5221-12-soma")> _
    Public Property Q04BA522112soma As Decimal
        Get
            ' Q04B-A5221-12-soma is the only suffixed element in the Q04B-A5221 run. It holds only
            ' what was read or assigned.
            Return Me.q04BA522112somaField
        End Get
        Set(value As Decimal)
            Me.q04BA522112somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA522112somaSpecified As System.Boolean
        Get
            ' This flag controls only Q04B-A5221-12-soma; it does not affect the run's other
            ' elements.
            Return Me.q04BA522112somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA522112somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5222-1")> _
    Public Property Q04BA52221 As Decimal
        Get
            ' Starts the Q04B-A5222 run, laid out like the Q04B-A5221 run that precedes it.
            Return Me.q04BA52221Field
        End Get
        Set(value As Decimal)
            Me.q04BA52221Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52221Specified As System.Boolean
        Get
            ' False until Q04B-A5222-1 is read or the flag is set by a caller.
            Return Me.q04BA52221FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52221FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5222-2")> _
    Public Property Q04BA52222 As Decimal
        Get
            ' Bound to Q04B-A5222-2. Returns 0D when the element was never read or assigned.
            Return Me.q04BA52222Field
        End Get
        Set(value As Decimal)
            Me.q04BA52222Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52222Specified As System.Boolean
        Get
            ' Distinguishes an explicit 0 in Q04B-A5222-2 from the element being missing.
            Return Me.q04BA52222FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52222FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5222-3")> _
    Public Property Q04BA52223 As Decimal
        Get
            ' A value read as 2.50 keeps its scale and is written back as 2.50.
            Return Me.q04BA52223Field
        End Get
        Set(value As Decimal)
            Me.q04BA52223Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52223Specified As System.Boolean
        Get
            ' True here with an unassigned amount writes Q04B-A5222-3 containing 0.
            Return Me.q04BA52223FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52223FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5222-4")> _
    Public Property Q04BA52224 As Decimal
        Get
            ' Bound to Q04B-A5222-4 by the attribute string. Renaming the property does not change
            ' that element name.
            Return Me.q04BA52224Field
        End Get
        Set(value As Decimal)
            Me.q04BA52224Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52224Specified As System.Boolean
        Get
            ' The serializer reads this before the amount when writing and skips Q04B-A5222-4 if
            ' it is False.
            Return Me.q04BA52224FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52224FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5222-5")> _
    Public Property Q04BA52225 As Decimal
        Get
            ' Values outside the Decimal range in Q04B-A5222-5 make Deserialize fail instead of
            ' being stored.
            Return Me.q04BA52225Field
        End Get
        Set(value As Decimal)
            Me.q04BA52225Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52225Specified As System.Boolean
        Get
            ' False on a new instance, so Q04B-A5222-5 is omitted until this is set.
            Return Me.q04BA52225FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52225FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5222-6")> _
    Public Property Q04BA52226 As Decimal
        Get
            ' Bound to Q04B-A5222-6. Exponent notation in the element text is not accepted on
            ' read.
            Return Me.q04BA52226Field
        End Get
        Set(value As Decimal)
            Me.q04BA52226Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52226Specified As System.Boolean
        Get
            ' Set True by Deserialize when Q04B-A5222-6 occurs, even with a zero value.
            Return Me.q04BA52226FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52226FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5222-7")> _
    Public Property Q04BA52227 As Decimal
        Get
            ' Bound to Q04B-A5222-7. The amount is stored and returned exactly as given, with no
            ' rounding.
            Return Me.q04BA52227Field
        End Get
        Set(value As Decimal)
            Me.q04BA52227Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52227Specified As System.Boolean
        Get
            ' Only this flag decides whether Q04B-A5222-7 is written. The amount is never
            ' inspected for that.
            Return Me.q04BA52227FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52227FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5222-8")> _
    Public Property Q04BA52228 As Decimal
        Get
            ' Bound to Q04B-A5222-8. Invariant formatting on write gives a dot as the decimal
            ' separator.
            Return Me.q04BA52228Field
        End Get
        Set(value As Decimal)
            Me.q04BA52228Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52228Specified As System.Boolean
        Get
            ' Clearing this removes Q04B-A5222-8 from the next output and leaves the stored amount
            ' in place.
            Return Me.q04BA52228FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52228FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5222-9")> _
    Public Property Q04BA52229 As Decimal
        Get
            ' Bound to Q04B-A5222-9. An empty element with this name fails to parse on read.
            Return Me.q04BA52229Field
        End Get
        Set(value As Decimal)
            Me.q04BA52229Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52229Specified As System.Boolean
        Get
            ' Must be set True alongside an assigned amount for Q04B-A5222-9 to be written.
            Return Me.q04BA52229FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52229FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5222-10")> _
    Public Property Q04BA522210 As Decimal
        Get
            ' Q04B-A5222-10 has its own backing field, separate from Q04B-A5222-1 despite the
            ' similar property names.
            Return Me.q04BA522210Field
        End Get
        Set(value As Decimal)
            Me.q04BA522210Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA522210Specified As System.Boolean
        Get
            ' Defaults to False, which omits Q04B-A5222-10 from output.
            Return Me.q04BA522210FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA522210FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5222-11")> _
    Public Property Q04BA522211 As Decimal
        Get
            ' Bound to Q04B-A5222-11, the last unsuffixed element of this run.
            Return Me.q04BA522211Field
        End Get
        Set(value As Decimal)
            Me.q04BA522211Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA522211Specified As System.Boolean
        Get
            ' Set by Deserialize on reading Q04B-A5222-11, and read by Serialize before writing
            ' it.
            Return Me.q04BA522211FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA522211FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5222-12-soma")> _
    Public Property Q04BA522212soma As Decimal
        Get
            ' Q04B-A5222-12-soma is the only element of the Q04B-A5222 run with the -soma suffix.
            ' Its amount is stored, not derived from the others.
            Return Me.q04BA522212somaField
        End Get
        Set(value As Decimal)
            Me.q04BA522212somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA522212somaSpecified As System.Boolean
        Get
            ' Controls only Q04B-A5222-12-soma. The other Q04B-A5222 flags are unaffected.
            Return Me.q04BA522212somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA522212somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5223-1")> _
    Public Property Q04BA52231 As Decimal
        Get
            ' Starts the Q04B-A5223 run, again eleven unsuffixed elements followed by one ending
            ' in -soma.
            Return Me.q04BA52231Field
        End Get
        Set(value As Decimal)
            Me.q04BA52231Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52231Specified As System.Boolean
        Get
            ' False until Q04B-A5223-1 is read or the flag is set.
            Return Me.q04BA52231FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52231FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5223-2")> _
    Public Property Q04BA52232 As Decimal
        Get
            ' Bound to Q04B-A5223-2. The getter returns 0D when the element is absent.
            Return Me.q04BA52232Field
        End Get
        Set(value As Decimal)
            Me.q04BA52232Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52232Specified As System.Boolean
        Get
            ' The only way to tell an explicit 0 in Q04B-A5223-2 from a missing element.
            Return Me.q04BA52232FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52232FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5223-3")> _
    Public Property Q04BA52233 As Decimal
        Get
            ' Bound to Q04B-A5223-3. A value read as 7.10 is written back as 7.10.
            Return Me.q04BA52233Field
        End Get
        Set(value As Decimal)
            Me.q04BA52233Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52233Specified As System.Boolean
        Get
            ' Left True with an unassigned amount, this writes Q04B-A5223-3 with 0 as its text.
            Return Me.q04BA52233FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52233FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5223-4")> _
    Public Property Q04BA52234 As Decimal
        Get
            ' Bound to Q04B-A5223-4; the element name on read must match exactly, including case.
            Return Me.q04BA52234Field
        End Get
        Set(value As Decimal)
            Me.q04BA52234Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52234Specified As System.Boolean
        Get
            ' Excluded from the XML by XmlIgnoreAttribute; it governs only Q04B-A5223-4.
            Return Me.q04BA52234FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52234FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5223-5")> _
    Public Property Q04BA52235 As Decimal
        Get
            ' Bound to Q04B-A5223-5. The amount is returned unchanged from the last read or
            ' assignment.
            Return Me.q04BA52235Field
        End Get
        Set(value As Decimal)
            Me.q04BA52235Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52235Specified As System.Boolean
        Get
            ' A new instance starts with False, so Q04B-A5223-5 is omitted until this is set.
            Return Me.q04BA52235FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52235FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5223-6")> _
    Public Property Q04BA52236 As Decimal
        Get
            ' Bound to Q04B-A5223-6. Text with thousands separators cannot be parsed on read.
            Return Me.q04BA52236Field
        End Get
        Set(value As Decimal)
            Me.q04BA52236Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52236Specified As System.Boolean
        Get
            ' Deserialize sets this True after storing a parsed Q04B-A5223-6 value.
            Return Me.q04BA52236FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52236FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5223-7")> _
    Public Property Q04BA52237 As Decimal
        Get
            ' Bound to Q04B-A5223-7. The value's sign and scale are kept exactly.
            Return Me.q04BA52237Field
        End Get
        Set(value As Decimal)
            Me.q04BA52237Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52237Specified As System.Boolean
        Get
            ' Each flag in the run is independent; setting this one affects only Q04B-A5223-7.
            Return Me.q04BA52237FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52237FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5223-8")> _
    Public Property Q04BA52238 As Decimal
        Get
            ' Bound to Q04B-A5223-8 and written with invariant number formatting.
            Return Me.q04BA52238Field
        End Get
        Set(value As Decimal)
            Me.q04BA52238Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52238Specified As System.Boolean
        Get
            ' Clearing this removes Q04B-A5223-8 from output and keeps the amount for later use.
            Return Me.q04BA52238FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52238FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5223-9")> _
    Public Property Q04BA52239 As Decimal
        Get
            ' Bound to Q04B-A5223-9. An empty element of that name makes Deserialize fail.
            Return Me.q04BA52239Field
        End Get
        Set(value As Decimal)
            Me.q04BA52239Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA52239Specified As System.Boolean
        Get
            ' Must be True for an assigned Q04B-A5223-9 amount to reach the output.
            Return Me.q04BA52239FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA52239FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5223-10")> _
    Public Property Q04BA522310 As Decimal
        Get
            ' Q04B-A5223-10 is separate from Q04B-A5223-1, despite property names that differ only
            ' in a trailing zero.
            Return Me.q04BA522310Field
        End Get
        Set(value As Decimal)
            Me.q04BA522310Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA522310Specified As System.Boolean
        Get
            ' Defaults to False, so Q04B-A5223-10 is not written until this is set.
            Return Me.q04BA522310FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA522310FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5223-11")> _
    Public Property Q04BA522311 As Decimal
        Get
            ' Bound to Q04B-A5223-11, the last unsuffixed element of this run.
            Return Me.q04BA522311Field
        End Get
        Set(value As Decimal)
            Me.q04BA522311Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA522311Specified As System.Boolean
        Get
            ' Set by Deserialize on reading Q04B-A5223-11, and checked by Serialize before writing
            ' it.
            Return Me.q04BA522311FieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA522311FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5223-12-soma")> _
    Public Property Q04BA522312soma As Decimal
        Get
            ' Q04B-A5223-12-soma is the only suffixed element in the Q04B-A5223 run. Its amount is
            ' held as read or assigned, not computed.
            Return Me.q04BA522312somaField
        End Get
        Set(value As Decimal)
            Me.q04BA522312somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04BA522312somaSpecified As System.Boolean
        Get
            ' Governs only whether Q04B-A5223-12-soma is written.
            Return Me.q04BA522312somaFieldSpecified
        End Get
        Set(value As System.Boolean)
            Me.q04BA522312somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5224-1")> _
    Public Property Q04BA52241 As Decimal
        Get
            ' Bound to Q04B-A5224-1, the first element of the Q04B-A5224 group. Like every amount
            ' here, it returns 0D when never read or assigned.
            Return Me.q04BA52241Field
        End Get
        Set(value As Decimal)
            ' Stores the value for Q04B-A5224-1. The setter applies no rounding, range check or
            ' sign check.
            Me.q04BA52241Field = value
        End Set
    End Property

End Class
