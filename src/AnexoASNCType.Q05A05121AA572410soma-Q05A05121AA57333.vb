' Holds a set of amounts that XmlSerializer writes to and reads from XML elements, one element per
' public Decimal property, named by the string in that property's XmlElement attribute. Each
' amount is a private Decimal paired with a private Boolean, and each Boolean is reached through a
' public property named after the amount property plus Specified. XmlSerializer uses that property
' to decide whether to write the element, and sets it when it reads one. Neither property of a
' pair touches the other's field, so a caller that fills in a value sets the amount and sets its
' flag to True, in either order. No member computes, validates or cross-checks any amount: every
' getter returns its field and every setter overwrites it.
Option Strict On
Option Explicit On


Partial Public Class AnexoASNCType

    ''' <summary>
    ''' Each amount in this class is a Decimal paired with a Boolean flag. Decimal is a value type,
    ''' so an amount that was never set reads as 0 and looks the same as a reported zero. The flag
    ''' is what records whether the amount is present. On a new instance every amount is 0 and every
    ''' flag is False, so none of these elements is written until a caller sets its flag.
    ''' </summary>
    Private q05A05121AA572410somaFieldSpecified As Boolean

    ''' <summary>
    ''' This field holds only the amount. Writing through the property leaves the matching flag as
    ''' it was.
    ''' </summary>
    Private q05A05121AA572411somaField As Decimal

    ''' <summary>
    ''' Private flag behind Q05A05121AA572411somaSpecified. XmlSerializer maps only public fields
    ''' and properties, so none of these private fields is written on its own. Renaming a backing
    ''' field changes nothing in the XML. The serializer sees only the public property names and the
    ''' attribute strings.
    ''' </summary>
    Private q05A05121AA572411somaFieldSpecified As Boolean

    ''' <summary>
    ''' Amount for A5725-1. The A5725 group has fields only for items 1 to 4 plus the 11-soma item,
    ''' so the numbered amounts stop at 57254 and the next amount field jumps to 572511soma.
    ''' </summary>
    Private q05A05121AA57251Field As Decimal

    ''' <summary>
    ''' Because the flag and the amount are separate fields, switching this flag off and later on
    ''' again brings back whatever amount was stored. For example, set 250, set the flag False, then
    ''' set it True again, and 250 is written, not 0.
    ''' </summary>
    Private q05A05121AA57251FieldSpecified As Boolean

    ''' <summary>
    ''' The Field suffix keeps each backing field apart from its property. Visual Basic identifiers
    ''' ignore case, so a field named q05A05121AA57252 would clash with the property
    ''' Q05A05121AA57252. Keep the suffix when renaming.
    ''' </summary>
    Private q05A05121AA57252Field As Decimal

    Private q05A05121AA57252FieldSpecified As Boolean

    Private q05A05121AA57253Field As Decimal

    Private q05A05121AA57253FieldSpecified As Boolean

    Private q05A05121AA57254Field As Decimal

    Private q05A05121AA57254FieldSpecified As Boolean

    ''' <summary>
    ''' The soma fields are stored just like every other amount. Nothing in this class ties them to
    ''' the amounts in the same group.
    ''' </summary>
    Private q05A05121AA572511somaField As Decimal

    Private q05A05121AA572511somaFieldSpecified As Boolean

    ''' <summary>
    ''' First field of the A5726 group, which holds items 6 to 9 and 11-soma only. A5727 and A5731
    ''' have the same 6-to-9 shape, so a lookup that expects items to start at 1 finds no 57261,
    ''' 57271 or 57311 field.
    ''' </summary>
    Private q05A05121AA57266Field As Decimal

    Private q05A05121AA57266FieldSpecified As Boolean

    Private q05A05121AA57267Field As Decimal

    Private q05A05121AA57267FieldSpecified As Boolean

    Private q05A05121AA57268Field As Decimal

    Private q05A05121AA57268FieldSpecified As Boolean

    Private q05A05121AA57269Field As Decimal

    Private q05A05121AA57269FieldSpecified As Boolean

    ''' <summary>
    ''' Field order here has no effect on the XML. The output follows the order of the property
    ''' declarations further down, so moving fields alone changes nothing in the written document.
    ''' </summary>
    Private q05A05121AA572611somaField As Decimal

    Private q05A05121AA572611somaFieldSpecified As Boolean

    Private q05A05121AA57276Field As Decimal

    Private q05A05121AA57276FieldSpecified As Boolean

    Private q05A05121AA57277Field As Decimal

    Private q05A05121AA57277FieldSpecified As Boolean

    Private q05A05121AA57278Field As Decimal

    Private q05A05121AA57278FieldSpecified As Boolean

    Private q05A05121AA57279Field As Decimal

    Private q05A05121AA57279FieldSpecified As Boolean

    Private q05A05121AA572711somaField As Decimal

    Private q05A05121AA572711somaFieldSpecified As Boolean

    ''' <summary>
    ''' A5728 and A5729 each carry items 1 to 4 and 6 to 9 with no item 5, so 57284 is followed
    ''' directly by 57286. Code that walks these amounts by item number has to skip 5 in these two
    ''' groups.
    ''' </summary>
    Private q05A05121AA57281Field As Decimal

    Private q05A05121AA57281FieldSpecified As Boolean

    Private q05A05121AA57282Field As Decimal

    Private q05A05121AA57282FieldSpecified As Boolean

    Private q05A05121AA57283Field As Decimal

    Private q05A05121AA57283FieldSpecified As Boolean

    Private q05A05121AA57284Field As Decimal

    Private q05A05121AA57284FieldSpecified As Boolean

    ''' <summary>
    ''' A5728-6, the first amount after the gap at item 5. Its name ends in 6 like A5726-6 and
    ''' A5727-6, and the three differ only in the group digits 26, 27 and 28.
    ''' </summary>
    Private q05A05121AA57286Field As Decimal

    Private q05A05121AA57286FieldSpecified As Boolean

    Private q05A05121AA57287Field As Decimal

    Private q05A05121AA57287FieldSpecified As Boolean

    Private q05A05121AA57288Field As Decimal

    Private q05A05121AA57288FieldSpecified As Boolean

    Private q05A05121AA57289Field As Decimal

    Private q05A05121AA57289FieldSpecified As Boolean

    Private q05A05121AA572811somaField As Decimal

    Private q05A05121AA572811somaFieldSpecified As Boolean

    ''' <summary>
    ''' A5729 repeats the A5728 layout item for item: 1 to 4, 6 to 9, then 11-soma, with 29 in place
    ''' of 28 in every field, property and attribute name.
    ''' </summary>
    Private q05A05121AA57291Field As Decimal

    Private q05A05121AA57291FieldSpecified As Boolean

    Private q05A05121AA57292Field As Decimal

    Private q05A05121AA57292FieldSpecified As Boolean

    Private q05A05121AA57293Field As Decimal

    Private q05A05121AA57293FieldSpecified As Boolean

    Private q05A05121AA57294Field As Decimal

    Private q05A05121AA57294FieldSpecified As Boolean

    Private q05A05121AA57296Field As Decimal

    Private q05A05121AA57296FieldSpecified As Boolean

    Private q05A05121AA57297Field As Decimal

    Private q05A05121AA57297FieldSpecified As Boolean

    Private q05A05121AA57298Field As Decimal

    Private q05A05121AA57298FieldSpecified As Boolean

    Private q05A05121AA57299Field As Decimal

    Private q05A05121AA57299FieldSpecified As Boolean

    Private q05A05121AA572911somaField As Decimal

    Private q05A05121AA572911somaFieldSpecified As Boolean

    ''' <summary>
    ''' Start of the A5730 group, which has every item from 1 to 10 before its 11-soma item. A5730
    ''' and A5732 are the only groups here with an item 10, and so the only ones where a two-digit
    ''' item number sits beside one-digit ones in plain property names.
    ''' </summary>
    Private q05A05121AA57301Field As Decimal

    Private q05A05121AA57301FieldSpecified As Boolean

    Private q05A05121AA57302Field As Decimal

    Private q05A05121AA57302FieldSpecified As Boolean

    Private q05A05121AA57303Field As Decimal

    Private q05A05121AA57303FieldSpecified As Boolean

    Private q05A05121AA57304Field As Decimal

    Private q05A05121AA57304FieldSpecified As Boolean

    Private q05A05121AA57305Field As Decimal

    Private q05A05121AA57305FieldSpecified As Boolean

    Private q05A05121AA57306Field As Decimal

    Private q05A05121AA57306FieldSpecified As Boolean

    Private q05A05121AA57307Field As Decimal

    Private q05A05121AA57307FieldSpecified As Boolean

    Private q05A05121AA57308Field As Decimal

    Private q05A05121AA57308FieldSpecified As Boolean

    Private q05A05121AA57309Field As Decimal

    Private q05A05121AA57309FieldSpecified As Boolean

    ''' <summary>
    ''' Backing field for element A5730-10. Its name is one character longer than the field for
    ''' A5730-1.
    ''' </summary>
    Private q05A05121AA573010Field As Decimal

    Private q05A05121AA573010FieldSpecified As Boolean

    ''' <summary>
    ''' Backing field for element A5730-11-soma, not for A5730-1. See the note on the matching
    ''' property.
    ''' </summary>
    Private q05A05121AA573011somaField As Decimal

    Private q05A05121AA573011somaFieldSpecified As Boolean

    ''' <summary>
    ''' A5731 returns to the 6-to-9 shape. 57316 is group 5731 followed by item 6. The digits after
    ''' AA carry nothing that marks where the group ends and the item begins.
    ''' </summary>
    Private q05A05121AA57316Field As Decimal

    Private q05A05121AA57316FieldSpecified As Boolean

    Private q05A05121AA57317Field As Decimal

    Private q05A05121AA57317FieldSpecified As Boolean

    Private q05A05121AA57318Field As Decimal

    Private q05A05121AA57318FieldSpecified As Boolean

    Private q05A05121AA57319Field As Decimal

    Private q05A05121AA57319FieldSpecified As Boolean

    Private q05A05121AA573111somaField As Decimal

    Private q05A05121AA573111somaFieldSpecified As Boolean

    ''' <summary>
    ''' A5732 has the same layout as A5730: items 1 to 10, then 11-soma. It has the same lookalike
    ''' names too, for example 57321, 573210 and 573211soma, which are three different elements.
    ''' </summary>
    Private q05A05121AA57321Field As Decimal

    Private q05A05121AA57321FieldSpecified As Boolean

    Private q05A05121AA57322Field As Decimal

    Private q05A05121AA57322FieldSpecified As Boolean

    Private q05A05121AA57323Field As Decimal

    Private q05A05121AA57323FieldSpecified As Boolean

    Private q05A05121AA57324Field As Decimal

    Private q05A05121AA57324FieldSpecified As Boolean

    Private q05A05121AA57325Field As Decimal

    Private q05A05121AA57325FieldSpecified As Boolean

    Private q05A05121AA57326Field As Decimal

    Private q05A05121AA57326FieldSpecified As Boolean

    Private q05A05121AA57327Field As Decimal

    Private q05A05121AA57327FieldSpecified As Boolean

    Private q05A05121AA57328Field As Decimal

    Private q05A05121AA57328FieldSpecified As Boolean

    Private q05A05121AA57329Field As Decimal

    Private q05A05121AA57329FieldSpecified As Boolean

    ''' <summary>
    ''' Backing field for element A5732-10. It is kept apart from the field for A5732-1 by a
    ''' trailing 0 only.
    ''' </summary>
    Private q05A05121AA573210Field As Decimal

    Private q05A05121AA573210FieldSpecified As Boolean

    Private q05A05121AA573211somaField As Decimal

    Private q05A05121AA573211somaFieldSpecified As Boolean

    ''' <summary>
    ''' A5733 has only items 1 to 3. Unlike every other group here, it has no 11-soma field.
    ''' </summary>
    Private q05A05121AA57331Field As Decimal

    Private q05A05121AA57331FieldSpecified As Boolean

    Private q05A05121AA57332Field As Decimal

    Private q05A05121AA57332FieldSpecified As Boolean

    Private q05A05121AA57333Field As Decimal

    Private q05A05121AA57333FieldSpecified As Boolean

    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML. XmlSerializer still uses it by name: a public
    ''' Boolean named after a serialized member plus "Specified" decides whether that member's
    ''' element is written, and it is set to True when the element is read. If either name is
    ''' changed so the two no longer match, the pairing is lost and the element is written on every
    ''' save, zeros included.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA572410somaSpecified() As Boolean
        Get
            ' After deserializing, this is True only if the element appeared in the XML that was
            ' read. On a new instance it is False.
            Return Me.q05A05121AA572410somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The setter only stores the flag. It does not check or change any amount.
            Me.q05A05121AA572410somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The attribute string, not the property name, is the element name in the filed XML, and it
    ''' must match the schema exactly, including hyphens and case. The property name is that string
    ''' with the hyphens removed, so "A5724-11-soma" becomes 572411soma. The name cannot be reliably
    ''' turned back into the element, so use the attribute to find which element a property writes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5724-11-soma")> _
    Public Property Q05A05121AA572411soma() As Decimal
        Get
            ' This returns 0 both when the element was missing from the XML that was read and when
            ' nothing was ever assigned. Check Q05A05121AA572411somaSpecified first to tell "not
            ' reported" apart from a reported zero.
            Return Me.q05A05121AA572411somaField
        End Get
        Set(ByVal value As Decimal)
            ' Setting the amount does not set Q05A05121AA572411somaSpecified. For example,
            ' assigning 1500.25 while the flag stays False writes no element at all, so callers
            ' must set both.
            Me.q05A05121AA572411somaField = value
        End Set
    End Property

    ''' <summary>
    ''' This property decides whether A5724-11-soma is written. A caller that copies one instance
    ''' into another property by property must copy both the amount and this flag. Otherwise the
    ''' copy keeps the amount but writes no element for it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA572411somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA572411somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA572411somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Elements are written in the order these properties are declared. Moving a property moves its
    ''' element in the output, which matters if the schema fixes the element order. XmlSerializer
    ''' writes and reads Decimal in invariant form, with "." as the separator whatever the thread
    ''' culture, so 1234.5 is written as 1234.5. On reading, text that is not a valid decimal, or a
    ''' value outside the Decimal range, makes Deserialize throw InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5725-1")> _
    Public Property Q05A05121AA57251() As Decimal
        Get
            ' Reads and writes here are plain field accesses with no lock. Decimal is a 16-byte
            ' value, and its reads and writes are not atomic. An instance shared across threads
            ' therefore needs outside synchronization, or a reader may see a half-written amount.
            Return Me.q05A05121AA57251Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter accepts any Decimal, including negative values and values with many
            ' decimal places. Any range or rounding rules of the schema are not enforced here.
            Me.q05A05121AA57251Field = value
        End Set
    End Property

    ''' <summary>
    ''' With the flag True and the amount 0, the element is written with the value 0. With the flag
    ''' False it is left out. Setting the flag to False does not clear the field, but after a write
    ''' and read back the amount is 0 and the flag is False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57251Specified() As Boolean
        Get
            Return Me.q05A05121AA57251FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57251FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5725-2. Example: the amount 200.50D with the flag True produces an element named by this
    ''' attribute with the text 200.50. Decimal keeps its scale, and XmlSerializer writes it in
    ''' invariant form without trimming trailing zeros.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5725-2")> _
    Public Property Q05A05121AA57252() As Decimal
        Get
            Return Me.q05A05121AA57252Field
        End Get
        Set(ByVal value As Decimal)
            ' Because Decimal keeps its scale, 200.5D and 200.50D are equal under = but are
            ' written as 200.5 and 200.50. A round trip through XML keeps whichever form was
            ' written, since reading 200.50 stores a value with two decimal places.
            Me.q05A05121AA57252Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57252Specified() As Boolean
        Get
            Return Me.q05A05121AA57252FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57252FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5725-3. Decimal arithmetic is exact in base ten: 0.1D + 0.2D gives exactly 0.3. Amounts
    ''' added up with Decimal before being stored here do not drift the way Double sums can.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5725-3")> _
    Public Property Q05A05121AA57253() As Decimal
        Get
            Return Me.q05A05121AA57253Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning Nothing to a Decimal in Visual Basic stores 0. It does not clear the flag,
            ' so the element is still written, with 0. Only setting the flag to False leaves the
            ' element out.
            Me.q05A05121AA57253Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57253Specified() As Boolean
        Get
            Return Me.q05A05121AA57253FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57253FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5725-4. In a calling file with Option Strict On, a Double cannot be assigned here without
    ''' CDec or another explicit conversion, because Double to Decimal is a narrowing conversion.
    ''' Integer and Long values convert implicitly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5725-4")> _
    Public Property Q05A05121AA57254() As Decimal
        Get
            Return Me.q05A05121AA57254Field
        End Get
        Set(ByVal value As Decimal)
            ' The scale of a product adds up, and it carries into the XML text. For example, 0.50D
            ' * 2.00D stores 1.0000 and is written as 1.0000, while 1.10D * 2 stores 2.20.
            Me.q05A05121AA57254Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57254Specified() As Boolean
        Get
            Return Me.q05A05121AA57254FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57254FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This soma amount is stored exactly as given. This class does not compute it from the other
    ''' A5725 amounts, and it is not updated when those amounts change, so callers must keep it
    ''' consistent themselves.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5725-11-soma")> _
    Public Property Q05A05121AA572511soma() As Decimal
        Get
            ' Example: with A5725-1 to A5725-4 set to 100, 200, 300 and 400, this getter still
            ' returns whatever was last assigned to this property, because no member reads the
            ' four item fields.
            Return Me.q05A05121AA572511somaField
        End Get
        Set(ByVal value As Decimal)
            ' Assigning a new soma amount also leaves Q05A05121AA572511somaSpecified unchanged. A
            ' recalculated total still needs its flag set to True before it is written.
            Me.q05A05121AA572511somaField = value
        End Set
    End Property

    ''' <summary>
    ''' The soma element depends on this flag alone. Setting every A5725 item flag True does not
    ''' turn it on. Setting it True while every item flag is False writes the soma element by
    ''' itself.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA572511somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA572511somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA572511somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The line numbers inside each group come from the schema element names and start wherever the
    ''' schema starts them, here at 6. Property names follow the element, not a running count.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5726-6")> _
    Public Property Q05A05121AA57266() As Decimal
        Get
            ' When reading, an element that is present but empty has no decimal text, so
            ' Deserialize fails with InvalidOperationException instead of leaving 0. Only a
            ' missing element gives the state where the amount is 0 and the flag is False.
            Return Me.q05A05121AA57266Field
        End Get
        Set(ByVal value As Decimal)
            ' A compound assignment such as x.Q05A05121AA57266 += 10D runs the getter and then
            ' this setter. It adds 10 to the stored amount, 0 if nothing was assigned, and leaves
            ' the flag as it was.
            Me.q05A05121AA57266Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57266Specified() As Boolean
        Get
            Return Me.q05A05121AA57266FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57266FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Attribute strings are also matched exactly when reading. An input element spelled in another
    ''' case or without the hyphens, such as Q05A05121AA57267, does not match this property.
    ''' XmlSerializer treats it as unknown, so this amount stays 0 and its flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5726-7")> _
    Public Property Q05A05121AA57267() As Decimal
        Get
            Return Me.q05A05121AA57267Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57267Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore removes this flag from the mapping, so an input element named
    ''' Q05A05121AA57267Specified would not set it. The flag becomes True only when the A5726-7
    ''' element itself is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57267Specified() As Boolean
        Get
            Return Me.q05A05121AA57267FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57267FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5726-8")> _
    Public Property Q05A05121AA57268() As Decimal
        Get
            Return Me.q05A05121AA57268Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57268Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57268Specified() As Boolean
        Get
            Return Me.q05A05121AA57268FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57268FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing rounds a stored amount. A value such as 100D / 3D keeps about 28 significant digits
    ''' of 33.333… and all of them are written to the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5726-9")> _
    Public Property Q05A05121AA57269() As Decimal
        Get
            Return Me.q05A05121AA57269Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57269Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57269Specified() As Boolean
        Get
            Return Me.q05A05121AA57269FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57269FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This soma amount is kept the same way as the others in this class. It is a plain stored
    ''' value with its own flag and is not checked against A5726-6 to A5726-9.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5726-11-soma")> _
    Public Property Q05A05121AA572611soma() As Decimal
        Get
            ' Like the other soma getters, this one returns the stored field. After reading a
            ' document whose A5726-11-soma disagrees with A5726-6 to A5726-9, both the soma and
            ' the items come back exactly as the document had them.
            Return Me.q05A05121AA572611somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA572611somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA572611somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA572611somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA572611somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A5727 properties have the same shape as the A5726 block, with 27 in place of 26. When
    ''' editing either block, change the attribute string, the property names and both backing
    ''' fields together. A leftover 26 still compiles and writes into another element's field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5727-6")> _
    Public Property Q05A05121AA57276() As Decimal
        Get
            Return Me.q05A05121AA57276Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57276Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57276Specified() As Boolean
        Get
            Return Me.q05A05121AA57276FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57276FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Example: reading a document that has A5727-7 with the text 42.10 but no A5727-6 leaves
    ''' Q05A05121AA57276 at 0 with its flag False. This property then returns 42.10 and its flag is
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5727-7")> _
    Public Property Q05A05121AA57277() As Decimal
        Get
            Return Me.q05A05121AA57277Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57277Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57277Specified() As Boolean
        Get
            Return Me.q05A05121AA57277FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57277FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5727-8")> _
    Public Property Q05A05121AA57278() As Decimal
        Get
            Return Me.q05A05121AA57278Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57278Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57278Specified() As Boolean
        Get
            Return Me.q05A05121AA57278FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57278FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5727-9")> _
    Public Property Q05A05121AA57279() As Decimal
        Get
            Return Me.q05A05121AA57279Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57279Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57279Specified() As Boolean
        Get
            Return Me.q05A05121AA57279FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57279FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5727-11-soma")> _
    Public Property Q05A05121AA572711soma() As Decimal
        Get
            Return Me.q05A05121AA572711somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA572711somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA572711somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA572711somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA572711somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' When a caller converts text before assigning here, CDec on a String uses the current
    ''' culture. Under a culture with a comma as decimal separator, "1,5" gives 1.5. The XML written
    ''' from the stored Decimal is invariant whatever the culture.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5728-1")> _
    Public Property Q05A05121AA57281() As Decimal
        Get
            Return Me.q05A05121AA57281Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57281Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57281Specified() As Boolean
        Get
            Return Me.q05A05121AA57281FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57281FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5728-2")> _
    Public Property Q05A05121AA57282() As Decimal
        Get
            Return Me.q05A05121AA57282Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57282Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57282Specified() As Boolean
        Get
            Return Me.q05A05121AA57282FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57282FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5728-3")> _
    Public Property Q05A05121AA57283() As Decimal
        Get
            Return Me.q05A05121AA57283Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57283Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57283Specified() As Boolean
        Get
            Return Me.q05A05121AA57283FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57283FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing here rounds, so any rounding happens before assignment. Math.Round with no mode
    ''' rounds halves to even: Math.Round(2.345D, 2) gives 2.34 and Math.Round(2.355D, 2) gives
    ''' 2.36.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5728-4")> _
    Public Property Q05A05121AA57284() As Decimal
        Get
            Return Me.q05A05121AA57284Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57284Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57284Specified() As Boolean
        Get
            Return Me.q05A05121AA57284FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57284FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5728-6 is written directly after A5728-4, since no property exists for item 5. When
    ''' reading, an A5728-5 element matches no property here and is treated as unknown, so its value
    ''' is not kept.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5728-6")> _
    Public Property Q05A05121AA57286() As Decimal
        Get
            Return Me.q05A05121AA57286Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57286Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57286Specified() As Boolean
        Get
            Return Me.q05A05121AA57286FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57286FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5728-7")> _
    Public Property Q05A05121AA57287() As Decimal
        Get
            Return Me.q05A05121AA57287Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57287Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57287Specified() As Boolean
        Get
            Return Me.q05A05121AA57287FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57287FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5728-8")> _
    Public Property Q05A05121AA57288() As Decimal
        Get
            Return Me.q05A05121AA57288Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57288Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57288Specified() As Boolean
        Get
            Return Me.q05A05121AA57288FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57288FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5728-9")> _
    Public Property Q05A05121AA57289() As Decimal
        Get
            Return Me.q05A05121AA57289Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57289Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57289Specified() As Boolean
        Get
            Return Me.q05A05121AA57289FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57289FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A caller that sets this value from the eight A5728 items decides for itself how to treat
    ''' items whose flag is False. Their stored amounts may be nonzero, because turning a flag off
    ''' does not clear its amount.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5728-11-soma")> _
    Public Property Q05A05121AA572811soma() As Decimal
        Get
            Return Me.q05A05121AA572811somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA572811somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA572811somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA572811somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA572811somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No group-level flag exists. To know whether any A5729 item was reported, a caller tests each
    ''' of the eight item flags itself, and the soma flag says nothing about them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5729-1")> _
    Public Property Q05A05121AA57291() As Decimal
        Get
            Return Me.q05A05121AA57291Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57291Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57291Specified() As Boolean
        Get
            Return Me.q05A05121AA57291FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57291FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5729-2")> _
    Public Property Q05A05121AA57292() As Decimal
        Get
            Return Me.q05A05121AA57292Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57292Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57292Specified() As Boolean
        Get
            Return Me.q05A05121AA57292FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57292FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5729-3")> _
    Public Property Q05A05121AA57293() As Decimal
        Get
            Return Me.q05A05121AA57293Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57293Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57293Specified() As Boolean
        Get
            Return Me.q05A05121AA57293FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57293FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5729-4")> _
    Public Property Q05A05121AA57294() As Decimal
        Get
            Return Me.q05A05121AA57294Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57294Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57294Specified() As Boolean
        Get
            Return Me.q05A05121AA57294FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57294FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5729-6")> _
    Public Property Q05A05121AA57296() As Decimal
        Get
            Return Me.q05A05121AA57296Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57296Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57296Specified() As Boolean
        Get
            Return Me.q05A05121AA57296FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57296FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5729-7")> _
    Public Property Q05A05121AA57297() As Decimal
        Get
            Return Me.q05A05121AA57297Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57297Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57297Specified() As Boolean
        Get
            Return Me.q05A05121AA57297FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57297FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5729-8")> _
    Public Property Q05A05121AA57298() As Decimal
        Get
            Return Me.q05A05121AA57298Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57298Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57298Specified() As Boolean
        Get
            Return Me.q05A05121AA57298FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57298FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5729-9")> _
    Public Property Q05A05121AA57299() As Decimal
        Get
            Return Me.q05A05121AA57299Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57299Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57299Specified() As Boolean
        Get
            Return Me.q05A05121AA57299FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57299FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5729-11-soma")> _
    Public Property Q05A05121AA572911soma() As Decimal
        Get
            Return Me.q05A05121AA572911somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA572911somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA572911somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA572911somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA572911somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First of the ten A5730 items. Sorted as plain strings, Q05A05121AA573010 and
    ''' Q05A05121AA573011soma fall between Q05A05121AA57301 and Q05A05121AA57302. A member list
    ''' sorted by name therefore shows items 1, 10 and 11-soma together before item 2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5730-1")> _
    Public Property Q05A05121AA57301() As Decimal
        Get
            Return Me.q05A05121AA57301Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57301Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57301Specified() As Boolean
        Get
            Return Me.q05A05121AA57301FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57301FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5730-2")> _
    Public Property Q05A05121AA57302() As Decimal
        Get
            Return Me.q05A05121AA57302Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57302Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57302Specified() As Boolean
        Get
            Return Me.q05A05121AA57302FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57302FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5730-3")> _
    Public Property Q05A05121AA57303() As Decimal
        Get
            Return Me.q05A05121AA57303Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57303Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57303Specified() As Boolean
        Get
            Return Me.q05A05121AA57303FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57303FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5730-4")> _
    Public Property Q05A05121AA57304() As Decimal
        Get
            Return Me.q05A05121AA57304Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57304Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57304Specified() As Boolean
        Get
            Return Me.q05A05121AA57304FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57304FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5730 has an item 5, unlike A5728 and A5729. Code that treats item 5 as absent in every
    ''' group would miss this property and Q05A05121AA57325 in A5732.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5730-5")> _
    Public Property Q05A05121AA57305() As Decimal
        Get
            Return Me.q05A05121AA57305Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57305Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57305Specified() As Boolean
        Get
            Return Me.q05A05121AA57305FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57305FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5730-6")> _
    Public Property Q05A05121AA57306() As Decimal
        Get
            Return Me.q05A05121AA57306Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57306Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57306Specified() As Boolean
        Get
            Return Me.q05A05121AA57306FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57306FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5730-7")> _
    Public Property Q05A05121AA57307() As Decimal
        Get
            Return Me.q05A05121AA57307Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57307Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57307Specified() As Boolean
        Get
            Return Me.q05A05121AA57307FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57307FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5730-8")> _
    Public Property Q05A05121AA57308() As Decimal
        Get
            Return Me.q05A05121AA57308Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57308Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57308Specified() As Boolean
        Get
            Return Me.q05A05121AA57308FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57308FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5730-9")> _
    Public Property Q05A05121AA57309() As Decimal
        Get
            Return Me.q05A05121AA57309Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57309Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57309Specified() As Boolean
        Get
            Return Me.q05A05121AA57309FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57309FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is element A5730-10. With the hyphen dropped its name differs from Q05A05121AA57301
    ''' (element A5730-1) only by a trailing 0. Mixing the two up still compiles and puts the amount
    ''' in the wrong box.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5730-10")> _
    Public Property Q05A05121AA573010() As Decimal
        Get
            Return Me.q05A05121AA573010Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA573010Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA573010Specified() As Boolean
        Get
            Return Me.q05A05121AA573010FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA573010FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' 573011soma is element A5730-11-soma. It is not a variant of A5730-1 or A5730-10, although
    ''' all three names begin with 57301.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5730-11-soma")> _
    Public Property Q05A05121AA573011soma() As Decimal
        Get
            Return Me.q05A05121AA573011somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA573011somaField = value
        End Set
    End Property

    ''' <summary>
    ''' The soma flag follows the same rule as every other flag: it is False until set or read, and
    ''' while it is False the total is left out of the XML even if it is nonzero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA573011somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA573011somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA573011somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5731 has no items 1 to 5 or 10, so no A5731-1 property exists to be confused with this one
    ''' or with Q05A05121AA573111soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5731-6")> _
    Public Property Q05A05121AA57316() As Decimal
        Get
            Return Me.q05A05121AA57316Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57316Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57316Specified() As Boolean
        Get
            Return Me.q05A05121AA57316FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57316FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5731-7")> _
    Public Property Q05A05121AA57317() As Decimal
        Get
            Return Me.q05A05121AA57317Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57317Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57317Specified() As Boolean
        Get
            Return Me.q05A05121AA57317FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57317FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5731-8")> _
    Public Property Q05A05121AA57318() As Decimal
        Get
            Return Me.q05A05121AA57318Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57318Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57318Specified() As Boolean
        Get
            Return Me.q05A05121AA57318FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57318FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5731-9")> _
    Public Property Q05A05121AA57319() As Decimal
        Get
            Return Me.q05A05121AA57319Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57319Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57319Specified() As Boolean
        Get
            Return Me.q05A05121AA57319FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57319FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05A05121AA573111soma has three 1s in a row, group 5731 followed by item 11. It is easy to
    ''' misread as A5731-1, which has no property here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5731-11-soma")> _
    Public Property Q05A05121AA573111soma() As Decimal
        Get
            Return Me.q05A05121AA573111somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA573111somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA573111somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA573111somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA573111somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5732-1")> _
    Public Property Q05A05121AA57321() As Decimal
        Get
            Return Me.q05A05121AA57321Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57321Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57321Specified() As Boolean
        Get
            Return Me.q05A05121AA57321FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57321FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5732-2")> _
    Public Property Q05A05121AA57322() As Decimal
        Get
            Return Me.q05A05121AA57322Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57322Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57322Specified() As Boolean
        Get
            Return Me.q05A05121AA57322FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57322FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5732-3")> _
    Public Property Q05A05121AA57323() As Decimal
        Get
            Return Me.q05A05121AA57323Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57323Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57323Specified() As Boolean
        Get
            Return Me.q05A05121AA57323FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57323FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5732-4")> _
    Public Property Q05A05121AA57324() As Decimal
        Get
            Return Me.q05A05121AA57324Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57324Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57324Specified() As Boolean
        Get
            Return Me.q05A05121AA57324FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57324FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5732-5")> _
    Public Property Q05A05121AA57325() As Decimal
        Get
            Return Me.q05A05121AA57325Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57325Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57325Specified() As Boolean
        Get
            Return Me.q05A05121AA57325FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57325FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5732-6")> _
    Public Property Q05A05121AA57326() As Decimal
        Get
            Return Me.q05A05121AA57326Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57326Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57326Specified() As Boolean
        Get
            Return Me.q05A05121AA57326FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57326FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5732-7")> _
    Public Property Q05A05121AA57327() As Decimal
        Get
            Return Me.q05A05121AA57327Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57327Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57327Specified() As Boolean
        Get
            Return Me.q05A05121AA57327FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57327FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5732-8")> _
    Public Property Q05A05121AA57328() As Decimal
        Get
            Return Me.q05A05121AA57328Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57328Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57328Specified() As Boolean
        Get
            Return Me.q05A05121AA57328FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57328FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5732-9")> _
    Public Property Q05A05121AA57329() As Decimal
        Get
            Return Me.q05A05121AA57329Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57329Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57329Specified() As Boolean
        Get
            Return Me.q05A05121AA57329FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57329FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' As in the A5730 group, A5732-10 becomes 573210 and differs from Q05A05121AA57321 (A5732-1)
    ''' only by a trailing 0. Check the attribute before using either one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5732-10")> _
    Public Property Q05A05121AA573210() As Decimal
        Get
            Return Me.q05A05121AA573210Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA573210Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA573210Specified() As Boolean
        Get
            Return Me.q05A05121AA573210FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA573210FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5732-11-soma")> _
    Public Property Q05A05121AA573211soma() As Decimal
        Get
            Return Me.q05A05121AA573211somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA573211somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA573211somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA573211somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA573211somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A5733 amounts have the same pairing as the rest. The element is written only when the
    ''' flag below is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5733-1")> _
    Public Property Q05A05121AA57331() As Decimal
        Get
            Return Me.q05A05121AA57331Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57331Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57331Specified() As Boolean
        Get
            Return Me.q05A05121AA57331FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57331FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5733-2 and A5733-3 are written only after every A5732 element, since they are declared
    ''' last. With every flag False, none of the elements of these properties is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5733-2")> _
    Public Property Q05A05121AA57332() As Decimal
        Get
            Return Me.q05A05121AA57332Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57332Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57332Specified() As Boolean
        Get
            Return Me.q05A05121AA57332FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57332FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5733-3 is last in declaration order, and so last in the written output. A property added
    ''' for a later element must be declared below this pair to keep that position.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5733-3")> _
    Public Property Q05A05121AA57333() As Decimal
        Get
            Return Me.q05A05121AA57333Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57333Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05121AA57333Specified() As Boolean
        Get
            Return Me.q05A05121AA57333FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The last flag in this class. The earlier rules about defaults, reading and leaving
            ' elements out apply here unchanged.
            Me.q05A05121AA57333FieldSpecified = value
        End Set
    End Property

End Class
