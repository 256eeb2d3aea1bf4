' Maps numeric entries of AnexoCPCES2008Type to XML elements for XmlSerializer. Each Decimal or
' Short property bound by XmlElementAttribute is paired with a Boolean flag of the same name plus
' Specified. On write, the serializer checks the flag and emits the named element only when it is
' True. On read, it converts the element text, stores it through the value setter and sets the
' flag to True. The two properties share no logic, so callers must set both, in either order,
' before serializing.
Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type


    ''' <summary>
    ''' XmlIgnore keeps this flag from becoming an element of its own. XmlSerializer finds it only
    ''' by the name pattern member plus Specified, and uses it to decide whether the Q06BC53224
    ''' member is written. When that element is read, the serializer sets this flag to True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53224Specified() As Boolean
        Get
            ' Returns the stored flag as is; nothing derives it from the paired value, so a
            ' nonzero amount with a False flag is still left out of the output.
            Return Me.q06BC53224FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting True is what makes the paired element appear on output. Setting False drops
            ' it again without clearing the value, so switching back to True restores the earlier
            ' number.
            Me.q06BC53224FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The XML name comes from the attribute string, not from the property name, since VB
    ''' identifiers cannot hold hyphens. Renaming the property leaves the document unchanged, while
    ''' editing the string changes the element name. Decimal is a value type, so an absent element
    ''' reads back as 0, and only the Specified flag tells 0 from missing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5322-5")>
    Public Property Q06BC53225() As Decimal
        Get
            ' Returns the field directly; on a new instance this is 0 until a setter or the
            ' deserializer writes it.
            Return Me.q06BC53225Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value only and leaves Q06BC53225Specified untouched. Example: setting
            ' 150.75 while the flag is still False writes no Q06B-C5322-5 element at all; the flag
            ' must also be True for 150.75 to be emitted.
            Me.q06BC53225Field = value
        End Set
    End Property

    ''' <summary>
    ''' Only its name ties this flag to Q06BC53225; renaming either property without the other
    ''' breaks the link, and the serializer then writes the value unconditionally.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53225Specified() As Boolean
        Get
            Return Me.q06BC53225FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' No check ties this flag to the value: True with a value of 0 writes the element with
            ' 0, which differs from leaving it out.
            Me.q06BC53225FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5322-6. Reading an element with text 12.5 sets this property to 12.5 and the
    ''' flag to True. Text that does not parse as a number makes Deserialize throw rather than fall
    ''' back to 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5322-6")>
    Public Property Q06BC53226() As Decimal
        Get
            Return Me.q06BC53226Field
        End Get
        Set(ByVal value As Decimal)
            ' No rounding or range check happens here. The Decimal is kept with its own digits, up
            ' to about 28 significant ones, and the serializer writes it with invariant
            ' formatting, so the separator is a point regardless of the machine's culture.
            Me.q06BC53226Field = value
        End Set
    End Property

    ''' <summary>
    ''' With this flag False at write time, the element is omitted entirely rather than written
    ''' empty or as 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53226Specified() As Boolean
        Get
            Return Me.q06BC53226FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53226FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5322-7. Because value and flag are separate fields, code that copies this
    ''' object member by member must copy both; copying only the value leaves the element out on the
    ''' next serialize.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5322-7")>
    Public Property Q06BC53227() As Decimal
        Get
            Return Me.q06BC53227Field
        End Get
        Set(ByVal value As Decimal)
            ' A negative amount is accepted unchanged; for example, -40 is stored and later
            ' written as -40 when its flag is True.
            Me.q06BC53227Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag defaults to False on construction, so a freshly built object writes none of these
    ''' elements until flags are raised.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53227Specified() As Boolean
        Get
            Return Me.q06BC53227FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53227FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5322-8. The getter and setter do no conversion, so whatever scale the caller
    ''' sets, such as 8.10 against 8.1, is what the serializer formats.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5322-8")>
    Public Property Q06BC53228() As Decimal
        Get
            Return Me.q06BC53228Field
        End Get
        Set(ByVal value As Decimal)
            ' Setting the same value twice has no extra effect; each setter just overwrites its
            ' field.
            Me.q06BC53228Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag for Q06B-C5322-8 is independent of every other flag, so any subset of these
    ''' elements can be emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53228Specified() As Boolean
        Get
            Return Me.q06BC53228FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53228FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5322-9. Deserialize builds a new instance, so if this element is absent from
    ''' the input, the value stays 0 and the flag stays False here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5322-9")>
    Public Property Q06BC53229() As Decimal
        Get
            Return Me.q06BC53229Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning a value here after deserialization does not set the flag. An element that
            ' was missing on read stays missing on write unless Q06BC53229Specified is also set.
            Me.q06BC53229Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53229Specified() As Boolean
        Get
            Return Me.q06BC53229FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53229FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5322-10; here the property name keeps the element's suffix digits exactly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5322-10")>
    Public Property Q06BC532210() As Decimal
        Get
            Return Me.q06BC532210Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532210Field = value
        End Set
    End Property

    ''' <summary>
    ''' Serializer-only flag for Q06B-C5322-10, excluded from the XML by XmlIgnore.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532210Specified() As Boolean
        Get
            Return Me.q06BC532210FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532210FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The attribute maps this property to Q06B-C5322-11 even though the name ends in 111. The
    ''' serializer pairs the flag by the property name, so the flag must remain
    ''' Q06BC5322111Specified to control this element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5322-11")>
    Public Property Q06BC5322111() As Decimal
        Get
            Return Me.q06BC5322111Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5322111Field = value
        End Set
    End Property

    ''' <summary>
    ''' Linked to Q06BC5322111 by name. A flag named after the element digits instead would be
    ''' treated as unrelated and would not govern Q06B-C5322-11.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC5322111Specified() As Boolean
        Get
            Return Me.q06BC5322111FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5322111FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q06B-C5322-12 under the name Q06BC5322121. As with the member above, the element
    ''' string, not the name, decides what appears in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5322-12")>
    Public Property Q06BC5322121() As Decimal
        Get
            Return Me.q06BC5322121Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5322121Field = value
        End Set
    End Property

    ''' <summary>
    ''' Must keep the exact prefix Q06BC5322121 for the serializer to match it to the property
    ''' above.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC5322121Specified() As Boolean
        Get
            Return Me.q06BC5322121FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5322121FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q06B-C5322-13 under the name Q06BC5322131. Searching the XML for this property's
    ''' name finds nothing; look for the attribute string instead.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5322-13")>
    Public Property Q06BC5322131() As Decimal
        Get
            Return Me.q06BC5322131Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5322131Field = value
        End Set
    End Property

    ''' <summary>
    ''' Controls output of Q06B-C5322-13 only; it has no effect on the neighbouring -12 or -14
    ''' elements.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC5322131Specified() As Boolean
        Get
            Return Me.q06BC5322131FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5322131FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' From -14 on, the property name again matches the element suffix directly: Q06BC532214 for
    ''' Q06B-C5322-14.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5322-14")>
    Public Property Q06BC532214() As Decimal
        Get
            Return Me.q06BC532214Field
        End Get
        Set(ByVal value As Decimal)
            ' Stored without validation, so even values far outside any expected range are written
            ' back as given.
            Me.q06BC532214Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532214Specified() As Boolean
        Get
            Return Me.q06BC532214FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532214FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5322-15. A reader of the XML sees this element only when its flag was True
    ''' at the time the document was produced.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5322-15")>
    Public Property Q06BC532215() As Decimal
        Get
            Return Me.q06BC532215Field
        End Get
        Set(ByVal value As Decimal)
            ' Setter for Q06B-C5322-15; the deserializer calls it only when the element is present
            ' in the input.
            Me.q06BC532215Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532215Specified() As Boolean
        Get
            Return Me.q06BC532215FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532215FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5322-16. To clear this entry from output, set its flag to False; setting the
    ''' value to 0 alone still writes 0 if the flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5322-16")>
    Public Property Q06BC532216() As Decimal
        Get
            Return Me.q06BC532216Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532216Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06B-C5322-16, read by the serializer before it calls the getter.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532216Specified() As Boolean
        Get
            Return Me.q06BC532216FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532216FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5322-17. If the flag is True but the value was never set, the element is
    ''' written with 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5322-17")>
    Public Property Q06BC532217() As Decimal
        Get
            Return Me.q06BC532217Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532217Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06B-C5322-17; new code reading this object should test it before trusting the
    ''' value as supplied.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532217Specified() As Boolean
        Get
            Return Me.q06BC532217FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532217FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5322-18. Fractional input such as 0.005 is kept exactly, since Decimal
    ''' stores base-ten digits without binary rounding.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5322-18")>
    Public Property Q06BC532218() As Decimal
        Get
            Return Me.q06BC532218Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532218Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06B-C5322-18; left False, the element is silently skipped rather than flagged as
    ''' an error.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532218Specified() As Boolean
        Get
            Return Me.q06BC532218FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532218FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5322-19; handled like the other Decimal members of this block.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5322-19")>
    Public Property Q06BC532219() As Decimal
        Get
            Return Me.q06BC532219Field
        End Get
        Set(ByVal value As Decimal)
            ' Overwrites the previous value; no history or sum is kept across assignments.
            Me.q06BC532219Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06B-C5322-19, set True by the deserializer only when the element exists.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532219Specified() As Boolean
        Get
            Return Me.q06BC532219FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532219FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5322-20. Duplicated element names must not be added to the attribute
    ''' strings, because XmlSerializer rejects a type that maps two members to the same element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5322-20")>
    Public Property Q06BC532220() As Decimal
        Get
            Return Me.q06BC532220Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532220Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06B-C5322-20, paired purely through its name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532220Specified() As Boolean
        Get
            Return Me.q06BC532220FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532220FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5322-21; same value-plus-flag contract as the members above.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5322-21")>
    Public Property Q06BC532221() As Decimal
        Get
            Return Me.q06BC532221Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532221Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06B-C5322-21; default False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532221Specified() As Boolean
        Get
            Return Me.q06BC532221FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532221FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5322-22, the highest suffix of the Q06B-C5322 members here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5322-22")>
    Public Property Q06BC532222() As Decimal
        Get
            Return Me.q06BC532222Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532222Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06B-C5322-22; with it False, the Q06B-C5322 run in the output ends at whatever
    ''' earlier element was flagged.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532222Specified() As Boolean
        Get
            Return Me.q06BC532222FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532222FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q06B-C5323-1-1 starts the next set, whose first three members are Short rather than Decimal.
    ''' They hold whole numbers from -32768 to 32767. An element such as 40000 or 2.5 makes
    ''' deserialization fail instead of truncating.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5323-1-1")>
    Public Property Q06BC532311() As Short
        Get
            Return Me.q06BC532311Field
        End Get
        Set(ByVal value As Short)
            ' Short has no fractional part; a caller converting a Decimal such as 3.6 with CShort
            ' gets 4, since VB rounds to the nearest even integer on such conversions.
            Me.q06BC532311Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06B-C5323-1-1. As with the Decimal members, 0 with a False flag means absent and 0
    ''' with a True flag means an explicit 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532311Specified() As Boolean
        Get
            Return Me.q06BC532311FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532311FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q06B-C5323-1-2, the second Short member; here the hyphenated suffix 1-2 appears as 12 in the
    ''' property name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5323-1-2")>
    Public Property Q06BC532312() As Short
        Get
            Return Me.q06BC532312Field
        End Get
        Set(ByVal value As Short)
            Me.q06BC532312Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06B-C5323-1-2, excluded from the XML by XmlIgnore.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532312Specified() As Boolean
        Get
            Return Me.q06BC532312FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532312FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q06B-C5323-1-3, the last Short member before the Decimal run of this set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5323-1-3")>
    Public Property Q06BC532313() As Short
        Get
            Return Me.q06BC532313Field
        End Get
        Set(ByVal value As Short)
            ' The setter accepts any Short, negative values included; nothing here limits the
            ' range further.
            Me.q06BC532313Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532313Specified() As Boolean
        Get
            Return Me.q06BC532313FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532313FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q06B-C5323-2 returns to Decimal. The rest of this set runs through suffix -22, with the same
    ''' 111, 121 and 131 naming for -11 to -13 as the Q06B-C5322 members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5323-2")>
    Public Property Q06BC53232() As Decimal
        Get
            Return Me.q06BC53232Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53232Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06B-C5323-2.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53232Specified() As Boolean
        Get
            Return Me.q06BC53232FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53232FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5323-3; value and flag must both be set for output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5323-3")>
    Public Property Q06BC53233() As Decimal
        Get
            Return Me.q06BC53233Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53233Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53233Specified() As Boolean
        Get
            Return Me.q06BC53233FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53233FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5323-4. Example: value 1000 with the flag True writes the element with text
    ''' 1000; the same value with the flag False writes nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5323-4")>
    Public Property Q06BC53234() As Decimal
        Get
            Return Me.q06BC53234Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53234Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53234Specified() As Boolean
        Get
            Return Me.q06BC53234FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53234FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5323-5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5323-5")>
    Public Property Q06BC53235() As Decimal
        Get
            Return Me.q06BC53235Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53235Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53235Specified() As Boolean
        Get
            Return Me.q06BC53235FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53235FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5323-6; exponent notation in the input text, such as 1E3, is not accepted
    ''' for Decimal by the serializer's conversion.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5323-6")>
    Public Property Q06BC53236() As Decimal
        Get
            Return Me.q06BC53236Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53236Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53236Specified() As Boolean
        Get
            Return Me.q06BC53236FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53236FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5323-7.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5323-7")>
    Public Property Q06BC53237() As Decimal
        Get
            Return Me.q06BC53237Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53237Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53237Specified() As Boolean
        Get
            Return Me.q06BC53237FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53237FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5323-8; leading and trailing whitespace around the number in the element
    ''' text is tolerated on read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5323-8")>
    Public Property Q06BC53238() As Decimal
        Get
            Return Me.q06BC53238Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53238Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53238Specified() As Boolean
        Get
            Return Me.q06BC53238FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53238FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5323-9.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5323-9")>
    Public Property Q06BC53239() As Decimal
        Get
            Return Me.q06BC53239Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53239Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53239Specified() As Boolean
        Get
            Return Me.q06BC53239FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53239FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5323-10.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5323-10")>
    Public Property Q06BC532310() As Decimal
        Get
            Return Me.q06BC532310Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532310Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532310Specified() As Boolean
        Get
            Return Me.q06BC532310FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532310FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q06B-C5323-11 under the name Q06BC5323111, so the flag must keep the 111 ending to
    ''' stay paired.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5323-11")>
    Public Property Q06BC5323111() As Decimal
        Get
            Return Me.q06BC5323111Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5323111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC5323111Specified() As Boolean
        Get
            Return Me.q06BC5323111FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5323111FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q06B-C5323-12 under the name Q06BC5323121.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5323-12")>
    Public Property Q06BC5323121() As Decimal
        Get
            Return Me.q06BC5323121Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5323121Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC5323121Specified() As Boolean
        Get
            Return Me.q06BC5323121FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5323121FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q06B-C5323-13 under the name Q06BC5323131.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5323-13")>
    Public Property Q06BC5323131() As Decimal
        Get
            Return Me.q06BC5323131Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5323131Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC5323131Specified() As Boolean
        Get
            Return Me.q06BC5323131FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5323131FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5323-14; from here the name matches the suffix again.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5323-14")>
    Public Property Q06BC532314() As Decimal
        Get
            Return Me.q06BC532314Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532314Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532314Specified() As Boolean
        Get
            Return Me.q06BC532314FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532314FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5323-15.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5323-15")>
    Public Property Q06BC532315() As Decimal
        Get
            Return Me.q06BC532315Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532315Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532315Specified() As Boolean
        Get
            Return Me.q06BC532315FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532315FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5323-16.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5323-16")>
    Public Property Q06BC532316() As Decimal
        Get
            Return Me.q06BC532316Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532316Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532316Specified() As Boolean
        Get
            Return Me.q06BC532316FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532316FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5323-17.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5323-17")>
    Public Property Q06BC532317() As Decimal
        Get
            Return Me.q06BC532317Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532317Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532317Specified() As Boolean
        Get
            Return Me.q06BC532317FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532317FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5323-18.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5323-18")>
    Public Property Q06BC532318() As Decimal
        Get
            Return Me.q06BC532318Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532318Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532318Specified() As Boolean
        Get
            Return Me.q06BC532318FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532318FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5323-19.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5323-19")>
    Public Property Q06BC532319() As Decimal
        Get
            Return Me.q06BC532319Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532319Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532319Specified() As Boolean
        Get
            Return Me.q06BC532319FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532319FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5323-20.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5323-20")>
    Public Property Q06BC532320() As Decimal
        Get
            Return Me.q06BC532320Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532320Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532320Specified() As Boolean
        Get
            Return Me.q06BC532320FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532320FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5323-21.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5323-21")>
    Public Property Q06BC532321() As Decimal
        Get
            Return Me.q06BC532321Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532321Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532321Specified() As Boolean
        Get
            Return Me.q06BC532321FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532321FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5323-22, the last member of the Q06B-C5323 set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5323-22")>
    Public Property Q06BC532322() As Decimal
        Get
            Return Me.q06BC532322Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532322Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532322Specified() As Boolean
        Get
            Return Me.q06BC532322FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532322FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q06B-C5324-1-1 opens a set shaped like Q06B-C5323: three Short members, then Decimal
    ''' suffixes -2 to -22. A change to one set's layout is not carried over to the others.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5324-1-1")>
    Public Property Q06BC532411() As Short
        Get
            Return Me.q06BC532411Field
        End Get
        Set(ByVal value As Short)
            Me.q06BC532411Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532411Specified() As Boolean
        Get
            Return Me.q06BC532411FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532411FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q06B-C5324-1-2, Short, limited to -32768 through 32767.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5324-1-2")>
    Public Property Q06BC532412() As Short
        Get
            Return Me.q06BC532412Field
        End Get
        Set(ByVal value As Short)
            Me.q06BC532412Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532412Specified() As Boolean
        Get
            Return Me.q06BC532412FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532412FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q06B-C5324-1-3, the last Short member of this set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5324-1-3")>
    Public Property Q06BC532413() As Short
        Get
            Return Me.q06BC532413Field
        End Get
        Set(ByVal value As Short)
            Me.q06BC532413Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532413Specified() As Boolean
        Get
            Return Me.q06BC532413FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532413FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q06B-C5324-2, the first Decimal member of this set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5324-2")>
    Public Property Q06BC53242() As Decimal
        Get
            Return Me.q06BC53242Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53242Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53242Specified() As Boolean
        Get
            Return Me.q06BC53242FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53242FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5324-3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5324-3")>
    Public Property Q06BC53243() As Decimal
        Get
            Return Me.q06BC53243Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53243Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53243Specified() As Boolean
        Get
            Return Me.q06BC53243FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53243FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5324-4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5324-4")>
    Public Property Q06BC53244() As Decimal
        Get
            Return Me.q06BC53244Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53244Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53244Specified() As Boolean
        Get
            Return Me.q06BC53244FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53244FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5324-5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5324-5")>
    Public Property Q06BC53245() As Decimal
        Get
            Return Me.q06BC53245Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53245Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53245Specified() As Boolean
        Get
            Return Me.q06BC53245FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53245FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5324-6.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5324-6")>
    Public Property Q06BC53246() As Decimal
        Get
            Return Me.q06BC53246Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53246Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53246Specified() As Boolean
        Get
            Return Me.q06BC53246FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53246FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5324-7.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5324-7")>
    Public Property Q06BC53247() As Decimal
        Get
            Return Me.q06BC53247Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53247Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53247Specified() As Boolean
        Get
            Return Me.q06BC53247FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53247FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5324-8.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5324-8")>
    Public Property Q06BC53248() As Decimal
        Get
            Return Me.q06BC53248Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53248Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53248Specified() As Boolean
        Get
            Return Me.q06BC53248FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53248FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5324-9.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5324-9")>
    Public Property Q06BC53249() As Decimal
        Get
            Return Me.q06BC53249Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53249Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53249Specified() As Boolean
        Get
            Return Me.q06BC53249FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53249FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5324-10.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5324-10")>
    Public Property Q06BC532410() As Decimal
        Get
            Return Me.q06BC532410Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532410Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532410Specified() As Boolean
        Get
            Return Me.q06BC532410FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532410FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q06B-C5324-11 under the name Q06BC5324111; the flag name must carry the same 111
    ''' ending.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5324-11")>
    Public Property Q06BC5324111() As Decimal
        Get
            Return Me.q06BC5324111Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5324111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC5324111Specified() As Boolean
        Get
            Return Me.q06BC5324111FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5324111FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q06B-C5324-12 under the name Q06BC5324121.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5324-12")>
    Public Property Q06BC5324121() As Decimal
        Get
            Return Me.q06BC5324121Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5324121Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC5324121Specified() As Boolean
        Get
            Return Me.q06BC5324121FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5324121FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to Q06B-C5324-13 under the name Q06BC5324131.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5324-13")>
    Public Property Q06BC5324131() As Decimal
        Get
            Return Me.q06BC5324131Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC5324131Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC5324131Specified() As Boolean
        Get
            Return Me.q06BC5324131FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC5324131FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5324-14; the name matches the suffix again from here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5324-14")>
    Public Property Q06BC532414() As Decimal
        Get
            Return Me.q06BC532414Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532414Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532414Specified() As Boolean
        Get
            Return Me.q06BC532414FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532414FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5324-15.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5324-15")>
    Public Property Q06BC532415() As Decimal
        Get
            Return Me.q06BC532415Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532415Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532415Specified() As Boolean
        Get
            Return Me.q06BC532415FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532415FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5324-16.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5324-16")>
    Public Property Q06BC532416() As Decimal
        Get
            Return Me.q06BC532416Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532416Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532416Specified() As Boolean
        Get
            Return Me.q06BC532416FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532416FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5324-17.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5324-17")>
    Public Property Q06BC532417() As Decimal
        Get
            Return Me.q06BC532417Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532417Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532417Specified() As Boolean
        Get
            Return Me.q06BC532417FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532417FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5324-18.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5324-18")>
    Public Property Q06BC532418() As Decimal
        Get
            Return Me.q06BC532418Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532418Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532418Specified() As Boolean
        Get
            Return Me.q06BC532418FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532418FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5324-19.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5324-19")>
    Public Property Q06BC532419() As Decimal
        Get
            Return Me.q06BC532419Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532419Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532419Specified() As Boolean
        Get
            Return Me.q06BC532419FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532419FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5324-20.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5324-20")>
    Public Property Q06BC532420() As Decimal
        Get
            Return Me.q06BC532420Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532420Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532420Specified() As Boolean
        Get
            Return Me.q06BC532420FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532420FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5324-21.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5324-21")>
    Public Property Q06BC532421() As Decimal
        Get
            Return Me.q06BC532421Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532421Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532421Specified() As Boolean
        Get
            Return Me.q06BC532421FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532421FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5324-22, the last member of the Q06B-C5324 set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5324-22")>
    Public Property Q06BC532422() As Decimal
        Get
            Return Me.q06BC532422Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC532422Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532422Specified() As Boolean
        Get
            Return Me.q06BC532422FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532422FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q06B-C5325-1-1 starts the last set here, again with three Short members first; only the
    ''' Decimal suffixes -2 to -4 follow it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5325-1-1")>
    Public Property Q06BC532511() As Short
        Get
            Return Me.q06BC532511Field
        End Get
        Set(ByVal value As Short)
            Me.q06BC532511Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532511Specified() As Boolean
        Get
            Return Me.q06BC532511FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532511FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q06B-C5325-1-2, Short.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5325-1-2")>
    Public Property Q06BC532512() As Short
        Get
            Return Me.q06BC532512Field
        End Get
        Set(ByVal value As Short)
            Me.q06BC532512Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532512Specified() As Boolean
        Get
            Return Me.q06BC532512FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532512FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q06B-C5325-1-3, the last Short member of this set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5325-1-3")>
    Public Property Q06BC532513() As Short
        Get
            Return Me.q06BC532513Field
        End Get
        Set(ByVal value As Short)
            Me.q06BC532513Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC532513Specified() As Boolean
        Get
            Return Me.q06BC532513FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC532513FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q06B-C5325-2, Decimal; same value-plus-flag contract as every member above.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5325-2")>
    Public Property Q06BC53252() As Decimal
        Get
            Return Me.q06BC53252Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53252Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53252Specified() As Boolean
        Get
            Return Me.q06BC53252FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53252FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5325-3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5325-3")>
    Public Property Q06BC53253() As Decimal
        Get
            Return Me.q06BC53253Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53253Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53253Specified() As Boolean
        Get
            Return Me.q06BC53253FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06BC53253FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to Q06B-C5325-4, the final value member here; its flag below must be True for it to
    ''' be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5325-4")>
    Public Property Q06BC53254() As Decimal
        Get
            Return Me.q06BC53254Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06BC53254Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06BC53254Specified() As Boolean
        Get
            Return Me.q06BC53254FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Like every flag setter here, this only stores the Boolean; nothing resets the flags
            ' in bulk, so each must be cleared one by one to reuse an instance for a new document.
            Me.q06BC53254FieldSpecified = value
        End Set
    End Property
End Class
