' Holds part of an object that XmlSerializer maps to and from XML. Each numeric value property is
' tied by XmlElementAttribute to a hyphenated element name. Each is paired with a Boolean
' ...Specified property that XmlIgnoreAttribute keeps out of the XML. When reading, the serializer
' fills a value and sets its matching flag only when that element is present. When writing, it
' emits the element only when the flag is True. Neither setter changes the other, so code that
' builds an instance by hand must set both the value and its flag, in either order.
Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54567Specified As Boolean
        Get
            ' The serializer treats a public Boolean whose name is another member's name plus
            ' "Specified" as that member's presence switch, so this flag governs whether
            ' Q07A0704AC54567 is read or written. Because it carries XmlIgnoreAttribute, it never
            ' appears as an element itself.
            Return Me.q07A0704AC54567FieldSpecified
        End Get
        Set
            ' Setting this to False makes the serializer skip the paired element on write even
            ' when the stored value is non-zero. The value itself stays in memory unchanged, so
            ' turning the flag back on writes the old number again.
            Me.q07A0704AC54567FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5457-1")>
    Public Property Q07A0704AC54571() As Long
        Get
            ' The element name comes from the attribute, not from the property name.
            ' "Q07A-0704A-C5457-1" with its hyphens removed gives Q07A0704AC54571. Renaming the
            ' property leaves the XML unchanged, but editing the attribute string changes which
            ' element is read and written.
            Return Me.q07A0704AC54571Field
        End Get
        Set
            ' Long accepts whole numbers from -9223372036854775808 to 9223372036854775807. During
            ' deserialization, element text such as "12.0", or a number beyond that range, makes
            ' Deserialize throw before any value reaches this setter.
            Me.q07A0704AC54571Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54571Specified As Boolean
        Get
            ' After deserialization, this reads True only if element "Q07A-0704A-C5457-1" was
            ' present. When the element is absent, the flag stays False and the Long stays at its
            ' default of 0.
            Return Me.q07A0704AC54571FieldSpecified
        End Get
        Set
            ' Assigning Q07A0704AC54571 alone does not flip this flag. Code that sets the value to
            ' 5 but leaves this False produces XML with no "Q07A-0704A-C5457-1" element at all.
            Me.q07A0704AC54571FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5457-2")>
    Public Property Q07A0704AC54572() As Decimal
        Get
            ' In every full group of this file, the member with suffix -1 is a Long and suffixes
            ' -2 through -7 are Decimal, like this one, so these values may carry fractional
            ' digits.
            Return Me.q07A0704AC54572Field
        End Get
        Set
            ' Decimal keeps its scale, so 12.50 assigned here is stored as 12.50 and written by
            ' the serializer as "12.50", not "12.5". The setter does no rounding, clamping or
            ' range check.
            Me.q07A0704AC54572Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54572Specified As Boolean
        Get
            ' A result of 0 from Q07A0704AC54572 cannot tell a real zero in the XML from a missing
            ' element. This flag is the only way to tell the two apart after reading.
            Return Me.q07A0704AC54572FieldSpecified
        End Get
        Set
            ' Setting this to True without ever assigning the value writes the element with the
            ' Decimal default, giving "0" in the output.
            Me.q07A0704AC54572FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5457-3")>
    Public Property Q07A0704AC54573() As Decimal
        Get
            ' Decimal is a value type, so the caller receives a copy. Changing the returned number
            ' does not alter the backing field unless it is assigned back through the setter.
            Return Me.q07A0704AC54573Field
        End Get
        Set
            ' Negative and zero amounts are stored exactly as given. Any limits on this figure
            ' have to be enforced by the code that fills or reads the object.
            Me.q07A0704AC54573Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54573Specified As Boolean
        Get
            ' Having a public setter is what lets the serializer set this flag to True while
            ' reading; the getter is what it consults while writing.
            Return Me.q07A0704AC54573FieldSpecified
        End Get
        Set
            ' The flag and value are plain fields with no locking. An instance changed from
            ' several threads at once can be serialized with a flag and value taken at different
            ' moments.
            Me.q07A0704AC54573FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5457-4")>
    Public Property Q07A0704AC54574() As Decimal
        Get
            ' Reading numbers from XML text uses invariant formatting. "1234.5" parses, but
            ' "1,234.5" or "1234,5" makes Deserialize throw instead of reaching this field.
            Return Me.q07A0704AC54574Field
        End Get
        Set
            ' Whatever is stored here is written back in invariant form with a period as the
            ' decimal separator, regardless of the current thread culture.
            Me.q07A0704AC54574Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54574Specified As Boolean
        Get
            ' Like the other flags here, this defaults to False on a new instance. A freshly
            ' constructed object therefore serializes none of these elements until flags are set.
            Return Me.q07A0704AC54574FieldSpecified
        End Get
        Set
            ' To clear Q07A0704AC54574 from the output, setting this to False is enough. Resetting
            ' the value to 0 while the flag stays True still writes "0".
            Me.q07A0704AC54574FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5457-5")>
    Public Property Q07A0704AC54575() As Decimal
        Get
            ' Element "Q07A-0704A-C5457-5" maps here. The element and property names differ only
            ' in their hyphens, which the XML name keeps and the VB identifier cannot contain.
            Return Me.q07A0704AC54575Field
        End Get
        Set
            ' Precision beyond Decimal's roughly 28 to 29 significant digits cannot be held.
            ' Longer digit strings in the XML are rejected or rounded by the parser, never by this
            ' setter.
            Me.q07A0704AC54575Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54575Specified As Boolean
        Get
            ' Reports presence only; it says nothing about whether the stored number is
            ' meaningful, since the value field may still hold an older assignment while this is
            ' False.
            Return Me.q07A0704AC54575FieldSpecified
        End Get
        Set
            ' The serializer writes True here on read when the element appears, even if its text
            ' is "0". So True with a value of 0 means an explicit zero in the document.
            Me.q07A0704AC54575FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5457-6")>
    Public Property Q07A0704AC54576() As Decimal
        Get
            ' Returns the backing field with no computation. Serialized output for this element
            ' therefore reflects exactly the last value assigned, whether by a caller or by the
            ' serializer.
            Return Me.q07A0704AC54576Field
        End Get
        Set
            ' Every value setter in this file is a direct assignment. Deserialization sets these
            ' fields one by one as elements are encountered rather than building them all
            ' together.
            Me.q07A0704AC54576Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54576Specified As Boolean
        Get
            ' Guarding a read with this flag avoids treating an absent "Q07A-0704A-C5457-6" as
            ' zero, for example when summing amounts across the group.
            Return Me.q07A0704AC54576FieldSpecified
        End Get
        Set
            ' Each Specified flag in this file is independent, so clearing this one leaves the
            ' other members of the C5457 group untouched.
            Me.q07A0704AC54576FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5457-7")>
    Public Property Q07A0704AC54577() As Decimal
        Get
            ' Last member of the C5457 group. The next property starts group C5458 with a Long at
            ' suffix -1, following the same seven-member layout.
            Return Me.q07A0704AC54577Field
        End Get
        Set
            ' Values written here are never checked against the other members of the group, so
            ' totals or ratios among them are left to the code that fills them.
            Me.q07A0704AC54577Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54577Specified As Boolean
        Get
            ' The getter simply mirrors the stored flag. The serializer reads it once per element
            ' while writing.
            Return Me.q07A0704AC54577FieldSpecified
        End Get
        Set
            ' Dropping an element by clearing this flag is the only way these types express "no
            ' value", because Long and Decimal cannot hold Nothing.
            Me.q07A0704AC54577FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5458-1")>
    Public Property Q07A0704AC54581() As Long
        Get
            ' Element "Q07A-0704A-C5458-1" becomes property Q07A0704AC54581 by removing its
            ' hyphens, the same rule as in group C5457.
            Return Me.q07A0704AC54581Field
        End Get
        Set
            ' Whole numbers only. An XML value of "3.0" for this element fails to parse as a Long,
            ' even though it is numerically whole.
            Me.q07A0704AC54581Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54581Specified As Boolean
        Get
            ' Starts False, so this element is left out of any output until a caller or the
            ' serializer sets it to True.
            Return Me.q07A0704AC54581FieldSpecified
        End Get
        Set
            ' Changing this after serialization has no effect on XML already produced; only later
            ' Serialize calls see the new state.
            Me.q07A0704AC54581FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5458-2")>
    Public Property Q07A0704AC54582() As Decimal
        Get
            ' This is a Decimal, not a Long like suffix -1, so "2.75" in the XML round-trips here
            ' without loss.
            Return Me.q07A0704AC54582Field
        End Get
        Set
            ' The assignment keeps any sign and scale, so -0.10 is stored as -0.10 and written
            ' back with two decimal places.
            Me.q07A0704AC54582Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54582Specified As Boolean
        Get
            ' Check this before relying on Q07A0704AC54582; a False flag with a value of 0 usually
            ' means the element was never in the XML.
            Return Me.q07A0704AC54582FieldSpecified
        End Get
        Set
            ' The serializer never resets this to False when reading. Reusing an instance is
            ' different from deserializing a new one, because the serializer always creates a
            ' fresh object with flags starting False.
            Me.q07A0704AC54582FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5458-3")>
    Public Property Q07A0704AC54583() As Decimal
        Get
            Return Me.q07A0704AC54583Field
        End Get
        Set
            Me.q07A0704AC54583Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54583Specified As Boolean
        Get
            Return Me.q07A0704AC54583FieldSpecified
        End Get
        Set
            Me.q07A0704AC54583FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5458-4")>
    Public Property Q07A0704AC54584() As Decimal
        Get
            ' The value is returned as stored. Rounding for display or calculation is not done
            ' here and must happen at the caller.
            Return Me.q07A0704AC54584Field
        End Get
        Set
            Me.q07A0704AC54584Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54584Specified As Boolean
        Get
            Return Me.q07A0704AC54584FieldSpecified
        End Get
        Set
            ' Clearing this flag leaves Q07A0704AC54584's stored amount intact, so a later True
            ' restores the same element text.
            Me.q07A0704AC54584FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5458-5")>
    Public Property Q07A0704AC54585() As Decimal
        Get
            ' Mapped from "Q07A-0704A-C5458-5"; each property in this file carries its own
            ' attribute, so editing one attribute affects only that element.
            Return Me.q07A0704AC54585Field
        End Get
        Set
            Me.q07A0704AC54585Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54585Specified As Boolean
        Get
            Return Me.q07A0704AC54585FieldSpecified
        End Get
        Set
            ' Set True whenever a value assigned in code should appear in the output; forgetting
            ' it is silent and yields XML without this element.
            Me.q07A0704AC54585FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5458-6")>
    Public Property Q07A0704AC54586() As Decimal
        Get
            Return Me.q07A0704AC54586Field
        End Get
        Set
            Me.q07A0704AC54586Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54586Specified As Boolean
        Get
            Return Me.q07A0704AC54586FieldSpecified
        End Get
        Set
            Me.q07A0704AC54586FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5458-7")>
    Public Property Q07A0704AC54587() As Decimal
        Get
            ' Ends group C5458; suffix -7 is the last Decimal before the numbering moves to C5459.
            Return Me.q07A0704AC54587Field
        End Get
        Set
            Me.q07A0704AC54587Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54587Specified As Boolean
        Get
            Return Me.q07A0704AC54587FieldSpecified
        End Get
        Set
            Me.q07A0704AC54587FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5459-1")>
    Public Property Q07A0704AC54591() As Long
        Get
            ' Group C5459 begins with another Long at suffix -1. Element "Q07A-0704A-C5459-1" maps
            ' here the same way as the earlier groups.
            Return Me.q07A0704AC54591Field
        End Get
        Set
            ' Leading and trailing whitespace around the number in the XML is tolerated by the
            ' parser, but an empty element fails to parse as a Long.
            Me.q07A0704AC54591Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54591Specified As Boolean
        Get
            ' Reads True after deserialization only if "Q07A-0704A-C5459-1" appeared, even when
            ' its text was "0".
            Return Me.q07A0704AC54591FieldSpecified
        End Get
        Set
            Me.q07A0704AC54591FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5459-2")>
    Public Property Q07A0704AC54592() As Decimal
        Get
            ' Decimal value for "Q07A-0704A-C5459-2". Like every Decimal member here, it defaults
            ' to 0 until assigned.
            Return Me.q07A0704AC54592Field
        End Get
        Set
            Me.q07A0704AC54592Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54592Specified As Boolean
        Get
            Return Me.q07A0704AC54592FieldSpecified
        End Get
        Set
            ' Setting this True on an object never filled writes "Q07A-0704A-C5459-2" with text
            ' "0".
            Me.q07A0704AC54592FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5459-3")>
    Public Property Q07A0704AC54593() As Decimal
        Get
            Return Me.q07A0704AC54593Field
        End Get
        Set
            Me.q07A0704AC54593Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54593Specified As Boolean
        Get
            Return Me.q07A0704AC54593FieldSpecified
        End Get
        Set
            Me.q07A0704AC54593FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5459-4")>
    Public Property Q07A0704AC54594() As Decimal
        Get
            ' No conversion happens between the stored Decimal and the XML text beyond the
            ' serializer's own invariant formatting.
            Return Me.q07A0704AC54594Field
        End Get
        Set
            Me.q07A0704AC54594Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54594Specified As Boolean
        Get
            Return Me.q07A0704AC54594FieldSpecified
        End Get
        Set
            Me.q07A0704AC54594FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5459-5")>
    Public Property Q07A0704AC54595() As Decimal
        Get
            Return Me.q07A0704AC54595Field
        End Get
        Set
            ' Assigning a value of 0 here is legal and, with the flag True, writes an explicit
            ' zero element rather than omitting it.
            Me.q07A0704AC54595Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54595Specified As Boolean
        Get
            Return Me.q07A0704AC54595FieldSpecified
        End Get
        Set
            Me.q07A0704AC54595FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5459-6")>
    Public Property Q07A0704AC54596() As Decimal
        Get
            Return Me.q07A0704AC54596Field
        End Get
        Set
            Me.q07A0704AC54596Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54596Specified As Boolean
        Get
            Return Me.q07A0704AC54596FieldSpecified
        End Get
        Set
            Me.q07A0704AC54596FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5459-7")>
    Public Property Q07A0704AC54597() As Decimal
        Get
            ' Closes group C5459; the suffixes within each group run -1 through -7 with no gaps in
            ' this file.
            Return Me.q07A0704AC54597Field
        End Get
        Set
            Me.q07A0704AC54597Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54597Specified As Boolean
        Get
            Return Me.q07A0704AC54597FieldSpecified
        End Get
        Set
            Me.q07A0704AC54597FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5460-1")>
    Public Property Q07A0704AC54601() As Long
        Get
            ' Group C5460 starts here with its Long member, mapped from "Q07A-0704A-C5460-1".
            Return Me.q07A0704AC54601Field
        End Get
        Set
            ' Large counts up to 9223372036854775807 fit. Adding to this value in caller code can
            ' overflow and, with VB's default checked arithmetic, throws OverflowException rather
            ' than wrapping.
            Me.q07A0704AC54601Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54601Specified As Boolean
        Get
            ' Presence flag for the C5460 Long. It stays False until the element is read or a
            ' caller sets it.
            Return Me.q07A0704AC54601FieldSpecified
        End Get
        Set
            Me.q07A0704AC54601FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5460-2")>
    Public Property Q07A0704AC54602() As Decimal
        Get
            Return Me.q07A0704AC54602Field
        End Get
        Set
            ' Decimal assignment with no side effects; the paired Specified flag below must be set
            ' separately for the value to be serialized.
            Me.q07A0704AC54602Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54602Specified As Boolean
        Get
            Return Me.q07A0704AC54602FieldSpecified
        End Get
        Set
            Me.q07A0704AC54602FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5460-3")>
    Public Property Q07A0704AC54603() As Decimal
        Get
            Return Me.q07A0704AC54603Field
        End Get
        Set
            Me.q07A0704AC54603Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54603Specified As Boolean
        Get
            Return Me.q07A0704AC54603FieldSpecified
        End Get
        Set
            Me.q07A0704AC54603FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5460-4")>
    Public Property Q07A0704AC54604() As Decimal
        Get
            ' The element name "Q07A-0704A-C5460-4" strips to Q07A0704AC54604, matching the
            ' property name digit for digit.
            Return Me.q07A0704AC54604Field
        End Get
        Set
            Me.q07A0704AC54604Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54604Specified As Boolean
        Get
            Return Me.q07A0704AC54604FieldSpecified
        End Get
        Set
            Me.q07A0704AC54604FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5460-5")>
    Public Property Q07A0704AC54605() As Decimal
        Get
            Return Me.q07A0704AC54605Field
        End Get
        Set
            Me.q07A0704AC54605Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54605Specified As Boolean
        Get
            Return Me.q07A0704AC54605FieldSpecified
        End Get
        Set
            ' Clearing this omits "Q07A-0704A-C5460-5" from output while keeping the rest of group
            ' C5460 as their own flags dictate.
            Me.q07A0704AC54605FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5460-6")>
    Public Property Q07A0704AC54606() As Decimal
        Get
            Return Me.q07A0704AC54606Field
        End Get
        Set
            Me.q07A0704AC54606Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54606Specified As Boolean
        Get
            Return Me.q07A0704AC54606FieldSpecified
        End Get
        Set
            Me.q07A0704AC54606FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5460-7")>
    Public Property Q07A0704AC54607() As Decimal
        Get
            ' Last Decimal of group C5460; the next property opens group C5461 with a Long.
            Return Me.q07A0704AC54607Field
        End Get
        Set
            Me.q07A0704AC54607Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54607Specified As Boolean
        Get
            Return Me.q07A0704AC54607FieldSpecified
        End Get
        Set
            Me.q07A0704AC54607FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5461-1")>
    Public Property Q07A0704AC54611() As Long
        Get
            ' Long member of group C5461. Its value is read from "Q07A-0704A-C5461-1" and must be
            ' integral text.
            Return Me.q07A0704AC54611Field
        End Get
        Set
            Me.q07A0704AC54611Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54611Specified As Boolean
        Get
            Return Me.q07A0704AC54611FieldSpecified
        End Get
        Set
            ' Set True together with Q07A0704AC54611 when creating data in code; either order
            ' works because neither setter reads the other.
            Me.q07A0704AC54611FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5461-2")>
    Public Property Q07A0704AC54612() As Decimal
        Get
            Return Me.q07A0704AC54612Field
        End Get
        Set
            Me.q07A0704AC54612Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54612Specified As Boolean
        Get
            Return Me.q07A0704AC54612FieldSpecified
        End Get
        Set
            Me.q07A0704AC54612FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5461-3")>
    Public Property Q07A0704AC54613() As Decimal
        Get
            ' A Decimal such as 1E3 in exponent form is not accepted from the XML for these
            ' members; plain notation like "1000" is required.
            Return Me.q07A0704AC54613Field
        End Get
        Set
            Me.q07A0704AC54613Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54613Specified As Boolean
        Get
            Return Me.q07A0704AC54613FieldSpecified
        End Get
        Set
            Me.q07A0704AC54613FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5461-4")>
    Public Property Q07A0704AC54614() As Decimal
        Get
            Return Me.q07A0704AC54614Field
        End Get
        Set
            ' Stored without validation, so any value a caller assigns, including negatives, is
            ' serialized unchanged when the flag is True.
            Me.q07A0704AC54614Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54614Specified As Boolean
        Get
            Return Me.q07A0704AC54614FieldSpecified
        End Get
        Set
            Me.q07A0704AC54614FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5461-5")>
    Public Property Q07A0704AC54615() As Decimal
        Get
            Return Me.q07A0704AC54615Field
        End Get
        Set
            Me.q07A0704AC54615Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54615Specified As Boolean
        Get
            Return Me.q07A0704AC54615FieldSpecified
        End Get
        Set
            Me.q07A0704AC54615FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5461-6")>
    Public Property Q07A0704AC54616() As Decimal
        Get
            Return Me.q07A0704AC54616Field
        End Get
        Set
            Me.q07A0704AC54616Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54616Specified As Boolean
        Get
            Return Me.q07A0704AC54616FieldSpecified
        End Get
        Set
            Me.q07A0704AC54616FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5461-7")>
    Public Property Q07A0704AC54617() As Decimal
        Get
            ' Closes group C5461; suffix -7 is a Decimal like -2 through -6.
            Return Me.q07A0704AC54617Field
        End Get
        Set
            Me.q07A0704AC54617Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54617Specified As Boolean
        Get
            Return Me.q07A0704AC54617FieldSpecified
        End Get
        Set
            Me.q07A0704AC54617FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5462-1")>
    Public Property Q07A0704AC54621() As Long
        Get
            ' Group C5462 opens with its Long, bound to element "Q07A-0704A-C5462-1".
            Return Me.q07A0704AC54621Field
        End Get
        Set
            Me.q07A0704AC54621Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54621Specified As Boolean
        Get
            Return Me.q07A0704AC54621FieldSpecified
        End Get
        Set
            ' False by default, so a zero Long here is omitted from output rather than written as
            ' "0" unless this is set.
            Me.q07A0704AC54621FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5462-2")>
    Public Property Q07A0704AC54622() As Decimal
        Get
            Return Me.q07A0704AC54622Field
        End Get
        Set
            Me.q07A0704AC54622Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54622Specified As Boolean
        Get
            Return Me.q07A0704AC54622FieldSpecified
        End Get
        Set
            Me.q07A0704AC54622FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5462-3")>
    Public Property Q07A0704AC54623() As Decimal
        Get
            ' Bound to "Q07A-0704A-C5462-3"; removing the hyphens gives this property's name, as
            ' with every value property in the file.
            Return Me.q07A0704AC54623Field
        End Get
        Set
            Me.q07A0704AC54623Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54623Specified As Boolean
        Get
            Return Me.q07A0704AC54623FieldSpecified
        End Get
        Set
            Me.q07A0704AC54623FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5462-4")>
    Public Property Q07A0704AC54624() As Decimal
        Get
            Return Me.q07A0704AC54624Field
        End Get
        Set
            Me.q07A0704AC54624Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54624Specified As Boolean
        Get
            Return Me.q07A0704AC54624FieldSpecified
        End Get
        Set
            ' Flag for the C5462 suffix -4 Decimal; independent of its neighbours, so any subset
            ' of the group can be present.
            Me.q07A0704AC54624FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5462-5")>
    Public Property Q07A0704AC54625() As Decimal
        Get
            Return Me.q07A0704AC54625Field
        End Get
        Set
            Me.q07A0704AC54625Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54625Specified As Boolean
        Get
            Return Me.q07A0704AC54625FieldSpecified
        End Get
        Set
            Me.q07A0704AC54625FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5462-6")>
    Public Property Q07A0704AC54626() As Decimal
        Get
            Return Me.q07A0704AC54626Field
        End Get
        Set
            Me.q07A0704AC54626Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54626Specified As Boolean
        Get
            Return Me.q07A0704AC54626FieldSpecified
        End Get
        Set
            Me.q07A0704AC54626FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5462-7")>
    Public Property Q07A0704AC54627() As Decimal
        Get
            ' Final Decimal of group C5462.
            Return Me.q07A0704AC54627Field
        End Get
        Set
            Me.q07A0704AC54627Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54627Specified As Boolean
        Get
            Return Me.q07A0704AC54627FieldSpecified
        End Get
        Set
            Me.q07A0704AC54627FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5463-1")>
    Public Property Q07A0704AC54631() As Long
        Get
            ' Group C5463 Long, read from "Q07A-0704A-C5463-1"; text with a fractional part makes
            ' deserialization fail.
            Return Me.q07A0704AC54631Field
        End Get
        Set
            Me.q07A0704AC54631Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54631Specified As Boolean
        Get
            Return Me.q07A0704AC54631FieldSpecified
        End Get
        Set
            ' As with the other Long flags, True with an unassigned value writes "0".
            Me.q07A0704AC54631FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5463-2")>
    Public Property Q07A0704AC54632() As Decimal
        Get
            Return Me.q07A0704AC54632Field
        End Get
        Set
            Me.q07A0704AC54632Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54632Specified As Boolean
        Get
            Return Me.q07A0704AC54632FieldSpecified
        End Get
        Set
            Me.q07A0704AC54632FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5463-3")>
    Public Property Q07A0704AC54633() As Decimal
        Get
            Return Me.q07A0704AC54633Field
        End Get
        Set
            Me.q07A0704AC54633Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54633Specified As Boolean
        Get
            Return Me.q07A0704AC54633FieldSpecified
        End Get
        Set
            Me.q07A0704AC54633FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5463-4")>
    Public Property Q07A0704AC54634() As Decimal
        Get
            ' Returns the stored Decimal for "Q07A-0704A-C5463-4" exactly as last assigned.
            Return Me.q07A0704AC54634Field
        End Get
        Set
            Me.q07A0704AC54634Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54634Specified As Boolean
        Get
            Return Me.q07A0704AC54634FieldSpecified
        End Get
        Set
            Me.q07A0704AC54634FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5463-5")>
    Public Property Q07A0704AC54635() As Decimal
        Get
            Return Me.q07A0704AC54635Field
        End Get
        Set
            Me.q07A0704AC54635Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54635Specified As Boolean
        Get
            Return Me.q07A0704AC54635FieldSpecified
        End Get
        Set
            ' Clearing this drops "Q07A-0704A-C5463-5" from the next serialization only; the
            ' stored number is preserved.
            Me.q07A0704AC54635FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5463-6")>
    Public Property Q07A0704AC54636() As Decimal
        Get
            Return Me.q07A0704AC54636Field
        End Get
        Set
            Me.q07A0704AC54636Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54636Specified As Boolean
        Get
            Return Me.q07A0704AC54636FieldSpecified
        End Get
        Set
            Me.q07A0704AC54636FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5463-7")>
    Public Property Q07A0704AC54637() As Decimal
        Get
            Return Me.q07A0704AC54637Field
        End Get
        Set
            Me.q07A0704AC54637Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54637Specified As Boolean
        Get
            Return Me.q07A0704AC54637FieldSpecified
        End Get
        Set
            Me.q07A0704AC54637FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5464-1")>
    Public Property Q07A0704AC54641() As Long
        Get
            ' Group C5464 begins with its Long member, mapped from "Q07A-0704A-C5464-1".
            Return Me.q07A0704AC54641Field
        End Get
        Set
            Me.q07A0704AC54641Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54641Specified As Boolean
        Get
            Return Me.q07A0704AC54641FieldSpecified
        End Get
        Set
            ' Checked by the serializer before writing Q07A0704AC54641; set by it when that
            ' element is read.
            Me.q07A0704AC54641FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5464-2")>
    Public Property Q07A0704AC54642() As Decimal
        Get
            Return Me.q07A0704AC54642Field
        End Get
        Set
            Me.q07A0704AC54642Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54642Specified As Boolean
        Get
            Return Me.q07A0704AC54642FieldSpecified
        End Get
        Set
            Me.q07A0704AC54642FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5464-3")>
    Public Property Q07A0704AC54643() As Decimal
        Get
            Return Me.q07A0704AC54643Field
        End Get
        Set
            Me.q07A0704AC54643Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54643Specified As Boolean
        Get
            Return Me.q07A0704AC54643FieldSpecified
        End Get
        Set
            Me.q07A0704AC54643FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5464-4")>
    Public Property Q07A0704AC54644() As Decimal
        Get
            ' Decimal for "Q07A-0704A-C5464-4"; scale from the XML text, such as two places in
            ' "8.00", is kept.
            Return Me.q07A0704AC54644Field
        End Get
        Set
            Me.q07A0704AC54644Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54644Specified As Boolean
        Get
            Return Me.q07A0704AC54644FieldSpecified
        End Get
        Set
            Me.q07A0704AC54644FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5464-5")>
    Public Property Q07A0704AC54645() As Decimal
        Get
            Return Me.q07A0704AC54645Field
        End Get
        Set
            Me.q07A0704AC54645Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54645Specified As Boolean
        Get
            Return Me.q07A0704AC54645FieldSpecified
        End Get
        Set
            Me.q07A0704AC54645FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5464-6")>
    Public Property Q07A0704AC54646() As Decimal
        Get
            Return Me.q07A0704AC54646Field
        End Get
        Set
            Me.q07A0704AC54646Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54646Specified As Boolean
        Get
            Return Me.q07A0704AC54646FieldSpecified
        End Get
        Set
            Me.q07A0704AC54646FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5464-7")>
    Public Property Q07A0704AC54647() As Decimal
        Get
            Return Me.q07A0704AC54647Field
        End Get
        Set
            ' Last member of group C5464; any value assigned here is serialized only while its
            ' flag below is True.
            Me.q07A0704AC54647Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54647Specified As Boolean
        Get
            Return Me.q07A0704AC54647FieldSpecified
        End Get
        Set
            Me.q07A0704AC54647FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5465-1")>
    Public Property Q07A0704AC54651() As Long
        Get
            ' Group C5465 Long, bound to "Q07A-0704A-C5465-1".
            Return Me.q07A0704AC54651Field
        End Get
        Set
            Me.q07A0704AC54651Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54651Specified As Boolean
        Get
            Return Me.q07A0704AC54651FieldSpecified
        End Get
        Set
            Me.q07A0704AC54651FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5465-2")>
    Public Property Q07A0704AC54652() As Decimal
        Get
            Return Me.q07A0704AC54652Field
        End Get
        Set
            Me.q07A0704AC54652Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54652Specified As Boolean
        Get
            Return Me.q07A0704AC54652FieldSpecified
        End Get
        Set
            ' Independent presence switch for the C5465 suffix -2 Decimal.
            Me.q07A0704AC54652FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5465-3")>
    Public Property Q07A0704AC54653() As Decimal
        Get
            Return Me.q07A0704AC54653Field
        End Get
        Set
            Me.q07A0704AC54653Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54653Specified As Boolean
        Get
            Return Me.q07A0704AC54653FieldSpecified
        End Get
        Set
            Me.q07A0704AC54653FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5465-4")>
    Public Property Q07A0704AC54654() As Decimal
        Get
            Return Me.q07A0704AC54654Field
        End Get
        Set
            Me.q07A0704AC54654Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54654Specified As Boolean
        Get
            Return Me.q07A0704AC54654FieldSpecified
        End Get
        Set
            Me.q07A0704AC54654FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5465-5")>
    Public Property Q07A0704AC54655() As Decimal
        Get
            ' Element "Q07A-0704A-C5465-5" maps here; the value is returned without rounding.
            Return Me.q07A0704AC54655Field
        End Get
        Set
            Me.q07A0704AC54655Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54655Specified As Boolean
        Get
            Return Me.q07A0704AC54655FieldSpecified
        End Get
        Set
            Me.q07A0704AC54655FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5465-6")>
    Public Property Q07A0704AC54656() As Decimal
        Get
            Return Me.q07A0704AC54656Field
        End Get
        Set
            Me.q07A0704AC54656Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54656Specified As Boolean
        Get
            Return Me.q07A0704AC54656FieldSpecified
        End Get
        Set
            Me.q07A0704AC54656FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5465-7")>
    Public Property Q07A0704AC54657() As Decimal
        Get
            ' Closes group C5465 with its suffix -7 Decimal.
            Return Me.q07A0704AC54657Field
        End Get
        Set
            Me.q07A0704AC54657Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54657Specified As Boolean
        Get
            Return Me.q07A0704AC54657FieldSpecified
        End Get
        Set
            Me.q07A0704AC54657FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5466-1")>
    Public Property Q07A0704AC54661() As Long
        Get
            ' Group C5466 starts with a Long like every other group, bound to
            ' "Q07A-0704A-C5466-1".
            Return Me.q07A0704AC54661Field
        End Get
        Set
            Me.q07A0704AC54661Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0704AC54661Specified As Boolean
        Get
            Return Me.q07A0704AC54661FieldSpecified
        End Get
        Set
            ' Stays False until set, so a new instance omits "Q07A-0704A-C5466-1" from output.
            Me.q07A0704AC54661FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5466-2")>
    Public Property Q07A0704AC54662() As Decimal
        Get
            ' Decimal bound to "Q07A-0704A-C5466-2". Like the others, it starts at 0.
            Return Me.q07A0704AC54662Field
        End Get
        Set
            ' Direct assignment with no validation; the value is kept exactly as given.
            Me.q07A0704AC54662Field = value
        End Set
    End Property

End Class
