' Binds a run of Decimal amounts of AnexoASNCType to XML elements for System.Xml.Serialization,
' each property naming the element its identifier cannot spell, such as Q05A-05071A-A5573-1 for
' Q05A05071AA55731. Each amount is paired with a Boolean property of the same name plus Specified,
' kept out of the XML by XmlIgnore. XmlSerializer checks that flag before writing the element and
' sets it to True after reading one. The accessors only move values to and from backing fields, so
' for an element to appear on output a caller must set both the amount and its flag; reading a
' document sets both.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType

    ''' <summary>
    ''' This flag follows XmlSerializer's naming rule, member name plus Specified, to decide whether
    ''' the amount named Q05A05071AA55722soma is written. XmlIgnore keeps the flag out of the
    ''' document. Renaming either half breaks the pairing. The serializer then treats that amount as
    ''' always present and writes it even when it is 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55722somaSpecified() As Boolean
        Get
            ' Boolean fields start as False, so on a new instance this returns False. The amount
            ' stays out of serialized output until a caller or the deserializer turns the flag on.
            Return Me.q05A05071AA55722somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting this to False hides the amount from output but leaves the stored value
            ' alone. Setting it back to True later writes the same number again without
            ' reassigning it.
            Me.q05A05071AA55722somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A VB identifier cannot contain hyphens, so the element name is given explicitly; dropping
    ''' each hyphen from Q05A-05071A-A5572-3-soma gives the property name Q05A05071AA55723soma.
    ''' Matching on reading is exact and case-sensitive. An element spelled in lower case, or
    ''' without the -soma suffix, is not bound to this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5572-3-soma")>
    Public Property Q05A05071AA55723soma() As Decimal
        Get
            ' Returns 0 both for an explicit 0 in the document and for an absent element, because
            ' the Decimal field keeps its default when nothing is read. Only
            ' Q05A05071AA55723somaSpecified tells the two cases apart.
            Return Me.q05A05071AA55723somaField
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value as given, with no sign, range or rounding check, and leaves
            ' Q05A05071AA55723somaSpecified unchanged. If 125.40 is assigned here without also
            ' setting that flag to True, the element is left out of the serialized output.
            Me.q05A05071AA55723somaField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer sets this flag to True when it reads a Q05A-05071A-A5572-3-soma element. After
    ''' deserialization the pair therefore reads back as the parsed value and True, or as 0 and
    ''' False when the element was absent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55723somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55723somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55723somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer writes a Decimal through XmlConvert with the invariant culture, so 1234.5
    ''' appears as 1234.5 with a dot whatever the thread culture. A document holding 1.234,50 in
    ''' this element fails to deserialize, and XmlSerializer reports the failure as an
    ''' InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5572-4-soma")>
    Public Property Q05A05071AA55724soma() As Decimal
        Get
            ' No conversion happens here, so the Decimal keeps the scale it was parsed or assigned
            ' with. For example, 10.50 read from the element comes back as 10.50, not 10.5, and is
            ' written out again with both decimal places.
            Return Me.q05A05071AA55724somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55724somaField = value
        End Set
    End Property

    ''' <summary>
    ''' This flag governs Q05A05071AA55724soma only. Flags are independent of each other, so one
    ''' amount of the A5572 group can be written while its neighbours stay absent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55724somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55724somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55724somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An empty Q05A-05071A-A5572-5-soma element, with no text, cannot be parsed as a Decimal.
    ''' Deserializing the whole document then fails instead of leaving this amount at 0. To keep the
    ''' amount unset, the element has to be left out entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5572-5-soma")>
    Public Property Q05A05071AA55725soma() As Decimal
        Get
            Return Me.q05A05071AA55725somaField
        End Get
        Set(ByVal value As Decimal)
            ' Decimal holds values up to about 7.9 times ten to the 28th, so a larger number in
            ' this element fails on reading. Any Decimal this setter accepts can always be written
            ' back.
            Me.q05A05071AA55725somaField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlConvert accepts a leading sign and surrounding white space when reading, so text such as
    ''' -80.00 is read as a negative amount and sets this flag to True just as a positive amount
    ''' would.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55725somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55725somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55725somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each A5572 element in this file ends in -soma and maps one element to one property the same
    ''' way. These accessors hold the value exactly as stored and do not compute it from any other
    ''' member.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5572-6-soma")>
    Public Property Q05A05071AA55726soma() As Decimal
        Get
            Return Me.q05A05071AA55726somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55726somaField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore removes this property from the mapping the serializer builds, so a document cannot
    ''' carry a Q05A05071AA55726somaSpecified element. The only signal of presence is whether the
    ''' amount's own element appears.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55726somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55726somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55726somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The digit before -soma in the element name matches the last digit of the property name, 7
    ''' here. If they fall out of step when a member is added, a value is bound to the wrong
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5572-7-soma")>
    Public Property Q05A05071AA55727soma() As Decimal
        Get
            Return Me.q05A05071AA55727somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55727somaField = value
        End Set
    End Property

    ''' <summary>
    ''' If this is True while the amount still holds its default, the element is written with the
    ''' value 0, not omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55727somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55727somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55727somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Written as element Q05A-05071A-A5572-8-soma only while Q05A05071AA55728somaSpecified is
    ''' True, and skipped otherwise. A consumer of the XML then sees the element missing, not a 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5572-8-soma")>
    Public Property Q05A05071AA55728soma() As Decimal
        Get
            Return Me.q05A05071AA55728somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55728somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55728somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55728somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55728somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group A5573 switches to plain item names. Items 1 to 7 carry no -soma suffix, so
    ''' Q05A-05071A-A5573-1 maps to Q05A05071AA55731 by dropping hyphens alone. These items and the
    ''' later A5573-8-soma member are separate fields with no link between their accessors.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5573-1")>
    Public Property Q05A05071AA55731() As Decimal
        Get
            Return Me.q05A05071AA55731Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55731Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q05A05071AA55731 by the Specified suffix. XmlSerializer looks up this exact name,
    ''' so a misspelling here would make that amount always written, with no error.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55731Specified() As Boolean
        Get
            Return Me.q05A05071AA55731FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55731FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5573-2")>
    Public Property Q05A05071AA55732() As Decimal
        Get
            ' Decimal is a value type, so there is no null or lazy state: this returns 0 until
            ' something is assigned or read.
            Return Me.q05A05071AA55732Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55732Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55732Specified() As Boolean
        Get
            Return Me.q05A05071AA55732FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55732FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5573-3")>
    Public Property Q05A05071AA55733() As Decimal
        Get
            Return Me.q05A05071AA55733Field
        End Get
        Set(ByVal value As Decimal)
            ' The value 5 and the value 5.00 compare equal in VB but keep different scales. The
            ' element text becomes 5 or 5.00 depending on which one was assigned here.
            Me.q05A05071AA55733Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55733Specified() As Boolean
        Get
            Return Me.q05A05071AA55733FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55733FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Round trip example: reading an A5573-4 element holding 42.10 sets this to 42.10 and
    ''' Q05A05071AA55734Specified to True. Serializing again writes 42.10 under the same element
    ''' name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5573-4")>
    Public Property Q05A05071AA55734() As Decimal
        Get
            Return Me.q05A05071AA55734Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55734Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55734Specified() As Boolean
        Get
            Return Me.q05A05071AA55734FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55734FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5573-5")>
    Public Property Q05A05071AA55735() As Decimal
        Get
            Return Me.q05A05071AA55735Field
        End Get
        Set(ByVal value As Decimal)
            ' XmlConvert does not accept exponent notation or group separators for Decimal, so
            ' element text like 1E3 or 1,000 fails on reading even though both are valid numbers
            ' in some cultures.
            Me.q05A05071AA55735Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55735Specified() As Boolean
        Get
            Return Me.q05A05071AA55735FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55735FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5573-6")>
    Public Property Q05A05071AA55736() As Decimal
        Get
            Return Me.q05A05071AA55736Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55736Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55736Specified() As Boolean
        Get
            Return Me.q05A05071AA55736FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55736FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5573-7")>
    Public Property Q05A05071AA55737() As Decimal
        Get
            Return Me.q05A05071AA55737Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55737Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55737Specified() As Boolean
        Get
            Return Me.q05A05071AA55737FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55737FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Although its name ends in -soma, this amount is stored on its own. Changing Q05A05071AA55731
    ''' through Q05A05071AA55737 leaves it untouched, and its getter returns only what was last
    ''' assigned or read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5573-8-soma")>
    Public Property Q05A05071AA55738soma() As Decimal
        Get
            Return Me.q05A05071AA55738somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55738somaField = value
        End Set
    End Property

    ''' <summary>
    ''' If this is True and no other A5573 flag is set, the output has a lone A5573-8-soma element.
    ''' Nothing in these accessors requires the items and the -soma member to be present together.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55738somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55738somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55738somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group A5574 repeats the A5573 layout exactly: items 1 to 7 are plain and item 8 has -soma.
    ''' The same name mapping applies, so Q05A-05071A-A5574-1 becomes Q05A05071AA55741.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5574-1")>
    Public Property Q05A05071AA55741() As Decimal
        Get
            Return Me.q05A05071AA55741Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55741Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55741Specified() As Boolean
        Get
            Return Me.q05A05071AA55741FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55741FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5574-2")>
    Public Property Q05A05071AA55742() As Decimal
        Get
            Return Me.q05A05071AA55742Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55742Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55742Specified() As Boolean
        Get
            Return Me.q05A05071AA55742FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55742FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5574-3")>
    Public Property Q05A05071AA55743() As Decimal
        Get
            Return Me.q05A05071AA55743Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55743Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55743Specified() As Boolean
        Get
            Return Me.q05A05071AA55743FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55743FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Output for this element depends only on this value and its own flag, not on the other A5574
    ''' items. A partly filled group is written as just its flagged elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5574-4")>
    Public Property Q05A05071AA55744() As Decimal
        Get
            Return Me.q05A05071AA55744Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55744Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55744Specified() As Boolean
        Get
            Return Me.q05A05071AA55744FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55744FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5574-5")>
    Public Property Q05A05071AA55745() As Decimal
        Get
            Return Me.q05A05071AA55745Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55745Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55745Specified() As Boolean
        Get
            Return Me.q05A05071AA55745FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55745FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5574-6")>
    Public Property Q05A05071AA55746() As Decimal
        Get
            Return Me.q05A05071AA55746Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55746Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55746Specified() As Boolean
        Get
            Return Me.q05A05071AA55746FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55746FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5574-7")>
    Public Property Q05A05071AA55747() As Decimal
        Get
            Return Me.q05A05071AA55747Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55747Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55747Specified() As Boolean
        Get
            Return Me.q05A05071AA55747FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55747FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' These accessors neither read nor write any A5574 item, so edits to Q05A05071AA55741 through
    ''' Q05A05071AA55747 do not reach this value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5574-8-soma")>
    Public Property Q05A05071AA55748soma() As Decimal
        Get
            Return Me.q05A05071AA55748somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55748somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55748somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55748somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55748somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5575 follows the same layout of seven plain items plus one -soma member as A5573 and A5574,
    ''' and maps Q05A-05071A-A5575-1 to Q05A05071AA55751.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5575-1")>
    Public Property Q05A05071AA55751() As Decimal
        Get
            Return Me.q05A05071AA55751Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55751Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55751Specified() As Boolean
        Get
            Return Me.q05A05071AA55751FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55751FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5575-2")>
    Public Property Q05A05071AA55752() As Decimal
        Get
            Return Me.q05A05071AA55752Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55752Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55752Specified() As Boolean
        Get
            Return Me.q05A05071AA55752FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55752FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5575-3")>
    Public Property Q05A05071AA55753() As Decimal
        Get
            Return Me.q05A05071AA55753Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55753Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55753Specified() As Boolean
        Get
            Return Me.q05A05071AA55753FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55753FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No rounding to a fixed number of places is applied, so an amount such as 0.005 keeps all
    ''' three decimal places in the written element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5575-4")>
    Public Property Q05A05071AA55754() As Decimal
        Get
            Return Me.q05A05071AA55754Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55754Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55754Specified() As Boolean
        Get
            Return Me.q05A05071AA55754FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55754FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5575-5")>
    Public Property Q05A05071AA55755() As Decimal
        Get
            Return Me.q05A05071AA55755Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55755Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55755Specified() As Boolean
        Get
            Return Me.q05A05071AA55755FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55755FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5575-6")>
    Public Property Q05A05071AA55756() As Decimal
        Get
            Return Me.q05A05071AA55756Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55756Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55756Specified() As Boolean
        Get
            Return Me.q05A05071AA55756FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55756FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5575-7")>
    Public Property Q05A05071AA55757() As Decimal
        Get
            Return Me.q05A05071AA55757Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55757Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55757Specified() As Boolean
        Get
            Return Me.q05A05071AA55757FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55757FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A5575-8-soma element is controlled only by Q05A05071AA55758somaSpecified. Clearing the
    ''' flags of items 1 to 7 does not clear this one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5575-8-soma")>
    Public Property Q05A05071AA55758soma() As Decimal
        Get
            Return Me.q05A05071AA55758somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55758somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55758somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55758somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55758somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group A5576 runs from item 2 through item 6 and then 8-soma, so its first member maps
    ''' Q05A-05071A-A5576-2 to Q05A05071AA55762.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5576-2")>
    Public Property Q05A05071AA55762() As Decimal
        Get
            Return Me.q05A05071AA55762Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55762Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55762Specified() As Boolean
        Get
            Return Me.q05A05071AA55762FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55762FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5576-3")>
    Public Property Q05A05071AA55763() As Decimal
        Get
            Return Me.q05A05071AA55763Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55763Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55763Specified() As Boolean
        Get
            Return Me.q05A05071AA55763FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55763FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5576-4")>
    Public Property Q05A05071AA55764() As Decimal
        Get
            Return Me.q05A05071AA55764Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55764Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55764Specified() As Boolean
        Get
            Return Me.q05A05071AA55764FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55764FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5576-5")>
    Public Property Q05A05071AA55765() As Decimal
        Get
            Return Me.q05A05071AA55765Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55765Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55765Specified() As Boolean
        Get
            Return Me.q05A05071AA55765FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55765FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5576-6")>
    Public Property Q05A05071AA55766() As Decimal
        Get
            Return Me.q05A05071AA55766Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55766Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55766Specified() As Boolean
        Get
            Return Me.q05A05071AA55766FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55766FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The suffix 8-soma, not a count of items, fixes the element name. The property is
    ''' Q05A05071AA55768soma even though this group has five plain items before it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5576-8-soma")>
    Public Property Q05A05071AA55768soma() As Decimal
        Get
            Return Me.q05A05071AA55768somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55768somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55768somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55768somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55768somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5577 holds items 1 through 6 before 8-soma, one plain item fewer than A5573, and maps
    ''' Q05A-05071A-A5577-1 to Q05A05071AA55771.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5577-1")>
    Public Property Q05A05071AA55771() As Decimal
        Get
            Return Me.q05A05071AA55771Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55771Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55771Specified() As Boolean
        Get
            Return Me.q05A05071AA55771FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55771FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5577-2")>
    Public Property Q05A05071AA55772() As Decimal
        Get
            Return Me.q05A05071AA55772Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55772Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55772Specified() As Boolean
        Get
            Return Me.q05A05071AA55772FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55772FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5577-3")>
    Public Property Q05A05071AA55773() As Decimal
        Get
            Return Me.q05A05071AA55773Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55773Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55773Specified() As Boolean
        Get
            Return Me.q05A05071AA55773FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55773FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5577-4")>
    Public Property Q05A05071AA55774() As Decimal
        Get
            Return Me.q05A05071AA55774Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55774Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55774Specified() As Boolean
        Get
            Return Me.q05A05071AA55774FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55774FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5577-5")>
    Public Property Q05A05071AA55775() As Decimal
        Get
            Return Me.q05A05071AA55775Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55775Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55775Specified() As Boolean
        Get
            Return Me.q05A05071AA55775FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55775FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5577-6")>
    Public Property Q05A05071AA55776() As Decimal
        Get
            Return Me.q05A05071AA55776Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55776Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55776Specified() As Boolean
        Get
            Return Me.q05A05071AA55776FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55776FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Written under Q05A-05071A-A5577-8-soma. While its flag is False, only the flagged A5577 item
    ''' elements appear for this group in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5577-8-soma")>
    Public Property Q05A05071AA55778soma() As Decimal
        Get
            Return Me.q05A05071AA55778somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55778somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55778somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55778somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55778somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5578 returns to the full layout of items 1 to 7 plus 8-soma. Q05A-05071A-A5578-1 becomes
    ''' Q05A05071AA55781 once the hyphens are dropped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5578-1")>
    Public Property Q05A05071AA55781() As Decimal
        Get
            Return Me.q05A05071AA55781Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55781Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55781Specified() As Boolean
        Get
            Return Me.q05A05071AA55781FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55781FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5578-2")>
    Public Property Q05A05071AA55782() As Decimal
        Get
            Return Me.q05A05071AA55782Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55782Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55782Specified() As Boolean
        Get
            Return Me.q05A05071AA55782FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55782FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5578-3")>
    Public Property Q05A05071AA55783() As Decimal
        Get
            Return Me.q05A05071AA55783Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55783Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55783Specified() As Boolean
        Get
            Return Me.q05A05071AA55783FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55783FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5578-4")>
    Public Property Q05A05071AA55784() As Decimal
        Get
            Return Me.q05A05071AA55784Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55784Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flags in one group can differ freely. For example, item 4 True with value 0 and item 5 False
    ''' with value 300 write an A5578-4 element holding 0 and no A5578-5 element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55784Specified() As Boolean
        Get
            Return Me.q05A05071AA55784FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55784FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5578-5")>
    Public Property Q05A05071AA55785() As Decimal
        Get
            Return Me.q05A05071AA55785Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55785Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55785Specified() As Boolean
        Get
            Return Me.q05A05071AA55785FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55785FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5578-6")>
    Public Property Q05A05071AA55786() As Decimal
        Get
            Return Me.q05A05071AA55786Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55786Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55786Specified() As Boolean
        Get
            Return Me.q05A05071AA55786FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55786FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5578-7")>
    Public Property Q05A05071AA55787() As Decimal
        Get
            Return Me.q05A05071AA55787Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55787Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55787Specified() As Boolean
        Get
            Return Me.q05A05071AA55787FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55787FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' When deserializing a document that lacks this element, the new instance keeps the defaults
    ''' for this member: 0 for the amount and False for its flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5578-8-soma")>
    Public Property Q05A05071AA55788soma() As Decimal
        Get
            Return Me.q05A05071AA55788somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55788somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55788somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55788somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55788somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group A5579 differs from the others: all eight items carry the -soma suffix. Element
    ''' Q05A-05071A-A5579-1-soma maps to Q05A05071AA55791soma, and each of the eight has its own
    ''' Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5579-1-soma")>
    Public Property Q05A05071AA55791soma() As Decimal
        Get
            Return Me.q05A05071AA55791somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55791somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55791somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55791somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55791somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5579-2-soma")>
    Public Property Q05A05071AA55792soma() As Decimal
        Get
            Return Me.q05A05071AA55792somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55792somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55792somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55792somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55792somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5579-3-soma")>
    Public Property Q05A05071AA55793soma() As Decimal
        Get
            Return Me.q05A05071AA55793somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55793somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55793somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55793somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55793somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5579-4-soma")>
    Public Property Q05A05071AA55794soma() As Decimal
        Get
            Return Me.q05A05071AA55794somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55794somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Each A5579 flag must be set on its own. Setting Q05A05071AA55791somaSpecified to True does
    ''' not flag Q05A05071AA55794soma or any other item of the group.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55794somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55794somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55794somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5579-5-soma")>
    Public Property Q05A05071AA55795soma() As Decimal
        Get
            Return Me.q05A05071AA55795somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55795somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55795somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55795somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55795somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5579-6-soma")>
    Public Property Q05A05071AA55796soma() As Decimal
        Get
            Return Me.q05A05071AA55796somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55796somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55796somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55796somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55796somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5579-7-soma")>
    Public Property Q05A05071AA55797soma() As Decimal
        Get
            Return Me.q05A05071AA55797somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55797somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55797somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55797somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55797somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Item 8 of A5579 has the same -soma suffix as items 1 to 7 of this group, so unlike in the
    ''' earlier groups nothing in its name sets it apart from the others.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5579-8-soma")>
    Public Property Q05A05071AA55798soma() As Decimal
        Get
            Return Me.q05A05071AA55798somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55798somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55798somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55798somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55798somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group A5580 has plain items 1 to 4 and no -soma member. Q05A-05071A-A5580-1 maps to
    ''' Q05A05071AA55801.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5580-1")>
    Public Property Q05A05071AA55801() As Decimal
        Get
            Return Me.q05A05071AA55801Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55801Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55801Specified() As Boolean
        Get
            Return Me.q05A05071AA55801FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55801FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5580-2")>
    Public Property Q05A05071AA55802() As Decimal
        Get
            Return Me.q05A05071AA55802Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55802Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55802Specified() As Boolean
        Get
            Return Me.q05A05071AA55802FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55802FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5580-3")>
    Public Property Q05A05071AA55803() As Decimal
        Get
            Return Me.q05A05071AA55803Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55803Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55803Specified() As Boolean
        Get
            Return Me.q05A05071AA55803FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55803FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The same name rule applies to the last amount here: Q05A-05071A-A5580-4 maps to
    ''' Q05A05071AA55804, and the getter returns 0 until something is assigned or read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5580-4")>
    Public Property Q05A05071AA55804() As Decimal
        Get
            Return Me.q05A05071AA55804Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05071AA55804Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer writes the A5580-4 element only while this is True, and sets this to True when
    ''' it reads that element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05071AA55804Specified() As Boolean
        Get
            Return Me.q05A05071AA55804FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05071AA55804FieldSpecified = value
        End Set
    End Property

End Class
