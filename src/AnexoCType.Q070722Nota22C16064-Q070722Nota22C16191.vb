' Maps a run of numeric XML elements onto typed properties so that XmlSerializer can read and
' write them as part of AnexoCType. Each value property binds one exact element name through its
' XmlElement attribute and stores into its own backing field. Most value properties are followed
' by a Boolean partner with the same name plus Specified. The serializer finds that partner by
' naming convention: on write it uses the partner to decide whether to emit the element, and on
' read it sets the partner when the element is present. Elements are grouped by code from C1606-4
' through C1619-1. The -1 element of each code is a Long and the -2 to -5 elements are Decimal. No
' property validates, rounds or derives its value from another, so keeping a value and its flag
' consistent is up to the caller.
Imports System.Xml.Serialization

Partial Public Class AnexoCType
    
    ''' <summary>
    ''' The element name Q07-0722-Nota22-C1606-4 maps to this property by dropping the hyphens,
    ''' which gives Q070722Nota22C16064. Renaming the property does not change the XML, but editing
    ''' the attribute string changes which element is bound, and documents that use the old name
    ''' would no longer fill this field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1606-4")>  _
    Public Property Q070722Nota22C16064() As Decimal
        Get
            ' Returns the stored Decimal unchanged. When the element was absent on read, this is
            ' the type default 0, so check Q070722Nota22C16064Specified to tell an absent value
            ' from a real zero.
            Return Me.q070722Nota22C16064Field
        End Get
        Set
            ' Assigning here only stores the number and leaves Q070722Nota22C16064Specified as it
            ' was. For example, setting 12.5 while the flag is still False produces no element
            ' when the object is serialized.
            Me.q070722Nota22C16064Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore stops this flag from being written as an element of its own. XmlSerializer still
    ''' finds it through the Specified suffix and pairs it with Q070722Nota22C16064: False
    ''' suppresses that element on write, and on read the serializer sets the flag True when the
    ''' element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16064Specified() As Boolean
        Get
            Return Me.q070722Nota22C16064FieldSpecified
        End Get
        Set
            ' Setting True without ever assigning a value writes the element with the Decimal
            ' default, so the output text is 0.
            Me.q070722Nota22C16064FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal element text is parsed with invariant-culture rules. A value written as 1234.56
    ''' round-trips, while 1234,56 with a comma separator cannot be converted and fails the whole
    ''' Deserialize call instead of being stored.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1606-5")>  _
    Public Property Q070722Nota22C16065() As Decimal
        Get
            Return Me.q070722Nota22C16065Field
        End Get
        Set
            Me.q070722Nota22C16065Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Renaming either this flag or Q070722Nota22C16065 without the other breaks the name match the
    ''' serializer relies on. The Decimal would then be written on every serialization, 0 included,
    ''' and the flag would no longer be set on read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16065Specified() As Boolean
        Get
            Return Me.q070722Nota22C16065FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16065FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The -1 slot of each code is typed Long, so its element text must be a whole number. For
    ''' example, 42 reads fine, but 42.0 or 42.5 makes deserialization fail, because integer parsing
    ''' accepts no decimal point.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1607-1")>  _
    Public Property Q070722Nota22C16071() As Long
        Get
            ' A Long read from element text 00042 comes back as 42 and is later written out as 42,
            ' so leading zeros in the source text are not kept.
            Return Me.q070722Nota22C16071Field
        End Get
        Set
            Me.q070722Nota22C16071Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The same pairing rule as for the Decimal flags applies to this Long. A value of 0 and an
    ''' absent element both leave the field at 0, and only this flag tells the two cases apart.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16071Specified() As Boolean
        Get
            Return Me.q070722Nota22C16071FieldSpecified
        End Get
        Set
            ' Clearing this flag after a read is how the element is dropped from the next write.
            ' The number stays in its field and appears again in the output if the flag is set
            ' back to True.
            Me.q070722Nota22C16071FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal keeps 28 to 29 significant digits with no binary rounding, so 0.1 stored here is
    ''' written back as 0.1. The scale is kept as well: text 5.10 read in is written out as 5.10,
    ''' not 5.1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1607-2")>  _
    Public Property Q070722Nota22C16072() As Decimal
        Get
            Return Me.q070722Nota22C16072Field
        End Get
        Set
            ' No range or sign check happens in this setter, so a negative amount such as -3.75 is
            ' stored and later becomes the element text -3.75 unchanged.
            Me.q070722Nota22C16072Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16072Specified() As Boolean
        Get
            Return Me.q070722Nota22C16072FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16072FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each property reads and writes only its own field, so nothing here is computed from the
    ''' neighbouring slots of code C1607. Any total or cross-check between those slots must be done
    ''' by the code that fills them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1607-3")>  _
    Public Property Q070722Nota22C16073() As Decimal
        Get
            Return Me.q070722Nota22C16073Field
        End Get
        Set
            Me.q070722Nota22C16073Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unless something sets this flag True, the element is left out of the output no matter what
    ''' value the field holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16073Specified() As Boolean
        Get
            Return Me.q070722Nota22C16073FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16073FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The attribute gives no Order, so this element's position in the output follows the member
    ''' order the serializer obtains by reflection rather than the numeric suffix in its name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1607-4")>  _
    Public Property Q070722Nota22C16074() As Decimal
        Get
            Return Me.q070722Nota22C16074Field
        End Get
        Set
            Me.q070722Nota22C16074Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16074Specified() As Boolean
        Get
            Return Me.q070722Nota22C16074FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16074FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' With no DataType given, the serializer writes the plain decimal form and reads it without an
    ''' exponent style. A source that sends 1E3 for this element therefore makes the read fail
    ''' instead of storing 1000.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1607-5")>  _
    Public Property Q070722Nota22C16075() As Decimal
        Get
            Return Me.q070722Nota22C16075Field
        End Get
        Set
            Me.q070722Nota22C16075Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading or writing this flag never touches Q070722Nota22C16075, so the two can disagree. A
    ''' True flag with a field never assigned simply emits 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16075Specified() As Boolean
        Get
            Return Me.q070722Nota22C16075FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16075FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Code C1608 starts here with another Long. This matches C1607-1 and every later -1 element in
    ''' this file, so all -1 slots share the integer-only text rule.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1608-1")>  _
    Public Property Q070722Nota22C16081() As Long
        Get
            Return Me.q070722Nota22C16081Field
        End Get
        Set
            ' The stored range is that of Int64, from -9223372036854775808 to 9223372036854775807.
            ' The value is written with no digit grouping, so one million appears as 1000000, not
            ' 1,000,000.
            Me.q070722Nota22C16081Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16081Specified() As Boolean
        Get
            Return Me.q070722Nota22C16081FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16081FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' On read, whitespace around the element text is tolerated, so text with spaces or line breaks
    ''' around 7.25 still stores 7.25. A space inside the number, as in 7 .25, makes the read fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1608-2")>  _
    Public Property Q070722Nota22C16082() As Decimal
        Get
            Return Me.q070722Nota22C16082Field
        End Get
        Set
            Me.q070722Nota22C16082Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16082Specified() As Boolean
        Get
            Return Me.q070722Nota22C16082FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16082FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An element that is present but empty, or that holds text such as n/a, cannot be converted to
    ''' Decimal. This fails the whole Deserialize call rather than leaving this field at 0 with its
    ''' flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1608-3")>  _
    Public Property Q070722Nota22C16083() As Decimal
        Get
            Return Me.q070722Nota22C16083Field
        End Get
        Set
            Me.q070722Nota22C16083Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16083Specified() As Boolean
        Get
            Return Me.q070722Nota22C16083FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16083FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A leading plus sign is accepted on read, so +4.5 is stored as 4.5 and written back without
    ''' the sign; only a leading minus survives the round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1608-4")>  _
    Public Property Q070722Nota22C16084() As Decimal
        Get
            Return Me.q070722Nota22C16084Field
        End Get
        Set
            Me.q070722Nota22C16084Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16084Specified() As Boolean
        Get
            Return Me.q070722Nota22C16084FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16084FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal arithmetic done by callers sets the scale that ends up in the output. For example,
    ''' 2.50 * 2 gives 5.00, which this property writes as 5.00, while 5 assigned directly is
    ''' written as 5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1608-5")>  _
    Public Property Q070722Nota22C16085() As Decimal
        Get
            Return Me.q070722Nota22C16085Field
        End Get
        Set
            Me.q070722Nota22C16085Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Turning this flag off keeps the number in Q070722Nota22C16085 for later use, and turning it
    ''' on again exposes whatever that field last held.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16085Specified() As Boolean
        Get
            Return Me.q070722Nota22C16085FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16085FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Converting a Decimal with CLng before assigning it here rounds half to even, so 2.5 becomes
    ''' 2 and 3.5 becomes 4. The property itself never sees the fraction.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1609-1")>  _
    Public Property Q070722Nota22C16091() As Long
        Get
            Return Me.q070722Nota22C16091Field
        End Get
        Set
            Me.q070722Nota22C16091Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Only the presence of the element on read sets this flag, not its content. An element holding
    ''' 0 still comes back with the flag True and the value 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16091Specified() As Boolean
        Get
            Return Me.q070722Nota22C16091FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16091FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal holds magnitudes up to about 7.9 × 10^28, and text with more significant digits than
    ''' it can keep is rounded on read. For example, a very long run of threes after the decimal
    ''' point loses its trailing digits.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1609-2")>  _
    Public Property Q070722Nota22C16092() As Decimal
        Get
            Return Me.q070722Nota22C16092Field
        End Get
        Set
            Me.q070722Nota22C16092Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16092Specified() As Boolean
        Get
            Return Me.q070722Nota22C16092FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16092FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter and setter do nothing beyond the field access. Reading this property during
    ''' serialization or from application code returns the same value and has no side effects.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1609-3")>  _
    Public Property Q070722Nota22C16093() As Decimal
        Get
            Return Me.q070722Nota22C16093Field
        End Get
        Set
            Me.q070722Nota22C16093Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16093Specified() As Boolean
        Get
            Return Me.q070722Nota22C16093FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16093FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The attribute gives no Namespace, so this element is matched in the namespace that applies
    ''' to its parent element. A document that puts it in a different namespace leaves the field
    ''' unread and the flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1609-4")>  _
    Public Property Q070722Nota22C16094() As Decimal
        Get
            Return Me.q070722Nota22C16094Field
        End Get
        Set
            Me.q070722Nota22C16094Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16094Specified() As Boolean
        Get
            Return Me.q070722Nota22C16094FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16094FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Slot 5 is the last Decimal of code C1609. The next element, C1610-1, switches back to
    ''' integer-only text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1609-5")>  _
    Public Property Q070722Nota22C16095() As Decimal
        Get
            Return Me.q070722Nota22C16095Field
        End Get
        Set
            Me.q070722Nota22C16095Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16095Specified() As Boolean
        Get
            Return Me.q070722Nota22C16095FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16095FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An integer such as 12 is valid both for this Long and for the Decimal slots after it, but
    ''' 12.0 is valid only for those Decimal slots. Moving a value between slot 1 and slots 2 to 5
    ''' therefore changes which input text is accepted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1610-1")>  _
    Public Property Q070722Nota22C16101() As Long
        Get
            Return Me.q070722Nota22C16101Field
        End Get
        Set
            Me.q070722Nota22C16101Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16101Specified() As Boolean
        Get
            Return Me.q070722Nota22C16101FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16101FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' When caller code fills this property from a Double, the Double-to-Decimal conversion rounds
    ''' to about 15 significant digits. So a Double sum 0.1 + 0.2, which is slightly above 0.3,
    ''' arrives here as 0.3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1610-2")>  _
    Public Property Q070722Nota22C16102() As Decimal
        Get
            Return Me.q070722Nota22C16102Field
        End Get
        Set
            Me.q070722Nota22C16102Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16102Specified() As Boolean
        Get
            Return Me.q070722Nota22C16102FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16102FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal equality ignores scale, so 1.5 and 1.50 compare equal in code even though this
    ''' property writes them as different element text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1610-3")>  _
    Public Property Q070722Nota22C16103() As Decimal
        Get
            Return Me.q070722Nota22C16103Field
        End Get
        Set
            Me.q070722Nota22C16103Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16103Specified() As Boolean
        Get
            Return Me.q070722Nota22C16103FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16103FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because this property is a non-nullable Decimal, an absent value cannot be represented by
    ''' Nothing. The paired flag is the only marker of absence, and the field still reads 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1610-4")>  _
    Public Property Q070722Nota22C16104() As Decimal
        Get
            Return Me.q070722Nota22C16104Field
        End Get
        Set
            Me.q070722Nota22C16104Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16104Specified() As Boolean
        Get
            Return Me.q070722Nota22C16104FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16104FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal text with a thousands separator, such as 1,250.00, is not accepted on read. Only an
    ''' optional sign, digits and a single decimal point are parsed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1610-5")>  _
    Public Property Q070722Nota22C16105() As Decimal
        Get
            Return Me.q070722Nota22C16105Field
        End Get
        Set
            Me.q070722Nota22C16105Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting the flag alone, for example after copying flags from another AnexoCType, is enough
    ''' to push a stale or default field value into the output. Copy the value and its flag
    ''' together.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16105Specified() As Boolean
        Get
            Return Me.q070722Nota22C16105FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16105FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Negative integers are accepted, so -15 is stored and written back as -15. No lower bound is
    ''' applied at this point.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1611-1")>  _
    Public Property Q070722Nota22C16111() As Long
        Get
            Return Me.q070722Nota22C16111Field
        End Get
        Set
            Me.q070722Nota22C16111Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16111Specified() As Boolean
        Get
            Return Me.q070722Nota22C16111FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16111FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Values of slots 2 to 5 are independent of the Long in slot 1. Setting C1611-1 to 0 does not
    ''' clear or zero the Decimal values that follow it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1611-2")>  _
    Public Property Q070722Nota22C16112() As Decimal
        Get
            Return Me.q070722Nota22C16112Field
        End Get
        Set
            Me.q070722Nota22C16112Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16112Specified() As Boolean
        Get
            Return Me.q070722Nota22C16112FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16112FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because the serializer writes Decimal with the invariant culture, the output is the same on
    ''' machines with different regional settings. For example, 0.75 is always written with a dot.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1611-3")>  _
    Public Property Q070722Nota22C16113() As Decimal
        Get
            Return Me.q070722Nota22C16113Field
        End Get
        Set
            Me.q070722Nota22C16113Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16113Specified() As Boolean
        Get
            Return Me.q070722Nota22C16113FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16113FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element names are matched case-sensitively. Text in an element spelled
    ''' q07-0722-nota22-C1611-4 is not bound here and leaves the flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1611-4")>  _
    Public Property Q070722Nota22C16114() As Decimal
        Get
            Return Me.q070722Nota22C16114Field
        End Get
        Set
            Me.q070722Nota22C16114Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16114Specified() As Boolean
        Get
            Return Me.q070722Nota22C16114FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16114FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Once a read has filled this value, writing the same object back emits the element only while
    ''' Q070722Nota22C16115Specified remains True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1611-5")>  _
    Public Property Q070722Nota22C16115() As Decimal
        Get
            Return Me.q070722Nota22C16115Field
        End Get
        Set
            Me.q070722Nota22C16115Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16115Specified() As Boolean
        Get
            Return Me.q070722Nota22C16115FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16115FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' In code C1612 the -1 slot is again a Long. Integer text with surrounding whitespace, such as
    ''' a padded 300, is accepted and stored as 300.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1612-1")>  _
    Public Property Q070722Nota22C16121() As Long
        Get
            Return Me.q070722Nota22C16121Field
        End Get
        Set
            Me.q070722Nota22C16121Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16121Specified() As Boolean
        Get
            Return Me.q070722Nota22C16121FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16121FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A value like 19.999 is stored exactly as given. Any rounding to a fixed number of places
    ''' must happen before assignment, because neither the setter nor the serializer rounds.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1612-2")>  _
    Public Property Q070722Nota22C16122() As Decimal
        Get
            Return Me.q070722Nota22C16122Field
        End Get
        Set
            Me.q070722Nota22C16122Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16122Specified() As Boolean
        Get
            Return Me.q070722Nota22C16122FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16122FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Zero is written as the text 0 only when the flag is True. A False flag omits the element
    ''' entirely, so a reader of the produced XML sees no element rather than a zero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1612-3")>  _
    Public Property Q070722Nota22C16123() As Decimal
        Get
            Return Me.q070722Nota22C16123Field
        End Get
        Set
            Me.q070722Nota22C16123Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16123Specified() As Boolean
        Get
            Return Me.q070722Nota22C16123FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16123FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Math.Round on a Decimal in caller code rounds half to even by default, so 2.345 rounded to
    ''' two places becomes 2.34 before it reaches this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1612-4")>  _
    Public Property Q070722Nota22C16124() As Decimal
        Get
            Return Me.q070722Nota22C16124Field
        End Get
        Set
            Me.q070722Nota22C16124Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16124Specified() As Boolean
        Get
            Return Me.q070722Nota22C16124FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16124FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last Decimal of code C1612. Like the others, it keeps trailing zeros, so 10.00
    ''' round-trips as 10.00.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1612-5")>  _
    Public Property Q070722Nota22C16125() As Decimal
        Get
            Return Me.q070722Nota22C16125Field
        End Get
        Set
            Me.q070722Nota22C16125Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16125Specified() As Boolean
        Get
            Return Me.q070722Nota22C16125FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16125FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The -1 slot of code C1613 shares the Long rules above. Text such as 1.0E3 is rejected here
    ''' as well as in the Decimal slots.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1613-1")>  _
    Public Property Q070722Nota22C16131() As Long
        Get
            Return Me.q070722Nota22C16131Field
        End Get
        Set
            Me.q070722Nota22C16131Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16131Specified() As Boolean
        Get
            Return Me.q070722Nota22C16131FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16131FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning Decimal.MaxValue here is allowed and is written as its full 29-digit integer form.
    ''' There is no cap tied to the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1613-2")>  _
    Public Property Q070722Nota22C16132() As Decimal
        Get
            Return Me.q070722Nota22C16132Field
        End Get
        Set
            Me.q070722Nota22C16132Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16132Specified() As Boolean
        Get
            Return Me.q070722Nota22C16132FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16132FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The property uses a backing field instead of an auto-implemented property, but its behaviour
    ''' is the same: no change notification or validation runs on set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1613-3")>  _
    Public Property Q070722Nota22C16133() As Decimal
        Get
            Return Me.q070722Nota22C16133Field
        End Get
        Set
            Me.q070722Nota22C16133Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16133Specified() As Boolean
        Get
            Return Me.q070722Nota22C16133FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16133FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A document that holds this element more than once is not reduced to a sum. The serializer
    ''' reads the elements, and no code here combines them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1613-4")>  _
    Public Property Q070722Nota22C16134() As Decimal
        Get
            Return Me.q070722Nota22C16134Field
        End Get
        Set
            Me.q070722Nota22C16134Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16134Specified() As Boolean
        Get
            Return Me.q070722Nota22C16134FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16134FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting Q070722Nota22C16135Specified True but leaving this property untouched emits 0.
    ''' Assign the value first when building output by hand.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1613-5")>  _
    Public Property Q070722Nota22C16135() As Decimal
        Get
            Return Me.q070722Nota22C16135Field
        End Get
        Set
            Me.q070722Nota22C16135Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16135Specified() As Boolean
        Get
            Return Me.q070722Nota22C16135FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16135FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Code C1614 opens with its Long slot. A value above the Int64 maximum in the source text
    ''' fails deserialization instead of wrapping around.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1614-1")>  _
    Public Property Q070722Nota22C16141() As Long
        Get
            Return Me.q070722Nota22C16141Field
        End Get
        Set
            Me.q070722Nota22C16141Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16141Specified() As Boolean
        Get
            Return Me.q070722Nota22C16141FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16141FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Decimal type stores 1.0 and 1 with different scales, so the choice of literal in caller
    ''' code shows up in the written element text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1614-2")>  _
    Public Property Q070722Nota22C16142() As Decimal
        Get
            Return Me.q070722Nota22C16142Field
        End Get
        Set
            Me.q070722Nota22C16142Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16142Specified() As Boolean
        Get
            Return Me.q070722Nota22C16142FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16142FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No formatting attribute applies, so currency symbols or percent signs in the source text,
    ''' such as 5%, cannot be converted and make the read fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1614-3")>  _
    Public Property Q070722Nota22C16143() As Decimal
        Get
            Return Me.q070722Nota22C16143Field
        End Get
        Set
            Me.q070722Nota22C16143Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16143Specified() As Boolean
        Get
            Return Me.q070722Nota22C16143FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16143FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This property can be set many times before serialization; only the last assigned value is
    ''' written, together with whatever the flag holds at that moment.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1614-4")>  _
    Public Property Q070722Nota22C16144() As Decimal
        Get
            Return Me.q070722Nota22C16144Field
        End Get
        Set
            Me.q070722Nota22C16144Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16144Specified() As Boolean
        Get
            Return Me.q070722Nota22C16144FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16144FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the final Decimal of code C1614. The flag that follows decides on its own whether
    ''' this value is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1614-5")>  _
    Public Property Q070722Nota22C16145() As Decimal
        Get
            Return Me.q070722Nota22C16145Field
        End Get
        Set
            Me.q070722Nota22C16145Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16145Specified() As Boolean
        Get
            Return Me.q070722Nota22C16145FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16145FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' As in every -1 slot, this Long accepts a leading minus or plus sign on read. The plus sign
    ''' is not kept on write.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1615-1")>  _
    Public Property Q070722Nota22C16151() As Long
        Get
            Return Me.q070722Nota22C16151Field
        End Get
        Set
            Me.q070722Nota22C16151Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16151Specified() As Boolean
        Get
            Return Me.q070722Nota22C16151FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16151FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Arithmetic that overflows Decimal, for example multiplying values near 7.9 × 10^28, throws
    ''' in caller code. Nothing in this setter guards against it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1615-2")>  _
    Public Property Q070722Nota22C16152() As Decimal
        Get
            Return Me.q070722Nota22C16152Field
        End Get
        Set
            Me.q070722Nota22C16152Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16152Specified() As Boolean
        Get
            Return Me.q070722Nota22C16152FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16152FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading an object, changing only this property and writing it again leaves every other
    ''' element as it was read, because each field is stored separately.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1615-3")>  _
    Public Property Q070722Nota22C16153() As Decimal
        Get
            Return Me.q070722Nota22C16153Field
        End Get
        Set
            Me.q070722Nota22C16153Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16153Specified() As Boolean
        Get
            Return Me.q070722Nota22C16153FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16153FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter returns a value copy, since Decimal is a structure. Changing the returned number
    ''' in caller code does not alter the stored field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1615-4")>  _
    Public Property Q070722Nota22C16154() As Decimal
        Get
            Return Me.q070722Nota22C16154Field
        End Get
        Set
            Me.q070722Nota22C16154Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16154Specified() As Boolean
        Get
            Return Me.q070722Nota22C16154FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16154FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Code C1615 ends here. The next element, C1616-1, is a Long, so keep the type difference in
    ''' mind when copying across codes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1615-5")>  _
    Public Property Q070722Nota22C16155() As Decimal
        Get
            Return Me.q070722Nota22C16155Field
        End Get
        Set
            Me.q070722Nota22C16155Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16155Specified() As Boolean
        Get
            Return Me.q070722Nota22C16155FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16155FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Integer text with a trailing decimal point, such as 8., is rejected for this Long, while the
    ''' same text in a Decimal slot is read as 8.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1616-1")>  _
    Public Property Q070722Nota22C16161() As Long
        Get
            Return Me.q070722Nota22C16161Field
        End Get
        Set
            Me.q070722Nota22C16161Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16161Specified() As Boolean
        Get
            Return Me.q070722Nota22C16161FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16161FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A value of -0.00 in the source text is parsed as a Decimal with scale 2. Its numeric value
    ''' equals zero for comparisons in code.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1616-2")>  _
    Public Property Q070722Nota22C16162() As Decimal
        Get
            Return Me.q070722Nota22C16162Field
        End Get
        Set
            Me.q070722Nota22C16162Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16162Specified() As Boolean
        Get
            Return Me.q070722Nota22C16162FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16162FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Replacing Decimal with Double here would bring binary rounding into the output, so 0.1 might
    ''' no longer round-trip as 0.1. The current type avoids that.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1616-3")>  _
    Public Property Q070722Nota22C16163() As Decimal
        Get
            Return Me.q070722Nota22C16163Field
        End Get
        Set
            Me.q070722Nota22C16163Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16163Specified() As Boolean
        Get
            Return Me.q070722Nota22C16163FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16163FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag for this element is independent of the flags of slots 1 to 3 in the same code, so
    ''' any subset of C1616 can be present in one document.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1616-4")>  _
    Public Property Q070722Nota22C16164() As Decimal
        Get
            Return Me.q070722Nota22C16164Field
        End Get
        Set
            Me.q070722Nota22C16164Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16164Specified() As Boolean
        Get
            Return Me.q070722Nota22C16164FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16164FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This value and its flag can be set in either order before serialization, since only their
    ''' states at serialization time count.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1616-5")>  _
    Public Property Q070722Nota22C16165() As Decimal
        Get
            Return Me.q070722Nota22C16165Field
        End Get
        Set
            Me.q070722Nota22C16165Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16165Specified() As Boolean
        Get
            Return Me.q070722Nota22C16165FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16165FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Slot 1 of code C1617 holds whole numbers only. Converting a Long read here to Decimal in
    ''' code is exact for the full Int64 range.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1617-1")>  _
    Public Property Q070722Nota22C16171() As Long
        Get
            Return Me.q070722Nota22C16171Field
        End Get
        Set
            Me.q070722Nota22C16171Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16171Specified() As Boolean
        Get
            Return Me.q070722Nota22C16171FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16171FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' On read, text such as 0012.50 is stored as 12.50. Leading zeros are dropped but the two
    ''' fractional digits are kept.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1617-2")>  _
    Public Property Q070722Nota22C16172() As Decimal
        Get
            Return Me.q070722Nota22C16172Field
        End Get
        Set
            Me.q070722Nota22C16172Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16172Specified() As Boolean
        Get
            Return Me.q070722Nota22C16172FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16172FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The attribute fixes the element name but not a type name, so the serializer emits the
    ''' default decimal form with no xsi:type annotation.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1617-3")>  _
    Public Property Q070722Nota22C16173() As Decimal
        Get
            Return Me.q070722Nota22C16173Field
        End Get
        Set
            Me.q070722Nota22C16173Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16173Specified() As Boolean
        Get
            Return Me.q070722Nota22C16173FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16173FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' If the element appears in a document with an unreadable value, the failure stops the whole
    ''' Deserialize call, not just this property, so validation of the input must come before the
    ''' read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1617-4")>  _
    Public Property Q070722Nota22C16174() As Decimal
        Get
            Return Me.q070722Nota22C16174Field
        End Get
        Set
            Me.q070722Nota22C16174Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16174Specified() As Boolean
        Get
            Return Me.q070722Nota22C16174FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16174FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last Decimal of code C1617. Its flag must be set explicitly after assignment for
    ''' the value to appear in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1617-5")>  _
    Public Property Q070722Nota22C16175() As Decimal
        Get
            Return Me.q070722Nota22C16175Field
        End Get
        Set
            Me.q070722Nota22C16175Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16175Specified() As Boolean
        Get
            Return Me.q070722Nota22C16175FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16175FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Code C1618 starts with its Long slot. A value of 0 is written as 0 when flagged, the same as
    ''' any other integer.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1618-1")>  _
    Public Property Q070722Nota22C16181() As Long
        Get
            Return Me.q070722Nota22C16181Field
        End Get
        Set
            Me.q070722Nota22C16181Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16181Specified() As Boolean
        Get
            Return Me.q070722Nota22C16181FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16181FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning an Integer or a Long here widens to Decimal exactly, so 250 is stored and written
    ''' as 250 with no fractional part.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1618-2")>  _
    Public Property Q070722Nota22C16182() As Decimal
        Get
            Return Me.q070722Nota22C16182Field
        End Get
        Set
            Me.q070722Nota22C16182Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16182Specified() As Boolean
        Get
            Return Me.q070722Nota22C16182FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16182FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing ties this value to C1618-1. Keeping, for example, a unit count in slot 1 consistent
    ''' with amounts in slot 3 is left to the caller.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1618-3")>  _
    Public Property Q070722Nota22C16183() As Decimal
        Get
            Return Me.q070722Nota22C16183Field
        End Get
        Set
            Me.q070722Nota22C16183Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16183Specified() As Boolean
        Get
            Return Me.q070722Nota22C16183FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16183FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Dividing in Decimal can produce up to 28 fractional digits, such as 1 / 3. All of them are
    ''' written unless the caller rounds before assigning.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1618-4")>  _
    Public Property Q070722Nota22C16184() As Decimal
        Get
            Return Me.q070722Nota22C16184Field
        End Get
        Set
            Me.q070722Nota22C16184Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16184Specified() As Boolean
        Get
            Return Me.q070722Nota22C16184FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16184FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the final Decimal of code C1618. It follows the same invariant-culture parsing and
    ''' writing as the other -5 slots.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1618-5")>  _
    Public Property Q070722Nota22C16185() As Decimal
        Get
            Return Me.q070722Nota22C16185Field
        End Get
        Set
            Me.q070722Nota22C16185Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer reads this flag on write only to choose whether to emit Q070722Nota22C16185.
    ''' It never changes the stored value, either on write or when the element is absent on read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C16185Specified() As Boolean
        Get
            Return Me.q070722Nota22C16185FieldSpecified
        End Get
        Set
            Me.q070722Nota22C16185FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The file's last bound element is C1619-1, again a Long. It accepts only integer text, and
    ''' its position in the output follows the same reflection member order as the other elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1619-1")>  _
    Public Property Q070722Nota22C16191() As Long
        Get
            ' The getter returns the stored Long as it is, 0 included. Nothing in this getter
            ' distinguishes a read 0 from a field that was never filled.
            Return Me.q070722Nota22C16191Field
        End Get
        Set
            ' The setter stores any Int64 value, negative numbers included, with no check or
            ' conversion.
            Me.q070722Nota22C16191Field = value
        End Set
    End Property
    
End Class
