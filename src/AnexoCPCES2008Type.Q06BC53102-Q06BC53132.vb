' Holds decimal and short values of the AnexoCPCES2008Type document as public properties that
' XmlSerializer maps to hyphenated XML element names. Each property reads or writes a private
' field of the partial class. Each value property shown is paired with a Boolean Specified
' property marked XmlIgnore. The serializer reads that flag to decide whether to write the
' element, and sets it to True when it reads the element from input. Setting a value does not
' touch its flag, so a caller must set both for the value to reach the output. Elements run in
' groups C5310 to C5313, and each of C5311, C5312 and C5313 opens with three Short items numbered
' 1-1 to 1-3, followed by Decimal items.
Partial Public Class AnexoCPCES2008Type

    ''' <summary>
    ''' This flag pairs with the Q06BC53102 value. XmlSerializer leaves that element out of the
    ''' output while the flag is False, and sets the flag to True when the element appears in input.
    ''' XmlIgnore keeps the flag itself from becoming an element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53102Specified() As Boolean
        Get
            ' The getter returns the stored flag as is. It is not worked out from the value, so a
            ' value of 0 with the flag True still writes an element.
            Return Me.q06BC53102FieldSpecified
        End Get
        Set
            ' Only the caller or deserialization changes this flag. Clearing it drops the element
            ' from the next write, but the value stays in memory, so there is no need to zero the
            ' value to remove the element.
            Me.q06BC53102FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' The XML element name comes from this attribute string, not from the property name. Renaming
    ''' the property leaves the document format as it is, while editing the string changes what is
    ''' written and stops existing documents from reading into this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5310-3")> _
    Public Property Q06BC53103() As Decimal
        Get
            ' A Decimal reads as 0 when its element is absent, so read it together with
            ' Q06BC53103Specified to tell the two cases apart. No element gives 0 and False, while
            ' an element containing 0 gives 0 and True.
            Return Me.q06BC53103Field
        End Get
        Set
            ' Assigning here does not set Q06BC53103Specified. If a caller stores 125.40 but
            ' leaves the flag False, the output has no Q06B-C5310-3 element, and the number is
            ' gone after a write and read round trip.
            Me.q06BC53103Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53103Specified() As Boolean
        Get
            ' Copying an item between two instances means copying this flag as well as the value.
            ' Copying only Q06BC53103 leaves the target's flag at whatever it held before.
            Return Me.q06BC53103FieldSpecified
        End Get
        Set
            Me.q06BC53103FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer formats Decimal values through XmlConvert, which uses the invariant culture
    ''' and keeps the value's scale. So 1250.50 is written as 1250.50, with a point and the trailing
    ''' zero, whatever the machine's regional settings.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5310-4")> _
    Public Property Q06BC53104() As Decimal
        Get
            Return Me.q06BC53104Field
        End Get
        Set
            ' The setter checks neither range nor sign. Negative numbers and values with many
            ' decimal places are stored and later written unchanged, so any limits on this item
            ' have to be enforced before assignment.
            Me.q06BC53104Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53104Specified() As Boolean
        Get
            ' The flag only governs the XML output. Other code that reads Q06BC53104 directly gets
            ' the stored number whether or not the flag is set.
            Return Me.q06BC53104FieldSpecified
        End Get
        Set
            Me.q06BC53104FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' On input, text that is not a valid xs:decimal makes Deserialize throw an
    ''' InvalidOperationException instead of leaving the value at 0. For example, a comma decimal
    ''' separator such as 1.250,50 fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5310-5")> _
    Public Property Q06BC53105() As Decimal
        Get
            Return Me.q06BC53105Field
        End Get
        Set
            Me.q06BC53105Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53105Specified() As Boolean
        Get
            Return Me.q06BC53105FieldSpecified
        End Get
        Set
            Me.q06BC53105FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' None of these attributes carries an Order argument. Element order on output therefore
    ''' follows the member order the serializer gets by reflection, so moving a property within the
    ''' class can move its element in the written document.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5310-6")> _
    Public Property Q06BC53106() As Decimal
        Get
            Return Me.q06BC53106Field
        End Get
        Set
            Me.q06BC53106Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53106Specified() As Boolean
        Get
            Return Me.q06BC53106FieldSpecified
        End Get
        Set
            Me.q06BC53106FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter does no rounding or conversion. It returns exactly the Decimal last stored, scale
    ''' included, so 7.10 and 7.1 compare equal in code but serialize as 7.10 and 7.1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5310-7")> _
    Public Property Q06BC53107() As Decimal
        Get
            Return Me.q06BC53107Field
        End Get
        Set
            Me.q06BC53107Field = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Flag and value are independent fields, so setting the flag True before any value has been
    ''' assigned writes the value's default, producing an element with 0 for Q06B-C5310-7.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53107Specified() As Boolean
        Get
            Return Me.q06BC53107FieldSpecified
        End Get
        Set
            Me.q06BC53107FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Any Decimal is accepted here, including very large magnitudes, and it is written with as
    ''' many digits as the value holds. A receiver with a narrower numeric type may reject what this
    ''' class produces without complaint.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5310-8")> _
    Public Property Q06BC53108() As Decimal
        Get
            Return Me.q06BC53108Field
        End Get
        Set
            Me.q06BC53108Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53108Specified() As Boolean
        Get
            Return Me.q06BC53108FieldSpecified
        End Get
        Set
            Me.q06BC53108FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' For items 3 to 9 the element name follows from the property name. Q06BC53109 drops the
    ''' hyphens of Q06B-C5310-9, so 5310 and 9 run together in the name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5310-9")> _
    Public Property Q06BC53109() As Decimal
        Get
            Return Me.q06BC53109Field
        End Get
        Set
            Me.q06BC53109Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53109Specified() As Boolean
        Get
            Return Me.q06BC53109FieldSpecified
        End Get
        Set
            Me.q06BC53109FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' From item 10 on, the digits of the group and the item number merge without a separator in
    ''' the name. The attribute keeps them apart, so Q06BC531010 writes Q06B-C5310-10.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5310-10")> _
    Public Property Q06BC531010() As Decimal
        Get
            Return Me.q06BC531010Field
        End Get
        Set
            Me.q06BC531010Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531010Specified() As Boolean
        Get
            Return Me.q06BC531010FieldSpecified
        End Get
        Set
            Me.q06BC531010FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' This property writes Q06B-C5310-11, yet its name ends in 111 where Q06BC531010 and
    ''' Q06BC531014 end in the bare item number. The element name cannot be derived from the
    ''' property name by a rule, so any code that maps names must use the attribute string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5310-11")> _
    Public Property Q06BC5310111() As Decimal
        Get
            Return Me.q06BC5310111Field
        End Get
        Set
            Me.q06BC5310111Field = Value
        End Set
    End Property
    
    ''' <summary>
    ''' This flag follows the same naming as its value, Q06BC5310111 plus Specified. The serializer
    ''' pairs a flag with a member by that exact name, so both names must change together or the
    ''' flag stops being consulted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5310111Specified() As Boolean
        Get
            Return Me.q06BC5310111FieldSpecified
        End Get
        Set
            Me.q06BC5310111FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' As with item 11, the property name carries an extra 1 after the item number (121 for item
    ''' 12). The element written is still Q06B-C5310-12.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5310-12")> _
    Public Property Q06BC5310121() As Decimal
        Get
            Return Me.q06BC5310121Field
        End Get
        Set
            Me.q06BC5310121Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5310121Specified() As Boolean
        Get
            Return Me.q06BC5310121FieldSpecified
        End Get
        Set
            Me.q06BC5310121FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Item 13 also uses the extended name, Q06BC5310131, while writing Q06B-C5310-13. Items 11 to
    ''' 13 are the only ones in this group named this way.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5310-13")> _
    Public Property Q06BC5310131() As Decimal
        Get
            Return Me.q06BC5310131Field
        End Get
        Set
            Me.q06BC5310131Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5310131Specified() As Boolean
        Get
            Return Me.q06BC5310131FieldSpecified
        End Get
        Set
            Me.q06BC5310131FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' The plain pattern resumes here: Q06BC531014 writes Q06B-C5310-14, and items 15 to 22 follow
    ''' it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5310-14")> _
    Public Property Q06BC531014() As Decimal
        Get
            Return Me.q06BC531014Field
        End Get
        Set
            Me.q06BC531014Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531014Specified() As Boolean
        Get
            Return Me.q06BC531014FieldSpecified
        End Get
        Set
            Me.q06BC531014FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5310-15")> _
    Public Property Q06BC531015() As Decimal
        Get
            Return Me.q06BC531015Field
        End Get
        Set
            Me.q06BC531015Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531015Specified() As Boolean
        Get
            Return Me.q06BC531015FieldSpecified
        End Get
        Set
            Me.q06BC531015FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5310-16")> _
    Public Property Q06BC531016() As Decimal
        Get
            Return Me.q06BC531016Field
        End Get
        Set
            Me.q06BC531016Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531016Specified() As Boolean
        Get
            Return Me.q06BC531016FieldSpecified
        End Get
        Set
            Me.q06BC531016FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Each item is read and written alone. No property here derives its value from another or
    ''' checks one against another, so totals or cross-checks between items of the group are the
    ''' caller's job.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5310-17")> _
    Public Property Q06BC531017() As Decimal
        Get
            Return Me.q06BC531017Field
        End Get
        Set
            Me.q06BC531017Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531017Specified() As Boolean
        Get
            Return Me.q06BC531017FieldSpecified
        End Get
        Set
            Me.q06BC531017FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5310-18")> _
    Public Property Q06BC531018() As Decimal
        Get
            Return Me.q06BC531018Field
        End Get
        Set
            Me.q06BC531018Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531018Specified() As Boolean
        Get
            Return Me.q06BC531018FieldSpecified
        End Get
        Set
            Me.q06BC531018FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5310-19")> _
    Public Property Q06BC531019() As Decimal
        Get
            Return Me.q06BC531019Field
        End Get
        Set
            Me.q06BC531019Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531019Specified() As Boolean
        Get
            Return Me.q06BC531019FieldSpecified
        End Get
        Set
            Me.q06BC531019FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' The values of C5310 items 20 to 22 are kept as given, in the same way as the earlier items.
    ''' Reading a document that lacks them leaves each at 0 with its flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5310-20")> _
    Public Property Q06BC531020() As Decimal
        Get
            Return Me.q06BC531020Field
        End Get
        Set
            Me.q06BC531020Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531020Specified() As Boolean
        Get
            Return Me.q06BC531020FieldSpecified
        End Get
        Set
            Me.q06BC531020FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5310-21")> _
    Public Property Q06BC531021() As Decimal
        Get
            Return Me.q06BC531021Field
        End Get
        Set
            Me.q06BC531021Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531021Specified() As Boolean
        Get
            Return Me.q06BC531021FieldSpecified
        End Get
        Set
            Me.q06BC531021FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06B-C5310-22 is the last element of the C5310 group. The next property starts C5311 with a
    ''' different numeric type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5310-22")> _
    Public Property Q06BC531022() As Decimal
        Get
            Return Me.q06BC531022Field
        End Get
        Set
            Me.q06BC531022Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531022Specified() As Boolean
        Get
            Return Me.q06BC531022FieldSpecified
        End Get
        Set
            Me.q06BC531022FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the first Short item. XmlSerializer treats it as xs:short, so input outside -32768
    ''' to 32767, such as 40000, or a fractional value such as 1.5, makes deserialization fail
    ''' rather than truncate.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5311-1-1")> _
    Public Property Q06BC531111() As Short
        Get
            Return Me.q06BC531111Field
        End Get
        Set
            ' Assigning a wider number here needs a narrowing conversion. Visual Basic's
            ' conversion throws OverflowException for a value such as 70000 rather than wrapping
            ' it, and with Option Strict On the conversion must be written out.
            Me.q06BC531111Field = Value
        End Set
    End Property
    
    ''' <summary>
    ''' The Short items use the same flag rule as the Decimal ones. An unset flag keeps
    ''' Q06B-C5311-1-1 out of the output even when the value is nonzero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531111Specified() As Boolean
        Get
            Return Me.q06BC531111FieldSpecified
        End Get
        Set
            Me.q06BC531111FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' The element names of the Short items have two numeric parts after the group, 1-1 to 1-3,
    ''' which the property name joins into 111 to 113.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5311-1-2")> _
    Public Property Q06BC531112() As Short
        Get
            Return Me.q06BC531112Field
        End Get
        Set
            Me.q06BC531112Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531112Specified() As Boolean
        Get
            Return Me.q06BC531112FieldSpecified
        End Get
        Set
            Me.q06BC531112FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5311-1-3")> _
    Public Property Q06BC531113() As Short
        Get
            Return Me.q06BC531113Field
        End Get
        Set
            Me.q06BC531113Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531113Specified() As Boolean
        Get
            Return Me.q06BC531113FieldSpecified
        End Get
        Set
            Me.q06BC531113FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' After the three Short items, the group goes on with Decimal item -2. Moving a number between
    ''' a 1-n property and a Decimal property needs a type conversion, and a Decimal with a fraction
    ''' cannot be stored in a Short without rounding.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5311-2")> _
    Public Property Q06BC53112() As Decimal
        Get
            Return Me.q06BC53112Field
        End Get
        Set
            Me.q06BC53112Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53112Specified() As Boolean
        Get
            Return Me.q06BC53112FieldSpecified
        End Get
        Set
            Me.q06BC53112FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06B-C5311-3 onward mirror items 3 to 22 of the C5310 group one for one, with the same types
    ''' and name layout. Changes to one group's structure usually need matching changes here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5311-3")> _
    Public Property Q06BC53113() As Decimal
        Get
            Return Me.q06BC53113Field
        End Get
        Set
            Me.q06BC53113Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53113Specified() As Boolean
        Get
            Return Me.q06BC53113FieldSpecified
        End Get
        Set
            Me.q06BC53113FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5311-4")> _
    Public Property Q06BC53114() As Decimal
        Get
            Return Me.q06BC53114Field
        End Get
        Set
            Me.q06BC53114Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53114Specified() As Boolean
        Get
            Return Me.q06BC53114FieldSpecified
        End Get
        Set
            Me.q06BC53114FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Each value and its flag can be set in either order, but both must be set before
    ''' serialization for the element to appear in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5311-5")> _
    Public Property Q06BC53115() As Decimal
        Get
            Return Me.q06BC53115Field
        End Get
        Set
            Me.q06BC53115Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53115Specified() As Boolean
        Get
            Return Me.q06BC53115FieldSpecified
        End Get
        Set
            Me.q06BC53115FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5311-6")> _
    Public Property Q06BC53116() As Decimal
        Get
            Return Me.q06BC53116Field
        End Get
        Set
            Me.q06BC53116Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53116Specified() As Boolean
        Get
            Return Me.q06BC53116FieldSpecified
        End Get
        Set
            Me.q06BC53116FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5311-7")> _
    Public Property Q06BC53117() As Decimal
        Get
            Return Me.q06BC53117Field
        End Get
        Set
            Me.q06BC53117Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53117Specified() As Boolean
        Get
            Return Me.q06BC53117FieldSpecified
        End Get
        Set
            Me.q06BC53117FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5311-8")> _
    Public Property Q06BC53118() As Decimal
        Get
            Return Me.q06BC53118Field
        End Get
        Set
            Me.q06BC53118Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53118Specified() As Boolean
        Get
            Return Me.q06BC53118FieldSpecified
        End Get
        Set
            Me.q06BC53118FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06BC53119 writes Q06B-C5311-9, the last item whose property name is just the group digits
    ''' followed by a single item digit.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5311-9")> _
    Public Property Q06BC53119() As Decimal
        Get
            Return Me.q06BC53119Field
        End Get
        Set
            Me.q06BC53119Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53119Specified() As Boolean
        Get
            Return Me.q06BC53119FieldSpecified
        End Get
        Set
            Me.q06BC53119FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5311-10")> _
    Public Property Q06BC531110() As Decimal
        Get
            Return Me.q06BC531110Field
        End Get
        Set
            Me.q06BC531110Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531110Specified() As Boolean
        Get
            Return Me.q06BC531110FieldSpecified
        End Get
        Set
            Me.q06BC531110FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Like the C5310 group, items 11 to 13 of C5311 take the longer names Q06BC5311111,
    ''' Q06BC5311121 and Q06BC5311131. The written element is still Q06B-C5311-11.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5311-11")> _
    Public Property Q06BC5311111() As Decimal
        Get
            Return Me.q06BC5311111Field
        End Get
        Set
            Me.q06BC5311111Field = Value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer finds this flag by the name of the value property plus Specified, so the
    ''' extended spelling Q06BC5311111Specified is required here.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5311111Specified() As Boolean
        Get
            Return Me.q06BC5311111FieldSpecified
        End Get
        Set
            Me.q06BC5311111FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06BC5311121 writes Q06B-C5311-12, not an element ending in 121.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5311-12")> _
    Public Property Q06BC5311121() As Decimal
        Get
            Return Me.q06BC5311121Field
        End Get
        Set
            Me.q06BC5311121Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5311121Specified() As Boolean
        Get
            Return Me.q06BC5311121FieldSpecified
        End Get
        Set
            Me.q06BC5311121FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06BC5311131 writes Q06B-C5311-13.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5311-13")> _
    Public Property Q06BC5311131() As Decimal
        Get
            Return Me.q06BC5311131Field
        End Get
        Set
            Me.q06BC5311131Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5311131Specified() As Boolean
        Get
            Return Me.q06BC5311131FieldSpecified
        End Get
        Set
            Me.q06BC5311131FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' From item 14 the names are plain again, and Q06BC531114 writes Q06B-C5311-14.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5311-14")> _
    Public Property Q06BC531114() As Decimal
        Get
            Return Me.q06BC531114Field
        End Get
        Set
            Me.q06BC531114Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531114Specified() As Boolean
        Get
            Return Me.q06BC531114FieldSpecified
        End Get
        Set
            Me.q06BC531114FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5311-15")> _
    Public Property Q06BC531115() As Decimal
        Get
            Return Me.q06BC531115Field
        End Get
        Set
            Me.q06BC531115Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531115Specified() As Boolean
        Get
            Return Me.q06BC531115FieldSpecified
        End Get
        Set
            Me.q06BC531115FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5311-16")> _
    Public Property Q06BC531116() As Decimal
        Get
            Return Me.q06BC531116Field
        End Get
        Set
            Me.q06BC531116Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531116Specified() As Boolean
        Get
            Return Me.q06BC531116FieldSpecified
        End Get
        Set
            Me.q06BC531116FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' On input the value of Q06B-C5311-17 has its surrounding whitespace tolerated by XmlConvert,
    ''' but an empty element fails to parse as a decimal. A document with an empty element for this
    ''' item cannot be read, whereas omitting the element can.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5311-17")> _
    Public Property Q06BC531117() As Decimal
        Get
            Return Me.q06BC531117Field
        End Get
        Set
            Me.q06BC531117Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531117Specified() As Boolean
        Get
            Return Me.q06BC531117FieldSpecified
        End Get
        Set
            Me.q06BC531117FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5311-18")> _
    Public Property Q06BC531118() As Decimal
        Get
            Return Me.q06BC531118Field
        End Get
        Set
            Me.q06BC531118Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531118Specified() As Boolean
        Get
            Return Me.q06BC531118FieldSpecified
        End Get
        Set
            Me.q06BC531118FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5311-19")> _
    Public Property Q06BC531119() As Decimal
        Get
            Return Me.q06BC531119Field
        End Get
        Set
            Me.q06BC531119Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531119Specified() As Boolean
        Get
            Return Me.q06BC531119FieldSpecified
        End Get
        Set
            Me.q06BC531119FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5311-20")> _
    Public Property Q06BC531120() As Decimal
        Get
            Return Me.q06BC531120Field
        End Get
        Set
            Me.q06BC531120Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531120Specified() As Boolean
        Get
            Return Me.q06BC531120FieldSpecified
        End Get
        Set
            Me.q06BC531120FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5311-21")> _
    Public Property Q06BC531121() As Decimal
        Get
            Return Me.q06BC531121Field
        End Get
        Set
            Me.q06BC531121Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531121Specified() As Boolean
        Get
            Return Me.q06BC531121FieldSpecified
        End Get
        Set
            Me.q06BC531121FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06B-C5311-22 ends the C5311 group. The C5312 group that follows repeats the same layout:
    ''' three Short items, then Decimal items 2 to 22.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5311-22")> _
    Public Property Q06BC531122() As Decimal
        Get
            Return Me.q06BC531122Field
        End Get
        Set
            Me.q06BC531122Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531122Specified() As Boolean
        Get
            Return Me.q06BC531122FieldSpecified
        End Get
        Set
            Me.q06BC531122FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' These are the Short items of C5312, with the same -32768 to 32767 limit on input and on
    ''' assignment as the Short items of C5311.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5312-1-1")> _
    Public Property Q06BC531211() As Short
        Get
            Return Me.q06BC531211Field
        End Get
        Set
            Me.q06BC531211Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531211Specified() As Boolean
        Get
            Return Me.q06BC531211FieldSpecified
        End Get
        Set
            Me.q06BC531211FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5312-1-2")> _
    Public Property Q06BC531212() As Short
        Get
            Return Me.q06BC531212Field
        End Get
        Set
            Me.q06BC531212Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531212Specified() As Boolean
        Get
            Return Me.q06BC531212FieldSpecified
        End Get
        Set
            Me.q06BC531212FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5312-1-3")> _
    Public Property Q06BC531213() As Short
        Get
            Return Me.q06BC531213Field
        End Get
        Set
            Me.q06BC531213Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531213Specified() As Boolean
        Get
            Return Me.q06BC531213FieldSpecified
        End Get
        Set
            Me.q06BC531213FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal items of C5312 start here. A C5312 property and the C5311 property with the same
    ''' item number are separate fields, so setting one never changes the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5312-2")> _
    Public Property Q06BC53122() As Decimal
        Get
            Return Me.q06BC53122Field
        End Get
        Set
            Me.q06BC53122Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53122Specified() As Boolean
        Get
            Return Me.q06BC53122FieldSpecified
        End Get
        Set
            Me.q06BC53122FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5312-3")> _
    Public Property Q06BC53123() As Decimal
        Get
            Return Me.q06BC53123Field
        End Get
        Set
            Me.q06BC53123Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53123Specified() As Boolean
        Get
            Return Me.q06BC53123FieldSpecified
        End Get
        Set
            Me.q06BC53123FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5312-4")> _
    Public Property Q06BC53124() As Decimal
        Get
            Return Me.q06BC53124Field
        End Get
        Set
            Me.q06BC53124Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53124Specified() As Boolean
        Get
            Return Me.q06BC53124FieldSpecified
        End Get
        Set
            Me.q06BC53124FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' The stored scale carries through to the output. Assigning 40 gives 40, while assigning 40.00
    ''' gives 40.00 in the element text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5312-5")> _
    Public Property Q06BC53125() As Decimal
        Get
            Return Me.q06BC53125Field
        End Get
        Set
            Me.q06BC53125Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53125Specified() As Boolean
        Get
            Return Me.q06BC53125FieldSpecified
        End Get
        Set
            Me.q06BC53125FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5312-6")> _
    Public Property Q06BC53126() As Decimal
        Get
            Return Me.q06BC53126Field
        End Get
        Set
            Me.q06BC53126Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53126Specified() As Boolean
        Get
            Return Me.q06BC53126FieldSpecified
        End Get
        Set
            Me.q06BC53126FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5312-7")> _
    Public Property Q06BC53127() As Decimal
        Get
            Return Me.q06BC53127Field
        End Get
        Set
            Me.q06BC53127Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53127Specified() As Boolean
        Get
            Return Me.q06BC53127FieldSpecified
        End Get
        Set
            Me.q06BC53127FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5312-8")> _
    Public Property Q06BC53128() As Decimal
        Get
            Return Me.q06BC53128Field
        End Get
        Set
            Me.q06BC53128Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53128Specified() As Boolean
        Get
            Return Me.q06BC53128FieldSpecified
        End Get
        Set
            Me.q06BC53128FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5312-9")> _
    Public Property Q06BC53129() As Decimal
        Get
            Return Me.q06BC53129Field
        End Get
        Set
            Me.q06BC53129Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53129Specified() As Boolean
        Get
            Return Me.q06BC53129FieldSpecified
        End Get
        Set
            Me.q06BC53129FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06BC531210 writes Q06B-C5312-10, where the group digits and the item number run together in
    ''' the name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5312-10")> _
    Public Property Q06BC531210() As Decimal
        Get
            Return Me.q06BC531210Field
        End Get
        Set
            Me.q06BC531210Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531210Specified() As Boolean
        Get
            Return Me.q06BC531210FieldSpecified
        End Get
        Set
            Me.q06BC531210FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Items 11 to 13 of this group again carry the longer names, with Q06BC5312111 writing
    ''' Q06B-C5312-11.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5312-11")> _
    Public Property Q06BC5312111() As Decimal
        Get
            Return Me.q06BC5312111Field
        End Get
        Set
            Me.q06BC5312111Field = Value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag name must stay exactly the value name plus Specified, here Q06BC5312111Specified,
    ''' or the serializer writes the element regardless of the flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5312111Specified() As Boolean
        Get
            Return Me.q06BC5312111FieldSpecified
        End Get
        Set
            Me.q06BC5312111FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06BC5312121 writes Q06B-C5312-12.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5312-12")> _
    Public Property Q06BC5312121() As Decimal
        Get
            Return Me.q06BC5312121Field
        End Get
        Set
            Me.q06BC5312121Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5312121Specified() As Boolean
        Get
            Return Me.q06BC5312121FieldSpecified
        End Get
        Set
            Me.q06BC5312121FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06BC5312131 writes Q06B-C5312-13.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5312-13")> _
    Public Property Q06BC5312131() As Decimal
        Get
            Return Me.q06BC5312131Field
        End Get
        Set
            Me.q06BC5312131Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5312131Specified() As Boolean
        Get
            Return Me.q06BC5312131FieldSpecified
        End Get
        Set
            Me.q06BC5312131FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' The plain naming returns at item 14, so Q06BC531214 writes Q06B-C5312-14.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5312-14")> _
    Public Property Q06BC531214() As Decimal
        Get
            Return Me.q06BC531214Field
        End Get
        Set
            Me.q06BC531214Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531214Specified() As Boolean
        Get
            Return Me.q06BC531214FieldSpecified
        End Get
        Set
            Me.q06BC531214FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5312-15")> _
    Public Property Q06BC531215() As Decimal
        Get
            Return Me.q06BC531215Field
        End Get
        Set
            Me.q06BC531215Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531215Specified() As Boolean
        Get
            Return Me.q06BC531215FieldSpecified
        End Get
        Set
            Me.q06BC531215FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5312-16")> _
    Public Property Q06BC531216() As Decimal
        Get
            Return Me.q06BC531216Field
        End Get
        Set
            Me.q06BC531216Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531216Specified() As Boolean
        Get
            Return Me.q06BC531216FieldSpecified
        End Get
        Set
            Me.q06BC531216FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5312-17")> _
    Public Property Q06BC531217() As Decimal
        Get
            Return Me.q06BC531217Field
        End Get
        Set
            Me.q06BC531217Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531217Specified() As Boolean
        Get
            Return Me.q06BC531217FieldSpecified
        End Get
        Set
            Me.q06BC531217FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5312-18")> _
    Public Property Q06BC531218() As Decimal
        Get
            Return Me.q06BC531218Field
        End Get
        Set
            Me.q06BC531218Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531218Specified() As Boolean
        Get
            Return Me.q06BC531218FieldSpecified
        End Get
        Set
            Me.q06BC531218FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter returns the field even when the flag is False. Code that treats an unflagged item
    ''' as absent must check Q06BC531219Specified itself.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5312-19")> _
    Public Property Q06BC531219() As Decimal
        Get
            Return Me.q06BC531219Field
        End Get
        Set
            Me.q06BC531219Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531219Specified() As Boolean
        Get
            Return Me.q06BC531219FieldSpecified
        End Get
        Set
            Me.q06BC531219FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5312-20")> _
    Public Property Q06BC531220() As Decimal
        Get
            Return Me.q06BC531220Field
        End Get
        Set
            Me.q06BC531220Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531220Specified() As Boolean
        Get
            Return Me.q06BC531220FieldSpecified
        End Get
        Set
            Me.q06BC531220FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5312-21")> _
    Public Property Q06BC531221() As Decimal
        Get
            Return Me.q06BC531221Field
        End Get
        Set
            Me.q06BC531221Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531221Specified() As Boolean
        Get
            Return Me.q06BC531221FieldSpecified
        End Get
        Set
            Me.q06BC531221FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06B-C5312-22 closes the C5312 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5312-22")> _
    Public Property Q06BC531222() As Decimal
        Get
            Return Me.q06BC531222Field
        End Get
        Set
            Me.q06BC531222Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531222Specified() As Boolean
        Get
            Return Me.q06BC531222FieldSpecified
        End Get
        Set
            Me.q06BC531222FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' The C5313 group opens with the same three Short items as the groups before it, with the same
    ''' range limit on input and on assignment.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5313-1-1")> _
    Public Property Q06BC531311() As Short
        Get
            Return Me.q06BC531311Field
        End Get
        Set
            Me.q06BC531311Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531311Specified() As Boolean
        Get
            Return Me.q06BC531311FieldSpecified
        End Get
        Set
            Me.q06BC531311FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5313-1-2")> _
    Public Property Q06BC531312() As Short
        Get
            Return Me.q06BC531312Field
        End Get
        Set
            Me.q06BC531312Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531312Specified() As Boolean
        Get
            Return Me.q06BC531312FieldSpecified
        End Get
        Set
            Me.q06BC531312FieldSpecified = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5313-1-3")> _
    Public Property Q06BC531313() As Short
        Get
            Return Me.q06BC531313Field
        End Get
        Set
            Me.q06BC531313Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531313Specified() As Boolean
        Get
            Return Me.q06BC531313FieldSpecified
        End Get
        Set
            Me.q06BC531313FieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06B-C5313-2 is a Decimal and, like the other items, is written only while
    ''' Q06BC53132Specified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5313-2")> _
    Public Property Q06BC53132() As Decimal
        Get
            Return Me.q06BC53132Field
        End Get
        Set
            Me.q06BC53132Field = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53132Specified() As Boolean
        Get
            ' This is the last flag defined here. It follows the same rule as every other
            ' Specified flag shown: True after this element is read, and it must be set by the
            ' caller for the element to be written.
            Return Me.q06BC53132FieldSpecified
        End Get
        Set
            Me.q06BC53132FieldSpecified = Value
        End Set
    End Property
    
End Class
