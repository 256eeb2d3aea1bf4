' Binds a block of annex values to XML through System.Xml.Serialization.XmlSerializer, with one
' property per element. XmlElementAttribute supplies each hyphenated element name, because those
' names are not legal identifiers. Most Decimal values have an XmlIgnore'd Specified companion. On
' output the serializer writes a value element only while its companion is True, and on input it
' sets the companion to True for each element it finds and leaves it False for absent ones. A
' caller building an instance must set both the value and its flag, and a caller reading one must
' test the flag before trusting a 0. Every accessor only reads or writes a private backing field,
' so nothing here validates ranges, rounds, or ties one value to another.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType

    ''' <summary>
    ''' XmlIgnoreAttribute keeps this flag out of the document itself. The serializer links it to
    ''' its value property purely by the name plus Specified, so renaming one side without the other
    ''' breaks the pairing, and the value element is then emitted on every write.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56446Specified() As Boolean
        Get
            ' The serializer reads this getter on each write, before it looks at the paired value,
            ' to decide whether that value's element is emitted at all.
            Return Me.q05A05082AA56446FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting False on an instance that was just deserialized drops the element from the
            ' next write while leaving the stored number in place.
            Me.q05A05082AA56446FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Matching is on this exact string, case and hyphens included. An input element spelled
    ''' Q05A-05082A-A5644-7 fills this property. A variant such as q05a-05082a-a5644-7 is treated as
    ''' an unknown node and, by default, skipped without error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5644-7")>
    Public Property Q05A05082AA56447() As Decimal
        Get
            ' Returns the stored number whether or not the element was present. After reading a
            ' document without Q05A-05082A-A5644-7 this yields 0 with Q05A05082AA56447Specified
            ' False, which is the same number an explicit 0 gives with the flag True.
            Return Me.q05A05082AA56447Field
        End Get
        Set(ByVal value As Decimal)
            ' Assignment alone does not make the value visible in output: setting 12.5 here while
            ' leaving Q05A05082AA56447Specified False writes no Q05A-05082A-A5644-7 element.
            Me.q05A05082AA56447Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56447Specified() As Boolean
        Get
            Return Me.q05A05082AA56447FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer calls this setter with True right after it parses the matching
            ' element, which is how a reader learns the element was present in the input.
            Me.q05A05082AA56447FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The -soma suffix appears in both the element name and the property name. The setter stores
    ''' whatever it is given, so nothing here computes this value from the Q05A-05082A-A5644
    ''' elements above it, and a caller sets it like any other member.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5644-8-soma")>
    Public Property Q05A05082AA56448soma() As Decimal
        Get
            Return Me.q05A05082AA56448somaField
        End Get
        Set(ByVal value As Decimal)
            ' No rounding or scale change happens here; the Decimal is kept exactly as passed in.
            Me.q05A05082AA56448somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56448somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56448somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' A value assigned without raising this flag is lost on a round trip: the write skips
            ' it, and a later read leaves the number unset on the new instance.
            Me.q05A05082AA56448somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal text is produced and parsed with invariant formatting. So 1234.5 is written as
    ''' 1234.5 whatever the thread culture is, and incoming text such as 1234,5 makes
    ''' deserialization throw instead of being read as some other number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5645-1-soma")>
    Public Property Q05A05082AA56451soma() As Decimal
        Get
            Return Me.q05A05082AA56451somaField
        End Get
        Set(ByVal value As Decimal)
            ' Negative values are accepted as readily as positive ones; a value of -3 round-trips
            ' as the text -3.
            Me.q05A05082AA56451somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56451somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56451somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56451somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal keeps its scale, so an input of 12.50 is stored with two decimal places and written
    ''' back as 12.50 rather than 12.5. Callers comparing text output should expect that.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5645-2-soma")>
    Public Property Q05A05082AA56452soma() As Decimal
        Get
            Return Me.q05A05082AA56452somaField
        End Get
        Set(ByVal value As Decimal)
            ' The setter does not touch Q05A05082AA56452somaSpecified, so clearing a value by
            ' assigning 0 still writes a 0 element while the flag stays True.
            Me.q05A05082AA56452somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56452somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56452somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56452somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Input whose magnitude exceeds the Decimal maximum, about 7.9E28, fails to parse on read, so
    ''' an oversized figure stops deserialization of the whole document rather than being clipped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5645-3-soma")>
    Public Property Q05A05082AA56453soma() As Decimal
        Get
            Return Me.q05A05082AA56453somaField
        End Get
        Set(ByVal value As Decimal)
            ' The stored value can be read back immediately through the getter; there is no
            ' deferred or computed state between the two accessors.
            Me.q05A05082AA56453somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56453somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56453somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56453somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The xs:decimal text form has no exponent, so text such as 1E3 is rejected on read even
    ''' though it denotes 1000. Writers must supply plain digits.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5645-4-soma")>
    Public Property Q05A05082AA56454soma() As Decimal
        Get
            Return Me.q05A05082AA56454somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56454somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56454somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56454somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56454somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An element that is present but empty, written as an empty tag, is not read as 0: the empty
    ''' text fails to parse and deserialization throws.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5645-5-soma")>
    Public Property Q05A05082AA56455soma() As Decimal
        Get
            Return Me.q05A05082AA56455somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56455somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56455somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56455somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56455somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Raising this flag while the value holds 0 writes the element with content 0, which is how an
    ''' explicit zero is sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5645-6-soma")>
    Public Property Q05A05082AA56456soma() As Decimal
        Get
            Return Me.q05A05082AA56456somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56456somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56456somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56456somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56456somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each value property uses a field distinct from its flag, so the two can disagree freely.
    ''' When deciding what to write, the serializer always goes by the flag, never by the number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5645-7-soma")>
    Public Property Q05A05082AA56457soma() As Decimal
        Get
            Return Me.q05A05082AA56457somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56457somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56457somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56457somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56457somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last -soma element of the Q05A-05082A-A5645 run. Like its neighbours it holds no
    ''' logic beyond the field, so no relation between it and the other A5645 values is checked
    ''' here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5645-8-soma")>
    Public Property Q05A05082AA56458soma() As Decimal
        Get
            Return Me.q05A05082AA56458somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56458somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56458somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56458somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56458somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Names without -soma bind the same way as those with it. The suffix changes only the element
    ''' string the serializer looks for, not how the value is stored or gated.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5646-1")>
    Public Property Q05A05082AA56461() As Decimal
        Get
            Return Me.q05A05082AA56461Field
        End Get
        Set(ByVal value As Decimal)
            ' Plain field assignment raises no change notification, so a bound view will not
            ' refresh when this value changes.
            Me.q05A05082AA56461Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56461Specified() As Boolean
        Get
            Return Me.q05A05082AA56461FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56461FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5646-2")>
    Public Property Q05A05082AA56462() As Decimal
        Get
            Return Me.q05A05082AA56462Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56462Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56462Specified() As Boolean
        Get
            Return Me.q05A05082AA56462FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56462FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The accessors use no locking. Concurrent writes to one instance from several threads, or a
    ''' write during serialization, can leave a value and its flag mismatched.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5646-3")>
    Public Property Q05A05082AA56463() As Decimal
        Get
            Return Me.q05A05082AA56463Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56463Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56463Specified() As Boolean
        Get
            Return Me.q05A05082AA56463FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56463FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' To copy this element between two instances, copy both this value and
    ''' Q05A05082AA56464Specified. Copying only the number leaves the target's element omitted, or
    ''' written with its old value, depending on the target's flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5646-4")>
    Public Property Q05A05082AA56464() As Decimal
        Get
            Return Me.q05A05082AA56464Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56464Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56464Specified() As Boolean
        Get
            Return Me.q05A05082AA56464FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56464FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5646-5")>
    Public Property Q05A05082AA56465() As Decimal
        Get
            Return Me.q05A05082AA56465Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56465Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56465Specified() As Boolean
        Get
            Return Me.q05A05082AA56465FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56465FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Leading and trailing whitespace around the number is tolerated on read, so an element
    ''' containing 42 with spaces around it still yields 42.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5646-6")>
    Public Property Q05A05082AA56466() As Decimal
        Get
            Return Me.q05A05082AA56466Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56466Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56466Specified() As Boolean
        Get
            Return Me.q05A05082AA56466FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56466FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5646-7")>
    Public Property Q05A05082AA56467() As Decimal
        Get
            Return Me.q05A05082AA56467Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56467Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56467Specified() As Boolean
        Get
            Return Me.q05A05082AA56467FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56467FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is the only -soma element between the plain A5646 values and the A5647 run, and it
    ''' follows the same value-plus-flag contract.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5646-8-soma")>
    Public Property Q05A05082AA56468soma() As Decimal
        Get
            Return Me.q05A05082AA56468somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56468somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56468somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56468somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56468somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A leading plus sign is accepted on read, so +7 loads as 7 and is written back as 7 without
    ''' the sign.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5647-1")>
    Public Property Q05A05082AA56471() As Decimal
        Get
            Return Me.q05A05082AA56471Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56471Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56471Specified() As Boolean
        Get
            Return Me.q05A05082AA56471FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56471FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5647-2")>
    Public Property Q05A05082AA56472() As Decimal
        Get
            Return Me.q05A05082AA56472Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56472Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56472Specified() As Boolean
        Get
            Return Me.q05A05082AA56472FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56472FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5647-3")>
    Public Property Q05A05082AA56473() As Decimal
        Get
            Return Me.q05A05082AA56473Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56473Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56473Specified() As Boolean
        Get
            Return Me.q05A05082AA56473FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56473FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A value with more fractional digits than Decimal can hold is rounded on parse rather than
    ''' rejected, so very long fractions may not round-trip exactly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5647-4")>
    Public Property Q05A05082AA56474() As Decimal
        Get
            Return Me.q05A05082AA56474Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56474Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56474Specified() As Boolean
        Get
            Return Me.q05A05082AA56474FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56474FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5647-5")>
    Public Property Q05A05082AA56475() As Decimal
        Get
            Return Me.q05A05082AA56475Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56475Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56475Specified() As Boolean
        Get
            Return Me.q05A05082AA56475FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56475FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5647-6")>
    Public Property Q05A05082AA56476() As Decimal
        Get
            Return Me.q05A05082AA56476Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56476Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56476Specified() As Boolean
        Get
            Return Me.q05A05082AA56476FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56476FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The stored Decimal compares by value, so 5 and 5.00 are equal in code even though they
    ''' serialize to different text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5647-7")>
    Public Property Q05A05082AA56477() As Decimal
        Get
            Return Me.q05A05082AA56477Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56477Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56477Specified() As Boolean
        Get
            Return Me.q05A05082AA56477FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56477FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other -soma members, this one is assigned directly by the caller; setting the plain
    ''' A5647 values above does not update it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5647-8-soma")>
    Public Property Q05A05082AA56478soma() As Decimal
        Get
            Return Me.q05A05082AA56478somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56478somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56478somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56478somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56478somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' For example, with 250 assigned and Q05A05082AA56481Specified True, serializing writes an
    ''' element Q05A-05082A-A5648-1 whose text is 250.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5648-1")>
    Public Property Q05A05082AA56481() As Decimal
        Get
            Return Me.q05A05082AA56481Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56481Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56481Specified() As Boolean
        Get
            Return Me.q05A05082AA56481FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56481FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5648-2")>
    Public Property Q05A05082AA56482() As Decimal
        Get
            Return Me.q05A05082AA56482Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56482Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56482Specified() As Boolean
        Get
            Return Me.q05A05082AA56482FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56482FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5648-3")>
    Public Property Q05A05082AA56483() As Decimal
        Get
            Return Me.q05A05082AA56483Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56483Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56483Specified() As Boolean
        Get
            Return Me.q05A05082AA56483FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56483FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No DataType is given in the attribute, so the element is handled as xs:decimal purely
    ''' because the property type is Decimal. Changing the property type changes the accepted text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5648-4")>
    Public Property Q05A05082AA56484() As Decimal
        Get
            Return Me.q05A05082AA56484Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56484Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56484Specified() As Boolean
        Get
            Return Me.q05A05082AA56484FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56484FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5648-5")>
    Public Property Q05A05082AA56485() As Decimal
        Get
            Return Me.q05A05082AA56485Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56485Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56485Specified() As Boolean
        Get
            Return Me.q05A05082AA56485FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56485FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5648-6")>
    Public Property Q05A05082AA56486() As Decimal
        Get
            Return Me.q05A05082AA56486Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56486Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56486Specified() As Boolean
        Get
            Return Me.q05A05082AA56486FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56486FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5648-7")>
    Public Property Q05A05082AA56487() As Decimal
        Get
            Return Me.q05A05082AA56487Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56487Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56487Specified() As Boolean
        Get
            Return Me.q05A05082AA56487FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56487FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This -soma element ends the A5648 run. Reading a document that contains it sets
    ''' Q05A05082AA56488somaSpecified True even when the text is 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5648-8-soma")>
    Public Property Q05A05082AA56488soma() As Decimal
        Get
            Return Me.q05A05082AA56488somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56488somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56488somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56488somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56488somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5649-1")>
    Public Property Q05A05082AA56491() As Decimal
        Get
            Return Me.q05A05082AA56491Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56491Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56491Specified() As Boolean
        Get
            Return Me.q05A05082AA56491FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56491FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5649-2")>
    Public Property Q05A05082AA56492() As Decimal
        Get
            Return Me.q05A05082AA56492Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56492Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56492Specified() As Boolean
        Get
            Return Me.q05A05082AA56492FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56492FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5649-3")>
    Public Property Q05A05082AA56493() As Decimal
        Get
            Return Me.q05A05082AA56493Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56493Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56493Specified() As Boolean
        Get
            Return Me.q05A05082AA56493FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56493FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading a value never clears other flags. A document containing only this element leaves
    ''' every other Specified flag in the instance False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5649-4")>
    Public Property Q05A05082AA56494() As Decimal
        Get
            Return Me.q05A05082AA56494Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56494Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56494Specified() As Boolean
        Get
            Return Me.q05A05082AA56494FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56494FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5649-5")>
    Public Property Q05A05082AA56495() As Decimal
        Get
            Return Me.q05A05082AA56495Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56495Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56495Specified() As Boolean
        Get
            Return Me.q05A05082AA56495FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56495FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5649-6")>
    Public Property Q05A05082AA56496() As Decimal
        Get
            Return Me.q05A05082AA56496Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56496Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56496Specified() As Boolean
        Get
            Return Me.q05A05082AA56496FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56496FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5649-7")>
    Public Property Q05A05082AA56497() As Decimal
        Get
            Return Me.q05A05082AA56497Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56497Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56497Specified() As Boolean
        Get
            Return Me.q05A05082AA56497FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56497FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This -soma element sits between the A5649 and A5650 runs and is gated only by
    ''' Q05A05082AA56498somaSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5649-8-soma")>
    Public Property Q05A05082AA56498soma() As Decimal
        Get
            Return Me.q05A05082AA56498somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56498somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56498somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56498somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56498somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5650-1")>
    Public Property Q05A05082AA56501() As Decimal
        Get
            Return Me.q05A05082AA56501Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56501Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56501Specified() As Boolean
        Get
            Return Me.q05A05082AA56501FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56501FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5650-2")>
    Public Property Q05A05082AA56502() As Decimal
        Get
            Return Me.q05A05082AA56502Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56502Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56502Specified() As Boolean
        Get
            Return Me.q05A05082AA56502FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56502FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5650-3")>
    Public Property Q05A05082AA56503() As Decimal
        Get
            Return Me.q05A05082AA56503Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56503Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56503Specified() As Boolean
        Get
            Return Me.q05A05082AA56503FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56503FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Serializing the same instance twice gives the same output, because the accessors have no
    ''' side effects beyond storing the field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5650-4")>
    Public Property Q05A05082AA56504() As Decimal
        Get
            Return Me.q05A05082AA56504Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56504Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56504Specified() As Boolean
        Get
            Return Me.q05A05082AA56504FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56504FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5650-5")>
    Public Property Q05A05082AA56505() As Decimal
        Get
            Return Me.q05A05082AA56505Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56505Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56505Specified() As Boolean
        Get
            Return Me.q05A05082AA56505FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56505FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5650-6")>
    Public Property Q05A05082AA56506() As Decimal
        Get
            Return Me.q05A05082AA56506Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56506Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56506Specified() As Boolean
        Get
            Return Me.q05A05082AA56506FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56506FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5650-7")>
    Public Property Q05A05082AA56507() As Decimal
        Get
            Return Me.q05A05082AA56507Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56507Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56507Specified() As Boolean
        Get
            Return Me.q05A05082AA56507FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56507FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes the A5650 run. A document may carry this element without any of the plain A5650
    ''' values, since each member is read independently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5650-8-soma")>
    Public Property Q05A05082AA56508soma() As Decimal
        Get
            Return Me.q05A05082AA56508somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56508somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56508somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56508somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56508somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Starts the run of -soma elements numbered A5651. Each of the eight carries its own flag, so
    ''' any subset of them can be sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5651-1-soma")>
    Public Property Q05A05082AA56511soma() As Decimal
        Get
            Return Me.q05A05082AA56511somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56511somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56511somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56511somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56511somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5651-2-soma")>
    Public Property Q05A05082AA56512soma() As Decimal
        Get
            Return Me.q05A05082AA56512somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56512somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56512somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56512somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56512somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5651-3-soma")>
    Public Property Q05A05082AA56513soma() As Decimal
        Get
            Return Me.q05A05082AA56513somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56513somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56513somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56513somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56513somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A flag raised here affects only Q05A-05082A-A5651-4-soma; the neighbouring -soma elements in
    ''' this run keep their own gating.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5651-4-soma")>
    Public Property Q05A05082AA56514soma() As Decimal
        Get
            Return Me.q05A05082AA56514somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56514somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56514somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56514somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56514somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5651-5-soma")>
    Public Property Q05A05082AA56515soma() As Decimal
        Get
            Return Me.q05A05082AA56515somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56515somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56515somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56515somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56515somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5651-6-soma")>
    Public Property Q05A05082AA56516soma() As Decimal
        Get
            Return Me.q05A05082AA56516somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56516somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56516somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56516somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56516somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5651-7-soma")>
    Public Property Q05A05082AA56517soma() As Decimal
        Get
            Return Me.q05A05082AA56517somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56517somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56517somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56517somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56517somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last member of the A5651 run, and its flag alone decides whether
    ''' Q05A-05082A-A5651-8-soma is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05082A-A5651-8-soma")>
    Public Property Q05A05082AA56518soma() As Decimal
        Get
            Return Me.q05A05082AA56518somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05082AA56518somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05082AA56518somaSpecified() As Boolean
        Get
            Return Me.q05A05082AA56518somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05082AA56518somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Begins the Q05A-05083A elements, whose names end in a single numeric tail instead of the
    ''' dash-digit endings used above. The binding and the flag contract are unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05083A-A5652")>
    Public Property Q05A05083AA5652() As Decimal
        Get
            Return Me.q05A05083AA5652Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05083AA5652Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05083AA5652Specified() As Boolean
        Get
            Return Me.q05A05083AA5652FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05083AA5652FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05083A-A5653")>
    Public Property Q05A05083AA5653() As Decimal
        Get
            Return Me.q05A05083AA5653Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05083AA5653Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05083AA5653Specified() As Boolean
        Get
            Return Me.q05A05083AA5653FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05083AA5653FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Here the -soma suffix attaches directly to A5654 with no dash-digit part, and the serializer
    ''' needs the string exactly as written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05083A-A5654-soma")>
    Public Property Q05A05083AA5654soma() As Decimal
        Get
            Return Me.q05A05083AA5654somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05083AA5654somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05083AA5654somaSpecified() As Boolean
        Get
            Return Me.q05A05083AA5654somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05083AA5654somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This String element has no Specified companion. The serializer omits the element when the
    ''' value is Nothing and writes an empty element for an empty string, so Nothing and an empty
    ''' string are sent differently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0508A-divulgacao")>
    Public Property Q05A0508Adivulgacao() As String
        Get
            ' After a read this is Nothing if the element was absent and an empty string if it was
            ' present but empty, so callers should test for both.
            Return Me.q05A0508AdivulgacaoField
        End Get
        Set(ByVal value As String)
            ' No trimming or length check is applied. The text is stored and later written as
            ' given, with markup characters escaped by the XML writer.
            Me.q05A0508AdivulgacaoField = value
        End Set
    End Property

    ''' <summary>
    ''' Written as true or false. On read the serializer also accepts 1 and 0, but other spellings
    ''' such as TRUE or yes make deserialization throw.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0509A-indicador")>
    Public Property Q05A0509Aindicador() As Boolean
        Get
            Return Me.q05A0509AindicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0509AindicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' A Boolean cannot hold a third state, so this flag is what tells an absent indicator from an
    ''' explicit false.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0509AindicadorSpecified() As Boolean
        Get
            Return Me.q05A0509AindicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer sets this to True when the indicator element is read. A caller must
            ' raise it for a False indicator to be written at all.
            Me.q05A0509AindicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-05091A-A5655-1, with the same invariant-culture Decimal parsing and formatting
    ''' as the other numeric members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5655-1")>
    Public Property Q05A05091AA56551() As Decimal
        Get
            ' Returns the field as it is; nothing in this getter records whether the value came
            ' from a document or from a caller.
            Return Me.q05A05091AA56551Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56551Field = value
        End Set
    End Property

End Class
