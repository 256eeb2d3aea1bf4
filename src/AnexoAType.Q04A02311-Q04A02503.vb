' Maps a run of numeric XML elements onto Decimal properties of AnexoAType for XmlSerializer. Each
' value property is bound by XmlElementAttribute to one hyphenated element name and paired with a
' Boolean property of the same name plus Specified. When serializing, the serializer writes a
' value element only if its paired flag is True. When deserializing, it stores the parsed number
' and sets that flag to True for each element it meets, so the pair records both the number and
' whether it was present. Every accessor only reads or writes a backing field of the partial
' class, with no validation, rounding or cross-property arithmetic, so callers must set a value
' and its flag together.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization
Imports System.Xml.Schema


Partial Public Class AnexoAType
    
    ''' <summary>
    ''' XmlIgnoreAttribute keeps this flag from being written as an element of its own.
    ''' XmlSerializer finds it instead by the Specified suffix and uses it to decide whether the
    ''' matching value property is emitted. Renaming either half of such a pair breaks that link
    ''' without any compile error.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02311Specified() As Boolean
        Get
            Return Me.q04A02311FieldSpecified
        End Get
        Set
            ' Assigning False removes the matching element from the next serialized output but
            ' does not reset any stored number. The old value survives in memory and reappears in
            ' the XML if the flag is set True again.
            Me.q04A02311FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning this alone puts nothing into the output. While Q04A02312Specified is still False
    ''' the serializer skips it, so storing 15.75 and serializing yields no Q04-A0231-2 element
    ''' until the flag is also set True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0231-2")>  _
    Public Property Q04A02312() As Decimal
        Get
            Return Me.q04A02312Field
        End Get
        Set
            ' No range or sign check happens here; any Decimal, zero and negatives included, is
            ' stored exactly as given and later written back unchanged.
            Me.q04A02312Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Separates an explicit zero from an absent element. Reading
    ''' &lt;Q04-A0231-2&gt;0&lt;/Q04-A0231-2&gt; gives a value of 0 with this flag True, while a
    ''' document without the element leaves this flag as the new instance had it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02312Specified() As Boolean
        Get
            Return Me.q04A02312FieldSpecified
        End Get
        Set
            Me.q04A02312FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer converts element text as xsd:decimal with invariant formatting. So 1234.56 is
    ''' accepted, while 1234,56 or 1.234,56 makes Deserialize throw an InvalidOperationException
    ''' wrapping the parse failure.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0231-3")>  _
    Public Property Q04A02313() As Decimal
        Get
            Return Me.q04A02313Field
        End Get
        Set
            ' Decimal keeps the scale it was given, so storing 10.50 writes the text 10.50 rather
            ' than 10.5. Callers that need a fixed number of places should round before assigning.
            Me.q04A02313Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this True writes whatever Q04A02313 currently holds. A field still at the Decimal
    ''' default therefore produces an element reading 0, which a reader cannot tell apart from an
    ''' entered zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02313Specified() As Boolean
        Get
            Return Me.q04A02313FieldSpecified
        End Get
        Set
            Me.q04A02313FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The attribute string is the exact, case-sensitive element name. An input element spelled
    ''' q04-a0231-4 does not bind: the serializer treats it as unknown and skips it, leaving this
    ''' property and its flag as they were.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0231-4")>  _
    Public Property Q04A02314() As Decimal
        Get
            Return Me.q04A02314Field
        End Get
        Set
            ' With Option Strict Off, a caller may assign a String or Double here and Visual Basic
            ' converts it implicitly at run time. A String is parsed with the current culture, so
            ' the same text can yield different numbers on different machines.
            Me.q04A02314Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of the value setter above: assigning Q04A02314 does not turn this on, so code
    ''' that fills values must set both members of each pair.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02314Specified() As Boolean
        Get
            Return Me.q04A02314FieldSpecified
        End Get
        Set
            Me.q04A02314FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element text must fit the Decimal range of roughly plus or minus 7.9E28 and use plain
    ''' notation. Exponent forms such as 1E3 are not valid xsd:decimal and fail to deserialize.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0232-1")>  _
    Public Property Q04A02321() As Decimal
        Get
            Return Me.q04A02321Field
        End Get
        Set
            ' A negative entry such as -250.40 is stored and serialized as -250.40; nothing here
            ' rejects or clamps signed values.
            Me.q04A02321Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serializing with this True and reading the result back restores both the value and a True
    ''' flag. Serializing with it False means the reader never sees Q04-A0232-1, so the flag is not
    ''' set on the new object.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02321Specified() As Boolean
        Get
            Return Me.q04A02321FieldSpecified
        End Get
        Set
            Me.q04A02321FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The property name and the element name are linked only through this attribute. Renaming the
    ''' property leaves the XML unchanged, while editing the string changes the element name, and
    ''' documents using the previous name stop binding.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0232-2")>  _
    Public Property Q04A02322() As Decimal
        Get
            Return Me.q04A02322Field
        End Get
        Set
            ' An element that is present but empty, such as <Q04-A0232-2/>, has no decimal text to
            ' convert, so deserialization throws rather than storing 0.
            Me.q04A02322Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Code consuming a deserialized object should test this flag before trusting Q04A02322. For a
    ''' field left at its default, the value reads 0 both when the element contained 0 and when it
    ''' was absent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02322Specified() As Boolean
        Get
            Return Me.q04A02322FieldSpecified
        End Get
        Set
            Me.q04A02322FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' On output the number is written with a dot separator and no grouping, independent of the
    ''' current culture: 1234567.8 becomes 1234567.8, not 1,234,567.8 or 1.234.567,8.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0232-3")>  _
    Public Property Q04A02323() As Decimal
        Get
            Return Me.q04A02323Field
        End Get
        Set
            Me.q04A02323Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like each flag in this class, it has no XML of its own, so its state is visible only in
    ''' memory. Logging or comparing objects should include it, or an omitted element and a zero
    ''' look identical.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02323Specified() As Boolean
        Get
            Return Me.q04A02323FieldSpecified
        End Get
        Set
            Me.q04A02323FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter returns the stored field directly with no fallback. Reading it gives the field's
    ''' current contents without regard to Q04A02324Specified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0232-4")>  _
    Public Property Q04A02324() As Decimal
        Get
            Return Me.q04A02324Field
        End Get
        Set
            Me.q04A02324Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Clearing this flag is the way to drop Q04-A0232-4 from output while keeping the object.
    ''' Assigning 0 to the value instead would still emit an element if the flag stays True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02324Specified() As Boolean
        Get
            Return Me.q04A02324FieldSpecified
        End Get
        Set
            Me.q04A02324FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading &lt;Q04-A0233-1&gt;42&lt;/Q04-A0233-1&gt; stores 42 and sets Q04A02331Specified True
    ''' in the same pass. Only the serializer updates the two together; this setter changes the
    ''' value alone.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0233-1")>  _
    Public Property Q04A02331() As Decimal
        Get
            Return Me.q04A02331Field
        End Get
        Set
            Me.q04A02331Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each Deserialize call builds fresh objects, so this flag reflects only the document just
    ''' read, never an earlier one.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02331Specified() As Boolean
        Get
            Return Me.q04A02331FieldSpecified
        End Get
        Set
            Me.q04A02331FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The value is copied into the field on set and returned on get with nothing in between, so
    ''' two reads without an intervening set return the same number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0233-3")>  _
    Public Property Q04A02333() As Decimal
        Get
            Return Me.q04A02333Field
        End Get
        Set
            Me.q04A02333Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A caller can mark Q04-A0233-3 as present without changing the number by toggling only this
    ''' flag, since the setter touches no other field.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02333Specified() As Boolean
        Get
            Return Me.q04A02333FieldSpecified
        End Get
        Set
            Me.q04A02333FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The value can be reassigned at any time, including after deserialization. The new number is
    ''' what the next Serialize call writes, provided Q04A02334Specified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0233-4")>  _
    Public Property Q04A02334() As Decimal
        Get
            Return Me.q04A02334Field
        End Get
        Set
            Me.q04A02334Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02334Specified() As Boolean
        Get
            Return Me.q04A02334FieldSpecified
        End Get
        Set
            Me.q04A02334FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Although its element name ends in -soma, this is stored like any other entry. Assigning
    ''' Q04A02331, Q04A02333 or Q04A02334 leaves it unchanged, and a value read from XML, say 300,
    ''' is kept as 300 whatever the other elements hold.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0234-1-soma")>  _
    Public Property Q04A02341soma() As Decimal
        Get
            Return Me.q04A02341somaField
        End Get
        Set
            Me.q04A02341somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag for a -soma element works the same way as the rest. A caller that fills
    ''' Q04A02341soma must also set this True, or the figure is silently left out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02341somaSpecified() As Boolean
        Get
            Return Me.q04A02341somaFieldSpecified
        End Get
        Set
            Me.q04A02341somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No property in this class reads Q04A02342soma, so the number written is exactly the last
    ''' value assigned or deserialized: 87.3 in gives 87.3 out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0234-2-soma")>  _
    Public Property Q04A02342soma() As Decimal
        Get
            Return Me.q04A02342somaField
        End Get
        Set
            Me.q04A02342somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02342somaSpecified() As Boolean
        Get
            Return Me.q04A02342somaFieldSpecified
        End Get
        Set
            Me.q04A02342somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The -soma suffix lives only in the attribute string and the names, not in any logic.
    ''' Changing the string would change the XML contract while the property itself keeps working.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0234-3-soma")>  _
    Public Property Q04A02343soma() As Decimal
        Get
            Return Me.q04A02343somaField
        End Get
        Set
            Me.q04A02343somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02343somaSpecified() As Boolean
        Get
            Return Me.q04A02343somaFieldSpecified
        End Get
        Set
            Me.q04A02343somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning through this setter after deserialization overwrites the number read from
    ''' Q04-A0234-4-soma without clearing Q04A02344somaSpecified, so the edited figure is written on
    ''' the next save.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0234-4-soma")>  _
    Public Property Q04A02344soma() As Decimal
        Get
            Return Me.q04A02344somaField
        End Get
        Set
            Me.q04A02344somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02344somaSpecified() As Boolean
        Get
            Return Me.q04A02344somaFieldSpecified
        End Get
        Set
            Me.q04A02344somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Deserialization stores exactly what Q04-A0235-1 contains. For instance, the text 0.005
    ''' becomes 0.005 with scale 3, and nothing rounds it to two places before it is written back.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0235-1")>  _
    Public Property Q04A02351() As Decimal
        Get
            Return Me.q04A02351Field
        End Get
        Set
            Me.q04A02351Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02351Specified() As Boolean
        Get
            Return Me.q04A02351FieldSpecified
        End Get
        Set
            Me.q04A02351FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because Option Strict is Off, assigning a Double compiles without a cast and is converted to
    ''' Decimal at run time. A Double too large for Decimal, such as 1E30, throws OverflowException
    ''' at that assignment.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0235-2")>  _
    Public Property Q04A02352() As Decimal
        Get
            Return Me.q04A02352Field
        End Get
        Set
            Me.q04A02352Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02352Specified() As Boolean
        Get
            Return Me.q04A02352FieldSpecified
        End Get
        Set
            Me.q04A02352FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A leading sign in the element text is accepted by xsd:decimal, so +12 reads as 12 and -12 as
    ''' -12.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0235-3")>  _
    Public Property Q04A02353() As Decimal
        Get
            Return Me.q04A02353Field
        End Get
        Set
            Me.q04A02353Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02353Specified() As Boolean
        Get
            Return Me.q04A02353FieldSpecified
        End Get
        Set
            Me.q04A02353FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' If Q04A02354Specified is False at serialization time, this number is not written even when
    ''' non-zero; 980, for example, stays only in memory.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0235-4")>  _
    Public Property Q04A02354() As Decimal
        Get
            Return Me.q04A02354Field
        End Get
        Set
            Me.q04A02354Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02354Specified() As Boolean
        Get
            Return Me.q04A02354FieldSpecified
        End Get
        Set
            Me.q04A02354FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each value here is independent. Assigning Q04A02361 does not alter Q04A02362, Q04A02363 or
    ''' Q04A02364, and nothing checks them against one another.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0236-1")>  _
    Public Property Q04A02361() As Decimal
        Get
            Return Me.q04A02361Field
        End Get
        Set
            Me.q04A02361Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02361Specified() As Boolean
        Get
            Return Me.q04A02361FieldSpecified
        End Get
        Set
            Me.q04A02361FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading back a file in which Q04-A0236-2 holds 5000.00 yields 5000.00 with the trailing
    ''' zeros kept, because Decimal preserves the scale of the parsed text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0236-2")>  _
    Public Property Q04A02362() As Decimal
        Get
            Return Me.q04A02362Field
        End Get
        Set
            Me.q04A02362Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02362Specified() As Boolean
        Get
            Return Me.q04A02362FieldSpecified
        End Get
        Set
            Me.q04A02362FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter adds no computed fallback. When Q04A02363Specified is False, the caller sees
    ''' whatever the field holds, not an indication of absence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0236-3")>  _
    Public Property Q04A02363() As Decimal
        Get
            Return Me.q04A02363Field
        End Get
        Set
            Me.q04A02363Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02363Specified() As Boolean
        Get
            Return Me.q04A02363FieldSpecified
        End Get
        Set
            Me.q04A02363FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning a value here after the flag was cleared does not bring the element back; only
    ''' setting Q04A02364Specified True again does.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0236-4")>  _
    Public Property Q04A02364() As Decimal
        Get
            Return Me.q04A02364Field
        End Get
        Set
            Me.q04A02364Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02364Specified() As Boolean
        Get
            Return Me.q04A02364FieldSpecified
        End Get
        Set
            Me.q04A02364FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Text with surrounding letters, such as 12 EUR, is not a valid xsd:decimal. A document with
    ''' that content in Q04-A0237-1 makes the whole Deserialize call fail, not just this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0237-1")>  _
    Public Property Q04A02371() As Decimal
        Get
            Return Me.q04A02371Field
        End Get
        Set
            Me.q04A02371Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02371Specified() As Boolean
        Get
            Return Me.q04A02371FieldSpecified
        End Get
        Set
            Me.q04A02371FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0237-2")>  _
    Public Property Q04A02372() As Decimal
        Get
            Return Me.q04A02372Field
        End Get
        Set
            Me.q04A02372Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02372Specified() As Boolean
        Get
            Return Me.q04A02372FieldSpecified
        End Get
        Set
            Me.q04A02372FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal holds 28 or 29 significant digits, so large amounts like 123456789012.34 are stored
    ''' without the binary rounding a Double would introduce.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0237-3")>  _
    Public Property Q04A02373() As Decimal
        Get
            Return Me.q04A02373Field
        End Get
        Set
            Me.q04A02373Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02373Specified() As Boolean
        Get
            Return Me.q04A02373FieldSpecified
        End Get
        Set
            Me.q04A02373FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0237-4")>  _
    Public Property Q04A02374() As Decimal
        Get
            Return Me.q04A02374Field
        End Get
        Set
            Me.q04A02374Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02374Specified() As Boolean
        Get
            Return Me.q04A02374FieldSpecified
        End Get
        Set
            Me.q04A02374FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-A0238-1 round-trips through this pair. Value 7 with flag True writes
    ''' &lt;Q04-A0238-1&gt;7&lt;/Q04-A0238-1&gt;, and reading that element restores 7 with the flag
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0238-1")>  _
    Public Property Q04A02381() As Decimal
        Get
            Return Me.q04A02381Field
        End Get
        Set
            Me.q04A02381Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02381Specified() As Boolean
        Get
            Return Me.q04A02381FieldSpecified
        End Get
        Set
            Me.q04A02381FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0238-2")>  _
    Public Property Q04A02382() As Decimal
        Get
            Return Me.q04A02382Field
        End Get
        Set
            Me.q04A02382Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02382Specified() As Boolean
        Get
            Return Me.q04A02382FieldSpecified
        End Get
        Set
            Me.q04A02382FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Copying an object by assigning properties one by one must copy Q04A02383Specified as well.
    ''' Copying only Q04A02383 gives a copy that serializes without this element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0238-3")>  _
    Public Property Q04A02383() As Decimal
        Get
            Return Me.q04A02383Field
        End Get
        Set
            Me.q04A02383Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02383Specified() As Boolean
        Get
            Return Me.q04A02383FieldSpecified
        End Get
        Set
            Me.q04A02383FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0238-4")>  _
    Public Property Q04A02384() As Decimal
        Get
            Return Me.q04A02384Field
        End Get
        Set
            Me.q04A02384Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02384Specified() As Boolean
        Get
            Return Me.q04A02384FieldSpecified
        End Get
        Set
            Me.q04A02384FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Declaring the property as Decimal is what makes the serializer treat it as xsd:decimal. A
    ''' Double here would accept exponent text and lose exact decimal fractions.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0239-1")>  _
    Public Property Q04A02391() As Decimal
        Get
            Return Me.q04A02391Field
        End Get
        Set
            Me.q04A02391Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02391Specified() As Boolean
        Get
            Return Me.q04A02391FieldSpecified
        End Get
        Set
            Me.q04A02391FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0239-2")>  _
    Public Property Q04A02392() As Decimal
        Get
            Return Me.q04A02392Field
        End Get
        Set
            Me.q04A02392Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02392Specified() As Boolean
        Get
            Return Me.q04A02392FieldSpecified
        End Get
        Set
            Me.q04A02392FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Zero is a legitimate stored value. A caller entering 0 for Q04-A0239-3 must set
    ''' Q04A02393Specified True to have the zero written out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0239-3")>  _
    Public Property Q04A02393() As Decimal
        Get
            Return Me.q04A02393Field
        End Get
        Set
            Me.q04A02393Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02393Specified() As Boolean
        Get
            Return Me.q04A02393FieldSpecified
        End Get
        Set
            Me.q04A02393FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0239-4")>  _
    Public Property Q04A02394() As Decimal
        Get
            Return Me.q04A02394Field
        End Get
        Set
            Me.q04A02394Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02394Specified() As Boolean
        Get
            Return Me.q04A02394FieldSpecified
        End Get
        Set
            Me.q04A02394FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Property Q04A02401 and element Q04-A0240-1 share digits but are tied only through this
    ''' attribute. Code that looks up elements by name must use the hyphenated string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0240-1")>  _
    Public Property Q04A02401() As Decimal
        Get
            Return Me.q04A02401Field
        End Get
        Set
            Me.q04A02401Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02401Specified() As Boolean
        Get
            Return Me.q04A02401FieldSpecified
        End Get
        Set
            Me.q04A02401FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0240-2")>  _
    Public Property Q04A02402() As Decimal
        Get
            Return Me.q04A02402Field
        End Get
        Set
            Me.q04A02402Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02402Specified() As Boolean
        Get
            Return Me.q04A02402FieldSpecified
        End Get
        Set
            Me.q04A02402FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting a value and then setting Q04A02403Specified False leaves the number stored but
    ''' absent from the XML; the getter still returns it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0240-3")>  _
    Public Property Q04A02403() As Decimal
        Get
            Return Me.q04A02403Field
        End Get
        Set
            Me.q04A02403Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02403Specified() As Boolean
        Get
            Return Me.q04A02403FieldSpecified
        End Get
        Set
            Me.q04A02403FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0240-4")>  _
    Public Property Q04A02404() As Decimal
        Get
            Return Me.q04A02404Field
        End Get
        Set
            Me.q04A02404Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02404Specified() As Boolean
        Get
            Return Me.q04A02404FieldSpecified
        End Get
        Set
            Me.q04A02404FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The setter stores any Decimal, including small fractions such as 0.0001, and the serializer
    ''' writes them in full, so precision survives a save and reload.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0241-1")>  _
    Public Property Q04A02411() As Decimal
        Get
            Return Me.q04A02411Field
        End Get
        Set
            Me.q04A02411Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02411Specified() As Boolean
        Get
            Return Me.q04A02411FieldSpecified
        End Get
        Set
            Me.q04A02411FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0241-3 maps here. Each attribute name must be unique within the class, or the
    ''' serializer refuses to build its mapping when constructed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0241-3")>  _
    Public Property Q04A02413() As Decimal
        Get
            Return Me.q04A02413Field
        End Get
        Set
            Me.q04A02413Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02413Specified() As Boolean
        Get
            Return Me.q04A02413FieldSpecified
        End Get
        Set
            Me.q04A02413FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0241-4")>  _
    Public Property Q04A02414() As Decimal
        Get
            Return Me.q04A02414Field
        End Get
        Set
            Me.q04A02414Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02414Specified() As Boolean
        Get
            Return Me.q04A02414FieldSpecified
        End Get
        Set
            Me.q04A02414FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialization reads the flag and the value at the moment Serialize runs, so setting
    ''' Q04A02421 afterwards has no effect on XML already produced.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0242-1")>  _
    Public Property Q04A02421() As Decimal
        Get
            Return Me.q04A02421Field
        End Get
        Set
            Me.q04A02421Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02421Specified() As Boolean
        Get
            Return Me.q04A02421FieldSpecified
        End Get
        Set
            Me.q04A02421FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading &lt;Q04-A0242-3&gt;-0.50&lt;/Q04-A0242-3&gt; stores -0.50 and sets
    ''' Q04A02423Specified True; negatives pass through unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0242-3")>  _
    Public Property Q04A02423() As Decimal
        Get
            Return Me.q04A02423Field
        End Get
        Set
            Me.q04A02423Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02423Specified() As Boolean
        Get
            Return Me.q04A02423FieldSpecified
        End Get
        Set
            Me.q04A02423FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0242-4")>  _
    Public Property Q04A02424() As Decimal
        Get
            Return Me.q04A02424Field
        End Get
        Set
            Me.q04A02424Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02424Specified() As Boolean
        Get
            Return Me.q04A02424FieldSpecified
        End Get
        Set
            Me.q04A02424FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This value and its flag are set by the same element on reading: if the element is present
    ''' both are written, and if it is absent neither is touched.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0243-1")>  _
    Public Property Q04A02431() As Decimal
        Get
            Return Me.q04A02431Field
        End Get
        Set
            Me.q04A02431Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02431Specified() As Boolean
        Get
            Return Me.q04A02431FieldSpecified
        End Get
        Set
            Me.q04A02431FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0243-2")>  _
    Public Property Q04A02432() As Decimal
        Get
            Return Me.q04A02432Field
        End Get
        Set
            Me.q04A02432Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02432Specified() As Boolean
        Get
            Return Me.q04A02432FieldSpecified
        End Get
        Set
            Me.q04A02432FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A caller that wants to blank Q04-A0243-3 should clear Q04A02433Specified. Setting the value
    ''' to 0 still emits &lt;Q04-A0243-3&gt;0&lt;/Q04-A0243-3&gt;.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0243-3")>  _
    Public Property Q04A02433() As Decimal
        Get
            Return Me.q04A02433Field
        End Get
        Set
            Me.q04A02433Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02433Specified() As Boolean
        Get
            Return Me.q04A02433FieldSpecified
        End Get
        Set
            Me.q04A02433FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0243-4")>  _
    Public Property Q04A02434() As Decimal
        Get
            Return Me.q04A02434Field
        End Get
        Set
            Me.q04A02434Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02434Specified() As Boolean
        Get
            Return Me.q04A02434FieldSpecified
        End Get
        Set
            Me.q04A02434FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer writes the value as invariant text, so a stored 2.5 appears as 2.5 in every
    ''' culture.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0244-1")>  _
    Public Property Q04A02441() As Decimal
        Get
            Return Me.q04A02441Field
        End Get
        Set
            Me.q04A02441Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02441Specified() As Boolean
        Get
            Return Me.q04A02441FieldSpecified
        End Get
        Set
            Me.q04A02441FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0244-2")>  _
    Public Property Q04A02442() As Decimal
        Get
            Return Me.q04A02442Field
        End Get
        Set
            Me.q04A02442Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02442Specified() As Boolean
        Get
            Return Me.q04A02442FieldSpecified
        End Get
        Set
            Me.q04A02442FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Storing 1000 here with Q04A02443Specified True writes
    ''' &lt;Q04-A0244-3&gt;1000&lt;/Q04-A0244-3&gt;. Storing 1000.00 writes 1000.00, since the scale
    ''' travels with the Decimal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0244-3")>  _
    Public Property Q04A02443() As Decimal
        Get
            Return Me.q04A02443Field
        End Get
        Set
            Me.q04A02443Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02443Specified() As Boolean
        Get
            Return Me.q04A02443FieldSpecified
        End Get
        Set
            Me.q04A02443FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0244-4")>  _
    Public Property Q04A02444() As Decimal
        Get
            Return Me.q04A02444Field
        End Get
        Set
            Me.q04A02444Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02444Specified() As Boolean
        Get
            Return Me.q04A02444FieldSpecified
        End Get
        Set
            Me.q04A02444FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assignment is immediate and unconditional, and the setter raises no change event, so
    ''' anything observing this object is not told of the new value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0245-1")>  _
    Public Property Q04A02451() As Decimal
        Get
            Return Me.q04A02451Field
        End Get
        Set
            Me.q04A02451Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02451Specified() As Boolean
        Get
            Return Me.q04A02451FieldSpecified
        End Get
        Set
            Me.q04A02451FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0245-2")>  _
    Public Property Q04A02452() As Decimal
        Get
            Return Me.q04A02452Field
        End Get
        Set
            Me.q04A02452Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02452Specified() As Boolean
        Get
            Return Me.q04A02452FieldSpecified
        End Get
        Set
            Me.q04A02452FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' With Option Strict Off, assigning an Integer such as 3 widens to Decimal 3 with no fraction
    ''' digits, so it serializes as 3 rather than 3.00.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0245-3")>  _
    Public Property Q04A02453() As Decimal
        Get
            Return Me.q04A02453Field
        End Get
        Set
            Me.q04A02453Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02453Specified() As Boolean
        Get
            Return Me.q04A02453FieldSpecified
        End Get
        Set
            Me.q04A02453FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0245-4")>  _
    Public Property Q04A02454() As Decimal
        Get
            Return Me.q04A02454Field
        End Get
        Set
            Me.q04A02454Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02454Specified() As Boolean
        Get
            Return Me.q04A02454FieldSpecified
        End Get
        Set
            Me.q04A02454FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-A0246-1-soma is held like the -soma elements of Q04-A0234: a plain stored number that
    ''' this class never recalculates.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0246-1-soma")>  _
    Public Property Q04A02461soma() As Decimal
        Get
            Return Me.q04A02461somaField
        End Get
        Set
            Me.q04A02461somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02461somaSpecified() As Boolean
        Get
            Return Me.q04A02461somaFieldSpecified
        End Get
        Set
            Me.q04A02461somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting Q04A02462soma to 640.20 with its flag True writes
    ''' &lt;Q04-A0246-2-soma&gt;640.20&lt;/Q04-A0246-2-soma&gt;; with the flag False it is omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0246-2-soma")>  _
    Public Property Q04A02462soma() As Decimal
        Get
            Return Me.q04A02462somaField
        End Get
        Set
            Me.q04A02462somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02462somaSpecified() As Boolean
        Get
            Return Me.q04A02462somaFieldSpecified
        End Get
        Set
            Me.q04A02462somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag is matched by its full name, Q04A02463soma plus Specified. The suffix must
    ''' therefore stay in both property names for the serializer to link them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0246-3-soma")>  _
    Public Property Q04A02463soma() As Decimal
        Get
            Return Me.q04A02463somaField
        End Get
        Set
            Me.q04A02463somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02463somaSpecified() As Boolean
        Get
            Return Me.q04A02463somaFieldSpecified
        End Get
        Set
            Me.q04A02463somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' After deserialization this holds the number from Q04-A0246-4-soma exactly as read; no other
    ''' element in the document affects it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0246-4-soma")>  _
    Public Property Q04A02464soma() As Decimal
        Get
            Return Me.q04A02464somaField
        End Get
        Set
            Me.q04A02464somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02464somaSpecified() As Boolean
        Get
            Return Me.q04A02464somaFieldSpecified
        End Get
        Set
            Me.q04A02464somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading a document in which Q04-A0247-1 appears sets both this and Q04A02471Specified;
    ''' nothing else in the class reacts to either change.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0247-1")>  _
    Public Property Q04A02471() As Decimal
        Get
            Return Me.q04A02471Field
        End Get
        Set
            Me.q04A02471Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02471Specified() As Boolean
        Get
            Return Me.q04A02471FieldSpecified
        End Get
        Set
            Me.q04A02471FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0247-2")>  _
    Public Property Q04A02472() As Decimal
        Get
            Return Me.q04A02472Field
        End Get
        Set
            Me.q04A02472Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02472Specified() As Boolean
        Get
            Return Me.q04A02472FieldSpecified
        End Get
        Set
            Me.q04A02472FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' There is no lower or upper bound here. A value of 1E-10, written as 0.0000000001, is
    ''' accepted and kept exactly, since Decimal holds up to 28 fraction digits.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0247-3")>  _
    Public Property Q04A02473() As Decimal
        Get
            Return Me.q04A02473Field
        End Get
        Set
            Me.q04A02473Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02473Specified() As Boolean
        Get
            Return Me.q04A02473FieldSpecified
        End Get
        Set
            Me.q04A02473FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0247-4")>  _
    Public Property Q04A02474() As Decimal
        Get
            Return Me.q04A02474Field
        End Get
        Set
            Me.q04A02474Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02474Specified() As Boolean
        Get
            Return Me.q04A02474FieldSpecified
        End Get
        Set
            Me.q04A02474FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag, not the value, drives output. Q04A02481 equal to 0 with the flag True is written,
    ''' while 500 with the flag False is not.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0248-1")>  _
    Public Property Q04A02481() As Decimal
        Get
            Return Me.q04A02481Field
        End Get
        Set
            Me.q04A02481Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02481Specified() As Boolean
        Get
            Return Me.q04A02481FieldSpecified
        End Get
        Set
            Me.q04A02481FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0248-2")>  _
    Public Property Q04A02482() As Decimal
        Get
            Return Me.q04A02482Field
        End Get
        Set
            Me.q04A02482Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02482Specified() As Boolean
        Get
            Return Me.q04A02482FieldSpecified
        End Get
        Set
            Me.q04A02482FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Only this attribute fixes the element name Q04-A0248-3. Adding a Namespace or Form argument
    ''' to it would change how the element is qualified in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0248-3")>  _
    Public Property Q04A02483() As Decimal
        Get
            Return Me.q04A02483Field
        End Get
        Set
            Me.q04A02483Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02483Specified() As Boolean
        Get
            Return Me.q04A02483FieldSpecified
        End Get
        Set
            Me.q04A02483FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0248-4")>  _
    Public Property Q04A02484() As Decimal
        Get
            Return Me.q04A02484Field
        End Get
        Set
            Me.q04A02484Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02484Specified() As Boolean
        Get
            Return Me.q04A02484FieldSpecified
        End Get
        Set
            Me.q04A02484FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Deserialization fills this from Q04-A0249-1 together with its flag, so a consumer can rely
    ''' on the flag being True whenever the element was read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0249-1")>  _
    Public Property Q04A02491() As Decimal
        Get
            Return Me.q04A02491Field
        End Get
        Set
            Me.q04A02491Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02491Specified() As Boolean
        Get
            Return Me.q04A02491FieldSpecified
        End Get
        Set
            Me.q04A02491FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0249-2")>  _
    Public Property Q04A02492() As Decimal
        Get
            Return Me.q04A02492Field
        End Get
        Set
            Me.q04A02492Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02492Specified() As Boolean
        Get
            Return Me.q04A02492FieldSpecified
        End Get
        Set
            Me.q04A02492FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Values pass straight through: 12.345 stored here is written as 12.345, with no rounding to
    ''' two places and no currency formatting.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0249-3")>  _
    Public Property Q04A02493() As Decimal
        Get
            Return Me.q04A02493Field
        End Get
        Set
            Me.q04A02493Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02493Specified() As Boolean
        Get
            Return Me.q04A02493FieldSpecified
        End Get
        Set
            Me.q04A02493FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0249-4")>  _
    Public Property Q04A02494() As Decimal
        Get
            Return Me.q04A02494Field
        End Get
        Set
            Me.q04A02494Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02494Specified() As Boolean
        Get
            Return Me.q04A02494FieldSpecified
        End Get
        Set
            Me.q04A02494FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-A0250-1 follows the same optional pattern. To write an explicit zero, a caller sets
    ''' Q04A02501 to 0 and Q04A02501Specified to True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0250-1")>  _
    Public Property Q04A02501() As Decimal
        Get
            Return Me.q04A02501Field
        End Get
        Set
            Me.q04A02501Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02501Specified() As Boolean
        Get
            Return Me.q04A02501FieldSpecified
        End Get
        Set
            Me.q04A02501FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' As with each value in this class, the getter cannot fail and never consults the paired flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0250-2")>  _
    Public Property Q04A02502() As Decimal
        Get
            Return Me.q04A02502Field
        End Get
        Set
            Me.q04A02502Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02502Specified() As Boolean
        Get
            Return Me.q04A02502FieldSpecified
        End Get
        Set
            Me.q04A02502FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-A0250-3 is the last element mapped here. Its value and flag, as set after construction,
    ''' control what the next Serialize call writes for it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0250-3")>  _
    Public Property Q04A02503() As Decimal
        Get
            Return Me.q04A02503Field
        End Get
        Set
            Me.q04A02503Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Leaving this False is how a caller omits Q04-A0250-3 entirely; the serializer then writes
    ''' nothing for it, not even an empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02503Specified() As Boolean
        Get
            Return Me.q04A02503FieldSpecified
        End Get
        Set
            Me.q04A02503FieldSpecified = value
        End Set
    End Property
    
End Class
