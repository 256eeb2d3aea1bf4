' Maps a run of numbered XML elements onto AnexoCType so that XmlSerializer can read and write
' them as typed numbers. Each value property carries an XmlElement name containing hyphens, which
' a VB identifier cannot contain, so the property name drops them while the attribute keeps the
' exact element text. Value properties are paired with an XmlIgnore Boolean of the same name plus
' Specified. XmlSerializer reads that flag to decide whether to write the element, and sets it
' when it reads one. Within each numbered group the "-1" element is a Long and the "-2" to "-5"
' elements are Decimal, and every accessor only copies to or from a field.
Imports System.Xml.Serialization

Partial Public Class AnexoCType
    
    ''' <summary>
    ''' XmlSerializer matches the string in XmlElementAttribute, not the property name, against the
    ''' element's local name, and the match is case-sensitive. Renaming the property keeps existing
    ''' documents readable, but editing the string stops them from filling this value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0781-4")>  _
    Public Property Q070722Nota22C07814() As Decimal
        Get
            ' Returns the stored number whether or not the element was present. A field never
            ' assigned reads as 0, so callers must check the Specified flag to tell an absent
            ' element from a real zero.
            Return Me.q070722Nota22C07814Field
        End Get
        Set
            ' Assigning here leaves the Specified flag untouched. For example, setting 12.5 alone
            ' keeps Q070722Nota22C07814Specified at False, and serialization then omits the
            ' element, dropping the 12.5.
            Me.q070722Nota22C07814Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer pairs this Boolean with Q070722Nota22C07814 by name, because a public Boolean
    ''' with the Specified suffix controls output of the member it is named after. XmlIgnore keeps
    ''' the flag itself out of the XML. Renaming either property alone breaks the pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07814Specified() As Boolean
        Get
            ' After deserialization this is True only if the element appeared in the input. On a
            ' freshly constructed object it is False, since a Boolean field defaults to False.
            Return Me.q070722Nota22C07814FieldSpecified
        End Get
        Set
            ' Setting True while the value is still at its default writes an element holding 0.
            ' Setting False suppresses the element even when a nonzero value has been assigned.
            Me.q070722Nota22C07814FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal keeps base-10 digits exactly, so input such as 0.1 round-trips without the binary
    ''' rounding a Double would introduce. Text that is not a number, or that lies outside the
    ''' Decimal range, makes deserialization throw.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0781-5")>  _
    Public Property Q070722Nota22C07815() As Decimal
        Get
            ' Because Decimal is a value type, this property can never be Nothing. That is why
            ' presence is tracked by the separate flag and not by a null check.
            Return Me.q070722Nota22C07815Field
        End Get
        Set
            ' No range or sign check runs here. Both -0.75 and 79228162514264337593543950335
            ' (Decimal.MaxValue) are stored and later written exactly as given.
            Me.q070722Nota22C07815Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading example: input containing
    ''' &lt;Q07-0722-Nota22-C0781-5&gt;3.4&lt;/Q07-0722-Nota22-C0781-5&gt; leaves
    ''' Q070722Nota22C07815 at 3.4 and this flag True. Without that element the value stays 0 and
    ''' the flag stays False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07815Specified() As Boolean
        Get
            Return Me.q070722Nota22C07815FieldSpecified
        End Get
        Set
            ' Code that fills the value from its own data has to set this to True as well. After
            ' only Q070722Nota22C07815 = 8, serializing yields no C0781-5 element.
            Me.q070722Nota22C07815FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike its Decimal neighbours, the first element of each group is typed Long, so its text
    ''' must be an integer. "7" reads fine, while "7.0" makes XmlSerializer throw during reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0782-1")>  _
    Public Property Q070722Nota22C07821() As Long
        Get
            ' Returns the integer exactly. A Long read from "0042" comes back as 42 and is later
            ' written as "42", so leading zeros in the source text are not preserved.
            Return Me.q070722Nota22C07821Field
        End Get
        Set
            ' No check rejects negative numbers here, so -1 is stored and serialized as -1 just
            ' like any positive count.
            Me.q070722Nota22C07821Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for the Long element. A value of 0 with this flag True serializes as "0", while False
    ''' leaves the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07821Specified() As Boolean
        Get
            Return Me.q070722Nota22C07821FieldSpecified
        End Get
        Set
            ' To move this element between two AnexoCType objects, copy both the value and this
            ' flag. Copying only the value loses presence, and copying only the flag can emit a
            ' stale 0.
            Me.q070722Nota22C07821FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The value is written through XmlConvert, which uses invariant formatting. 1234.5 appears as
    ''' "1234.5" even when the current culture uses a decimal comma, and input of "1234,5" fails to
    ''' read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0782-2")>  _
    Public Property Q070722Nota22C07822() As Decimal
        Get
            Return Me.q070722Nota22C07822Field
        End Get
        Set
            Me.q070722Nota22C07822Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer also honours this flag when reading: it sets the flag True as it assigns the
    ''' parsed value. Caller code therefore does not need to mark elements found in an input
    ''' document.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07822Specified() As Boolean
        Get
            Return Me.q070722Nota22C07822FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07822FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal reading rejects exponent notation. "1E3" in this element makes deserialization throw
    ''' even though it denotes 1000, so the text must be plain digits such as "1000".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0782-3")>  _
    Public Property Q070722Nota22C07823() As Decimal
        Get
            Return Me.q070722Nota22C07823Field
        End Get
        Set
            Me.q070722Nota22C07823Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Leaving this False is how the object expresses no data for C0782-3. Assigning 0 and True
    ''' instead produces an explicit zero element, which differs in the output from having no
    ''' element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07823Specified() As Boolean
        Get
            Return Me.q070722Nota22C07823FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07823FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An empty element such as &lt;Q07-0722-Nota22-C0782-4/&gt; does not read as 0. Empty text is
    ''' not a valid Decimal, so deserialization throws.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0782-4")>  _
    Public Property Q070722Nota22C07824() As Decimal
        Get
            Return Me.q070722Nota22C07824Field
        End Get
        Set
            Me.q070722Nota22C07824Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag has no link to the value's content. It stays True even if the value is later reset
    ''' to 0, so the element keeps being written, now as 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07824Specified() As Boolean
        Get
            Return Me.q070722Nota22C07824FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07824FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Closes the C0782 group. Every group here has the same layout, one Long followed by four
    ''' Decimal values, so code that walks groups by suffix can rely on "-1" being integral and "-2"
    ''' to "-5" allowing fractions.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0782-5")>  _
    Public Property Q070722Nota22C07825() As Decimal
        Get
            Return Me.q070722Nota22C07825Field
        End Get
        Set
            Me.q070722Nota22C07825Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flags are independent per element. Setting this True marks no other member of the C0782
    ''' group as present, so a partly filled group serializes only its flagged elements.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07825Specified() As Boolean
        Get
            Return Me.q070722Nota22C07825FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07825FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' When this Long is read, whitespace around the digits and a leading sign are accepted. " 15 "
    ''' reads as 15, "-15" as -15 and "+15" as 15.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0783-1")>  _
    Public Property Q070722Nota22C07831() As Long
        Get
            Return Me.q070722Nota22C07831Field
        End Get
        Set
            Me.q070722Nota22C07831Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because the type is Long rather than Integer, text such as "3000000000", above Integer's
    ''' 2147483647 limit, still reads without overflow.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07831Specified() As Boolean
        Get
            Return Me.q070722Nota22C07831FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07831FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal holds 28 to 29 significant digits. An input like "123456789012345678901234567.8" is
    ''' kept exactly, where a Double would round it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0783-2")>  _
    Public Property Q070722Nota22C07832() As Decimal
        Get
            Return Me.q070722Nota22C07832Field
        End Get
        Set
            Me.q070722Nota22C07832Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07832Specified() As Boolean
        Get
            Return Me.q070722Nota22C07832FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07832FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The accessors do no arithmetic, so any rounding to a fixed number of places must happen
    ''' before assignment. Storing 10 / 3D keeps 3.3333333333333333333333333333 and writes all of
    ''' those digits.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0783-3")>  _
    Public Property Q070722Nota22C07833() As Decimal
        Get
            Return Me.q070722Nota22C07833Field
        End Get
        Set
            Me.q070722Nota22C07833Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07833Specified() As Boolean
        Get
            Return Me.q070722Nota22C07833FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07833FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Thousands separators are not accepted when reading. "1,250.00" in C0783-4 makes
    ''' deserialization fail; the text must be "1250.00".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0783-4")>  _
    Public Property Q070722Nota22C07834() As Decimal
        Get
            Return Me.q070722Nota22C07834Field
        End Get
        Set
            Me.q070722Nota22C07834Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07834Specified() As Boolean
        Get
            Return Me.q070722Nota22C07834FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07834FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' To drop C0783-5 from the output, set only its flag to False. The stored number can stay, and
    ''' it reappears in the XML once the flag is set True again.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0783-5")>  _
    Public Property Q070722Nota22C07835() As Decimal
        Get
            Return Me.q070722Nota22C07835Field
        End Get
        Set
            Me.q070722Nota22C07835Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07835Specified() As Boolean
        Get
            Return Me.q070722Nota22C07835FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07835FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Opens the C0784 group with a Long. With Option Strict Off, assigning a Decimal such as 4.5
    ''' converts it by banker's rounding to 4, while 5.5 becomes 6.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0784-1")>  _
    Public Property Q070722Nota22C07841() As Long
        Get
            Return Me.q070722Nota22C07841Field
        End Get
        Set
            Me.q070722Nota22C07841Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07841Specified() As Boolean
        Get
            Return Me.q070722Nota22C07841FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07841FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' If this element name changes, existing documents that use the old name still deserialize
    ''' without error. XmlSerializer skips unknown elements, so the value silently stays 0 and the
    ''' flag stays False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0784-2")>  _
    Public Property Q070722Nota22C07842() As Decimal
        Get
            Return Me.q070722Nota22C07842Field
        End Get
        Set
            Me.q070722Nota22C07842Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07842Specified() As Boolean
        Get
            Return Me.q070722Nota22C07842FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07842FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0784-3")>  _
    Public Property Q070722Nota22C07843() As Decimal
        Get
            Return Me.q070722Nota22C07843Field
        End Get
        Set
            Me.q070722Nota22C07843Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07843Specified() As Boolean
        Get
            Return Me.q070722Nota22C07843FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07843FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal keeps the scale of its input, so an input of "2.50" is held with two decimals and
    ''' written back as "2.50", not "2.5".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0784-4")>  _
    Public Property Q070722Nota22C07844() As Decimal
        Get
            Return Me.q070722Nota22C07844Field
        End Get
        Set
            Me.q070722Nota22C07844Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07844Specified() As Boolean
        Get
            Return Me.q070722Nota22C07844FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07844FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0784-5")>  _
    Public Property Q070722Nota22C07845() As Decimal
        Get
            Return Me.q070722Nota22C07845Field
        End Get
        Set
            Me.q070722Nota22C07845Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07845Specified() As Boolean
        Get
            Return Me.q070722Nota22C07845FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07845FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Opens the C0785 group. Long.MaxValue, 9223372036854775807, serializes as that 19-digit
    ''' string and reads back unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0785-1")>  _
    Public Property Q070722Nota22C07851() As Long
        Get
            Return Me.q070722Nota22C07851Field
        End Get
        Set
            Me.q070722Nota22C07851Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07851Specified() As Boolean
        Get
            Return Me.q070722Nota22C07851FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07851FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0785-2")>  _
    Public Property Q070722Nota22C07852() As Decimal
        Get
            Return Me.q070722Nota22C07852Field
        End Get
        Set
            Me.q070722Nota22C07852Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07852Specified() As Boolean
        Get
            Return Me.q070722Nota22C07852FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07852FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A property and its flag must be renamed together. If Q070722Nota22C07853 is renamed without
    ''' its Specified partner, the flag no longer matches, and the element is written on every
    ''' serialization, zero included.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0785-3")>  _
    Public Property Q070722Nota22C07853() As Decimal
        Get
            Return Me.q070722Nota22C07853Field
        End Get
        Set
            Me.q070722Nota22C07853Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07853Specified() As Boolean
        Get
            Return Me.q070722Nota22C07853FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07853FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0785-4")>  _
    Public Property Q070722Nota22C07854() As Decimal
        Get
            Return Me.q070722Nota22C07854Field
        End Get
        Set
            Me.q070722Nota22C07854Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07854Specified() As Boolean
        Get
            Return Me.q070722Nota22C07854FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07854FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Closes the C0785 group. A negative amount such as -0.01 is written with a leading minus sign
    ''' and read back as the same Decimal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0785-5")>  _
    Public Property Q070722Nota22C07855() As Decimal
        Get
            Return Me.q070722Nota22C07855Field
        End Get
        Set
            Me.q070722Nota22C07855Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07855Specified() As Boolean
        Get
            Return Me.q070722Nota22C07855FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07855FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C0786 Long cannot hold a fractional source value such as "12.0". Documents must carry
    ''' plain integers for each "-1" element or reading fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0786-1")>  _
    Public Property Q070722Nota22C07861() As Long
        Get
            Return Me.q070722Nota22C07861Field
        End Get
        Set
            Me.q070722Nota22C07861Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07861Specified() As Boolean
        Get
            Return Me.q070722Nota22C07861FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07861FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0786-2")>  _
    Public Property Q070722Nota22C07862() As Decimal
        Get
            Return Me.q070722Nota22C07862Field
        End Get
        Set
            Me.q070722Nota22C07862Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07862Specified() As Boolean
        Get
            Return Me.q070722Nota22C07862FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07862FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0786-3")>  _
    Public Property Q070722Nota22C07863() As Decimal
        Get
            Return Me.q070722Nota22C07863Field
        End Get
        Set
            Me.q070722Nota22C07863Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07863Specified() As Boolean
        Get
            Return Me.q070722Nota22C07863FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07863FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0786-4")>  _
    Public Property Q070722Nota22C07864() As Decimal
        Get
            Return Me.q070722Nota22C07864Field
        End Get
        Set
            Me.q070722Nota22C07864Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07864Specified() As Boolean
        Get
            Return Me.q070722Nota22C07864FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07864FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Accessors go through Me, so every value and flag belongs to a single AnexoCType instance.
    ''' Filling C0786-5 on one object leaves other objects untouched.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0786-5")>  _
    Public Property Q070722Nota22C07865() As Decimal
        Get
            Return Me.q070722Nota22C07865Field
        End Get
        Set
            Me.q070722Nota22C07865Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07865Specified() As Boolean
        Get
            Return Me.q070722Nota22C07865FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07865FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Adding this Long to a Decimal neighbour widens it implicitly: 3 + 0.25D gives 3.25D. Storing
    ''' a Decimal result back here needs an explicit CLng under Option Strict On.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0787-1")>  _
    Public Property Q070722Nota22C07871() As Long
        Get
            Return Me.q070722Nota22C07871Field
        End Get
        Set
            Me.q070722Nota22C07871Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07871Specified() As Boolean
        Get
            Return Me.q070722Nota22C07871FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07871FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0787-2")>  _
    Public Property Q070722Nota22C07872() As Decimal
        Get
            Return Me.q070722Nota22C07872Field
        End Get
        Set
            Me.q070722Nota22C07872Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07872Specified() As Boolean
        Get
            Return Me.q070722Nota22C07872FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07872FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0787-3")>  _
    Public Property Q070722Nota22C07873() As Decimal
        Get
            Return Me.q070722Nota22C07873Field
        End Get
        Set
            Me.q070722Nota22C07873Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07873Specified() As Boolean
        Get
            Return Me.q070722Nota22C07873FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07873FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0787-4")>  _
    Public Property Q070722Nota22C07874() As Decimal
        Get
            Return Me.q070722Nota22C07874Field
        End Get
        Set
            Me.q070722Nota22C07874Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07874Specified() As Boolean
        Get
            Return Me.q070722Nota22C07874FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07874FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The order of assigning this value and its flag does not matter. Serialization reads both
    ''' only when it runs, so setting the flag first and the value later still writes the later
    ''' value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0787-5")>  _
    Public Property Q070722Nota22C07875() As Decimal
        Get
            Return Me.q070722Nota22C07875Field
        End Get
        Set
            Me.q070722Nota22C07875Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07875Specified() As Boolean
        Get
            Return Me.q070722Nota22C07875FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07875FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Opens the C0788 group. On reading, text beyond the Long range, such as
    ''' "9223372036854775808", overflows and makes deserialization throw instead of clamping.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0788-1")>  _
    Public Property Q070722Nota22C07881() As Long
        Get
            Return Me.q070722Nota22C07881Field
        End Get
        Set
            Me.q070722Nota22C07881Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07881Specified() As Boolean
        Get
            Return Me.q070722Nota22C07881FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07881FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0788-2")>  _
    Public Property Q070722Nota22C07882() As Decimal
        Get
            Return Me.q070722Nota22C07882Field
        End Get
        Set
            Me.q070722Nota22C07882Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07882Specified() As Boolean
        Get
            Return Me.q070722Nota22C07882FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07882FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0788-3")>  _
    Public Property Q070722Nota22C07883() As Decimal
        Get
            Return Me.q070722Nota22C07883Field
        End Get
        Set
            Me.q070722Nota22C07883Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07883Specified() As Boolean
        Get
            Return Me.q070722Nota22C07883FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07883FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0788-4")>  _
    Public Property Q070722Nota22C07884() As Decimal
        Get
            Return Me.q070722Nota22C07884Field
        End Get
        Set
            Me.q070722Nota22C07884Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07884Specified() As Boolean
        Get
            Return Me.q070722Nota22C07884FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07884FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0788-5")>  _
    Public Property Q070722Nota22C07885() As Decimal
        Get
            Return Me.q070722Nota22C07885Field
        End Get
        Set
            Me.q070722Nota22C07885Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07885Specified() As Boolean
        Get
            Return Me.q070722Nota22C07885FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07885FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Deserialization fills this value through the setter. Any validation added here would
    ''' therefore run for each parsed C0789-1 element as well as for direct assignments from code.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0789-1")>  _
    Public Property Q070722Nota22C07891() As Long
        Get
            Return Me.q070722Nota22C07891Field
        End Get
        Set
            Me.q070722Nota22C07891Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07891Specified() As Boolean
        Get
            Return Me.q070722Nota22C07891FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07891FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0789-2")>  _
    Public Property Q070722Nota22C07892() As Decimal
        Get
            Return Me.q070722Nota22C07892Field
        End Get
        Set
            Me.q070722Nota22C07892Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07892Specified() As Boolean
        Get
            Return Me.q070722Nota22C07892FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07892FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0789-3")>  _
    Public Property Q070722Nota22C07893() As Decimal
        Get
            Return Me.q070722Nota22C07893Field
        End Get
        Set
            Me.q070722Nota22C07893Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07893Specified() As Boolean
        Get
            Return Me.q070722Nota22C07893FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07893FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0789-4")>  _
    Public Property Q070722Nota22C07894() As Decimal
        Get
            Return Me.q070722Nota22C07894Field
        End Get
        Set
            Me.q070722Nota22C07894Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07894Specified() As Boolean
        Get
            Return Me.q070722Nota22C07894FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07894FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0789-5")>  _
    Public Property Q070722Nota22C07895() As Decimal
        Get
            Return Me.q070722Nota22C07895Field
        End Get
        Set
            Me.q070722Nota22C07895Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07895Specified() As Boolean
        Get
            Return Me.q070722Nota22C07895FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07895FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' When serializing, the writer takes the value through this getter. A getter that computed or
    ''' adjusted the number would change the C0790-1 text in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0790-1")>  _
    Public Property Q070722Nota22C07901() As Long
        Get
            Return Me.q070722Nota22C07901Field
        End Get
        Set
            Me.q070722Nota22C07901Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07901Specified() As Boolean
        Get
            Return Me.q070722Nota22C07901FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07901FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0790-2")>  _
    Public Property Q070722Nota22C07902() As Decimal
        Get
            Return Me.q070722Nota22C07902Field
        End Get
        Set
            Me.q070722Nota22C07902Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07902Specified() As Boolean
        Get
            Return Me.q070722Nota22C07902FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07902FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0790-3")>  _
    Public Property Q070722Nota22C07903() As Decimal
        Get
            Return Me.q070722Nota22C07903Field
        End Get
        Set
            Me.q070722Nota22C07903Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07903Specified() As Boolean
        Get
            Return Me.q070722Nota22C07903FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07903FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0790-4")>  _
    Public Property Q070722Nota22C07904() As Decimal
        Get
            Return Me.q070722Nota22C07904Field
        End Get
        Set
            Me.q070722Nota22C07904Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07904Specified() As Boolean
        Get
            Return Me.q070722Nota22C07904FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07904FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0790-5")>  _
    Public Property Q070722Nota22C07905() As Decimal
        Get
            Return Me.q070722Nota22C07905Field
        End Get
        Set
            Me.q070722Nota22C07905Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07905Specified() As Boolean
        Get
            Return Me.q070722Nota22C07905FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07905FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence in the C0791 group follows the flags alone. An object built in code with only
    ''' Q070722Nota22C07912 and its flag set writes just that one element of the group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0791-1")>  _
    Public Property Q070722Nota22C07911() As Long
        Get
            Return Me.q070722Nota22C07911Field
        End Get
        Set
            Me.q070722Nota22C07911Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07911Specified() As Boolean
        Get
            Return Me.q070722Nota22C07911FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07911FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0791-2")>  _
    Public Property Q070722Nota22C07912() As Decimal
        Get
            Return Me.q070722Nota22C07912Field
        End Get
        Set
            Me.q070722Nota22C07912Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07912Specified() As Boolean
        Get
            Return Me.q070722Nota22C07912FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07912FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0791-3")>  _
    Public Property Q070722Nota22C07913() As Decimal
        Get
            Return Me.q070722Nota22C07913Field
        End Get
        Set
            Me.q070722Nota22C07913Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07913Specified() As Boolean
        Get
            Return Me.q070722Nota22C07913FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07913FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0791-4")>  _
    Public Property Q070722Nota22C07914() As Decimal
        Get
            Return Me.q070722Nota22C07914Field
        End Get
        Set
            Me.q070722Nota22C07914Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07914Specified() As Boolean
        Get
            Return Me.q070722Nota22C07914FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07914FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0791-5")>  _
    Public Property Q070722Nota22C07915() As Decimal
        Get
            Return Me.q070722Nota22C07915Field
        End Get
        Set
            Me.q070722Nota22C07915Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07915Specified() As Boolean
        Get
            Return Me.q070722Nota22C07915FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07915FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A new AnexoCType writes none of the C0792 elements, because their flags start False. Each
    ''' element must be switched on explicitly before it appears.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0792-1")>  _
    Public Property Q070722Nota22C07921() As Long
        Get
            Return Me.q070722Nota22C07921Field
        End Get
        Set
            Me.q070722Nota22C07921Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07921Specified() As Boolean
        Get
            Return Me.q070722Nota22C07921FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07921FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0792-2")>  _
    Public Property Q070722Nota22C07922() As Decimal
        Get
            Return Me.q070722Nota22C07922Field
        End Get
        Set
            Me.q070722Nota22C07922Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07922Specified() As Boolean
        Get
            Return Me.q070722Nota22C07922FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07922FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0792-3")>  _
    Public Property Q070722Nota22C07923() As Decimal
        Get
            Return Me.q070722Nota22C07923Field
        End Get
        Set
            Me.q070722Nota22C07923Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07923Specified() As Boolean
        Get
            Return Me.q070722Nota22C07923FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07923FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0792-4")>  _
    Public Property Q070722Nota22C07924() As Decimal
        Get
            Return Me.q070722Nota22C07924Field
        End Get
        Set
            Me.q070722Nota22C07924Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07924Specified() As Boolean
        Get
            Return Me.q070722Nota22C07924FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07924FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0792-5")>  _
    Public Property Q070722Nota22C07925() As Decimal
        Get
            Return Me.q070722Nota22C07925Field
        End Get
        Set
            Me.q070722Nota22C07925Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07925Specified() As Boolean
        Get
            Return Me.q070722Nota22C07925FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07925FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A Long read from "-0" becomes 0 and is written back as "0", so a sign on zero is not
    ''' preserved for C0793-1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0793-1")>  _
    Public Property Q070722Nota22C07931() As Long
        Get
            Return Me.q070722Nota22C07931Field
        End Get
        Set
            Me.q070722Nota22C07931Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07931Specified() As Boolean
        Get
            Return Me.q070722Nota22C07931FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07931FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0793-2")>  _
    Public Property Q070722Nota22C07932() As Decimal
        Get
            Return Me.q070722Nota22C07932Field
        End Get
        Set
            Me.q070722Nota22C07932Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07932Specified() As Boolean
        Get
            Return Me.q070722Nota22C07932FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07932FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0793-3")>  _
    Public Property Q070722Nota22C07933() As Decimal
        Get
            Return Me.q070722Nota22C07933Field
        End Get
        Set
            Me.q070722Nota22C07933Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07933Specified() As Boolean
        Get
            Return Me.q070722Nota22C07933FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07933FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal arithmetic cannot produce infinity or NaN to store here. A division by zero throws
    ''' DivideByZeroException before any assignment, so this element only ever carries a numeric
    ''' value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0793-4")>  _
    Public Property Q070722Nota22C07934() As Decimal
        Get
            Return Me.q070722Nota22C07934Field
        End Get
        Set
            Me.q070722Nota22C07934Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07934Specified() As Boolean
        Get
            Return Me.q070722Nota22C07934FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07934FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0793-5")>  _
    Public Property Q070722Nota22C07935() As Decimal
        Get
            Return Me.q070722Nota22C07935Field
        End Get
        Set
            Me.q070722Nota22C07935Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07935Specified() As Boolean
        Get
            Return Me.q070722Nota22C07935FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07935FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Opens the C0794 group, again as a Long. The element text must be an integer within the Long
    ''' range to be read into it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0794-1")>  _
    Public Property Q070722Nota22C07941() As Long
        Get
            Return Me.q070722Nota22C07941Field
        End Get
        Set
            ' The value goes straight to the field, and no flag is changed by this assignment.
            Me.q070722Nota22C07941Field = value
        End Set
    End Property

End Class
