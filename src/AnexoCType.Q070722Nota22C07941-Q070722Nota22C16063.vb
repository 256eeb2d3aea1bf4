' Carries a run of numeric values of AnexoCType through System.Xml.Serialization.XmlSerializer.
' Each value property binds one hyphenated XML element name to a backing field, and each has a
' Boolean Specified companion that decides whether that element is written. In every group shown,
' the member ending in "-1" is a Long and the others are Decimal. On output the serializer checks
' XxxSpecified before it writes Xxx. On input it stores the parsed number and then sets
' XxxSpecified to True. The getters and setters only copy between property and field, with no
' validation, rounding or cross-field logic.
Imports System.Xml.Serialization

Partial Public Class AnexoCType

    ''' <summary>
    ''' XmlSerializer pairs this Boolean with Q070722Nota22C07941 because of its Specified suffix.
    ''' XmlIgnore keeps the flag from being written as an element of its own, yet the serializer
    ''' still reads it before writing the value and sets it to True once that element has been read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07941Specified As Boolean
        Get
            ' Returns whatever was last stored, whether by a caller or by the serializer after
            ' parsing. Nothing here looks at the paired value, so a nonzero amount with a False
            ' flag is allowed and is simply not written.
            Return Me.q070722Nota22C07941FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07941FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' "Q07-0722-Nota22-C0794-2" contains hyphens, so it cannot be a VB identifier; the attribute
    ''' maps it to this property, whose name is the same text with the hyphens removed. As a
    ''' Decimal, 1234.56 is written as 1234.56 with a period, whatever the thread culture.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0794-2")>
    Public Property Q070722Nota22C07942 As Decimal
        Get
            Return Me.q070722Nota22C07942Field
        End Get
        Set(value As Decimal)
            ' Only the field changes here; Q070722Nota22C07942Specified keeps its old value.
            ' Assigning 500 while that flag is False still leaves the element out of the output.
            Me.q070722Nota22C07942Field = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this to False drops the C0794-2 element from the output without touching the stored
    ''' amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07942Specified As Boolean
        Get
            Return Me.q070722Nota22C07942FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07942FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An input holding this element with text 0 yields a value of 0 with the flag True. An input
    ''' without it leaves the field as it was and the flag False, so only the flag tells an explicit
    ''' zero from an absent element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0794-3")>
    Public Property Q070722Nota22C07943 As Decimal
        Get
            Return Me.q070722Nota22C07943Field
        End Get
        Set(value As Decimal)
            ' No range, sign or scale check is done. Decimal keeps up to 28 or 29 significant
            ' digits, so 0.125 is stored and written as 0.125, and any rounding to two places must
            ' happen before assignment.
            Me.q070722Nota22C07943Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer sets this to True when the C0794-3 element appears in the input. Code that
    ''' builds a new object for output must set it itself.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07943Specified As Boolean
        Get
            Return Me.q070722Nota22C07943FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07943FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' If the text is not a valid xs:decimal, such as "1,5" with a comma or an empty element,
    ''' XmlSerializer.Deserialize throws InvalidOperationException and no value reaches this
    ''' property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0794-4")>
    Public Property Q070722Nota22C07944 As Decimal
        Get
            Return Me.q070722Nota22C07944Field
        End Get
        Set(value As Decimal)
            ' Assignment leaves the Specified flag alone. Code that copies values between
            ' instances must copy both members of each pair to get the same XML.
            Me.q070722Nota22C07944Field = value
        End Set
    End Property

    ''' <summary>
    ''' Set it to False to omit Q070722Nota22C07944, or to True to emit it even when the amount is
    ''' 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07944Specified As Boolean
        Get
            Return Me.q070722Nota22C07944FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07944FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Decimal of the C0794 group. Decimal keeps its scale, so -75.20 is written as -75.20,
    ''' with the sign and the trailing zero intact.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0794-5")>
    Public Property Q070722Nota22C07945 As Decimal
        Get
            Return Me.q070722Nota22C07945Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C07945Field = value
        End Set
    End Property

    ''' <summary>
    ''' Affects only whether the C0794-5 element appears, never the stored amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07945Specified As Boolean
        Get
            Return Me.q070722Nota22C07945FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07945FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the C0795 group and is a Long rather than a Decimal. It takes whole numbers up to
    ''' 9,223,372,036,854,775,807, and input text with a fraction such as "3.5" makes
    ''' deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0795-1")>
    Public Property Q070722Nota22C07951 As Long
        Get
            Return Me.q070722Nota22C07951Field
        End Get
        Set(value As Long)
            ' Stores the Long as given. Zero is a legal value and is written as 0 when the paired
            ' flag is True.
            Me.q070722Nota22C07951Field = value
        End Set
    End Property

    ''' <summary>
    ''' A Long field cannot hold Nothing, so this flag is the object's only record of whether the
    ''' C0795-1 element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07951Specified As Boolean
        Get
            Return Me.q070722Nota22C07951FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07951FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the Long at C0795-1, this member takes fractions, so 4 can go in C0795-1 and 4.75 in
    ''' C0795-2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0795-2")>
    Public Property Q070722Nota22C07952 As Decimal
        Get
            Return Me.q070722Nota22C07952Field
        End Get
        Set(value As Decimal)
            ' Plain assignment: nothing else in the object is updated or recalculated when this
            ' amount changes.
            Me.q070722Nota22C07952Field = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer consults this flag before writing Q070722Nota22C07952; the flag does not
    ''' depend on the amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07952Specified As Boolean
        Get
            Return Me.q070722Nota22C07952FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07952FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal text is written without thousands separators or an exponent. For example, 1500000
    ''' appears as 1500000, not 1,500,000 or 1.5E6.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0795-3")>
    Public Property Q070722Nota22C07953 As Decimal
        Get
            Return Me.q070722Nota22C07953Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C07953Field = value
        End Set
    End Property

    ''' <summary>
    ''' False on this flag suppresses the C0795-3 element on output, even for a nonzero amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07953Specified As Boolean
        Get
            Return Me.q070722Nota22C07953FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07953FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' On input, whitespace around the number and a leading sign are accepted, but exponent
    ''' notation is not. " -12.5 " is read as -12.5, while "1E3" makes deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0795-4")>
    Public Property Q070722Nota22C07954 As Decimal
        Get
            Return Me.q070722Nota22C07954Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C07954Field = value
        End Set
    End Property

    ''' <summary>
    ''' Written back as True by the serializer only when the C0795-4 element was actually found.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07954Specified As Boolean
        Get
            Return Me.q070722Nota22C07954FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07954FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Decimal of the C0795 group. Scale read from input is kept, so text "1.10" is stored as
    ''' 1.10 and written back as 1.10, not 1.1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0795-5")>
    Public Property Q070722Nota22C07955 As Decimal
        Get
            Return Me.q070722Nota22C07955Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C07955Field = value
        End Set
    End Property

    ''' <summary>
    ''' Without this flag set, Q070722Nota22C07955 is never emitted, however the amount was
    ''' assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07955Specified As Boolean
        Get
            Return Me.q070722Nota22C07955FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07955FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Long member opening the C0796 group. Negative numbers round-trip: -42 reads and writes as
    ''' -42, and "+42" on input is read as 42 and written back without the plus sign.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0796-1")>
    Public Property Q070722Nota22C07961 As Long
        Get
            Return Me.q070722Nota22C07961Field
        End Get
        Set(value As Long)
            Me.q070722Nota22C07961Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with the C0796-1 Long through the Specified naming convention, not through any code of
    ''' its own.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07961Specified As Boolean
        Get
            Return Me.q070722Nota22C07961FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting True while the value is still 0 writes an element containing 0, which a
            ' reader cannot tell apart from a deliberate zero.
            Me.q070722Nota22C07961FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element string, not the property name, sets the XML. Renaming Q070722Nota22C07962 in
    ''' code keeps the file format, but editing "Q07-0722-Nota22-C0796-2" changes the element
    ''' written and the one matched on input.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0796-2")>
    Public Property Q070722Nota22C07962 As Decimal
        Get
            Return Me.q070722Nota22C07962Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C07962Field = value
        End Set
    End Property

    ''' <summary>
    ''' Paired flag for the C0796-2 amount; see the rules above for how it is read and set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07962Specified As Boolean
        Get
            Return Me.q070722Nota22C07962FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07962FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element names match case-sensitively, so an input element spelled in lower case is not bound
    ''' here. The value then stays untouched and this flag stays False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0796-3")>
    Public Property Q070722Nota22C07963 As Decimal
        Get
            Return Me.q070722Nota22C07963Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C07963Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C0796-3 amount, read before writing and set after reading.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07963Specified As Boolean
        Get
            Return Me.q070722Nota22C07963FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07963FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Arithmetic results keep Decimal scale. Assigning 2.50 * 2 stores 5.00, which is written as
    ''' 5.00.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0796-4")>
    Public Property Q070722Nota22C07964 As Decimal
        Get
            Return Me.q070722Nota22C07964Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C07964Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q070722Nota22C07964; a False value makes the serializer skip that element entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07964Specified As Boolean
        Get
            Return Me.q070722Nota22C07964FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07964FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Decimal of the C0796 group. Its largest magnitude is about 7.9 × 10^28, far beyond the
    ''' Long members' limit.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0796-5")>
    Public Property Q070722Nota22C07965 As Decimal
        Get
            Return Me.q070722Nota22C07965Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C07965Field = value
        End Set
    End Property

    ''' <summary>
    ''' Governs output of the C0796-5 element only.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07965Specified As Boolean
        Get
            Return Me.q070722Nota22C07965FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07965FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Long member opening the C0797 group. Input text "007" is read as 7 and written back as 7, so
    ''' leading zeros do not survive a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0797-1")>
    Public Property Q070722Nota22C07971 As Long
        Get
            Return Me.q070722Nota22C07971Field
        End Get
        Set(value As Long)
            Me.q070722Nota22C07971Field = value
        End Set
    End Property

    ''' <summary>
    ''' Set to True after the C0797-1 element is parsed. Any caller that sets the value directly
    ''' must set this as well.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07971Specified As Boolean
        Get
            Return Me.q070722Nota22C07971FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07971FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second member of the C0797 group. Like every Decimal here, the getter returns exactly the
    ''' stored value, with no conversion or default substitution.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0797-2")>
    Public Property Q070722Nota22C07972 As Decimal
        Get
            Return Me.q070722Nota22C07972Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C07972Field = value
        End Set
    End Property

    ''' <summary>
    ''' Controls whether the C0797-2 amount is serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07972Specified As Boolean
        Get
            Return Me.q070722Nota22C07972FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07972FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third member of the C0797 group. An input where this element holds only whitespace or
    ''' nothing fails deserialization, since an empty string is not a valid decimal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0797-3")>
    Public Property Q070722Nota22C07973 As Decimal
        Get
            Return Me.q070722Nota22C07973Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C07973Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C0797-3 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07973Specified As Boolean
        Get
            Return Me.q070722Nota22C07973FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07973FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth member of the C0797 group. Its backing field is read and written only through this
    ''' property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0797-4")>
    Public Property Q070722Nota22C07974 As Decimal
        Get
            Return Me.q070722Nota22C07974Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C07974Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C0797-4 amount; clearing it leaves the amount in memory but out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07974Specified As Boolean
        Get
            Return Me.q070722Nota22C07974FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07974FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Decimal of the C0797 group; -0.01 round-trips as -0.01.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0797-5")>
    Public Property Q070722Nota22C07975 As Decimal
        Get
            Return Me.q070722Nota22C07975Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C07975Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C0797-5 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07975Specified As Boolean
        Get
            Return Me.q070722Nota22C07975FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07975FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Long member opening the C0798 group. Input larger than 9,223,372,036,854,775,807 overflows,
    ''' and deserialization fails instead of storing a truncated number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0798-1")>
    Public Property Q070722Nota22C07981 As Long
        Get
            Return Me.q070722Nota22C07981Field
        End Get
        Set(value As Long)
            ' Any Long is accepted, including -9,223,372,036,854,775,808.
            Me.q070722Nota22C07981Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C0798-1 Long.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07981Specified As Boolean
        Get
            Return Me.q070722Nota22C07981FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07981FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second member of the C0798 group. "Q07-0722-Nota22-C0798-2" maps to Q070722Nota22C07982 by
    ''' dropping the four hyphens.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0798-2")>
    Public Property Q070722Nota22C07982 As Decimal
        Get
            Return Me.q070722Nota22C07982Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C07982Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C0798-2 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07982Specified As Boolean
        Get
            Return Me.q070722Nota22C07982FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07982FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third member of the C0798 group; 99.999 is kept with all three decimals.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0798-3")>
    Public Property Q070722Nota22C07983 As Decimal
        Get
            Return Me.q070722Nota22C07983Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C07983Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C0798-3 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07983Specified As Boolean
        Get
            Return Me.q070722Nota22C07983FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07983FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth member of the C0798 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0798-4")>
    Public Property Q070722Nota22C07984 As Decimal
        Get
            Return Me.q070722Nota22C07984Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C07984Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C0798-4 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07984Specified As Boolean
        Get
            Return Me.q070722Nota22C07984FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07984FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Decimal of the C0798 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0798-5")>
    Public Property Q070722Nota22C07985 As Decimal
        Get
            Return Me.q070722Nota22C07985Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C07985Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C0798-5 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07985Specified As Boolean
        Get
            Return Me.q070722Nota22C07985FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07985FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Long member opening the C0799 group, last of the C079x groups in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0799-1")>
    Public Property Q070722Nota22C07991 As Long
        Get
            Return Me.q070722Nota22C07991Field
        End Get
        Set(value As Long)
            Me.q070722Nota22C07991Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C0799-1 Long.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07991Specified As Boolean
        Get
            Return Me.q070722Nota22C07991FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07991FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second member of the C0799 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0799-2")>
    Public Property Q070722Nota22C07992 As Decimal
        Get
            Return Me.q070722Nota22C07992Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C07992Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C0799-2 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07992Specified As Boolean
        Get
            Return Me.q070722Nota22C07992FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07992FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third member of the C0799 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0799-3")>
    Public Property Q070722Nota22C07993 As Decimal
        Get
            Return Me.q070722Nota22C07993Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C07993Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C0799-3 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07993Specified As Boolean
        Get
            Return Me.q070722Nota22C07993FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07993FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth member of the C0799 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0799-4")>
    Public Property Q070722Nota22C07994 As Decimal
        Get
            Return Me.q070722Nota22C07994Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C07994Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C0799-4 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07994Specified As Boolean
        Get
            Return Me.q070722Nota22C07994FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07994FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Decimal of the C0799 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0799-5")>
    Public Property Q070722Nota22C07995 As Decimal
        Get
            Return Me.q070722Nota22C07995Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C07995Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C0799-5 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07995Specified As Boolean
        Get
            Return Me.q070722Nota22C07995FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C07995FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Long member opening the C1600 group. The C160x groups follow the same layout as the C079x
    ''' ones: a Long at "-1" and Decimals after it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1600-1")>
    Public Property Q070722Nota22C16001 As Long
        Get
            Return Me.q070722Nota22C16001Field
        End Get
        Set(value As Long)
            Me.q070722Nota22C16001Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1600-1 Long.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16001Specified As Boolean
        Get
            Return Me.q070722Nota22C16001FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16001FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second member of the C1600 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1600-2")>
    Public Property Q070722Nota22C16002 As Decimal
        Get
            Return Me.q070722Nota22C16002Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16002Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1600-2 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16002Specified As Boolean
        Get
            Return Me.q070722Nota22C16002FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16002FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third member of the C1600 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1600-3")>
    Public Property Q070722Nota22C16003 As Decimal
        Get
            Return Me.q070722Nota22C16003Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16003Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1600-3 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16003Specified As Boolean
        Get
            Return Me.q070722Nota22C16003FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16003FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth member of the C1600 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1600-4")>
    Public Property Q070722Nota22C16004 As Decimal
        Get
            Return Me.q070722Nota22C16004Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16004Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1600-4 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16004Specified As Boolean
        Get
            Return Me.q070722Nota22C16004FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16004FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Decimal of the C1600 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1600-5")>
    Public Property Q070722Nota22C16005 As Decimal
        Get
            Return Me.q070722Nota22C16005Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16005Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1600-5 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16005Specified As Boolean
        Get
            Return Me.q070722Nota22C16005FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16005FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Long member opening the C1601 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1601-1")>
    Public Property Q070722Nota22C16011 As Long
        Get
            Return Me.q070722Nota22C16011Field
        End Get
        Set(value As Long)
            Me.q070722Nota22C16011Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1601-1 Long.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16011Specified As Boolean
        Get
            Return Me.q070722Nota22C16011FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16011FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second member of the C1601 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1601-2")>
    Public Property Q070722Nota22C16012 As Decimal
        Get
            Return Me.q070722Nota22C16012Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16012Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1601-2 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16012Specified As Boolean
        Get
            Return Me.q070722Nota22C16012FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16012FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third member of the C1601 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1601-3")>
    Public Property Q070722Nota22C16013 As Decimal
        Get
            Return Me.q070722Nota22C16013Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16013Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1601-3 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16013Specified As Boolean
        Get
            Return Me.q070722Nota22C16013FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16013FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth member of the C1601 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1601-4")>
    Public Property Q070722Nota22C16014 As Decimal
        Get
            Return Me.q070722Nota22C16014Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16014Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1601-4 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16014Specified As Boolean
        Get
            Return Me.q070722Nota22C16014FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16014FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Decimal of the C1601 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1601-5")>
    Public Property Q070722Nota22C16015 As Decimal
        Get
            Return Me.q070722Nota22C16015Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16015Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1601-5 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16015Specified As Boolean
        Get
            Return Me.q070722Nota22C16015FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16015FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Long member opening the C1602 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1602-1")>
    Public Property Q070722Nota22C16021 As Long
        Get
            Return Me.q070722Nota22C16021Field
        End Get
        Set(value As Long)
            Me.q070722Nota22C16021Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1602-1 Long.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16021Specified As Boolean
        Get
            Return Me.q070722Nota22C16021FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16021FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second member of the C1602 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1602-2")>
    Public Property Q070722Nota22C16022 As Decimal
        Get
            Return Me.q070722Nota22C16022Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16022Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1602-2 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16022Specified As Boolean
        Get
            Return Me.q070722Nota22C16022FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16022FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third member of the C1602 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1602-3")>
    Public Property Q070722Nota22C16023 As Decimal
        Get
            Return Me.q070722Nota22C16023Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16023Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1602-3 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16023Specified As Boolean
        Get
            Return Me.q070722Nota22C16023FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16023FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth member of the C1602 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1602-4")>
    Public Property Q070722Nota22C16024 As Decimal
        Get
            Return Me.q070722Nota22C16024Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16024Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1602-4 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16024Specified As Boolean
        Get
            Return Me.q070722Nota22C16024FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16024FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Decimal of the C1602 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1602-5")>
    Public Property Q070722Nota22C16025 As Decimal
        Get
            Return Me.q070722Nota22C16025Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16025Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1602-5 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16025Specified As Boolean
        Get
            Return Me.q070722Nota22C16025FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16025FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Long member opening the C1603 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1603-1")>
    Public Property Q070722Nota22C16031 As Long
        Get
            Return Me.q070722Nota22C16031Field
        End Get
        Set(value As Long)
            Me.q070722Nota22C16031Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1603-1 Long.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16031Specified As Boolean
        Get
            Return Me.q070722Nota22C16031FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16031FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second member of the C1603 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1603-2")>
    Public Property Q070722Nota22C16032 As Decimal
        Get
            Return Me.q070722Nota22C16032Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16032Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1603-2 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16032Specified As Boolean
        Get
            Return Me.q070722Nota22C16032FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16032FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third member of the C1603 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1603-3")>
    Public Property Q070722Nota22C16033 As Decimal
        Get
            Return Me.q070722Nota22C16033Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16033Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1603-3 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16033Specified As Boolean
        Get
            Return Me.q070722Nota22C16033FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16033FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth member of the C1603 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1603-4")>
    Public Property Q070722Nota22C16034 As Decimal
        Get
            Return Me.q070722Nota22C16034Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16034Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1603-4 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16034Specified As Boolean
        Get
            Return Me.q070722Nota22C16034FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16034FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Decimal of the C1603 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1603-5")>
    Public Property Q070722Nota22C16035 As Decimal
        Get
            Return Me.q070722Nota22C16035Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16035Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1603-5 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16035Specified As Boolean
        Get
            Return Me.q070722Nota22C16035FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16035FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Long member opening the C1604 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1604-1")>
    Public Property Q070722Nota22C16041 As Long
        Get
            Return Me.q070722Nota22C16041Field
        End Get
        Set(value As Long)
            Me.q070722Nota22C16041Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1604-1 Long.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16041Specified As Boolean
        Get
            Return Me.q070722Nota22C16041FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16041FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second member of the C1604 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1604-2")>
    Public Property Q070722Nota22C16042 As Decimal
        Get
            Return Me.q070722Nota22C16042Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16042Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1604-2 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16042Specified As Boolean
        Get
            Return Me.q070722Nota22C16042FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16042FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third member of the C1604 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1604-3")>
    Public Property Q070722Nota22C16043 As Decimal
        Get
            Return Me.q070722Nota22C16043Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16043Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1604-3 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16043Specified As Boolean
        Get
            Return Me.q070722Nota22C16043FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16043FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth member of the C1604 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1604-4")>
    Public Property Q070722Nota22C16044 As Decimal
        Get
            Return Me.q070722Nota22C16044Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16044Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1604-4 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16044Specified As Boolean
        Get
            Return Me.q070722Nota22C16044FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16044FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Decimal of the C1604 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1604-5")>
    Public Property Q070722Nota22C16045 As Decimal
        Get
            Return Me.q070722Nota22C16045Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16045Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1604-5 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16045Specified As Boolean
        Get
            Return Me.q070722Nota22C16045FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16045FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Long member opening the C1605 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1605-1")>
    Public Property Q070722Nota22C16051 As Long
        Get
            Return Me.q070722Nota22C16051Field
        End Get
        Set(value As Long)
            Me.q070722Nota22C16051Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1605-1 Long.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16051Specified As Boolean
        Get
            Return Me.q070722Nota22C16051FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16051FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second member of the C1605 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1605-2")>
    Public Property Q070722Nota22C16052 As Decimal
        Get
            Return Me.q070722Nota22C16052Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16052Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1605-2 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16052Specified As Boolean
        Get
            Return Me.q070722Nota22C16052FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16052FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third member of the C1605 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1605-3")>
    Public Property Q070722Nota22C16053 As Decimal
        Get
            Return Me.q070722Nota22C16053Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16053Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1605-3 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16053Specified As Boolean
        Get
            Return Me.q070722Nota22C16053FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16053FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth member of the C1605 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1605-4")>
    Public Property Q070722Nota22C16054 As Decimal
        Get
            Return Me.q070722Nota22C16054Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16054Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1605-4 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16054Specified As Boolean
        Get
            Return Me.q070722Nota22C16054FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16054FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Decimal of the C1605 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1605-5")>
    Public Property Q070722Nota22C16055 As Decimal
        Get
            Return Me.q070722Nota22C16055Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16055Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1605-5 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16055Specified As Boolean
        Get
            Return Me.q070722Nota22C16055FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16055FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Long member opening the C1606 group. This group stops at "-3", so only C1606-1 to C1606-3
    ''' map to properties here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1606-1")>
    Public Property Q070722Nota22C16061 As Long
        Get
            Return Me.q070722Nota22C16061Field
        End Get
        Set(value As Long)
            Me.q070722Nota22C16061Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1606-1 Long.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16061Specified As Boolean
        Get
            Return Me.q070722Nota22C16061FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16061FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second member of the C1606 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1606-2")>
    Public Property Q070722Nota22C16062 As Decimal
        Get
            Return Me.q070722Nota22C16062Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16062Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1606-2 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16062Specified As Boolean
        Get
            Return Me.q070722Nota22C16062FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16062FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third and last member of the C1606 group. An input element "Q07-0722-Nota22-C1606-4" finds
    ''' no matching property here, so XmlSerializer treats it as unknown rather than storing it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C1606-3")>
    Public Property Q070722Nota22C16063 As Decimal
        Get
            Return Me.q070722Nota22C16063Field
        End Get
        Set(value As Decimal)
            Me.q070722Nota22C16063Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the C1606-3 amount. As with every pair above, the amount is written only when this
    ''' is True, and it is set to True only when the element was read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C16063Specified As Boolean
        Get
            Return Me.q070722Nota22C16063FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070722Nota22C16063FieldSpecified = value
        End Set
    End Property

End Class
