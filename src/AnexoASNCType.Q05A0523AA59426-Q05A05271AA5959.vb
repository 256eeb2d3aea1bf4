' Holds a block of form values for XmlSerializer, binding each property to an XML element whose
' hyphenated name comes from its attribute rather than from the property name. Most values are
' Decimal amounts or Boolean indicators, each paired with an XmlIgnore Boolean ending in
' Specified. The serializer writes such a value only when its flag is True, and it raises the flag
' when the element is present on reading. The text properties have no flag and are left out when
' Nothing, and one list property holds rows of AnexoASNCTypeQ05A05242Alinha under a wrapper
' element. Every accessor only reads or writes its own field, so callers must set each value and
' its flag together.
Partial Public Class AnexoASNCType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5942-6")> _
    Public Property Q05A0523AA59426() As Decimal
        Get
            ' Returns the stored amount even when Q05A0523AA59426Specified is False, so this
            ' getter alone cannot tell a real 0 from an unset one; check the flag first. On a new
            ' instance read from a document without a Q05A-0523A-A5942-6 element, this returns 0,
            ' the Decimal default, and the flag is still False.
            Return Me.q05A0523AA59426Field
        End Get
        Set
            ' Storing a value leaves the companion flag alone. Example: assigning 12.5 while
            ' Q05A0523AA59426Specified is False writes no Q05A-0523A-A5942-6 element at all. After
            ' the flag is also set True, the output holds that element with text 12.5. There is no
            ' range check, so negative amounts and any Decimal scale are accepted unchanged.
            Me.q05A0523AA59426Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59426Specified() As Boolean
        Get
            ' XmlSerializer finds this flag through the pattern of member name plus Specified.
            ' XmlIgnore keeps the flag itself out of the XML, so it never appears as an element of
            ' its own.
            Return Me.q05A0523AA59426FieldSpecified
        End Get
        Set
            ' Setting True without ever assigning the amount writes the element with 0, because
            ' the field still holds the Decimal default. Setting False drops the element even when
            ' a non-zero amount is stored; the amount stays in the field but is hidden from the
            ' output.
            Me.q05A0523AA59426FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5942-7")> _
    Public Property Q05A0523AA59427() As Decimal
        Get
            ' The serializer formats this Decimal with invariant culture, so the decimal separator
            ' in Q05A-0523A-A5942-7 is always a period, whatever the culture of the machine that
            ' writes or reads the document.
            Return Me.q05A0523AA59427Field
        End Get
        Set
            ' When a document is read, the parsed amount arrives through this setter, and the
            ' serializer also sets Q05A0523AA59427Specified to True. Both members therefore
            ' reflect the document once Deserialize returns.
            Me.q05A0523AA59427Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59427Specified() As Boolean
        Get
            ' False on a fresh instance, because Boolean fields start as False. Each paired amount
            ' in this class is therefore left out of the output until its flag is raised.
            Return Me.q05A0523AA59427FieldSpecified
        End Get
        Set
            Me.q05A0523AA59427FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5943-1-1")> _
    Public Property Q05A0523AA594311() As Decimal
        Get
            ' The names in this run add another hyphenated segment such as -1-1. Because the
            ' attribute carries the exact text, renaming the property in code leaves the XML
            ' unchanged. Editing the attribute string changes the XML, and documents that use the
            ' old name would no longer bind to this property.
            Return Me.q05A0523AA594311Field
        End Get
        Set
            ' If the Q05A-0523A-A5943-1-1 element holds text that is not a valid xs:decimal,
            ' XmlSerializer.Deserialize throws an InvalidOperationException instead of storing a
            ' value here.
            Me.q05A0523AA594311Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA594311Specified() As Boolean
        Get
            Return Me.q05A0523AA594311FieldSpecified
        End Get
        Set
            ' Keep this flag in step with the amount above. Clearing it is the only way, through
            ' these members, to drop Q05A-0523A-A5943-1-2 from the output once it has been set.
            Me.q05A0523AA594311FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5943-1-2")> _
    Public Property Q05A0523AA594312() As Decimal
        Get
            Return Me.q05A0523AA594312Field
        End Get
        Set
            ' Same pairing as the neighbouring amounts. Assigning 0 and setting the flag True
            ' writes an explicit zero element, which differs in output from leaving the flag
            ' False, where the element is left out.
            Me.q05A0523AA594312Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA594312Specified() As Boolean
        Get
            Return Me.q05A0523AA594312FieldSpecified
        End Get
        Set
            Me.q05A0523AA594312FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5943-2")> _
    Public Property Q05A0523AA59432() As Decimal
        Get
            ' Code that copies values from one instance to another must copy each amount together
            ' with its Specified flag. Copying only Q05A0523AA59432 leaves the target's element
            ' suppressed, because the target's flag is still False.
            Return Me.q05A0523AA59432Field
        End Get
        Set
            Me.q05A0523AA59432Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59432Specified() As Boolean
        Get
            Return Me.q05A0523AA59432FieldSpecified
        End Get
        Set
            ' Raised by the serializer only when Q05A-0523A-A5943-2 is present in the input. A
            ' document that leaves the element out keeps this False on a new instance, and callers
            ' can use that to detect an absent value.
            Me.q05A0523AA59432FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5943-3-1")> _
    Public Property Q05A0523AA594331() As Decimal
        Get
            Return Me.q05A0523AA594331Field
        End Get
        Set
            ' The -3-1 and -3-2 elements are separate members with separate flags. Nothing here
            ' links them, so either one can be written without the other.
            Me.q05A0523AA594331Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA594331Specified() As Boolean
        Get
            Return Me.q05A0523AA594331FieldSpecified
        End Get
        Set
            Me.q05A0523AA594331FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5943-3-2")> _
    Public Property Q05A0523AA594332() As Decimal
        Get
            Return Me.q05A0523AA594332Field
        End Get
        Set
            ' Stores the Q05A-0523A-A5943-3-2 amount as given. No check compares it with the -3-1
            ' value above, so any pair of amounts can be stored and written.
            Me.q05A0523AA594332Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA594332Specified() As Boolean
        Get
            Return Me.q05A0523AA594332FieldSpecified
        End Get
        Set
            Me.q05A0523AA594332FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5943-4")> _
    Public Property Q05A0523AA59434() As Decimal
        Get
            Return Me.q05A0523AA59434Field
        End Get
        Set
            ' The getter and setter of Q05A0523AA59434 touch only their own field. Reading one
            ' amount never changes another, and the order in which a caller assigns these
            ' properties does not matter.
            Me.q05A0523AA59434Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59434Specified() As Boolean
        Get
            Return Me.q05A0523AA59434FieldSpecified
        End Get
        Set
            Me.q05A0523AA59434FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5943-5")> _
    Public Property Q05A0523AA59435() As Decimal
        Get
            Return Me.q05A0523AA59435Field
        End Get
        Set
            ' No rounding happens here. Assigning 10.555 stores and later writes 10.555, so any
            ' rounding to a fixed number of places has to be done by the caller before assigning.
            Me.q05A0523AA59435Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59435Specified() As Boolean
        Get
            Return Me.q05A0523AA59435FieldSpecified
        End Get
        Set
            Me.q05A0523AA59435FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5943-6")> _
    Public Property Q05A0523AA59436() As Decimal
        Get
            Return Me.q05A0523AA59436Field
        End Get
        Set
            ' Like the other amounts, this value is written only while Q05A0523AA59436Specified is
            ' True. Assigning 7 with the flag False leaves Q05A-0523A-A5943-6 out of the output.
            Me.q05A0523AA59436Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59436Specified() As Boolean
        Get
            Return Me.q05A0523AA59436FieldSpecified
        End Get
        Set
            Me.q05A0523AA59436FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5943-7")> _
    Public Property Q05A0523AA59437() As Decimal
        Get
            Return Me.q05A0523AA59437Field
        End Get
        Set
            ' The final element of the A5943 run, -7, follows the same optional pattern. Its flag
            ' starts False, so the element appears only after a caller raises it.
            Me.q05A0523AA59437Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59437Specified() As Boolean
        Get
            Return Me.q05A0523AA59437FieldSpecified
        End Get
        Set
            Me.q05A0523AA59437FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5944-1-1-soma")> _
    Public Property Q05A0523AA594411soma() As Decimal
        Get
            ' The -soma elements are stored exactly like the other amounts. Nothing in this class
            ' computes them from the A5943 values, so whatever the caller assigns, consistent or
            ' not, is what gets written.
            Return Me.q05A0523AA594411somaField
        End Get
        Set
            ' Example: assigning 100 here and leaving Q05A0523AA594411somaSpecified False writes
            ' no Q05A-0523A-A5944-1-1-soma element, yet the getter still returns 100.
            Me.q05A0523AA594411somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA594411somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA594411somaFieldSpecified
        End Get
        Set
            ' Set True by the serializer when Q05A-0523A-A5944-1-1-soma is read. A caller that
            ' fills the amount in code must set this flag itself, or the element is left out when
            ' the object is written.
            Me.q05A0523AA594411somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5944-1-2-soma")> _
    Public Property Q05A0523AA594412soma() As Decimal
        Get
            Return Me.q05A0523AA594412somaField
        End Get
        Set
            Me.q05A0523AA594412somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA594412somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA594412somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA594412somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5944-2-soma")> _
    Public Property Q05A0523AA59442soma() As Decimal
        Get
            Return Me.q05A0523AA59442somaField
        End Get
        Set
            ' The A5944 names keep the -soma suffix at the end of the hyphenated text. Any change
            ' to a suffix in the attribute has to match the documents exactly, because element
            ' names are matched as exact strings, case included.
            Me.q05A0523AA59442somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59442somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA59442somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA59442somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5944-3-1-soma")> _
    Public Property Q05A0523AA594431soma() As Decimal
        Get
            Return Me.q05A0523AA594431somaField
        End Get
        Set
            Me.q05A0523AA594431somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA594431somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA594431somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA594431somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5944-3-2-soma")> _
    Public Property Q05A0523AA594432soma() As Decimal
        Get
            Return Me.q05A0523AA594432somaField
        End Get
        Set
            ' The value is kept at full Decimal precision: 28 to 29 significant digits, with the
            ' scale exactly as assigned.
            Me.q05A0523AA594432somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA594432somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA594432somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA594432somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5944-4-soma")> _
    Public Property Q05A0523AA59444soma() As Decimal
        Get
            Return Me.q05A0523AA59444somaField
        End Get
        Set
            Me.q05A0523AA59444somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59444somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA59444somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA59444somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5944-5-soma")> _
    Public Property Q05A0523AA59445soma() As Decimal
        Get
            Return Me.q05A0523AA59445somaField
        End Get
        Set
            ' Independent of Q05A0523AA59444soma and every other -soma amount. Updating one A5944
            ' value leaves the rest untouched, and each is written only while its own flag is
            ' True.
            Me.q05A0523AA59445somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59445somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA59445somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA59445somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5944-6-soma")> _
    Public Property Q05A0523AA59446soma() As Decimal
        Get
            Return Me.q05A0523AA59446somaField
        End Get
        Set
            Me.q05A0523AA59446somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59446somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA59446somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA59446somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5944-7-soma")> _
    Public Property Q05A0523AA59447soma() As Decimal
        Get
            Return Me.q05A0523AA59447somaField
        End Get
        Set
            ' Last of the A5944 -soma amounts. Its flag works like the others, and a False flag
            ' keeps Q05A-0523A-A5944-7-soma out of the output.
            Me.q05A0523AA59447somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59447somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA59447somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA59447somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5945-1-1")> _
    Public Property Q05A0523AA594511() As Decimal
        Get
            ' The A5945 run repeats the suffix sequence of the A5943 group, -1-1 through -7, and
            ' each element is optional on its own through its flag.
            Return Me.q05A0523AA594511Field
        End Get
        Set
            Me.q05A0523AA594511Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA594511Specified() As Boolean
        Get
            Return Me.q05A0523AA594511FieldSpecified
        End Get
        Set
            Me.q05A0523AA594511FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5945-1-2")> _
    Public Property Q05A0523AA594512() As Decimal
        Get
            Return Me.q05A0523AA594512Field
        End Get
        Set
            ' Assigning here during a read happens only when Q05A-0523A-A5945-1-2 is present.
            ' Otherwise the field keeps whatever it held before Deserialize built the object,
            ' which on a new instance is 0.
            Me.q05A0523AA594512Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA594512Specified() As Boolean
        Get
            Return Me.q05A0523AA594512FieldSpecified
        End Get
        Set
            Me.q05A0523AA594512FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5945-2")> _
    Public Property Q05A0523AA59452() As Decimal
        Get
            Return Me.q05A0523AA59452Field
        End Get
        Set
            Me.q05A0523AA59452Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59452Specified() As Boolean
        Get
            Return Me.q05A0523AA59452FieldSpecified
        End Get
        Set
            Me.q05A0523AA59452FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5945-3-1")> _
    Public Property Q05A0523AA594531() As Decimal
        Get
            Return Me.q05A0523AA594531Field
        End Get
        Set
            ' An amount in the -3-1 position, handled like the rest. The stored Decimal goes out
            ' unchanged as the element text.
            Me.q05A0523AA594531Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA594531Specified() As Boolean
        Get
            Return Me.q05A0523AA594531FieldSpecified
        End Get
        Set
            Me.q05A0523AA594531FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5945-3-2")> _
    Public Property Q05A0523AA594532() As Decimal
        Get
            Return Me.q05A0523AA594532Field
        End Get
        Set
            Me.q05A0523AA594532Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA594532Specified() As Boolean
        Get
            Return Me.q05A0523AA594532FieldSpecified
        End Get
        Set
            Me.q05A0523AA594532FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5945-4")> _
    Public Property Q05A0523AA59454() As Decimal
        Get
            Return Me.q05A0523AA59454Field
        End Get
        Set
            ' Setting Q05A0523AA59454 twice simply replaces the value; nothing is added up. The
            ' last assignment before serializing is what appears in Q05A-0523A-A5945-4.
            Me.q05A0523AA59454Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59454Specified() As Boolean
        Get
            Return Me.q05A0523AA59454FieldSpecified
        End Get
        Set
            Me.q05A0523AA59454FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5945-5")> _
    Public Property Q05A0523AA59455() As Decimal
        Get
            Return Me.q05A0523AA59455Field
        End Get
        Set
            Me.q05A0523AA59455Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59455Specified() As Boolean
        Get
            Return Me.q05A0523AA59455FieldSpecified
        End Get
        Set
            Me.q05A0523AA59455FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5945-6")> _
    Public Property Q05A0523AA59456() As Decimal
        Get
            Return Me.q05A0523AA59456Field
        End Get
        Set
            Me.q05A0523AA59456Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59456Specified() As Boolean
        Get
            Return Me.q05A0523AA59456FieldSpecified
        End Get
        Set
            Me.q05A0523AA59456FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5945-7")> _
    Public Property Q05A0523AA59457() As Decimal
        Get
            Return Me.q05A0523AA59457Field
        End Get
        Set
            Me.q05A0523AA59457Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59457Specified() As Boolean
        Get
            Return Me.q05A0523AA59457FieldSpecified
        End Get
        Set
            Me.q05A0523AA59457FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5946-1-1")> _
    Public Property Q05A0523AA594611() As Decimal
        Get
            ' The A5946 run again uses the -1-1 through -7 sequence. Its members share no state
            ' with the A5945 members of the same position, so each value and flag is set
            ' separately.
            Return Me.q05A0523AA594611Field
        End Get
        Set
            Me.q05A0523AA594611Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA594611Specified() As Boolean
        Get
            Return Me.q05A0523AA594611FieldSpecified
        End Get
        Set
            Me.q05A0523AA594611FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5946-1-2")> _
    Public Property Q05A0523AA594612() As Decimal
        Get
            Return Me.q05A0523AA594612Field
        End Get
        Set
            Me.q05A0523AA594612Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA594612Specified() As Boolean
        Get
            Return Me.q05A0523AA594612FieldSpecified
        End Get
        Set
            Me.q05A0523AA594612FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5946-2")> _
    Public Property Q05A0523AA59462() As Decimal
        Get
            Return Me.q05A0523AA59462Field
        End Get
        Set
            ' Returns or stores the Q05A-0523A-A5946-2 amount as is. Decimal values are copied on
            ' assignment, so later changes to the source variable do not affect the stored amount.
            Me.q05A0523AA59462Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59462Specified() As Boolean
        Get
            Return Me.q05A0523AA59462FieldSpecified
        End Get
        Set
            Me.q05A0523AA59462FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5946-3-1")> _
    Public Property Q05A0523AA594631() As Decimal
        Get
            Return Me.q05A0523AA594631Field
        End Get
        Set
            Me.q05A0523AA594631Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA594631Specified() As Boolean
        Get
            Return Me.q05A0523AA594631FieldSpecified
        End Get
        Set
            Me.q05A0523AA594631FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5946-3-2")> _
    Public Property Q05A0523AA594632() As Decimal
        Get
            Return Me.q05A0523AA594632Field
        End Get
        Set
            Me.q05A0523AA594632Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA594632Specified() As Boolean
        Get
            Return Me.q05A0523AA594632FieldSpecified
        End Get
        Set
            Me.q05A0523AA594632FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5946-4")> _
    Public Property Q05A0523AA59464() As Decimal
        Get
            Return Me.q05A0523AA59464Field
        End Get
        Set
            Me.q05A0523AA59464Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59464Specified() As Boolean
        Get
            Return Me.q05A0523AA59464FieldSpecified
        End Get
        Set
            Me.q05A0523AA59464FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5946-5")> _
    Public Property Q05A0523AA59465() As Decimal
        Get
            Return Me.q05A0523AA59465Field
        End Get
        Set
            ' The flag below decides output for this amount. A True flag with 0 writes 0, and a
            ' False flag with any amount writes nothing.
            Me.q05A0523AA59465Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59465Specified() As Boolean
        Get
            Return Me.q05A0523AA59465FieldSpecified
        End Get
        Set
            Me.q05A0523AA59465FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5946-6")> _
    Public Property Q05A0523AA59466() As Decimal
        Get
            Return Me.q05A0523AA59466Field
        End Get
        Set
            Me.q05A0523AA59466Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59466Specified() As Boolean
        Get
            Return Me.q05A0523AA59466FieldSpecified
        End Get
        Set
            Me.q05A0523AA59466FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5946-7")> _
    Public Property Q05A0523AA59467() As Decimal
        Get
            Return Me.q05A0523AA59467Field
        End Get
        Set
            Me.q05A0523AA59467Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59467Specified() As Boolean
        Get
            Return Me.q05A0523AA59467FieldSpecified
        End Get
        Set
            Me.q05A0523AA59467FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5947-1-1-soma")> _
    Public Property Q05A0523AA594711soma() As Decimal
        Get
            ' The A5947 -soma amounts, like those in A5944, are plain stored values. Nothing in
            ' this class adds up the A5946 amounts into them.
            Return Me.q05A0523AA594711somaField
        End Get
        Set
            Me.q05A0523AA594711somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA594711somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA594711somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA594711somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5947-1-2-soma")> _
    Public Property Q05A0523AA594712soma() As Decimal
        Get
            Return Me.q05A0523AA594712somaField
        End Get
        Set
            Me.q05A0523AA594712somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA594712somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA594712somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA594712somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5947-2-soma")> _
    Public Property Q05A0523AA59472soma() As Decimal
        Get
            Return Me.q05A0523AA59472somaField
        End Get
        Set
            ' On reading, a present Q05A-0523A-A5947-2-soma element both stores its amount here
            ' and raises Q05A0523AA59472somaSpecified. An absent element changes neither.
            Me.q05A0523AA59472somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59472somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA59472somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA59472somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5947-3-1-soma")> _
    Public Property Q05A0523AA594731soma() As Decimal
        Get
            Return Me.q05A0523AA594731somaField
        End Get
        Set
            Me.q05A0523AA594731somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA594731somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA594731somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA594731somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5947-3-2-soma")> _
    Public Property Q05A0523AA594732soma() As Decimal
        Get
            Return Me.q05A0523AA594732somaField
        End Get
        Set
            Me.q05A0523AA594732somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA594732somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA594732somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA594732somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5947-4-soma")> _
    Public Property Q05A0523AA59474soma() As Decimal
        Get
            Return Me.q05A0523AA59474somaField
        End Get
        Set
            ' Like every -soma member, this holds only what was last assigned or read; the getter
            ' performs no calculation.
            Me.q05A0523AA59474somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59474somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA59474somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA59474somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5947-5-soma")> _
    Public Property Q05A0523AA59475soma() As Decimal
        Get
            Return Me.q05A0523AA59475somaField
        End Get
        Set
            Me.q05A0523AA59475somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59475somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA59475somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA59475somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5947-6-soma")> _
    Public Property Q05A0523AA59476soma() As Decimal
        Get
            Return Me.q05A0523AA59476somaField
        End Get
        Set
            Me.q05A0523AA59476somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59476somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA59476somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA59476somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5947-7-soma")> _
    Public Property Q05A0523AA59477soma() As Decimal
        Get
            Return Me.q05A0523AA59477somaField
        End Get
        Set
            ' Last amount of the Q05A-0523A block; its flag governs output the same way as the
            ' others.
            Me.q05A0523AA59477somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59477somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA59477somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA59477somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-divulgacao")> _
    Public Property Q05A0523Adivulgacao() As String
        Get
            ' Unlike the amounts, this text has no Specified partner. XmlSerializer leaves out
            ' Q05A-0523A-divulgacao when the field is Nothing and writes an empty element when it
            ' is an empty string, so Nothing and an empty string give different XML.
            Return Me.q05A0523AdivulgacaoField
        End Get
        Set
            ' On reading, an empty Q05A-0523A-divulgacao element sets this to an empty string
            ' rather than Nothing. When the element is absent the setter is not called at all.
            Me.q05A0523AdivulgacaoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0524A-indicador")> _
    Public Property Q05A0524Aindicador() As Boolean
        Get
            ' The indicator is written as xs:boolean text, true or false; on reading, the
            ' serializer also accepts 1 and 0. A False indicator and an unset one can be told
            ' apart only through Q05A0524AindicadorSpecified.
            Return Me.q05A0524AindicadorField
        End Get
        Set
            ' Assigning False while the flag is True writes an explicit false element. Leaving the
            ' flag False instead leaves the element out, and readers of the XML see these two
            ' cases differently.
            Me.q05A0524AindicadorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0524AindicadorSpecified() As Boolean
        Get
            Return Me.q05A0524AindicadorFieldSpecified
        End Get
        Set
            ' Raised by the serializer when Q05A-0524A-indicador is read, so after reading, True
            ' here with a False indicator means the document stated false explicitly.
            Me.q05A0524AindicadorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05241A-A5948")> _
    Public Property Q05A05241AA5948() As Decimal
        Get
            ' These amounts use the 05241A prefix instead of 0524A. Element names are matched as
            ' exact strings, so the prefix in each attribute must agree with the documents being
            ' read or written.
            Return Me.q05A05241AA5948Field
        End Get
        Set
            Me.q05A05241AA5948Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05241AA5948Specified() As Boolean
        Get
            Return Me.q05A05241AA5948FieldSpecified
        End Get
        Set
            Me.q05A05241AA5948FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05241A-A5949")> _
    Public Property Q05A05241AA5949() As Decimal
        Get
            Return Me.q05A05241AA5949Field
        End Get
        Set
            ' Optional through its flag like the other amounts. Nothing here ties it to
            ' Q05A0524Aindicador, so it is stored and written whether that indicator is True or
            ' False.
            Me.q05A05241AA5949Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05241AA5949Specified() As Boolean
        Get
            Return Me.q05A05241AA5949FieldSpecified
        End Get
        Set
            Me.q05A05241AA5949FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05241A-A5950")> _
    Public Property Q05A05241AA5950() As Decimal
        Get
            Return Me.q05A05241AA5950Field
        End Get
        Set
            ' Stores the Q05A-05241A-A5950 amount; the flag below decides whether it appears in
            ' the output.
            Me.q05A05241AA5950Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05241AA5950Specified() As Boolean
        Get
            Return Me.q05A05241AA5950FieldSpecified
        End Get
        Set
            Me.q05A05241AA5950FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("Q05A-05242A-lista"), _
     System.Xml.Serialization.XmlArrayItemAttribute("Q05A-05242A-linha", IsNullable:=False)> _
    Public Property Q05A05242Alista() As AnexoASNCTypeQ05A05242Alinha()
        Get
            ' Returns the array itself, not a copy, so changing an entry through the returned
            ' reference changes this object's data. When the field is Nothing, the
            ' Q05A-05242A-lista wrapper is left out of the output; an empty array writes the
            ' wrapper with no Q05A-05242A-linha children.
            Return Me.q05A05242AlistaField
        End Get
        Set
            ' Each entry is written as one Q05A-05242A-linha element, in array order, and
            ' IsNullable False means no xsi:nil marker is written for an entry. To add a row,
            ' assign a new, longer array, because an array cannot grow in place.
            Me.q05A05242AlistaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0524A-divulgacao")> _
    Public Property Q05A0524Adivulgacao() As String
        Get
            ' Another text value without a flag. Nothing here leaves Q05A-0524A-divulgacao out,
            ' while an empty string writes an empty element.
            Return Me.q05A0524AdivulgacaoField
        End Get
        Set
            Me.q05A0524AdivulgacaoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0525A-indicador")> _
    Public Property Q05A0525Aindicador() As Boolean
        Get
            ' Same pairing as the Q05A-0524A indicator: the Boolean value and
            ' Q05A0525AindicadorSpecified must be set together for the element to appear.
            Return Me.q05A0525AindicadorField
        End Get
        Set
            Me.q05A0525AindicadorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0525AindicadorSpecified() As Boolean
        Get
            Return Me.q05A0525AindicadorFieldSpecified
        End Get
        Set
            Me.q05A0525AindicadorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0525A-divulgacao")> _
    Public Property Q05A0525Adivulgacao() As String
        Get
            Return Me.q05A0525AdivulgacaoField
        End Get
        Set
            ' Stored as given, without trimming or length checks; the serializer escapes
            ' characters such as ampersand and less-than when it writes the element text.
            Me.q05A0525AdivulgacaoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0526A-indicador")> _
    Public Property Q05A0526Aindicador() As Boolean
        Get
            ' The Q05A-0526A indicator is independent of the amounts that follow it. Setting it to
            ' False does not clear or hide A5953 through A5958, which keep their own flags.
            Return Me.q05A0526AindicadorField
        End Get
        Set
            Me.q05A0526AindicadorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0526AindicadorSpecified() As Boolean
        Get
            Return Me.q05A0526AindicadorFieldSpecified
        End Get
        Set
            Me.q05A0526AindicadorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0526A-A5953")> _
    Public Property Q05A0526AA5953() As Decimal
        Get
            Return Me.q05A0526AA5953Field
        End Get
        Set
            ' Example: assigning 250.75 and setting Q05A0526AA5953Specified True writes
            ' Q05A-0526A-A5953 with text 250.75, using a period as separator under invariant
            ' formatting.
            Me.q05A0526AA5953Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0526AA5953Specified() As Boolean
        Get
            Return Me.q05A0526AA5953FieldSpecified
        End Get
        Set
            Me.q05A0526AA5953FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0526A-A5954")> _
    Public Property Q05A0526AA5954() As Decimal
        Get
            Return Me.q05A0526AA5954Field
        End Get
        Set
            ' Assigned by the serializer when Q05A-0526A-A5954 is read. Invalid number text in
            ' that element makes the whole Deserialize call throw, so no partly read object is
            ' returned.
            Me.q05A0526AA5954Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0526AA5954Specified() As Boolean
        Get
            Return Me.q05A0526AA5954FieldSpecified
        End Get
        Set
            Me.q05A0526AA5954FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0526A-A5955")> _
    Public Property Q05A0526AA5955() As Decimal
        Get
            Return Me.q05A0526AA5955Field
        End Get
        Set
            ' Plain amount storage for Q05A-0526A-A5955; its flag below controls whether it is
            ' written.
            Me.q05A0526AA5955Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0526AA5955Specified() As Boolean
        Get
            Return Me.q05A0526AA5955FieldSpecified
        End Get
        Set
            Me.q05A0526AA5955FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0526A-A5956-soma")> _
    Public Property Q05A0526AA5956soma() As Decimal
        Get
            ' Stored like every other amount. This class does not derive it from A5953, A5954 or
            ' A5955, so keeping it consistent with them is up to the caller.
            Return Me.q05A0526AA5956somaField
        End Get
        Set
            Me.q05A0526AA5956somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0526AA5956somaSpecified() As Boolean
        Get
            Return Me.q05A0526AA5956somaFieldSpecified
        End Get
        Set
            Me.q05A0526AA5956somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0526A-A5957")> _
    Public Property Q05A0526AA5957() As Decimal
        Get
            Return Me.q05A0526AA5957Field
        End Get
        Set
            ' Optional through Q05A0526AA5957Specified. Its value is unrelated to the -soma
            ' members on either side unless the caller makes it so.
            Me.q05A0526AA5957Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0526AA5957Specified() As Boolean
        Get
            Return Me.q05A0526AA5957FieldSpecified
        End Get
        Set
            Me.q05A0526AA5957FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0526A-A5958-soma")> _
    Public Property Q05A0526AA5958soma() As Decimal
        Get
            Return Me.q05A0526AA5958somaField
        End Get
        Set
            ' Another -soma amount filled only by assignment or by reading. Its flag below must be
            ' True for Q05A-0526A-A5958-soma to be written.
            Me.q05A0526AA5958somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0526AA5958somaSpecified() As Boolean
        Get
            Return Me.q05A0526AA5958somaFieldSpecified
        End Get
        Set
            Me.q05A0526AA5958somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0526A-divulgacao")> _
    Public Property Q05A0526Adivulgacao() As String
        Get
            Return Me.q05A0526AdivulgacaoField
        End Get
        Set
            ' Text for Q05A-0526A-divulgacao. Nothing means the element is left out; any string,
            ' including an empty one, is written.
            Me.q05A0526AdivulgacaoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0527A-indicador")> _
    Public Property Q05A0527Aindicador() As Boolean
        Get
            Return Me.q05A0527AindicadorField
        End Get
        Set
            ' Q05A-0527A indicator with the usual flag pairing. Setting it does not affect the
            ' Q05A-05271A amount that follows.
            Me.q05A0527AindicadorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0527AindicadorSpecified() As Boolean
        Get
            Return Me.q05A0527AindicadorFieldSpecified
        End Get
        Set
            ' Kept in step by the serializer on reading. Callers that build the object in code
            ' raise it themselves when the Q05A-0527A indicator must appear.
            Me.q05A0527AindicadorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05271A-A5959")> _
    Public Property Q05A05271AA5959() As Decimal
        Get
            ' Returns the Q05A-05271A-A5959 amount unchanged; before any assignment this is 0, the
            ' Decimal default.
            Return Me.q05A05271AA5959Field
        End Get
        Set
            ' Receives the parsed amount when Q05A-05271A-A5959 is present on reading. Text that
            ' does not parse as xs:decimal makes Deserialize throw instead of storing a value.
            Me.q05A05271AA5959Field = value
        End Set
    End Property
    
End Class
