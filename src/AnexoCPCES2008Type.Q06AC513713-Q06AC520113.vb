' Maps a block of hyphenated XML elements onto properties of the partial class AnexoCPCES2008Type
' so that XmlSerializer can read and write them. Items ending in -1-1, -1-2 or -1-3 hold Short
' values, and items ending in -2, -3 or -4 hold Decimal values. Each value property is paired with
' a Boolean property of the same name plus Specified, which XmlSerializer uses to decide whether
' the element is present. Every accessor only reads or writes a field of Me, with no checks or
' conversions, so the types and the flags alone settle ranges and presence. A caller building
' output must set both the value and its flag; after reading, the flag shows whether the element
' appeared.
Imports System.Xml
Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type
    
    ''' <summary>
    ''' The element name contains hyphens, which a VB identifier cannot hold, so this attribute
    ''' binds the property to "Q06A-C5137-1-3" by dropping the hyphens from the name. Renaming the
    ''' property leaves the XML unchanged, but editing the string changes the element that is read
    ''' and written. If the string no longer matches the input, XmlSerializer treats that element as
    ''' unknown and skips it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5137-1-3")>  _
    Public Property Q06AC513713() As Short
        Get
            ' The getter returns the stored Short as it is. When the element was absent from the
            ' input, this is whatever the field already held, which is 0 on a freshly constructed
            ' instance.
            Return Me.q06AC513713Field
        End Get
        Set
            ' Assigning a value does not touch Q06AC513713Specified. For example, setting this
            ' property to 12 while the flag stays False leaves the element out of the serialized
            ' output, even though the getter now returns 12.
            Me.q06AC513713Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still pairs the flag with
    ''' Q06AC513713 by the Specified suffix. When writing, it emits the element only if this flag is
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC513713Specified() As Boolean
        Get
            ' During deserialization XmlSerializer sets this flag to True when it reads the
            ' element. A value of 0 with the flag True therefore means an explicit 0 in the input,
            ' while 0 with the flag False means the element was missing.
            Return Me.q06AC513713FieldSpecified
        End Get
        Set
            ' Setting the flag to False hides the element on output without clearing the value, so
            ' a later True brings back the old number unchanged.
            Me.q06AC513713FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal text is parsed with XML Schema rules, not the current culture. For example,
    ''' "1500.25" reads as 1500.25, while "1500,25" makes deserialization throw.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5137-2")>  _
    Public Property Q06AC51372() As Decimal
        Get
            ' Decimal is a value type, so the caller receives its own copy, and changing that copy
            ' does not alter the stored field.
            Return Me.q06AC51372Field
        End Get
        Set
            ' The setter accepts any Decimal, negatives included. Assigning -3.5 with the flag
            ' True writes "-3.5" into Q06A-C5137-2.
            Me.q06AC51372Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This flag belongs only to Q06AC51372. Each element in this block has its own flag, so
    ''' setting one never marks a neighbouring element as present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51372Specified() As Boolean
        Get
            Return Me.q06AC51372FieldSpecified
        End Get
        Set
            Me.q06AC51372FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This element follows the same Decimal pattern as -2. The C5137 group here starts at -1-3, so
    ''' it holds one Short item and three Decimal items.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5137-3")>  _
    Public Property Q06AC51373() As Decimal
        Get
            Return Me.q06AC51373Field
        End Get
        Set
            ' The stored value is written through without rounding. A Decimal keeps up to 28 or 29
            ' significant digits, so 123456789.0123 survives a write and read cycle.
            Me.q06AC51373Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' For a new instance this flag starts False, so the element is omitted on output until a
    ''' caller or the deserializer sets it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51373Specified() As Boolean
        Get
            Return Me.q06AC51373FieldSpecified
        End Get
        Set
            Me.q06AC51373FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last Decimal item of C5137. The hyphens are dropped to form the name:
    ''' "Q06A-C5137-4" becomes Q06AC51374.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5137-4")>  _
    Public Property Q06AC51374() As Decimal
        Get
            Return Me.q06AC51374Field
        End Get
        Set
            Me.q06AC51374Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Leaving this False while Q06AC51374 holds 0 writes nothing for the element. Setting it True
    ''' writes "0".
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51374Specified() As Boolean
        Get
            Return Me.q06AC51374FieldSpecified
        End Get
        Set
            Me.q06AC51374FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' From here on, groups C5138 through C5148 each repeat a full set of six elements: three Short
    ''' items, -1-1, -1-2 and -1-3, followed by three Decimal items, -2, -3 and -4, each with its
    ''' own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5138-1-1")>  _
    Public Property Q06AC513811() As Short
        Get
            Return Me.q06AC513811Field
        End Get
        Set
            ' Short covers -32768 to 32767. Assigning an Integer such as 40000 here needs a
            ' conversion to Short, and that conversion throws OverflowException before the setter
            ' runs.
            Me.q06AC513811Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' When the element is read, the value and the flag are both set, so after deserialization this
    ''' flag is True exactly when Q06A-C5138-1-1 was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC513811Specified() As Boolean
        Get
            Return Me.q06AC513811FieldSpecified
        End Get
        Set
            Me.q06AC513811FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Input text outside the Short range, such as "70000" in this element, makes XmlSerializer
    ''' throw while reading. The value is not clamped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5138-1-2")>  _
    Public Property Q06AC513812() As Short
        Get
            Return Me.q06AC513812Field
        End Get
        Set
            Me.q06AC513812Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The pattern repeats for this flag: XmlIgnore hides it from the XML, and its name ties it to
    ''' Q06AC513812.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC513812Specified() As Boolean
        Get
            Return Me.q06AC513812FieldSpecified
        End Get
        Set
            Me.q06AC513812FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The third Short item of C5138 maps "Q06A-C5138-1-3" to Q06AC513813. The name comes from
    ''' removing the hyphens, not from reordering the parts.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5138-1-3")>  _
    Public Property Q06AC513813() As Short
        Get
            Return Me.q06AC513813Field
        End Get
        Set
            Me.q06AC513813Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC513813Specified() As Boolean
        Get
            Return Me.q06AC513813FieldSpecified
        End Get
        Set
            Me.q06AC513813FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the first Decimal item of C5138. Its name is shorter than the Short names because
    ''' the source element has one numeric suffix fewer: "Q06A-C5138-2" maps to Q06AC51382.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5138-2")>  _
    Public Property Q06AC51382() As Decimal
        Get
            Return Me.q06AC51382Field
        End Get
        Set
            ' The value is stored directly in the field. Nothing here checks the value against the
            ' other items of the group.
            Me.q06AC51382Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51382Specified() As Boolean
        Get
            Return Me.q06AC51382FieldSpecified
        End Get
        Set
            Me.q06AC51382FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This element behaves like the other Decimal items. Its presence on output depends only on
    ''' Q06AC51383Specified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5138-3")>  _
    Public Property Q06AC51383() As Decimal
        Get
            Return Me.q06AC51383Field
        End Get
        Set
            Me.q06AC51383Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51383Specified() As Boolean
        Get
            Return Me.q06AC51383FieldSpecified
        End Get
        Set
            Me.q06AC51383FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This closes the C5138 group. The next element name starts the C5139 group with the same
    ''' six-item layout.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5138-4")>  _
    Public Property Q06AC51384() As Decimal
        Get
            Return Me.q06AC51384Field
        End Get
        Set
            Me.q06AC51384Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A caller copying data between two instances must copy this flag along with Q06AC51384, or
    ''' the copy will omit or add the element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51384Specified() As Boolean
        Get
            Return Me.q06AC51384FieldSpecified
        End Get
        Set
            Me.q06AC51384FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C5139 group begins with three Short items. Negative text such as "-7" is accepted and
    ''' reads as -7.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5139-1-1")>  _
    Public Property Q06AC513911() As Short
        Get
            Return Me.q06AC513911Field
        End Get
        Set
            ' Like every setter in this block, this one only assigns the field and leaves
            ' Q06AC513911Specified unchanged.
            Me.q06AC513911Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC513911Specified() As Boolean
        Get
            Return Me.q06AC513911FieldSpecified
        End Get
        Set
            Me.q06AC513911FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The second Short item of C5139 follows the same naming rule as the others, with the hyphens
    ''' removed from "Q06A-C5139-1-2".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5139-1-2")>  _
    Public Property Q06AC513912() As Short
        Get
            Return Me.q06AC513912Field
        End Get
        Set
            Me.q06AC513912Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC513912Specified() As Boolean
        Get
            Return Me.q06AC513912FieldSpecified
        End Get
        Set
            Me.q06AC513912FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This item completes the Short part of C5139. The Decimal items -2 to -4 follow.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5139-1-3")>  _
    Public Property Q06AC513913() As Short
        Get
            Return Me.q06AC513913Field
        End Get
        Set
            Me.q06AC513913Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC513913Specified() As Boolean
        Get
            Return Me.q06AC513913FieldSpecified
        End Get
        Set
            Me.q06AC513913FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This Decimal item of C5139 maps "Q06A-C5139-2" to Q06AC51392.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5139-2")>  _
    Public Property Q06AC51392() As Decimal
        Get
            Return Me.q06AC51392Field
        End Get
        Set
            ' A value with trailing decimals, such as 0.125, is kept exactly, since Decimal stores
            ' base-ten digits without binary rounding.
            Me.q06AC51392Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51392Specified() As Boolean
        Get
            Return Me.q06AC51392FieldSpecified
        End Get
        Set
            Me.q06AC51392FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5139-3")>  _
    Public Property Q06AC51393() As Decimal
        Get
            Return Me.q06AC51393Field
        End Get
        Set
            Me.q06AC51393Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51393Specified() As Boolean
        Get
            Return Me.q06AC51393FieldSpecified
        End Get
        Set
            Me.q06AC51393FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last Decimal item of C5139. It is written only when Q06AC51394Specified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5139-4")>  _
    Public Property Q06AC51394() As Decimal
        Get
            Return Me.q06AC51394Field
        End Get
        Set
            Me.q06AC51394Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51394Specified() As Boolean
        Get
            Return Me.q06AC51394FieldSpecified
        End Get
        Set
            Me.q06AC51394FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C5140 group starts here. Because of its -1-1 suffix this item is a Short, so input text
    ''' such as "2.5" in this element cannot be read as a Short and deserialization throws.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5140-1-1")>  _
    Public Property Q06AC514011() As Short
        Get
            Return Me.q06AC514011Field
        End Get
        Set
            Me.q06AC514011Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag for Q06AC514011 follows the rule that the serializer sets it when it reads the
    ''' element and reads it when it writes the element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514011Specified() As Boolean
        Get
            Return Me.q06AC514011FieldSpecified
        End Get
        Set
            Me.q06AC514011FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5140-1-2")>  _
    Public Property Q06AC514012() As Short
        Get
            Return Me.q06AC514012Field
        End Get
        Set
            Me.q06AC514012Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514012Specified() As Boolean
        Get
            Return Me.q06AC514012FieldSpecified
        End Get
        Set
            Me.q06AC514012FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5140-1-3")>  _
    Public Property Q06AC514013() As Short
        Get
            Return Me.q06AC514013Field
        End Get
        Set
            Me.q06AC514013Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514013Specified() As Boolean
        Get
            Return Me.q06AC514013FieldSpecified
        End Get
        Set
            Me.q06AC514013FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This Decimal item of C5140 accepts XML Schema decimal text. For example, "+42" and "42.000"
    ''' both read as the number 42.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5140-2")>  _
    Public Property Q06AC51402() As Decimal
        Get
            Return Me.q06AC51402Field
        End Get
        Set
            Me.q06AC51402Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51402Specified() As Boolean
        Get
            Return Me.q06AC51402FieldSpecified
        End Get
        Set
            Me.q06AC51402FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This item behaves like the other Decimal items. Its element name differs only in the final
    ''' -3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5140-3")>  _
    Public Property Q06AC51403() As Decimal
        Get
            Return Me.q06AC51403Field
        End Get
        Set
            Me.q06AC51403Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51403Specified() As Boolean
        Get
            Return Me.q06AC51403FieldSpecified
        End Get
        Set
            Me.q06AC51403FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This closes C5140. As with every Decimal item here, the value 0 alone does not mark the
    ''' element as absent; only Q06AC51404Specified does.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5140-4")>  _
    Public Property Q06AC51404() As Decimal
        Get
            Return Me.q06AC51404Field
        End Get
        Set
            Me.q06AC51404Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51404Specified() As Boolean
        Get
            Return Me.q06AC51404FieldSpecified
        End Get
        Set
            Me.q06AC51404FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C5141 group opens with its three Short items, each needing its own Specified flag to
    ''' appear on output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5141-1-1")>  _
    Public Property Q06AC514111() As Short
        Get
            Return Me.q06AC514111Field
        End Get
        Set
            Me.q06AC514111Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514111Specified() As Boolean
        Get
            Return Me.q06AC514111FieldSpecified
        End Get
        Set
            Me.q06AC514111FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' For example, assigning 250 to Q06AC514112 and setting Q06AC514112Specified to True produces
    ''' the element Q06A-C5141-1-2 with text "250".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5141-1-2")>  _
    Public Property Q06AC514112() As Short
        Get
            Return Me.q06AC514112Field
        End Get
        Set
            Me.q06AC514112Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514112Specified() As Boolean
        Get
            Return Me.q06AC514112FieldSpecified
        End Get
        Set
            Me.q06AC514112FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5141-1-3")>  _
    Public Property Q06AC514113() As Short
        Get
            Return Me.q06AC514113Field
        End Get
        Set
            Me.q06AC514113Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514113Specified() As Boolean
        Get
            Return Me.q06AC514113FieldSpecified
        End Get
        Set
            Me.q06AC514113FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the first Decimal item of C5141. It reads and writes a separate field, so it does
    ''' not depend on the Short items before it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5141-2")>  _
    Public Property Q06AC51412() As Decimal
        Get
            Return Me.q06AC51412Field
        End Get
        Set
            Me.q06AC51412Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51412Specified() As Boolean
        Get
            Return Me.q06AC51412FieldSpecified
        End Get
        Set
            Me.q06AC51412FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5141-3")>  _
    Public Property Q06AC51413() As Decimal
        Get
            Return Me.q06AC51413Field
        End Get
        Set
            Me.q06AC51413Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51413Specified() As Boolean
        Get
            Return Me.q06AC51413FieldSpecified
        End Get
        Set
            Me.q06AC51413FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This closes C5141. Its name is Q06AC51414, which is distinct from the Short name Q06AC514111
    ''' because the Decimal names are one digit shorter.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5141-4")>  _
    Public Property Q06AC51414() As Decimal
        Get
            Return Me.q06AC51414Field
        End Get
        Set
            Me.q06AC51414Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51414Specified() As Boolean
        Get
            Return Me.q06AC51414FieldSpecified
        End Get
        Set
            Me.q06AC51414FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C5142 group starts here with the usual three Short items.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5142-1-1")>  _
    Public Property Q06AC514211() As Short
        Get
            Return Me.q06AC514211Field
        End Get
        Set
            Me.q06AC514211Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514211Specified() As Boolean
        Get
            Return Me.q06AC514211FieldSpecified
        End Get
        Set
            Me.q06AC514211FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5142-1-2")>  _
    Public Property Q06AC514212() As Short
        Get
            Return Me.q06AC514212Field
        End Get
        Set
            Me.q06AC514212Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514212Specified() As Boolean
        Get
            Return Me.q06AC514212FieldSpecified
        End Get
        Set
            Me.q06AC514212FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last Short item of C5142. Values from -32768 to 32767 round-trip unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5142-1-3")>  _
    Public Property Q06AC514213() As Short
        Get
            Return Me.q06AC514213Field
        End Get
        Set
            Me.q06AC514213Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514213Specified() As Boolean
        Get
            Return Me.q06AC514213FieldSpecified
        End Get
        Set
            Me.q06AC514213FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Decimal items of C5142 begin here. Setting this flag without assigning a value writes
    ''' the default 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5142-2")>  _
    Public Property Q06AC51422() As Decimal
        Get
            Return Me.q06AC51422Field
        End Get
        Set
            Me.q06AC51422Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51422Specified() As Boolean
        Get
            Return Me.q06AC51422FieldSpecified
        End Get
        Set
            Me.q06AC51422FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5142-3")>  _
    Public Property Q06AC51423() As Decimal
        Get
            Return Me.q06AC51423Field
        End Get
        Set
            Me.q06AC51423Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51423Specified() As Boolean
        Get
            Return Me.q06AC51423FieldSpecified
        End Get
        Set
            Me.q06AC51423FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This closes C5142, whose Decimal part runs from -2 to -4 as in the other groups.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5142-4")>  _
    Public Property Q06AC51424() As Decimal
        Get
            Return Me.q06AC51424Field
        End Get
        Set
            Me.q06AC51424Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51424Specified() As Boolean
        Get
            Return Me.q06AC51424FieldSpecified
        End Get
        Set
            Me.q06AC51424FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C5143 group begins. Its accessors behave like the earlier ones, storing the value with
    ''' no validation.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5143-1-1")>  _
    Public Property Q06AC514311() As Short
        Get
            Return Me.q06AC514311Field
        End Get
        Set
            Me.q06AC514311Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514311Specified() As Boolean
        Get
            Return Me.q06AC514311FieldSpecified
        End Get
        Set
            Me.q06AC514311FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5143-1-2")>  _
    Public Property Q06AC514312() As Short
        Get
            Return Me.q06AC514312Field
        End Get
        Set
            Me.q06AC514312Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514312Specified() As Boolean
        Get
            Return Me.q06AC514312FieldSpecified
        End Get
        Set
            Me.q06AC514312FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5143-1-3")>  _
    Public Property Q06AC514313() As Short
        Get
            Return Me.q06AC514313Field
        End Get
        Set
            Me.q06AC514313Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514313Specified() As Boolean
        Get
            Return Me.q06AC514313FieldSpecified
        End Get
        Set
            Me.q06AC514313FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This Decimal item of C5143 maps "Q06A-C5143-2" to Q06AC51432.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5143-2")>  _
    Public Property Q06AC51432() As Decimal
        Get
            Return Me.q06AC51432Field
        End Get
        Set
            Me.q06AC51432Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51432Specified() As Boolean
        Get
            Return Me.q06AC51432FieldSpecified
        End Get
        Set
            Me.q06AC51432FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5143-3")>  _
    Public Property Q06AC51433() As Decimal
        Get
            Return Me.q06AC51433Field
        End Get
        Set
            Me.q06AC51433Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51433Specified() As Boolean
        Get
            Return Me.q06AC51433FieldSpecified
        End Get
        Set
            Me.q06AC51433FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This closes C5143 and is written only when its flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5143-4")>  _
    Public Property Q06AC51434() As Decimal
        Get
            Return Me.q06AC51434Field
        End Get
        Set
            Me.q06AC51434Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51434Specified() As Boolean
        Get
            Return Me.q06AC51434FieldSpecified
        End Get
        Set
            Me.q06AC51434FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C5144 group starts with Short item -1-1. It is absent on output unless
    ''' Q06AC514411Specified is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5144-1-1")>  _
    Public Property Q06AC514411() As Short
        Get
            Return Me.q06AC514411Field
        End Get
        Set
            Me.q06AC514411Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514411Specified() As Boolean
        Get
            Return Me.q06AC514411FieldSpecified
        End Get
        Set
            Me.q06AC514411FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5144-1-2")>  _
    Public Property Q06AC514412() As Short
        Get
            Return Me.q06AC514412Field
        End Get
        Set
            Me.q06AC514412Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514412Specified() As Boolean
        Get
            Return Me.q06AC514412FieldSpecified
        End Get
        Set
            Me.q06AC514412FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5144-1-3")>  _
    Public Property Q06AC514413() As Short
        Get
            Return Me.q06AC514413Field
        End Get
        Set
            Me.q06AC514413Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514413Specified() As Boolean
        Get
            Return Me.q06AC514413FieldSpecified
        End Get
        Set
            Me.q06AC514413FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the first Decimal item of C5144. For example, text "1.5E2" in this element cannot be
    ''' read, because exponent notation is not valid decimal text and deserialization throws.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5144-2")>  _
    Public Property Q06AC51442() As Decimal
        Get
            Return Me.q06AC51442Field
        End Get
        Set
            Me.q06AC51442Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51442Specified() As Boolean
        Get
            Return Me.q06AC51442FieldSpecified
        End Get
        Set
            Me.q06AC51442FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5144-3")>  _
    Public Property Q06AC51443() As Decimal
        Get
            Return Me.q06AC51443Field
        End Get
        Set
            Me.q06AC51443Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51443Specified() As Boolean
        Get
            Return Me.q06AC51443FieldSpecified
        End Get
        Set
            Me.q06AC51443FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This closes C5144.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5144-4")>  _
    Public Property Q06AC51444() As Decimal
        Get
            Return Me.q06AC51444Field
        End Get
        Set
            Me.q06AC51444Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51444Specified() As Boolean
        Get
            Return Me.q06AC51444FieldSpecified
        End Get
        Set
            Me.q06AC51444FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C5145 group begins with the same six-element pattern.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5145-1-1")>  _
    Public Property Q06AC514511() As Short
        Get
            Return Me.q06AC514511Field
        End Get
        Set
            Me.q06AC514511Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514511Specified() As Boolean
        Get
            Return Me.q06AC514511FieldSpecified
        End Get
        Set
            Me.q06AC514511FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5145-1-2")>  _
    Public Property Q06AC514512() As Short
        Get
            Return Me.q06AC514512Field
        End Get
        Set
            Me.q06AC514512Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514512Specified() As Boolean
        Get
            Return Me.q06AC514512FieldSpecified
        End Get
        Set
            Me.q06AC514512FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5145-1-3")>  _
    Public Property Q06AC514513() As Short
        Get
            Return Me.q06AC514513Field
        End Get
        Set
            Me.q06AC514513Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514513Specified() As Boolean
        Get
            Return Me.q06AC514513FieldSpecified
        End Get
        Set
            Me.q06AC514513FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This Decimal item of C5145 maps "Q06A-C5145-2" to Q06AC51452.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5145-2")>  _
    Public Property Q06AC51452() As Decimal
        Get
            Return Me.q06AC51452Field
        End Get
        Set
            Me.q06AC51452Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51452Specified() As Boolean
        Get
            Return Me.q06AC51452FieldSpecified
        End Get
        Set
            Me.q06AC51452FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5145-3")>  _
    Public Property Q06AC51453() As Decimal
        Get
            Return Me.q06AC51453Field
        End Get
        Set
            Me.q06AC51453Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51453Specified() As Boolean
        Get
            Return Me.q06AC51453FieldSpecified
        End Get
        Set
            Me.q06AC51453FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This closes C5145.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5145-4")>  _
    Public Property Q06AC51454() As Decimal
        Get
            Return Me.q06AC51454Field
        End Get
        Set
            Me.q06AC51454Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51454Specified() As Boolean
        Get
            Return Me.q06AC51454FieldSpecified
        End Get
        Set
            Me.q06AC51454FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C5146 group starts here. Each of its six value properties pairs with a flag of the same
    ''' name plus Specified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5146-1-1")>  _
    Public Property Q06AC514611() As Short
        Get
            Return Me.q06AC514611Field
        End Get
        Set
            Me.q06AC514611Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514611Specified() As Boolean
        Get
            Return Me.q06AC514611FieldSpecified
        End Get
        Set
            Me.q06AC514611FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5146-1-2")>  _
    Public Property Q06AC514612() As Short
        Get
            Return Me.q06AC514612Field
        End Get
        Set
            Me.q06AC514612Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514612Specified() As Boolean
        Get
            Return Me.q06AC514612FieldSpecified
        End Get
        Set
            Me.q06AC514612FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5146-1-3")>  _
    Public Property Q06AC514613() As Short
        Get
            Return Me.q06AC514613Field
        End Get
        Set
            Me.q06AC514613Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514613Specified() As Boolean
        Get
            Return Me.q06AC514613FieldSpecified
        End Get
        Set
            Me.q06AC514613FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Decimal part of C5146 begins with item -2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5146-2")>  _
    Public Property Q06AC51462() As Decimal
        Get
            Return Me.q06AC51462Field
        End Get
        Set
            Me.q06AC51462Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51462Specified() As Boolean
        Get
            Return Me.q06AC51462FieldSpecified
        End Get
        Set
            Me.q06AC51462FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5146-3")>  _
    Public Property Q06AC51463() As Decimal
        Get
            Return Me.q06AC51463Field
        End Get
        Set
            Me.q06AC51463Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51463Specified() As Boolean
        Get
            Return Me.q06AC51463FieldSpecified
        End Get
        Set
            Me.q06AC51463FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This closes C5146.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5146-4")>  _
    Public Property Q06AC51464() As Decimal
        Get
            Return Me.q06AC51464Field
        End Get
        Set
            Me.q06AC51464Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51464Specified() As Boolean
        Get
            Return Me.q06AC51464FieldSpecified
        End Get
        Set
            Me.q06AC51464FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C5147 group begins with its Short items.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5147-1-1")>  _
    Public Property Q06AC514711() As Short
        Get
            Return Me.q06AC514711Field
        End Get
        Set
            Me.q06AC514711Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514711Specified() As Boolean
        Get
            Return Me.q06AC514711FieldSpecified
        End Get
        Set
            Me.q06AC514711FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5147-1-2")>  _
    Public Property Q06AC514712() As Short
        Get
            Return Me.q06AC514712Field
        End Get
        Set
            Me.q06AC514712Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514712Specified() As Boolean
        Get
            Return Me.q06AC514712FieldSpecified
        End Get
        Set
            Me.q06AC514712FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5147-1-3")>  _
    Public Property Q06AC514713() As Short
        Get
            Return Me.q06AC514713Field
        End Get
        Set
            Me.q06AC514713Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514713Specified() As Boolean
        Get
            Return Me.q06AC514713FieldSpecified
        End Get
        Set
            Me.q06AC514713FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This Decimal item of C5147 maps "Q06A-C5147-2" to Q06AC51472.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5147-2")>  _
    Public Property Q06AC51472() As Decimal
        Get
            Return Me.q06AC51472Field
        End Get
        Set
            Me.q06AC51472Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51472Specified() As Boolean
        Get
            Return Me.q06AC51472FieldSpecified
        End Get
        Set
            Me.q06AC51472FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5147-3")>  _
    Public Property Q06AC51473() As Decimal
        Get
            Return Me.q06AC51473Field
        End Get
        Set
            Me.q06AC51473Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51473Specified() As Boolean
        Get
            Return Me.q06AC51473FieldSpecified
        End Get
        Set
            Me.q06AC51473FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This closes C5147.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5147-4")>  _
    Public Property Q06AC51474() As Decimal
        Get
            Return Me.q06AC51474Field
        End Get
        Set
            Me.q06AC51474Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51474Specified() As Boolean
        Get
            Return Me.q06AC51474FieldSpecified
        End Get
        Set
            Me.q06AC51474FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C5148 group is the last one here with the full six-item layout.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5148-1-1")>  _
    Public Property Q06AC514811() As Short
        Get
            Return Me.q06AC514811Field
        End Get
        Set
            Me.q06AC514811Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514811Specified() As Boolean
        Get
            Return Me.q06AC514811FieldSpecified
        End Get
        Set
            Me.q06AC514811FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5148-1-2")>  _
    Public Property Q06AC514812() As Short
        Get
            Return Me.q06AC514812Field
        End Get
        Set
            Me.q06AC514812Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514812Specified() As Boolean
        Get
            Return Me.q06AC514812FieldSpecified
        End Get
        Set
            Me.q06AC514812FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5148-1-3")>  _
    Public Property Q06AC514813() As Short
        Get
            Return Me.q06AC514813Field
        End Get
        Set
            Me.q06AC514813Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC514813Specified() As Boolean
        Get
            Return Me.q06AC514813FieldSpecified
        End Get
        Set
            Me.q06AC514813FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Decimal part of C5148 begins with item -2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5148-2")>  _
    Public Property Q06AC51482() As Decimal
        Get
            Return Me.q06AC51482Field
        End Get
        Set
            Me.q06AC51482Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51482Specified() As Boolean
        Get
            Return Me.q06AC51482FieldSpecified
        End Get
        Set
            Me.q06AC51482FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5148-3")>  _
    Public Property Q06AC51483() As Decimal
        Get
            Return Me.q06AC51483Field
        End Get
        Set
            Me.q06AC51483Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51483Specified() As Boolean
        Get
            Return Me.q06AC51483FieldSpecified
        End Get
        Set
            Me.q06AC51483FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This closes C5148, ending the Decimal items of this block.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5148-4")>  _
    Public Property Q06AC51484() As Decimal
        Get
            Return Me.q06AC51484Field
        End Get
        Set
            Me.q06AC51484Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC51484Specified() As Boolean
        Get
            Return Me.q06AC51484FieldSpecified
        End Get
        Set
            Me.q06AC51484FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C5201 group holds only the three Short items -1-1, -1-2 and -1-3, with no Decimal items.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5201-1-1")>  _
    Public Property Q06AC520111() As Short
        Get
            Return Me.q06AC520111Field
        End Get
        Set
            Me.q06AC520111Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC520111Specified() As Boolean
        Get
            Return Me.q06AC520111FieldSpecified
        End Get
        Set
            Me.q06AC520111FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the second Short item of C5201. Like the others, it is written only when
    ''' Q06AC520112Specified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5201-1-2")>  _
    Public Property Q06AC520112() As Short
        Get
            Return Me.q06AC520112Field
        End Get
        Set
            Me.q06AC520112Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC520112Specified() As Boolean
        Get
            Return Me.q06AC520112FieldSpecified
        End Get
        Set
            Me.q06AC520112FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last element of this block. It maps "Q06A-C5201-1-3" to Q06AC520113 and follows
    ''' the same Short rules, including failure on out-of-range input.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5201-1-3")>  _
    Public Property Q06AC520113() As Short
        Get
            Return Me.q06AC520113Field
        End Get
        Set
            Me.q06AC520113Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' As with every flag here, the deserializer sets this one when it reads the element, and a
    ''' caller must set it before output for Q06A-C5201-1-3 to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06AC520113Specified() As Boolean
        Get
            Return Me.q06AC520113FieldSpecified
        End Get
        Set
            Me.q06AC520113FieldSpecified = value
        End Set
    End Property
    
End Class
