' Maps a long run of decimal amounts onto XML elements for XmlSerializer, with each property bound
' by XmlElementAttribute to an element name that keeps the hyphens the property name drops. Beside
' each amount sits a Boolean property ending in Specified. XmlIgnoreAttribute keeps that flag out
' of the XML, and XmlSerializer pairs it with its amount by naming convention: on writing, the
' element is emitted only when the flag is True, and on reading, the serializer sets the flag True
' when the element was present. Every getter and setter only reads or writes its backing field, so
' no property validates, rounds or links an amount to its flag. Callers must set both the amount
' and its flag, and readers must check the flag, because an absent element and an explicit zero
' both leave the amount at 0.
Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type
    
    ''' <summary>
    ''' Presence flag for the member named Q07A0707AC5559. The Specified suffix is what ties the two
    ''' together for XmlSerializer, and XmlIgnoreAttribute stops the flag from being written as an
    ''' element of its own.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0707AC5559Specified() As Boolean
        Get
            ' Returns the stored flag unchanged. XmlSerializer calls this getter while writing to
            ' decide whether the paired element appears at all.
            Return Me.q07A0707AC5559FieldSpecified
        End Get
        Set 
            ' Storing False here makes the next serialization drop the paired element even if its
            ' amount is nonzero. The amount field itself is left untouched.
            Me.q07A0707AC5559FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds this amount to the element Q07A-0707A-C5506. The XML uses the attribute string, not
    ''' the property name, so renaming the property keeps existing documents readable, while editing
    ''' the string breaks them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0707A-C5506")>  _
    Public Property Q07A0707AC5506() As Decimal
        Get
            ' Decimal is a value type, so this never returns Nothing. An amount that was never
            ' read or assigned comes back as 0, the default for Decimal.
            Return Me.q07A0707AC5506Field
        End Get
        Set 
            ' Assigning an amount does not mark it present. Q07A0707AC5506Specified must also be
            ' set True or the value is omitted on output; for example, 150.25 stored here with the
            ' flag still False writes no Q07A-0707A-C5506 element.
            Me.q07A0707AC5506Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer pairs this flag with Q07A0707AC5506 purely by the name plus the suffix
    ''' Specified. Renaming one without the other breaks the pairing, and a non-nullable decimal
    ''' with no flag is then written every time.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0707AC5506Specified() As Boolean
        Get
            ' After deserialization this is True only if a Q07A-0707A-C5506 element was read. It
            ' is the one way to tell an absent element from one holding 0.
            Return Me.q07A0707AC5506FieldSpecified
        End Get
        Set 
            Me.q07A0707AC5506FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q07A-0707A-C5560. XmlSerializer reads and writes the decimal text in invariant form,
    ''' so 1234.5 appears as 1234.5 whatever the current culture, and element text that is not a
    ''' valid decimal makes deserialization throw.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0707A-C5560")>  _
    Public Property Q07A0707AC5560() As Decimal
        Get
            Return Me.q07A0707AC5560Field
        End Get
        Set 
            Me.q07A0707AC5560Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Hidden flag for Q07A0707AC5560; only its True or False state decides whether that amount is
    ''' emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0707AC5560Specified() As Boolean
        Get
            Return Me.q07A0707AC5560FieldSpecified
        End Get
        Set 
            Me.q07A0707AC5560FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Amount for element Q07A-0707A-C5561. The setter does no range or sign check, so negative
    ''' values and any scale Decimal can hold pass straight through to the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0707A-C5561")>  _
    Public Property Q07A0707AC5561() As Decimal
        Get
            Return Me.q07A0707AC5561Field
        End Get
        Set 
            Me.q07A0707AC5561Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag of Q07A0707AC5561. XmlSerializer reads it before writing the amount, and sets
    ''' it after reading the element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0707AC5561Specified() As Boolean
        Get
            Return Me.q07A0707AC5561FieldSpecified
        End Get
        Set 
            Me.q07A0707AC5561FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q07A-0707A-C5562. Traced through the flag rule: amount 0 with the flag True writes
    ''' the element with 0 as its text, while amount 0 with the flag False writes nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0707A-C5562")>  _
    Public Property Q07A0707AC5562() As Decimal
        Get
            Return Me.q07A0707AC5562Field
        End Get
        Set 
            Me.q07A0707AC5562Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for Q07A0707AC5562. Copying an object member by member must carry this flag too, or the
    ''' copy serializes without the amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0707AC5562Specified() As Boolean
        Get
            Return Me.q07A0707AC5562FieldSpecified
        End Get
        Set 
            Me.q07A0707AC5562FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q07A-0707A-C5563. Like every amount here it has a public setter, which XmlSerializer
    ''' needs to fill the value while reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0707A-C5563")>  _
    Public Property Q07A0707AC5563() As Decimal
        Get
            Return Me.q07A0707AC5563Field
        End Get
        Set 
            Me.q07A0707AC5563Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for Q07A0707AC5563, excluded from the XML by XmlIgnoreAttribute and set by the
    ''' serializer when the element is found.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0707AC5563Specified() As Boolean
        Get
            Return Me.q07A0707AC5563FieldSpecified
        End Get
        Set 
            Me.q07A0707AC5563FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q07A-0707A-C5564; the property name is the element name with its hyphens removed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0707A-C5564")>  _
    Public Property Q07A0707AC5564() As Decimal
        Get
            Return Me.q07A0707AC5564Field
        End Get
        Set 
            Me.q07A0707AC5564Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flag of Q07A0707AC5564. Leaving it False is how a caller keeps this amount out of the
    ''' document.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0707AC5564Specified() As Boolean
        Get
            Return Me.q07A0707AC5564FieldSpecified
        End Get
        Set 
            Me.q07A0707AC5564FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q07A-0707A-C5565. The getter hands back whatever was last stored, whether it came
    ''' from a setter call or from deserialization.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0707A-C5565")>  _
    Public Property Q07A0707AC5565() As Decimal
        Get
            Return Me.q07A0707AC5565Field
        End Get
        Set 
            Me.q07A0707AC5565Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for Q07A0707AC5565. It is independent of the amount, so clearing the amount to 0 does
    ''' not clear this flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0707AC5565Specified() As Boolean
        Get
            Return Me.q07A0707AC5565FieldSpecified
        End Get
        Set 
            Me.q07A0707AC5565FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q07A-0707A-C5566, stored as a plain decimal with no conversion or rounding on the
    ''' way in or out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0707A-C5566")>  _
    Public Property Q07A0707AC5566() As Decimal
        Get
            Return Me.q07A0707AC5566Field
        End Get
        Set 
            Me.q07A0707AC5566Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for Q07A0707AC5566, checked by the serializer on output and set by it on
    ''' input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0707AC5566Specified() As Boolean
        Get
            Return Me.q07A0707AC5566FieldSpecified
        End Get
        Set 
            Me.q07A0707AC5566FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q07A-0707A-C5567, the last of the 0707A amounts in this part; the 0708A entries
    ''' follow.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0707A-C5567")>  _
    Public Property Q07A0707AC5567() As Decimal
        Get
            Return Me.q07A0707AC5567Field
        End Get
        Set 
            Me.q07A0707AC5567Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for Q07A0707AC5567. As with the others, the serializer sees True only if a caller or a
    ''' read set it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0707AC5567Specified() As Boolean
        Get
            Return Me.q07A0707AC5567FieldSpecified
        End Get
        Set 
            Me.q07A0707AC5567FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' First 0708A amount. Element Q07A-0708A-C5507-1 maps to Q07A0708AC55071, and dropping the
    ''' hyphens folds the trailing 1 into the number, so the property name alone does not show where
    ''' the code ends and the index begins.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5507-1")>  _
    Public Property Q07A0708AC55071() As Decimal
        Get
            ' Returns the stored amount for Q07A-0708A-C5507-1, or 0 if nothing was ever stored.
            Return Me.q07A0708AC55071Field
        End Get
        Set 
            ' Stores the value as is. Pair it with Q07A0708AC55071Specified = True for the element
            ' to appear in the output.
            Me.q07A0708AC55071Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for Q07A0708AC55071. The Specified suffix is appended to the hyphen-stripped name, not
    ''' to the element string.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55071Specified() As Boolean
        Get
            Return Me.q07A0708AC55071FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55071FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Second entry of the C5507 run. Element Q07A-0708A-C5507-2 becomes Q07A0708AC55072 by the
    ''' same hyphen-stripping rule.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5507-2")>  _
    Public Property Q07A0708AC55072() As Decimal
        Get
            Return Me.q07A0708AC55072Field
        End Get
        Set 
            Me.q07A0708AC55072Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for Q07A0708AC55072. If an amount was set but the element is missing from the
    ''' output, this flag is the first thing to check.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55072Specified() As Boolean
        Get
            Return Me.q07A0708AC55072FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55072FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q07A-0708A-C5507-3, the third index of the C5507 run.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5507-3")>  _
    Public Property Q07A0708AC55073() As Decimal
        Get
            Return Me.q07A0708AC55073Field
        End Get
        Set 
            Me.q07A0708AC55073Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for Q07A0708AC55073, hidden from the XML and paired by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55073Specified() As Boolean
        Get
            Return Me.q07A0708AC55073FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55073FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q07A-0708A-C5507-4; its value passes through unchanged between the XML text and the
    ''' decimal field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5507-4")>  _
    Public Property Q07A0708AC55074() As Decimal
        Get
            Return Me.q07A0708AC55074Field
        End Get
        Set 
            Me.q07A0708AC55074Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for Q07A0708AC55074. When reading, a missing element leaves it as it was when
    ''' the object was created.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55074Specified() As Boolean
        Get
            Return Me.q07A0708AC55074FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55074FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q07A-0708A-C5507-5, the fifth and last index of the C5507 run.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5507-5")>  _
    Public Property Q07A0708AC55075() As Decimal
        Get
            Return Me.q07A0708AC55075Field
        End Get
        Set 
            Me.q07A0708AC55075Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for Q07A0708AC55075; only True lets this amount reach the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55075Specified() As Boolean
        Get
            Return Me.q07A0708AC55075FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55075FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' C5508 run, index 1. Element Q07A-0708A-C5508-1 corresponds to Q07A0708AC55081: code 5508
    ''' plus index 1 gives the digits 55081.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5508-1")>  _
    Public Property Q07A0708AC55081() As Decimal
        Get
            Return Me.q07A0708AC55081Field
        End Get
        Set 
            Me.q07A0708AC55081Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for Q07A0708AC55081, set by XmlSerializer when the element is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55081Specified() As Boolean
        Get
            Return Me.q07A0708AC55081FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55081FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q07A-0708A-C5508-2, stored and returned without any check.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5508-2")>  _
    Public Property Q07A0708AC55082() As Decimal
        Get
            Return Me.q07A0708AC55082Field
        End Get
        Set 
            Me.q07A0708AC55082Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for Q07A0708AC55082. Setting it True with the amount left at 0 emits the element with 0
    ''' as its value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55082Specified() As Boolean
        Get
            Return Me.q07A0708AC55082FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55082FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q07A-0708A-C5508-3 in the C5508 run.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5508-3")>  _
    Public Property Q07A0708AC55083() As Decimal
        Get
            Return Me.q07A0708AC55083Field
        End Get
        Set 
            Me.q07A0708AC55083Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for Q07A0708AC55083.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55083Specified() As Boolean
        Get
            Return Me.q07A0708AC55083FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55083FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q07A-0708A-C5508-4. Amounts are not related to each other here, so no total or
    ''' cross-check is kept between indexes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5508-4")>  _
    Public Property Q07A0708AC55084() As Decimal
        Get
            Return Me.q07A0708AC55084Field
        End Get
        Set 
            Me.q07A0708AC55084Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55084Specified() As Boolean
        Get
            Return Me.q07A0708AC55084FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55084FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q07A-0708A-C5508-5, closing the C5508 run.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5508-5")>  _
    Public Property Q07A0708AC55085() As Decimal
        Get
            Return Me.q07A0708AC55085Field
        End Get
        Set 
            Me.q07A0708AC55085Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for Q07A0708AC55085, excluded from the XML and read by the serializer before writing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55085Specified() As Boolean
        Get
            Return Me.q07A0708AC55085FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55085FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' C5509 run, index 1. Element Q07A-0708A-C5509-1 maps to Q07A0708AC55091.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5509-1")>  _
    Public Property Q07A0708AC55091() As Decimal
        Get
            Return Me.q07A0708AC55091Field
        End Get
        Set 
            Me.q07A0708AC55091Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for Q07A0708AC55091. Deserialization turns it True only when the element
    ''' exists in the input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55091Specified() As Boolean
        Get
            Return Me.q07A0708AC55091FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55091FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5509-2")>  _
    Public Property Q07A0708AC55092() As Decimal
        Get
            Return Me.q07A0708AC55092Field
        End Get
        Set 
            Me.q07A0708AC55092Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55092Specified() As Boolean
        Get
            Return Me.q07A0708AC55092FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55092FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q07A-0708A-C5509-3. The setter accepts any Decimal, including values with many
    ''' fractional digits, and writes them back as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5509-3")>  _
    Public Property Q07A0708AC55093() As Decimal
        Get
            Return Me.q07A0708AC55093Field
        End Get
        Set 
            Me.q07A0708AC55093Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55093Specified() As Boolean
        Get
            Return Me.q07A0708AC55093FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55093FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5509-4")>  _
    Public Property Q07A0708AC55094() As Decimal
        Get
            Return Me.q07A0708AC55094Field
        End Get
        Set 
            Me.q07A0708AC55094Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55094Specified() As Boolean
        Get
            Return Me.q07A0708AC55094FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55094FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q07A-0708A-C5509-5, the last index of the C5509 run.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5509-5")>  _
    Public Property Q07A0708AC55095() As Decimal
        Get
            Return Me.q07A0708AC55095Field
        End Get
        Set 
            Me.q07A0708AC55095Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55095Specified() As Boolean
        Get
            Return Me.q07A0708AC55095FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55095FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' C5510 run, index 1. Element Q07A-0708A-C5510-1 maps to Q07A0708AC55101, where 5510 and 1
    ''' join into 55101.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5510-1")>  _
    Public Property Q07A0708AC55101() As Decimal
        Get
            Return Me.q07A0708AC55101Field
        End Get
        Set 
            Me.q07A0708AC55101Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for Q07A0708AC55101. Changing the amount leaves this flag as it is, and clearing this
    ''' flag leaves the amount as it is.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55101Specified() As Boolean
        Get
            Return Me.q07A0708AC55101FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55101FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5510-2")>  _
    Public Property Q07A0708AC55102() As Decimal
        Get
            Return Me.q07A0708AC55102Field
        End Get
        Set 
            Me.q07A0708AC55102Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55102Specified() As Boolean
        Get
            Return Me.q07A0708AC55102FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55102FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5510-3")>  _
    Public Property Q07A0708AC55103() As Decimal
        Get
            Return Me.q07A0708AC55103Field
        End Get
        Set 
            Me.q07A0708AC55103Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55103Specified() As Boolean
        Get
            Return Me.q07A0708AC55103FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55103FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q07A-0708A-C5510-4 in the C5510 run.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5510-4")>  _
    Public Property Q07A0708AC55104() As Decimal
        Get
            Return Me.q07A0708AC55104Field
        End Get
        Set 
            Me.q07A0708AC55104Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55104Specified() As Boolean
        Get
            Return Me.q07A0708AC55104FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55104FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5510-5")>  _
    Public Property Q07A0708AC55105() As Decimal
        Get
            Return Me.q07A0708AC55105Field
        End Get
        Set 
            Me.q07A0708AC55105Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55105Specified() As Boolean
        Get
            Return Me.q07A0708AC55105FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55105FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' C5511 run, index 1. Element Q07A-0708A-C5511-1 maps to Q07A0708AC55111; the repeated 1s come
    ''' from the code and the index running together.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5511-1")>  _
    Public Property Q07A0708AC55111() As Decimal
        Get
            Return Me.q07A0708AC55111Field
        End Get
        Set 
            Me.q07A0708AC55111Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for Q07A0708AC55111, hidden from the XML output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55111Specified() As Boolean
        Get
            Return Me.q07A0708AC55111FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55111FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5511-2")>  _
    Public Property Q07A0708AC55112() As Decimal
        Get
            Return Me.q07A0708AC55112Field
        End Get
        Set 
            Me.q07A0708AC55112Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55112Specified() As Boolean
        Get
            Return Me.q07A0708AC55112FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55112FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5511-3")>  _
    Public Property Q07A0708AC55113() As Decimal
        Get
            Return Me.q07A0708AC55113Field
        End Get
        Set 
            Me.q07A0708AC55113Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55113Specified() As Boolean
        Get
            Return Me.q07A0708AC55113FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55113FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5511-4")>  _
    Public Property Q07A0708AC55114() As Decimal
        Get
            Return Me.q07A0708AC55114Field
        End Get
        Set 
            Me.q07A0708AC55114Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55114Specified() As Boolean
        Get
            Return Me.q07A0708AC55114FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55114FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5511-5")>  _
    Public Property Q07A0708AC55115() As Decimal
        Get
            Return Me.q07A0708AC55115Field
        End Get
        Set 
            Me.q07A0708AC55115Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55115Specified() As Boolean
        Get
            Return Me.q07A0708AC55115FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55115FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' C5512 run, index 1. Element Q07A-0708A-C5512-1 maps to Q07A0708AC55121.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5512-1")>  _
    Public Property Q07A0708AC55121() As Decimal
        Get
            Return Me.q07A0708AC55121Field
        End Get
        Set 
            Me.q07A0708AC55121Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55121Specified() As Boolean
        Get
            Return Me.q07A0708AC55121FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55121FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5512-2")>  _
    Public Property Q07A0708AC55122() As Decimal
        Get
            Return Me.q07A0708AC55122Field
        End Get
        Set 
            Me.q07A0708AC55122Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for Q07A0708AC55122. A reader that ignores it cannot tell a reported 0 from a missing
    ''' value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55122Specified() As Boolean
        Get
            Return Me.q07A0708AC55122FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55122FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5512-3")>  _
    Public Property Q07A0708AC55123() As Decimal
        Get
            Return Me.q07A0708AC55123Field
        End Get
        Set 
            Me.q07A0708AC55123Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55123Specified() As Boolean
        Get
            Return Me.q07A0708AC55123FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55123FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5512-4")>  _
    Public Property Q07A0708AC55124() As Decimal
        Get
            Return Me.q07A0708AC55124Field
        End Get
        Set 
            Me.q07A0708AC55124Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55124Specified() As Boolean
        Get
            Return Me.q07A0708AC55124FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55124FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5512-5")>  _
    Public Property Q07A0708AC55125() As Decimal
        Get
            Return Me.q07A0708AC55125Field
        End Get
        Set 
            Me.q07A0708AC55125Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55125Specified() As Boolean
        Get
            Return Me.q07A0708AC55125FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55125FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' C5513 run, index 1. Element Q07A-0708A-C5513-1 maps to Q07A0708AC55131.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5513-1")>  _
    Public Property Q07A0708AC55131() As Decimal
        Get
            Return Me.q07A0708AC55131Field
        End Get
        Set 
            Me.q07A0708AC55131Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55131Specified() As Boolean
        Get
            Return Me.q07A0708AC55131FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55131FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5513-2")>  _
    Public Property Q07A0708AC55132() As Decimal
        Get
            Return Me.q07A0708AC55132Field
        End Get
        Set 
            Me.q07A0708AC55132Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55132Specified() As Boolean
        Get
            Return Me.q07A0708AC55132FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55132FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q07A-0708A-C5513-3. The getter returns the raw field, so reads have no side effects
    ''' and can be repeated freely.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5513-3")>  _
    Public Property Q07A0708AC55133() As Decimal
        Get
            Return Me.q07A0708AC55133Field
        End Get
        Set 
            Me.q07A0708AC55133Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55133Specified() As Boolean
        Get
            Return Me.q07A0708AC55133FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55133FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5513-4")>  _
    Public Property Q07A0708AC55134() As Decimal
        Get
            Return Me.q07A0708AC55134Field
        End Get
        Set 
            Me.q07A0708AC55134Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55134Specified() As Boolean
        Get
            Return Me.q07A0708AC55134FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55134FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5513-5")>  _
    Public Property Q07A0708AC55135() As Decimal
        Get
            Return Me.q07A0708AC55135Field
        End Get
        Set 
            Me.q07A0708AC55135Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55135Specified() As Boolean
        Get
            Return Me.q07A0708AC55135FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55135FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' C5514 run, index 1. Element Q07A-0708A-C5514-1 maps to Q07A0708AC55141.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5514-1")>  _
    Public Property Q07A0708AC55141() As Decimal
        Get
            Return Me.q07A0708AC55141Field
        End Get
        Set 
            Me.q07A0708AC55141Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55141Specified() As Boolean
        Get
            Return Me.q07A0708AC55141FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55141FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5514-2")>  _
    Public Property Q07A0708AC55142() As Decimal
        Get
            Return Me.q07A0708AC55142Field
        End Get
        Set 
            Me.q07A0708AC55142Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55142Specified() As Boolean
        Get
            Return Me.q07A0708AC55142FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55142FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5514-3")>  _
    Public Property Q07A0708AC55143() As Decimal
        Get
            Return Me.q07A0708AC55143Field
        End Get
        Set 
            Me.q07A0708AC55143Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55143Specified() As Boolean
        Get
            Return Me.q07A0708AC55143FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55143FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5514-4")>  _
    Public Property Q07A0708AC55144() As Decimal
        Get
            Return Me.q07A0708AC55144Field
        End Get
        Set 
            Me.q07A0708AC55144Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for Q07A0708AC55144; True means the amount is written, False means it is skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55144Specified() As Boolean
        Get
            Return Me.q07A0708AC55144FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55144FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5514-5")>  _
    Public Property Q07A0708AC55145() As Decimal
        Get
            Return Me.q07A0708AC55145Field
        End Get
        Set 
            Me.q07A0708AC55145Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55145Specified() As Boolean
        Get
            Return Me.q07A0708AC55145FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55145FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' C5515 run, index 1. Element Q07A-0708A-C5515-1 maps to Q07A0708AC55151.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5515-1")>  _
    Public Property Q07A0708AC55151() As Decimal
        Get
            Return Me.q07A0708AC55151Field
        End Get
        Set 
            Me.q07A0708AC55151Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55151Specified() As Boolean
        Get
            Return Me.q07A0708AC55151FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55151FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5515-2")>  _
    Public Property Q07A0708AC55152() As Decimal
        Get
            Return Me.q07A0708AC55152Field
        End Get
        Set 
            Me.q07A0708AC55152Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55152Specified() As Boolean
        Get
            Return Me.q07A0708AC55152FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55152FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q07A-0708A-C5515-3; as throughout, the attribute string carries the hyphens and the
    ''' property name does not.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5515-3")>  _
    Public Property Q07A0708AC55153() As Decimal
        Get
            Return Me.q07A0708AC55153Field
        End Get
        Set 
            Me.q07A0708AC55153Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55153Specified() As Boolean
        Get
            Return Me.q07A0708AC55153FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55153FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5515-4")>  _
    Public Property Q07A0708AC55154() As Decimal
        Get
            Return Me.q07A0708AC55154Field
        End Get
        Set 
            Me.q07A0708AC55154Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55154Specified() As Boolean
        Get
            Return Me.q07A0708AC55154FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55154FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5515-5")>  _
    Public Property Q07A0708AC55155() As Decimal
        Get
            Return Me.q07A0708AC55155Field
        End Get
        Set 
            Me.q07A0708AC55155Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55155Specified() As Boolean
        Get
            Return Me.q07A0708AC55155FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55155FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' C5516 run, index 1. Element Q07A-0708A-C5516-1 maps to Q07A0708AC55161.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5516-1")>  _
    Public Property Q07A0708AC55161() As Decimal
        Get
            Return Me.q07A0708AC55161Field
        End Get
        Set 
            Me.q07A0708AC55161Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55161Specified() As Boolean
        Get
            Return Me.q07A0708AC55161FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55161FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5516-2")>  _
    Public Property Q07A0708AC55162() As Decimal
        Get
            Return Me.q07A0708AC55162Field
        End Get
        Set 
            Me.q07A0708AC55162Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55162Specified() As Boolean
        Get
            Return Me.q07A0708AC55162FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55162FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5516-3")>  _
    Public Property Q07A0708AC55163() As Decimal
        Get
            Return Me.q07A0708AC55163Field
        End Get
        Set 
            Me.q07A0708AC55163Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for Q07A0708AC55163. XmlIgnoreAttribute keeps it from appearing as an element
    ''' named Q07A0708AC55163Specified.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55163Specified() As Boolean
        Get
            Return Me.q07A0708AC55163FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55163FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5516-4")>  _
    Public Property Q07A0708AC55164() As Decimal
        Get
            Return Me.q07A0708AC55164Field
        End Get
        Set 
            Me.q07A0708AC55164Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55164Specified() As Boolean
        Get
            Return Me.q07A0708AC55164FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55164FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5516-5")>  _
    Public Property Q07A0708AC55165() As Decimal
        Get
            Return Me.q07A0708AC55165Field
        End Get
        Set 
            Me.q07A0708AC55165Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55165Specified() As Boolean
        Get
            Return Me.q07A0708AC55165FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55165FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' C5517 run, index 1. Element Q07A-0708A-C5517-1 maps to Q07A0708AC55171.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5517-1")>  _
    Public Property Q07A0708AC55171() As Decimal
        Get
            Return Me.q07A0708AC55171Field
        End Get
        Set 
            Me.q07A0708AC55171Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55171Specified() As Boolean
        Get
            Return Me.q07A0708AC55171FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55171FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5517-2")>  _
    Public Property Q07A0708AC55172() As Decimal
        Get
            Return Me.q07A0708AC55172Field
        End Get
        Set 
            Me.q07A0708AC55172Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55172Specified() As Boolean
        Get
            Return Me.q07A0708AC55172FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55172FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5517-3")>  _
    Public Property Q07A0708AC55173() As Decimal
        Get
            Return Me.q07A0708AC55173Field
        End Get
        Set 
            Me.q07A0708AC55173Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55173Specified() As Boolean
        Get
            Return Me.q07A0708AC55173FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55173FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q07A-0708A-C5517-4; its value is copied between the field and the XML with no
    ''' transformation.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5517-4")>  _
    Public Property Q07A0708AC55174() As Decimal
        Get
            Return Me.q07A0708AC55174Field
        End Get
        Set 
            Me.q07A0708AC55174Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55174Specified() As Boolean
        Get
            Return Me.q07A0708AC55174FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55174FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5517-5")>  _
    Public Property Q07A0708AC55175() As Decimal
        Get
            Return Me.q07A0708AC55175Field
        End Get
        Set 
            Me.q07A0708AC55175Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for Q07A0708AC55175, the last index of the C5517 run; it must be True for that amount
    ''' to be serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0708AC55175Specified() As Boolean
        Get
            Return Me.q07A0708AC55175FieldSpecified
        End Get
        Set 
            Me.q07A0708AC55175FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q07A-0708A-C5518-1 maps to Q07A0708AC55181. As in the earlier runs, code 5518 and
    ''' index 1 fold into the digits 55181.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5518-1")>  _
    Public Property Q07A0708AC55181() As Decimal
        Get
            ' Returns the stored decimal, or 0 if nothing was assigned or read.
            Return Me.q07A0708AC55181Field
        End Get
        Set 
            ' Stores the given amount directly in the field, with no validation or rounding.
            Me.q07A0708AC55181Field = value
        End Set
    End Property
    
End Class
