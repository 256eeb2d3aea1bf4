' Holds a flat set of optional decimal amounts that XmlSerializer maps to and from child elements
' named by each XmlElementAttribute. The amounts cover group 1665 items 6 to 11, groups 1666
' through 1676 items 1 to 5 each, and group 1677 item 1, which makes 62 amounts in all. Each
' amount property is paired with a Boolean property whose name ends in Specified and which is
' marked XmlIgnore. By the XmlSerializer naming convention, that flag decides whether the amount's
' element is written, and the serializer sets it when the element is read. The accessors only copy
' to and from their own fields, with no checks and no link between an amount and its flag. Callers
' must therefore set both: an amount assigned alone keeps its flag False and is left out of the
' output.
Partial Public Class AnexoCType
    
    ''' <summary>
    ''' The element name keeps the hyphens that the property name drops, so
    ''' "Q07-0723-Nota23-C1665-6" becomes Q070723Nota23C16656. Renaming the property leaves the XML
    ''' unchanged, but editing this string changes it. Documents that still use the old name would
    ''' then read back with this amount at 0 and its flag False, because XmlSerializer skips
    ''' elements it does not know.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1665-6")>  _
    Public Property Q070723Nota23C16656() As Decimal
        Get
            ' Returns the stored amount whether or not the flag is set. An amount never read or
            ' assigned comes back as 0D, the Decimal default, so callers must check
            ' Q070723Nota23C16656Specified to tell a missing amount from a real zero.
            Return Me.q070723Nota23C16656Field
        End Get
        Set
            ' Stores any Decimal with no range or sign check and leaves the Specified flag alone.
            ' For example, 0 with the flag True writes the element with text "0", while the same 0
            ' with the flag False writes nothing.
            Me.q070723Nota23C16656Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML. XmlSerializer instead matches the Specified suffix
    ''' to Q070723Nota23C16656 and writes that element only while this Boolean is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16656Specified() As Boolean
        Get
            ' When reading a document, XmlSerializer sets this to True if the matching element is
            ' present. After a read it therefore reports presence, not a nonzero amount: an
            ' element whose text is "0" still yields True.
            Return Me.q070723Nota23C16656FieldSpecified
        End Get
        Set
            ' Setting the flag to False is how an amount is dropped from the output, but the
            ' stored decimal is kept. Turning the flag back on later writes the old amount again,
            ' not zero.
            Me.q070723Nota23C16656FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each pair stands alone, with no shared state and no check between the amounts of a group.
    ''' This type computes no total or cross-check over items 6 to 11 of group 1665.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1665-7")>  _
    Public Property Q070723Nota23C16657() As Decimal
        Get
            Return Me.q070723Nota23C16657Field
        End Get
        Set
            ' XmlSerializer writes the amount in invariant culture, so 1234.5 appears as "1234.5"
            ' whatever the thread culture. Incoming text such as "1234,5" fails to parse and makes
            ' Deserialize throw before this setter is reached.
            Me.q070723Nota23C16657Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal is a value type and cannot be Nothing, so this flag is the only record that item 7
    ''' was supplied. Code that copies amounts between instances must copy both properties, or the
    ''' target will omit the element or include it wrongly.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16657Specified() As Boolean
        Get
            Return Me.q070723Nota23C16657FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16657FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal keeps its scale, so a document value of "10.00" is read and written back as "10.00",
    ''' not "10". Comparing with = still treats 10.00 and 10 as equal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1665-8")>  _
    Public Property Q070723Nota23C16658() As Decimal
        Get
            Return Me.q070723Nota23C16658Field
        End Get
        Set
            Me.q070723Nota23C16658Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this True without assigning the amount writes a "0" element for item 8. Assign the
    ''' amount first, or in the same step, so that a half-filled instance does not emit a spurious
    ''' zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16658Specified() As Boolean
        Get
            Return Me.q070723Nota23C16658FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16658FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' None of the XmlElementAttribute uses here gives an Order argument. The written element
    ''' sequence therefore follows the member order the serializer reflects, and moving these
    ''' properties around can change the order of the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1665-9")>  _
    Public Property Q070723Nota23C16659() As Decimal
        Get
            Return Me.q070723Nota23C16659Field
        End Get
        Set
            Me.q070723Nota23C16659Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16659Specified() As Boolean
        Get
            Return Me.q070723Nota23C16659FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16659FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Two-digit item numbers join the name with no separator: "C1665-10" becomes C166510, six
    ''' digits after C, while "C1666-1" becomes C16661. Use the attribute string, not the length of
    ''' the property name, to find the group and the item.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1665-10")>  _
    Public Property Q070723Nota23C166510() As Decimal
        Get
            Return Me.q070723Nota23C166510Field
        End Get
        Set
            ' Like every setter here, this one fires no change notification. Anything bound to
            ' these amounts only sees a new value if it reads the property again.
            Me.q070723Nota23C166510Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C166510Specified() As Boolean
        Get
            Return Me.q070723Nota23C166510FieldSpecified
        End Get
        Set
            Me.q070723Nota23C166510FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Item 11 is the last item of group 1665. The next pair starts group 1666 at item 1, and no
    ''' code ties one group to the next.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1665-11")>  _
    Public Property Q070723Nota23C166511() As Decimal
        Get
            Return Me.q070723Nota23C166511Field
        End Get
        Set
            Me.q070723Nota23C166511Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A routine that resets all amounts must clear this flag as well as the value. Setting only
    ''' Q070723Nota23C166511 to 0 keeps the element in the output with text "0".
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C166511Specified() As Boolean
        Get
            Return Me.q070723Nota23C166511FieldSpecified
        End Get
        Set
            Me.q070723Nota23C166511FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Starts group 1666, which, like each group from 1666 to 1676, runs items 1 to 5. The property
    ''' suffix is the group number followed by the one-digit item, giving 16661 here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1666-1")>  _
    Public Property Q070723Nota23C16661() As Decimal
        Get
            Return Me.q070723Nota23C16661Field
        End Get
        Set
            Me.q070723Nota23C16661Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag is a plain stored Boolean with no link to the amount's setter, so the two can
    ''' disagree. Only this flag decides whether group 1666 item 1 appears in the XML, whatever the
    ''' amount is.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16661Specified() As Boolean
        Get
            Return Me.q070723Nota23C16661FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16661FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An empty element such as &lt;Q07-0723-Nota23-C1666-2/&gt; does not parse as a decimal.
    ''' Deserialize then throws instead of setting this to 0, so an omitted element and an empty one
    ''' are handled differently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1666-2")>  _
    Public Property Q070723Nota23C16662() As Decimal
        Get
            Return Me.q070723Nota23C16662Field
        End Get
        Set
            Me.q070723Nota23C16662Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16662Specified() As Boolean
        Get
            Return Me.q070723Nota23C16662FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16662FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Negative amounts pass through unchanged. For example, "-250.75" in the document is read as
    ''' -250.75D and written back as "-250.75", since neither accessor checks the sign.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1666-3")>  _
    Public Property Q070723Nota23C16663() As Decimal
        Get
            Return Me.q070723Nota23C16663Field
        End Get
        Set
            Me.q070723Nota23C16663Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16663Specified() As Boolean
        Get
            Return Me.q070723Nota23C16663FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16663FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Text outside the Decimal range, roughly plus or minus 7.9E28, cannot be read and makes
    ''' deserialization fail. Any amount that fits in Decimal is stored and written back as it is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1666-4")>  _
    Public Property Q070723Nota23C16664() As Decimal
        Get
            Return Me.q070723Nota23C16664Field
        End Get
        Set
            Me.q070723Nota23C16664Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Neither the amount nor the flag is guarded by a lock, and a Decimal write is not atomic.
    ''' Another thread can see a torn amount, or an amount and flag that do not match, unless access
    ''' is synchronised outside this type.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16664Specified() As Boolean
        Get
            Return Me.q070723Nota23C16664FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16664FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Item 5 ends group 1666. Groups 1666 through 1676 each stop at item 5, unlike group 1665,
    ''' which runs to item 11.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1666-5")>  _
    Public Property Q070723Nota23C16665() As Decimal
        Get
            Return Me.q070723Nota23C16665Field
        End Get
        Set
            Me.q070723Nota23C16665Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16665Specified() As Boolean
        Get
            Return Me.q070723Nota23C16665FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16665FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Group 1667 begins here with the same five-item layout. Its property suffixes run from 16671
    ''' to 16675, matching the element tails "C1667-1" to "C1667-5".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1667-1")>  _
    Public Property Q070723Nota23C16671() As Decimal
        Get
            Return Me.q070723Nota23C16671Field
        End Get
        Set
            Me.q070723Nota23C16671Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A new instance starts with this flag False. An amount that nobody sets and that is missing
    ''' from the read document is therefore left out of the output, rather than written as 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16671Specified() As Boolean
        Get
            Return Me.q070723Nota23C16671FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16671FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1667-2")>  _
    Public Property Q070723Nota23C16672() As Decimal
        Get
            Return Me.q070723Nota23C16672Field
        End Get
        Set
            ' The setter stores exactly what it is given, with no rounding. Any rounding to a
            ' fixed number of decimal places has to happen before assignment, or the full scale is
            ' written to the XML.
            Me.q070723Nota23C16672Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16672Specified() As Boolean
        Get
            Return Me.q070723Nota23C16672FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16672FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter returns a copy, because Decimal is a value type. Arithmetic on the returned
    ''' number does not change the stored amount until the result is assigned back through the
    ''' setter.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1667-3")>  _
    Public Property Q070723Nota23C16673() As Decimal
        Get
            Return Me.q070723Nota23C16673Field
        End Get
        Set
            Me.q070723Nota23C16673Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' When filling an instance from another source, set Q070723Nota23C16673 first and this flag
    ''' second. A reader in between then never sees the flag on with a stale amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16673Specified() As Boolean
        Get
            Return Me.q070723Nota23C16673FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16673FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1667-4")>  _
    Public Property Q070723Nota23C16674() As Decimal
        Get
            Return Me.q070723Nota23C16674Field
        End Get
        Set
            Me.q070723Nota23C16674Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16674Specified() As Boolean
        Get
            Return Me.q070723Nota23C16674FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16674FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1667-5")>  _
    Public Property Q070723Nota23C16675() As Decimal
        Get
            Return Me.q070723Nota23C16675Field
        End Get
        Set
            Me.q070723Nota23C16675Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16675Specified() As Boolean
        Get
            Return Me.q070723Nota23C16675FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16675FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Group 1668 starts here. The element name "Q07-0723-Nota23-C1668-1" is matched exactly and
    ''' case-sensitively by XmlSerializer, so a document using different casing leaves this amount
    ''' at 0 with its flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1668-1")>  _
    Public Property Q070723Nota23C16681() As Decimal
        Get
            Return Me.q070723Nota23C16681Field
        End Get
        Set
            Me.q070723Nota23C16681Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16681Specified() As Boolean
        Get
            Return Me.q070723Nota23C16681FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16681FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1668-2")>  _
    Public Property Q070723Nota23C16682() As Decimal
        Get
            Return Me.q070723Nota23C16682Field
        End Get
        Set
            Me.q070723Nota23C16682Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The only meaning of this flag is "write or was read". It carries no validation state, so
    ''' True says nothing about whether Q070723Nota23C16682 holds a sensible amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16682Specified() As Boolean
        Get
            Return Me.q070723Nota23C16682FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16682FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1668-3")>  _
    Public Property Q070723Nota23C16683() As Decimal
        Get
            Return Me.q070723Nota23C16683Field
        End Get
        Set
            Me.q070723Nota23C16683Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16683Specified() As Boolean
        Get
            Return Me.q070723Nota23C16683FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16683FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1668-4")>  _
    Public Property Q070723Nota23C16684() As Decimal
        Get
            Return Me.q070723Nota23C16684Field
        End Get
        Set
            Me.q070723Nota23C16684Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16684Specified() As Boolean
        Get
            Return Me.q070723Nota23C16684FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16684FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1668-5")>  _
    Public Property Q070723Nota23C16685() As Decimal
        Get
            Return Me.q070723Nota23C16685Field
        End Get
        Set
            Me.q070723Nota23C16685Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16685Specified() As Boolean
        Get
            Return Me.q070723Nota23C16685FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16685FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Group 1669 begins. The suffixes 16691 to 16695 are five digits long, like those of groups
    ''' 1666 to 1677, which is why only group 1665's items 10 and 11 stand out by length.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1669-1")>  _
    Public Property Q070723Nota23C16691() As Decimal
        Get
            Return Me.q070723Nota23C16691Field
        End Get
        Set
            Me.q070723Nota23C16691Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16691Specified() As Boolean
        Get
            Return Me.q070723Nota23C16691FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16691FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1669-2")>  _
    Public Property Q070723Nota23C16692() As Decimal
        Get
            Return Me.q070723Nota23C16692Field
        End Get
        Set
            Me.q070723Nota23C16692Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16692Specified() As Boolean
        Get
            Return Me.q070723Nota23C16692FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16692FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Scale differences survive a round trip. An amount of 3.1 assigned here is written as "3.1",
    ''' while 3.10 is written as "3.10", so text comparisons of the output can differ where numeric
    ''' ones do not.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1669-3")>  _
    Public Property Q070723Nota23C16693() As Decimal
        Get
            Return Me.q070723Nota23C16693Field
        End Get
        Set
            Me.q070723Nota23C16693Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16693Specified() As Boolean
        Get
            Return Me.q070723Nota23C16693FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16693FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1669-4")>  _
    Public Property Q070723Nota23C16694() As Decimal
        Get
            Return Me.q070723Nota23C16694Field
        End Get
        Set
            Me.q070723Nota23C16694Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16694Specified() As Boolean
        Get
            Return Me.q070723Nota23C16694FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16694FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1669-5")>  _
    Public Property Q070723Nota23C16695() As Decimal
        Get
            Return Me.q070723Nota23C16695Field
        End Get
        Set
            Me.q070723Nota23C16695Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16695Specified() As Boolean
        Get
            Return Me.q070723Nota23C16695FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16695FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Group 1670 starts. The property suffix 16701 reads as group 1670 and item 1 only because
    ''' every item number in groups 1666 to 1677 is a single digit.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1670-1")>  _
    Public Property Q070723Nota23C16701() As Decimal
        Get
            Return Me.q070723Nota23C16701Field
        End Get
        Set
            Me.q070723Nota23C16701Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16701Specified() As Boolean
        Get
            Return Me.q070723Nota23C16701FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16701FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1670-2")>  _
    Public Property Q070723Nota23C16702() As Decimal
        Get
            Return Me.q070723Nota23C16702Field
        End Get
        Set
            Me.q070723Nota23C16702Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This flag and Q070723Nota23C16702 are stored in separate fields. Swapping or sorting amounts
    ''' between positions therefore needs both to move together, or the presence information ends up
    ''' with the wrong item.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16702Specified() As Boolean
        Get
            Return Me.q070723Nota23C16702FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16702FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1670-3")>  _
    Public Property Q070723Nota23C16703() As Decimal
        Get
            Return Me.q070723Nota23C16703Field
        End Get
        Set
            Me.q070723Nota23C16703Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16703Specified() As Boolean
        Get
            Return Me.q070723Nota23C16703FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16703FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Amounts with many decimal places are kept as Decimal allows, up to 28 digits after the
    ''' point. No truncation to a fixed scale happens in this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1670-4")>  _
    Public Property Q070723Nota23C16704() As Decimal
        Get
            Return Me.q070723Nota23C16704Field
        End Get
        Set
            Me.q070723Nota23C16704Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16704Specified() As Boolean
        Get
            Return Me.q070723Nota23C16704FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16704FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1670-5")>  _
    Public Property Q070723Nota23C16705() As Decimal
        Get
            Return Me.q070723Nota23C16705Field
        End Get
        Set
            Me.q070723Nota23C16705Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16705Specified() As Boolean
        Get
            Return Me.q070723Nota23C16705FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16705FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Group 1671 starts. As with the other groups, nothing here enforces that items 1 to 5 are all
    ''' present together, so any mix of Specified flags can be serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1671-1")>  _
    Public Property Q070723Nota23C16711() As Decimal
        Get
            Return Me.q070723Nota23C16711Field
        End Get
        Set
            Me.q070723Nota23C16711Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16711Specified() As Boolean
        Get
            Return Me.q070723Nota23C16711FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16711FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1671-2")>  _
    Public Property Q070723Nota23C16712() As Decimal
        Get
            Return Me.q070723Nota23C16712Field
        End Get
        Set
            Me.q070723Nota23C16712Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' If the flag is True when serializing, the element is written even when Q070723Nota23C16712
    ''' still holds its 0 default. This is how an explicit zero is sent, as opposed to leaving the
    ''' item out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16712Specified() As Boolean
        Get
            Return Me.q070723Nota23C16712FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16712FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1671-3")>  _
    Public Property Q070723Nota23C16713() As Decimal
        Get
            Return Me.q070723Nota23C16713Field
        End Get
        Set
            Me.q070723Nota23C16713Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16713Specified() As Boolean
        Get
            Return Me.q070723Nota23C16713FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16713FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1671-4")>  _
    Public Property Q070723Nota23C16714() As Decimal
        Get
            Return Me.q070723Nota23C16714Field
        End Get
        Set
            Me.q070723Nota23C16714Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16714Specified() As Boolean
        Get
            Return Me.q070723Nota23C16714FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16714FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1671-5")>  _
    Public Property Q070723Nota23C16715() As Decimal
        Get
            Return Me.q070723Nota23C16715Field
        End Get
        Set
            Me.q070723Nota23C16715Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16715Specified() As Boolean
        Get
            Return Me.q070723Nota23C16715FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16715FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Group 1672 begins. The attribute tail "C1672-1" and the property suffix 16721 must stay in
    ''' step by hand, because the property name plays no part in the XML mapping while the attribute
    ''' is present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1672-1")>  _
    Public Property Q070723Nota23C16721() As Decimal
        Get
            Return Me.q070723Nota23C16721Field
        End Get
        Set
            Me.q070723Nota23C16721Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16721Specified() As Boolean
        Get
            Return Me.q070723Nota23C16721FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16721FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1672-2")>  _
    Public Property Q070723Nota23C16722() As Decimal
        Get
            Return Me.q070723Nota23C16722Field
        End Get
        Set
            Me.q070723Nota23C16722Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16722Specified() As Boolean
        Get
            Return Me.q070723Nota23C16722FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16722FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1672-3")>  _
    Public Property Q070723Nota23C16723() As Decimal
        Get
            Return Me.q070723Nota23C16723Field
        End Get
        Set
            Me.q070723Nota23C16723Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A fresh flag value can be set at any time, with no required order relative to the amount
    ''' when reading it back. Order only matters to a concurrent reader that checks the flag and
    ''' then reads the amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16723Specified() As Boolean
        Get
            Return Me.q070723Nota23C16723FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16723FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1672-4")>  _
    Public Property Q070723Nota23C16724() As Decimal
        Get
            Return Me.q070723Nota23C16724Field
        End Get
        Set
            Me.q070723Nota23C16724Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16724Specified() As Boolean
        Get
            Return Me.q070723Nota23C16724FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16724FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1672-5")>  _
    Public Property Q070723Nota23C16725() As Decimal
        Get
            Return Me.q070723Nota23C16725Field
        End Get
        Set
            Me.q070723Nota23C16725Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16725Specified() As Boolean
        Get
            Return Me.q070723Nota23C16725FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16725FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Group 1673 starts. Its five amounts, like all the others, accept any Decimal, including zero
    ''' and negatives, and the file defines no per-item limits.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1673-1")>  _
    Public Property Q070723Nota23C16731() As Decimal
        Get
            Return Me.q070723Nota23C16731Field
        End Get
        Set
            Me.q070723Nota23C16731Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16731Specified() As Boolean
        Get
            Return Me.q070723Nota23C16731FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16731FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1673-2")>  _
    Public Property Q070723Nota23C16732() As Decimal
        Get
            Return Me.q070723Nota23C16732Field
        End Get
        Set
            Me.q070723Nota23C16732Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16732Specified() As Boolean
        Get
            Return Me.q070723Nota23C16732FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16732FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1673-3")>  _
    Public Property Q070723Nota23C16733() As Decimal
        Get
            Return Me.q070723Nota23C16733Field
        End Get
        Set
            Me.q070723Nota23C16733Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16733Specified() As Boolean
        Get
            Return Me.q070723Nota23C16733FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16733FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A value parsed from the document passes straight through this setter to its field. Whatever
    ''' number the XML holds for item 4 of group 1673 is what the getter later returns.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1673-4")>  _
    Public Property Q070723Nota23C16734() As Decimal
        Get
            Return Me.q070723Nota23C16734Field
        End Get
        Set
            Me.q070723Nota23C16734Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16734Specified() As Boolean
        Get
            Return Me.q070723Nota23C16734FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16734FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1673-5")>  _
    Public Property Q070723Nota23C16735() As Decimal
        Get
            Return Me.q070723Nota23C16735Field
        End Get
        Set
            Me.q070723Nota23C16735Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16735Specified() As Boolean
        Get
            Return Me.q070723Nota23C16735FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16735FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Group 1674 starts. The element names differ only in the digits after "C", so a typo there
    ''' would silently map a document value to a different item.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1674-1")>  _
    Public Property Q070723Nota23C16741() As Decimal
        Get
            Return Me.q070723Nota23C16741Field
        End Get
        Set
            Me.q070723Nota23C16741Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16741Specified() As Boolean
        Get
            Return Me.q070723Nota23C16741FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16741FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1674-2")>  _
    Public Property Q070723Nota23C16742() As Decimal
        Get
            Return Me.q070723Nota23C16742Field
        End Get
        Set
            Me.q070723Nota23C16742Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16742Specified() As Boolean
        Get
            Return Me.q070723Nota23C16742FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16742FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1674-3")>  _
    Public Property Q070723Nota23C16743() As Decimal
        Get
            Return Me.q070723Nota23C16743Field
        End Get
        Set
            Me.q070723Nota23C16743Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16743Specified() As Boolean
        Get
            Return Me.q070723Nota23C16743FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16743FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1674-4")>  _
    Public Property Q070723Nota23C16744() As Decimal
        Get
            Return Me.q070723Nota23C16744Field
        End Get
        Set
            Me.q070723Nota23C16744Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Resetting an instance for reuse means setting this flag to False as well. Otherwise a
    ''' previous document's item 4 of group 1674 is written out again with the next output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16744Specified() As Boolean
        Get
            Return Me.q070723Nota23C16744FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16744FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1674-5")>  _
    Public Property Q070723Nota23C16745() As Decimal
        Get
            Return Me.q070723Nota23C16745Field
        End Get
        Set
            Me.q070723Nota23C16745Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16745Specified() As Boolean
        Get
            Return Me.q070723Nota23C16745FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16745FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Group 1675 begins. The same invariant-culture decimal format applies, so values built from
    ''' culture-formatted user input must be parsed to Decimal before being assigned here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1675-1")>  _
    Public Property Q070723Nota23C16751() As Decimal
        Get
            Return Me.q070723Nota23C16751Field
        End Get
        Set
            Me.q070723Nota23C16751Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16751Specified() As Boolean
        Get
            Return Me.q070723Nota23C16751FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16751FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1675-2")>  _
    Public Property Q070723Nota23C16752() As Decimal
        Get
            Return Me.q070723Nota23C16752Field
        End Get
        Set
            Me.q070723Nota23C16752Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16752Specified() As Boolean
        Get
            Return Me.q070723Nota23C16752FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16752FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1675-3")>  _
    Public Property Q070723Nota23C16753() As Decimal
        Get
            Return Me.q070723Nota23C16753Field
        End Get
        Set
            Me.q070723Nota23C16753Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag does not track reads of Q070723Nota23C16753. Reading the amount never changes it,
    ''' and only the serializer or an explicit assignment does.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16753Specified() As Boolean
        Get
            Return Me.q070723Nota23C16753FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16753FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1675-4")>  _
    Public Property Q070723Nota23C16754() As Decimal
        Get
            Return Me.q070723Nota23C16754Field
        End Get
        Set
            Me.q070723Nota23C16754Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16754Specified() As Boolean
        Get
            Return Me.q070723Nota23C16754FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16754FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1675-5")>  _
    Public Property Q070723Nota23C16755() As Decimal
        Get
            Return Me.q070723Nota23C16755Field
        End Get
        Set
            Me.q070723Nota23C16755Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16755Specified() As Boolean
        Get
            Return Me.q070723Nota23C16755FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16755FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Group 1676 starts. It is the last group in the file with all five items, running 16761 to
    ''' 16765.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1676-1")>  _
    Public Property Q070723Nota23C16761() As Decimal
        Get
            Return Me.q070723Nota23C16761Field
        End Get
        Set
            Me.q070723Nota23C16761Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16761Specified() As Boolean
        Get
            Return Me.q070723Nota23C16761FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16761FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1676-2")>  _
    Public Property Q070723Nota23C16762() As Decimal
        Get
            Return Me.q070723Nota23C16762Field
        End Get
        Set
            Me.q070723Nota23C16762Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16762Specified() As Boolean
        Get
            Return Me.q070723Nota23C16762FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16762FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1676-3")>  _
    Public Property Q070723Nota23C16763() As Decimal
        Get
            Return Me.q070723Nota23C16763Field
        End Get
        Set
            Me.q070723Nota23C16763Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16763Specified() As Boolean
        Get
            Return Me.q070723Nota23C16763FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16763FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1676-4")>  _
    Public Property Q070723Nota23C16764() As Decimal
        Get
            Return Me.q070723Nota23C16764Field
        End Get
        Set
            Me.q070723Nota23C16764Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16764Specified() As Boolean
        Get
            Return Me.q070723Nota23C16764FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16764FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Item 5 of group 1676 is the last full-group member. The following pair, item 1 of group
    ''' 1677, is the only property of its group in this type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1676-5")>  _
    Public Property Q070723Nota23C16765() As Decimal
        Get
            Return Me.q070723Nota23C16765Field
        End Get
        Set
            Me.q070723Nota23C16765Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16765Specified() As Boolean
        Get
            Return Me.q070723Nota23C16765FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16765FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Group 1677 has just this one item here, "Q07-0723-Nota23-C1677-1" mapped to
    ''' Q070723Nota23C16771. Its handling is identical to the other 61 amounts.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1677-1")>  _
    Public Property Q070723Nota23C16771() As Decimal
        Get
            Return Me.q070723Nota23C16771Field
        End Get
        Set
            Me.q070723Nota23C16771Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last of the 62 Specified flags. Any code that walks all amounts to test presence, clear
    ''' them, or copy them must include this pair, or group 1677 item 1 will be missed.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16771Specified() As Boolean
        Get
            Return Me.q070723Nota23C16771FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16771FieldSpecified = value
        End Set
    End Property
    
End Class
