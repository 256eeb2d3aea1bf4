' Maps numeric XML elements, from Q03-A0132-1 through Q04-A0211-1, onto Decimal properties so that
' System.Xml.Serialization.XmlSerializer can read and write AnexoAType. Each element has two
' properties: a value property bound to the hyphenated element name, and a Boolean companion
' ending in Specified. The serializer checks the companion to decide whether the element appears
' at all. On reading, a present element sets both properties, while an absent one leaves the value
' at zero and the flag False. On writing, only pairs whose flag is True are emitted. No pair reads
' or changes another pair's fields.
Partial Public Class AnexoAType
    
    ''' <summary>
    ''' Hyphens are not legal in Visual Basic identifiers, so this attribute binds the property to
    ''' the element name Q03-A0132-1. Renaming the property is harmless, but editing the string
    ''' changes which element the serializer reads and writes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0132-1")>  _
    Public Property Q03A01321() As Decimal
        Get
            ' Returns 0 both when the element was absent and when it held 0; only
            ' Q03A01321Specified tells the two apart.
            Return Me.q03A01321Field
        End Get
        Set
            ' Assigning a value does not touch the flag. Setting Q03A01321 = 12.5D on its own
            ' still leaves the element out of the output until Q03A01321Specified is also set
            ' True.
            Me.q03A01321Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag from becoming an element of its own. The serializer pairs it with
    ''' its value by name alone, the value's name plus Specified. If either is renamed without the
    ''' other, the pairing is lost and the Decimal is then written every time, zero included.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01321Specified() As Boolean
        Get
            ' False on a new instance and after reading a document without Q03-A0132-1; True once
            ' the serializer has read that element.
            Return Me.q03A01321FieldSpecified
        End Get
        Set
            Me.q03A01321FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0132-2. The serializer reads and writes Decimal text in the invariant culture,
    ''' so 1234.5 is written as 1234.5 whatever the machine's regional settings, and a document
    ''' holding 1234,5 fails to load.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0132-2")>  _
    Public Property Q03A01322() As Decimal
        Get
            Return Me.q03A01322Field
        End Get
        Set
            Me.q03A01322Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01322Specified() As Boolean
        Get
            Return Me.q03A01322FieldSpecified
        End Get
        Set
            Me.q03A01322FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0132-3. An empty element such as &lt;Q03-A0132-3/&gt; is not a valid Decimal,
    ''' so reading it makes the whole Deserialize call throw instead of leaving this value at 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0132-3")>  _
    Public Property Q03A01323() As Decimal
        Get
            Return Me.q03A01323Field
        End Get
        Set
            ' Storing a Decimal keeps the value exact. For example, 0.1 read in stays 0.1 and is
            ' written back as such, with no binary floating-point rounding on the way.
            Me.q03A01323Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Worked case: Q03A01323 = 0D with this flag True writes an element containing 0. With the
    ''' flag False, nothing is written, and a reader then sees the same 0 but with its flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01323Specified() As Boolean
        Get
            Return Me.q03A01323FieldSpecified
        End Get
        Set
            Me.q03A01323FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0132-4. Text beyond the Decimal range, about 7.9 × 10^28 in magnitude,
    ''' overflows while parsing and fails the whole read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0132-4")>  _
    Public Property Q03A01324() As Decimal
        Get
            Return Me.q03A01324Field
        End Get
        Set
            Me.q03A01324Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01324Specified() As Boolean
        Get
            Return Me.q03A01324FieldSpecified
        End Get
        Set
            Me.q03A01324FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0133-2, bound by this attribute alone. The property name only mirrors the
    ''' element name and plays no part in matching.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0133-2")>  _
    Public Property Q03A01332() As Decimal
        Get
            Return Me.q03A01332Field
        End Get
        Set
            Me.q03A01332Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Clearing this flag after a read drops Q03-A0133-2 from the next write, even though Q03A01332
    ''' still holds the value that was read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01332Specified() As Boolean
        Get
            Return Me.q03A01332FieldSpecified
        End Get
        Set
            Me.q03A01332FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0133-4. A leading minus sign is accepted, so -3.25 reads as negative three and
    ''' a quarter, and the flag is set True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0133-4")>  _
    Public Property Q03A01334() As Decimal
        Get
            Return Me.q03A01334Field
        End Get
        Set
            Me.q03A01334Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01334Specified() As Boolean
        Get
            Return Me.q03A01334FieldSpecified
        End Get
        Set
            Me.q03A01334FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0134-1. After deserialization, check Q03A01341Specified before using the value
    ''' to tell a reported zero from an omitted entry.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0134-1")>  _
    Public Property Q03A01341() As Decimal
        Get
            Return Me.q03A01341Field
        End Get
        Set
            Me.q03A01341Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Code that fills this pair should set both properties together. The serializer looks only at
    ''' this flag, never at whether the value differs from zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01341Specified() As Boolean
        Get
            Return Me.q03A01341FieldSpecified
        End Get
        Set
            Me.q03A01341FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0134-3. On writing, the value is emitted exactly as stored; this class does not
    ''' round it or check its range.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0134-3")>  _
    Public Property Q03A01343() As Decimal
        Get
            Return Me.q03A01343Field
        End Get
        Set
            Me.q03A01343Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01343Specified() As Boolean
        Get
            Return Me.q03A01343FieldSpecified
        End Get
        Set
            Me.q03A01343FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0135-1. When a document repeats this element, each occurrence is parsed into
    ''' the same field in turn, so the value from the one read last is the one kept.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0135-1")>  _
    Public Property Q03A01351() As Decimal
        Get
            Return Me.q03A01351Field
        End Get
        Set
            Me.q03A01351Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Set to True by the serializer whenever Q03-A0135-1 is present in the input, whatever number
    ''' the element holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01351Specified() As Boolean
        Get
            Return Me.q03A01351FieldSpecified
        End Get
        Set
            Me.q03A01351FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0135-3. Its getter and setter only pass the field through, so any validation of
    ''' the number has to happen in code that uses this type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0135-3")>  _
    Public Property Q03A01353() As Decimal
        Get
            Return Me.q03A01353Field
        End Get
        Set
            Me.q03A01353Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01353Specified() As Boolean
        Get
            Return Me.q03A01353FieldSpecified
        End Get
        Set
            Me.q03A01353FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0136-1. Example: reading &lt;Q03-A0136-1&gt;250.00&lt;/Q03-A0136-1&gt; gives
    ''' Q03A01361 = 250.00D and Q03A01361Specified = True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0136-1")>  _
    Public Property Q03A01361() As Decimal
        Get
            Return Me.q03A01361Field
        End Get
        Set
            Me.q03A01361Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01361Specified() As Boolean
        Get
            Return Me.q03A01361FieldSpecified
        End Get
        Set
            Me.q03A01361FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0136-3. Like every value property here, it defaults to 0 on a new instance and
    ''' is omitted from output until its flag is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0136-3")>  _
    Public Property Q03A01363() As Decimal
        Get
            Return Me.q03A01363Field
        End Get
        Set
            Me.q03A01363Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01363Specified() As Boolean
        Get
            Return Me.q03A01363FieldSpecified
        End Get
        Set
            Me.q03A01363FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0137-1. The element name string must match the input document character for
    ''' character, including case and hyphens, or the element is skipped as unknown and the flag
    ''' stays False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0137-1")>  _
    Public Property Q03A01371() As Decimal
        Get
            Return Me.q03A01371Field
        End Get
        Set
            Me.q03A01371Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because of XmlIgnore, a stray &lt;Q03A01371Specified&gt; element in an input document is not
    ''' bound to this property.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01371Specified() As Boolean
        Get
            Return Me.q03A01371FieldSpecified
        End Get
        Set
            Me.q03A01371FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0137-3. A value with a comma as separator, such as 1.000,50, is rejected when
    ''' read, whatever the current culture.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0137-3")>  _
    Public Property Q03A01373() As Decimal
        Get
            Return Me.q03A01373Field
        End Get
        Set
            Me.q03A01373Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01373Specified() As Boolean
        Get
            Return Me.q03A01373FieldSpecified
        End Get
        Set
            Me.q03A01373FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0138-1. Its value and flag are independent of every other pair, so setting this
    ''' one leaves all other elements unchanged in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0138-1")>  _
    Public Property Q03A01381() As Decimal
        Get
            Return Me.q03A01381Field
        End Get
        Set
            Me.q03A01381Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01381Specified() As Boolean
        Get
            Return Me.q03A01381FieldSpecified
        End Get
        Set
            Me.q03A01381FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0138-3. Serializing a fresh AnexoAType without touching this pair leaves the
    ''' element out, because its flag starts False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0138-3")>  _
    Public Property Q03A01383() As Decimal
        Get
            Return Me.q03A01383Field
        End Get
        Set
            Me.q03A01383Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01383Specified() As Boolean
        Get
            Return Me.q03A01383FieldSpecified
        End Get
        Set
            Me.q03A01383FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0139-1. The number is written with a period as the decimal separator, for
    ''' example 99.9, as XML decimal text requires.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0139-1")>  _
    Public Property Q03A01391() As Decimal
        Get
            Return Me.q03A01391Field
        End Get
        Set
            Me.q03A01391Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01391Specified() As Boolean
        Get
            Return Me.q03A01391FieldSpecified
        End Get
        Set
            Me.q03A01391FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0139-2. Reading a whole number such as 42 stores 42D; no decimal point is
    ''' required in the input.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0139-2")>  _
    Public Property Q03A01392() As Decimal
        Get
            Return Me.q03A01392Field
        End Get
        Set
            Me.q03A01392Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01392Specified() As Boolean
        Get
            Return Me.q03A01392FieldSpecified
        End Get
        Set
            Me.q03A01392FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0139-3. An input value of 0 still sets the flag True, so a later write
    ''' reproduces the element rather than dropping it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0139-3")>  _
    Public Property Q03A01393() As Decimal
        Get
            Return Me.q03A01393Field
        End Get
        Set
            Me.q03A01393Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01393Specified() As Boolean
        Get
            Return Me.q03A01393FieldSpecified
        End Get
        Set
            Me.q03A01393FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0139-4. Copying an AnexoAType by hand needs both this property and
    ''' Q03A01394Specified copied; copying only the value loses the element on output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0139-4")>  _
    Public Property Q03A01394() As Decimal
        Get
            Return Me.q03A01394Field
        End Get
        Set
            Me.q03A01394Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01394Specified() As Boolean
        Get
            Return Me.q03A01394FieldSpecified
        End Get
        Set
            Me.q03A01394FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0140-2, stored and returned unchanged by the field pair below it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0140-2")>  _
    Public Property Q03A01402() As Decimal
        Get
            Return Me.q03A01402Field
        End Get
        Set
            Me.q03A01402Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this True with Q03A01402 never assigned writes the element with 0, which a reader
    ''' cannot tell apart from a deliberately entered zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01402Specified() As Boolean
        Get
            Return Me.q03A01402FieldSpecified
        End Get
        Set
            Me.q03A01402FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0140-4. Text with letters or currency symbols, such as 10EUR, is not a Decimal
    ''' and makes the read throw.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0140-4")>  _
    Public Property Q03A01404() As Decimal
        Get
            Return Me.q03A01404Field
        End Get
        Set
            Me.q03A01404Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01404Specified() As Boolean
        Get
            Return Me.q03A01404FieldSpecified
        End Get
        Set
            Me.q03A01404FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0141-2. Maps one-to-one to the field q03A01412Field; nothing else in the class
    ''' reads that field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0141-2")>  _
    Public Property Q03A01412() As Decimal
        Get
            Return Me.q03A01412Field
        End Get
        Set
            Me.q03A01412Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01412Specified() As Boolean
        Get
            Return Me.q03A01412FieldSpecified
        End Get
        Set
            Me.q03A01412FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0141-4. The setter accepts any Decimal, including negative values, and stores
    ''' it as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0141-4")>  _
    Public Property Q03A01414() As Decimal
        Get
            Return Me.q03A01414Field
        End Get
        Set
            Me.q03A01414Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01414Specified() As Boolean
        Get
            Return Me.q03A01414FieldSpecified
        End Get
        Set
            Me.q03A01414FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0142-2. For a round trip, read a document, change Q03A01422, and write it
    ''' again: the flag stays True from the read, so the new value appears.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0142-2")>  _
    Public Property Q03A01422() As Decimal
        Get
            Return Me.q03A01422Field
        End Get
        Set
            Me.q03A01422Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01422Specified() As Boolean
        Get
            Return Me.q03A01422FieldSpecified
        End Get
        Set
            Me.q03A01422FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0142-4. Its flag below must be True for the number to reach the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0142-4")>  _
    Public Property Q03A01424() As Decimal
        Get
            Return Me.q03A01424Field
        End Get
        Set
            Me.q03A01424Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A01424Specified() As Boolean
        Get
            Return Me.q03A01424FieldSpecified
        End Get
        Set
            Me.q03A01424FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0143-soma. The getter returns the stored number as supplied; no property in
    ''' this class computes it from the other elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0143-soma")>  _
    Public Property Q03A0143soma() As Decimal
        Get
            Return Me.q03A0143somaField
        End Get
        Set
            Me.q03A0143somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same rule as the numbered elements: this flag alone decides whether Q03-A0143-soma is
    ''' written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A0143somaSpecified() As Boolean
        Get
            Return Me.q03A0143somaFieldSpecified
        End Get
        Set
            Me.q03A0143somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0144-soma, stored as read or assigned. Changing any other property does not
    ''' update it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0144-soma")>  _
    Public Property Q03A0144soma() As Decimal
        Get
            Return Me.q03A0144somaField
        End Get
        Set
            Me.q03A0144somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A0144somaSpecified() As Boolean
        Get
            Return Me.q03A0144somaFieldSpecified
        End Get
        Set
            Me.q03A0144somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0145-soma. If the figures it should agree with change, this value must be set
    ''' explicitly; the class does nothing to keep them consistent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0145-soma")>  _
    Public Property Q03A0145soma() As Decimal
        Get
            Return Me.q03A0145somaField
        End Get
        Set
            Me.q03A0145somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A0145somaSpecified() As Boolean
        Get
            Return Me.q03A0145somaFieldSpecified
        End Get
        Set
            Me.q03A0145somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0146-soma, with the same absent-equals-zero behaviour, so check
    ''' Q03A0146somaSpecified before treating 0 as meaningful.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0146-soma")>  _
    Public Property Q03A0146soma() As Decimal
        Get
            Return Me.q03A0146somaField
        End Get
        Set
            Me.q03A0146somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A0146somaSpecified() As Boolean
        Get
            Return Me.q03A0146somaFieldSpecified
        End Get
        Set
            Me.q03A0146somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0147-soma. The property name drops the hyphens but keeps the lowercase suffix,
    ''' and only the attribute string controls the XML spelling.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0147-soma")>  _
    Public Property Q03A0147soma() As Decimal
        Get
            Return Me.q03A0147somaField
        End Get
        Set
            Me.q03A0147somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A0147somaSpecified() As Boolean
        Get
            Return Me.q03A0147somaFieldSpecified
        End Get
        Set
            Me.q03A0147somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0148-soma. For example, assigning 1500.75D and setting the flag True writes
    ''' &lt;Q03-A0148-soma&gt;1500.75&lt;/Q03-A0148-soma&gt;.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0148-soma")>  _
    Public Property Q03A0148soma() As Decimal
        Get
            Return Me.q03A0148somaField
        End Get
        Set
            Me.q03A0148somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A0148somaSpecified() As Boolean
        Get
            Return Me.q03A0148somaFieldSpecified
        End Get
        Set
            Me.q03A0148somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0149-soma, a plain stored Decimal with its own presence flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0149-soma")>  _
    Public Property Q03A0149soma() As Decimal
        Get
            Return Me.q03A0149somaField
        End Get
        Set
            Me.q03A0149somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A0149somaSpecified() As Boolean
        Get
            Return Me.q03A0149somaFieldSpecified
        End Get
        Set
            Me.q03A0149somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0150-soma. An empty or non-numeric element here fails the whole read rather
    ''' than yielding 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0150-soma")>  _
    Public Property Q03A0150soma() As Decimal
        Get
            Return Me.q03A0150somaField
        End Get
        Set
            Me.q03A0150somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A0150somaSpecified() As Boolean
        Get
            Return Me.q03A0150somaFieldSpecified
        End Get
        Set
            Me.q03A0150somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0151-soma. Value and flag may drift apart if code sets only one; keep them in
    ''' step.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0151-soma")>  _
    Public Property Q03A0151soma() As Decimal
        Get
            Return Me.q03A0151somaField
        End Get
        Set
            Me.q03A0151somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A0151somaSpecified() As Boolean
        Get
            Return Me.q03A0151somaFieldSpecified
        End Get
        Set
            Me.q03A0151somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03-A0152-soma, the last of the Q03 group; Q04 elements follow below.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-A0152-soma")>  _
    Public Property Q03A0152soma() As Decimal
        Get
            Return Me.q03A0152somaField
        End Get
        Set
            Me.q03A0152somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03A0152somaSpecified() As Boolean
        Get
            Return Me.q03A0152somaFieldSpecified
        End Get
        Set
            Me.q03A0152somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0201-1. Its hyphen layout, with the group number 0201 and the suffix 1, is
    ''' copied verbatim into the attribute, while the property name simply joins the parts.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0201-1")>  _
    Public Property Q04A02011() As Decimal
        Get
            Return Me.q04A02011Field
        End Get
        Set
            Me.q04A02011Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Left False, this flag keeps Q04-A0201-1 out of the output even if Q04A02011 holds a non-zero
    ''' amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02011Specified() As Boolean
        Get
            Return Me.q04A02011FieldSpecified
        End Get
        Set
            Me.q04A02011FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0201-2. Stored without conversion, so precision up to Decimal's 28 to 29
    ''' significant digits survives a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0201-2")>  _
    Public Property Q04A02012() As Decimal
        Get
            Return Me.q04A02012Field
        End Get
        Set
            Me.q04A02012Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02012Specified() As Boolean
        Get
            Return Me.q04A02012FieldSpecified
        End Get
        Set
            Me.q04A02012FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0201-3. The value defaults to 0 and the flag to False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0201-3")>  _
    Public Property Q04A02013() As Decimal
        Get
            Return Me.q04A02013Field
        End Get
        Set
            Me.q04A02013Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02013Specified() As Boolean
        Get
            Return Me.q04A02013FieldSpecified
        End Get
        Set
            Me.q04A02013FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0201-4. Example: Q04A02014 = 7D with Q04A02014Specified = False produces no
    ''' element, and re-reading that output gives 0 with the flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0201-4")>  _
    Public Property Q04A02014() As Decimal
        Get
            Return Me.q04A02014Field
        End Get
        Set
            Me.q04A02014Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02014Specified() As Boolean
        Get
            Return Me.q04A02014FieldSpecified
        End Get
        Set
            Me.q04A02014FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0202-1. Reading sets the value and the flag together; neither depends on any
    ''' other Q04 element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0202-1")>  _
    Public Property Q04A02021() As Decimal
        Get
            Return Me.q04A02021Field
        End Get
        Set
            Me.q04A02021Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02021Specified() As Boolean
        Get
            Return Me.q04A02021FieldSpecified
        End Get
        Set
            Me.q04A02021FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0202-2, plain storage with its presence flag below.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0202-2")>  _
    Public Property Q04A02022() As Decimal
        Get
            Return Me.q04A02022Field
        End Get
        Set
            Me.q04A02022Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02022Specified() As Boolean
        Get
            Return Me.q04A02022FieldSpecified
        End Get
        Set
            Me.q04A02022FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0202-3. Values such as 1e3 in exponent form are not accepted for Decimal here
    ''' and fail the read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0202-3")>  _
    Public Property Q04A02023() As Decimal
        Get
            Return Me.q04A02023Field
        End Get
        Set
            Me.q04A02023Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02023Specified() As Boolean
        Get
            Return Me.q04A02023FieldSpecified
        End Get
        Set
            Me.q04A02023FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0202-4. Its setter leaves the flag as it is; set Q04A02024Specified when the
    ''' element must be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0202-4")>  _
    Public Property Q04A02024() As Decimal
        Get
            Return Me.q04A02024Field
        End Get
        Set
            Me.q04A02024Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02024Specified() As Boolean
        Get
            Return Me.q04A02024FieldSpecified
        End Get
        Set
            Me.q04A02024FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0203-1. A present element with value 0 gives Specified True, while an absent
    ''' one gives False, even though the value reads 0 in both cases.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0203-1")>  _
    Public Property Q04A02031() As Decimal
        Get
            Return Me.q04A02031Field
        End Get
        Set
            Me.q04A02031Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02031Specified() As Boolean
        Get
            Return Me.q04A02031FieldSpecified
        End Get
        Set
            Me.q04A02031FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0203-2. The attribute string is the contract with the XML document; the
    ''' property name can change without affecting the data.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0203-2")>  _
    Public Property Q04A02032() As Decimal
        Get
            Return Me.q04A02032Field
        End Get
        Set
            Me.q04A02032Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02032Specified() As Boolean
        Get
            Return Me.q04A02032FieldSpecified
        End Get
        Set
            Me.q04A02032FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0203-3, bound to q04A02033Field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0203-3")>  _
    Public Property Q04A02033() As Decimal
        Get
            Return Me.q04A02033Field
        End Get
        Set
            Me.q04A02033Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02033Specified() As Boolean
        Get
            Return Me.q04A02033FieldSpecified
        End Get
        Set
            Me.q04A02033FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0203-4. Omitted from serialized output unless the matching flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0203-4")>  _
    Public Property Q04A02034() As Decimal
        Get
            Return Me.q04A02034Field
        End Get
        Set
            Me.q04A02034Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02034Specified() As Boolean
        Get
            Return Me.q04A02034FieldSpecified
        End Get
        Set
            Me.q04A02034FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0204-1. Whitespace-free decimal text such as 320.10 reads back as the same
    ''' value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0204-1")>  _
    Public Property Q04A02041() As Decimal
        Get
            Return Me.q04A02041Field
        End Get
        Set
            Me.q04A02041Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02041Specified() As Boolean
        Get
            Return Me.q04A02041FieldSpecified
        End Get
        Set
            Me.q04A02041FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0204-2. Invalid text here aborts the read of the whole document, not just this
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0204-2")>  _
    Public Property Q04A02042() As Decimal
        Get
            Return Me.q04A02042Field
        End Get
        Set
            Me.q04A02042Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02042Specified() As Boolean
        Get
            Return Me.q04A02042FieldSpecified
        End Get
        Set
            Me.q04A02042FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0204-3, paired with the flag below.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0204-3")>  _
    Public Property Q04A02043() As Decimal
        Get
            Return Me.q04A02043Field
        End Get
        Set
            Me.q04A02043Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02043Specified() As Boolean
        Get
            Return Me.q04A02043FieldSpecified
        End Get
        Set
            Me.q04A02043FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0204-4. When building output from scratch, set this and Q04A02044Specified =
    ''' True together.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0204-4")>  _
    Public Property Q04A02044() As Decimal
        Get
            Return Me.q04A02044Field
        End Get
        Set
            Me.q04A02044Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02044Specified() As Boolean
        Get
            Return Me.q04A02044FieldSpecified
        End Get
        Set
            Me.q04A02044FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0205-1. The value follows the same zero-default and flag rules as every other
    ''' element in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0205-1")>  _
    Public Property Q04A02051() As Decimal
        Get
            Return Me.q04A02051Field
        End Get
        Set
            Me.q04A02051Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02051Specified() As Boolean
        Get
            Return Me.q04A02051FieldSpecified
        End Get
        Set
            Me.q04A02051FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0205-3. Clearing Q04A02053Specified is enough to suppress it on the next write;
    ''' the value need not be reset.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0205-3")>  _
    Public Property Q04A02053() As Decimal
        Get
            Return Me.q04A02053Field
        End Get
        Set
            Me.q04A02053Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02053Specified() As Boolean
        Get
            Return Me.q04A02053FieldSpecified
        End Get
        Set
            Me.q04A02053FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0205-4, stored unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0205-4")>  _
    Public Property Q04A02054() As Decimal
        Get
            Return Me.q04A02054Field
        End Get
        Set
            Me.q04A02054Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02054Specified() As Boolean
        Get
            Return Me.q04A02054FieldSpecified
        End Get
        Set
            Me.q04A02054FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0206-1. Example: reading &lt;Q04-A0206-1&gt;-15.5&lt;/Q04-A0206-1&gt; yields
    ''' -15.5D with the flag True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0206-1")>  _
    Public Property Q04A02061() As Decimal
        Get
            Return Me.q04A02061Field
        End Get
        Set
            Me.q04A02061Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02061Specified() As Boolean
        Get
            Return Me.q04A02061FieldSpecified
        End Get
        Set
            Me.q04A02061FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0206-3, with its presence tracked by Q04A02063Specified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0206-3")>  _
    Public Property Q04A02063() As Decimal
        Get
            Return Me.q04A02063Field
        End Get
        Set
            Me.q04A02063Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02063Specified() As Boolean
        Get
            Return Me.q04A02063FieldSpecified
        End Get
        Set
            Me.q04A02063FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0206-4. Like the others, it is written only when its flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0206-4")>  _
    Public Property Q04A02064() As Decimal
        Get
            Return Me.q04A02064Field
        End Get
        Set
            Me.q04A02064Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02064Specified() As Boolean
        Get
            Return Me.q04A02064FieldSpecified
        End Get
        Set
            Me.q04A02064FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0207-1-soma. Unlike the Q03 -soma elements, the suffix follows an extra
    ''' hyphenated digit, and the attribute keeps that exact spelling.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0207-1-soma")>  _
    Public Property Q04A02071soma() As Decimal
        Get
            Return Me.q04A02071somaField
        End Get
        Set
            Me.q04A02071somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for Q04-A0207-1-soma to appear. The class never sets it from the value of
    ''' Q04A02071soma.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02071somaSpecified() As Boolean
        Get
            Return Me.q04A02071somaFieldSpecified
        End Get
        Set
            Me.q04A02071somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0207-2-soma, held as supplied and not recalculated when other values change.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0207-2-soma")>  _
    Public Property Q04A02072soma() As Decimal
        Get
            Return Me.q04A02072somaField
        End Get
        Set
            Me.q04A02072somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02072somaSpecified() As Boolean
        Get
            Return Me.q04A02072somaFieldSpecified
        End Get
        Set
            Me.q04A02072somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0207-3-soma. Check the flag before relying on a 0 read from this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0207-3-soma")>  _
    Public Property Q04A02073soma() As Decimal
        Get
            Return Me.q04A02073somaField
        End Get
        Set
            Me.q04A02073somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02073somaSpecified() As Boolean
        Get
            Return Me.q04A02073somaFieldSpecified
        End Get
        Set
            Me.q04A02073somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0207-4-soma, the last of the four -soma elements in the Q04-A0207 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0207-4-soma")>  _
    Public Property Q04A02074soma() As Decimal
        Get
            Return Me.q04A02074somaField
        End Get
        Set
            Me.q04A02074somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02074somaSpecified() As Boolean
        Get
            Return Me.q04A02074somaFieldSpecified
        End Get
        Set
            Me.q04A02074somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0208-1. Reading sets its flag True; writing needs that flag still True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0208-1")>  _
    Public Property Q04A02081() As Decimal
        Get
            Return Me.q04A02081Field
        End Get
        Set
            Me.q04A02081Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02081Specified() As Boolean
        Get
            Return Me.q04A02081FieldSpecified
        End Get
        Set
            Me.q04A02081FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0208-2, bound by exact name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0208-2")>  _
    Public Property Q04A02082() As Decimal
        Get
            Return Me.q04A02082Field
        End Get
        Set
            Me.q04A02082Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02082Specified() As Boolean
        Get
            Return Me.q04A02082FieldSpecified
        End Get
        Set
            Me.q04A02082FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0208-3. The setter performs no range or sign check.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0208-3")>  _
    Public Property Q04A02083() As Decimal
        Get
            Return Me.q04A02083Field
        End Get
        Set
            Me.q04A02083Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02083Specified() As Boolean
        Get
            Return Me.q04A02083FieldSpecified
        End Get
        Set
            Me.q04A02083FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0208-4, paired with the flag below.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0208-4")>  _
    Public Property Q04A02084() As Decimal
        Get
            Return Me.q04A02084Field
        End Get
        Set
            Me.q04A02084Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02084Specified() As Boolean
        Get
            Return Me.q04A02084FieldSpecified
        End Get
        Set
            Me.q04A02084FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0209-1. Absent in the input means 0 with Specified False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0209-1")>  _
    Public Property Q04A02091() As Decimal
        Get
            Return Me.q04A02091Field
        End Get
        Set
            Me.q04A02091Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02091Specified() As Boolean
        Get
            Return Me.q04A02091FieldSpecified
        End Get
        Set
            Me.q04A02091FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0209-2, stored and returned as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0209-2")>  _
    Public Property Q04A02092() As Decimal
        Get
            Return Me.q04A02092Field
        End Get
        Set
            Me.q04A02092Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02092Specified() As Boolean
        Get
            Return Me.q04A02092FieldSpecified
        End Get
        Set
            Me.q04A02092FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0209-3. Set its flag when the element is required in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0209-3")>  _
    Public Property Q04A02093() As Decimal
        Get
            Return Me.q04A02093Field
        End Get
        Set
            Me.q04A02093Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02093Specified() As Boolean
        Get
            Return Me.q04A02093FieldSpecified
        End Get
        Set
            Me.q04A02093FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0209-4, invariant-culture Decimal text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0209-4")>  _
    Public Property Q04A02094() As Decimal
        Get
            Return Me.q04A02094Field
        End Get
        Set
            Me.q04A02094Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02094Specified() As Boolean
        Get
            Return Me.q04A02094FieldSpecified
        End Get
        Set
            Me.q04A02094FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0210-1. Same presence rules as the surrounding Q04 elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0210-1")>  _
    Public Property Q04A02101() As Decimal
        Get
            Return Me.q04A02101Field
        End Get
        Set
            Me.q04A02101Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02101Specified() As Boolean
        Get
            Return Me.q04A02101FieldSpecified
        End Get
        Set
            Me.q04A02101FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0210-2, plain storage.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0210-2")>  _
    Public Property Q04A02102() As Decimal
        Get
            Return Me.q04A02102Field
        End Get
        Set
            Me.q04A02102Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02102Specified() As Boolean
        Get
            Return Me.q04A02102FieldSpecified
        End Get
        Set
            Me.q04A02102FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0210-3, omitted from output while its flag is False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0210-3")>  _
    Public Property Q04A02103() As Decimal
        Get
            Return Me.q04A02103Field
        End Get
        Set
            Me.q04A02103Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02103Specified() As Boolean
        Get
            Return Me.q04A02103FieldSpecified
        End Get
        Set
            Me.q04A02103FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0210-4. An empty element here fails the read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0210-4")>  _
    Public Property Q04A02104() As Decimal
        Get
            Return Me.q04A02104Field
        End Get
        Set
            Me.q04A02104Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02104Specified() As Boolean
        Get
            Return Me.q04A02104FieldSpecified
        End Get
        Set
            Me.q04A02104FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q04-A0211-1, the last pair in this part of the class. It follows the same
    ''' value-plus-Specified pattern.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0211-1")>  _
    Public Property Q04A02111() As Decimal
        Get
            Return Me.q04A02111Field
        End Get
        Set
            Me.q04A02111Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Paired by name with Q04A02111 and hidden from XML by XmlIgnore; it must be True for
    ''' Q04-A0211-1 to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02111Specified() As Boolean
        Get
            Return Me.q04A02111FieldSpecified
        End Get
        Set
            Me.q04A02111FieldSpecified = value
        End Set
    End Property
    
End Class
