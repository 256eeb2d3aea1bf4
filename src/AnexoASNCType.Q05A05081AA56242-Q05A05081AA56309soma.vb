' Stores Decimal amounts that XmlSerializer writes to and reads from XML elements, keeping the
' amounts in backing fields paired with Boolean Specified flags. A caller assigns an amount and
' sets its flag. When writing, the serializer emits an element only while its flag is True, and
' when reading it fills the amount and raises the flag for each element found. The amounts fall
' into groups A5624 to A5630, and A5624 to A5629 each close on a -10-soma element. The accessors
' only store and return values, so any link between items and a -soma total is kept by calling
' code.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType

    ''' <summary>
    ''' XmlSerializer pairs a public Boolean property named with the suffix Specified with the
    ''' property of the same base name. While this flag is False the matching element is left
    ''' out of the XML, whatever the amount holds. XmlIgnore keeps the flag itself from being
    ''' written as an element of its own.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A05081AA56242Specified() As Boolean
        Get
            ' Returns the stored flag unchanged. A Boolean field that no code has assigned holds
            ' False, so until something sets it the serializer leaves the paired amount out of the
            ' output.
            Return Me.q05A05081AA56242FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            ' Clearing the flag does not reset the amount. The old value stays in memory and
            ' is written again as soon as the flag is set back to True.
            Me.q05A05081AA56242FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The element name contains hyphens, which a VB identifier cannot, so the XML name comes
    ''' only from this attribute. Renaming the property leaves the file unchanged, but editing
    ''' the string changes the element name in every file written. Setting the amount never sets
    ''' its flag, so callers must set both or the amount is dropped from the output without any
    ''' error.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5624-3")> _
    Public Property Q05A05081AA56243() As Decimal
        Get
            ' Decimal cannot be Nothing and starts at 0, so an amount never entered looks the
            ' same as a real zero. The Specified flag is the only record that a value was
            ' given. A zero with its flag True is written as 0, and a nonzero amount with its
            ' flag False is not written at all.
            Return Me.q05A05081AA56243Field
        End Get
        Set(ByVal Value As Decimal)
            ' The setter does no rounding and no range check, and Decimal keeps the scale it
            ' was given. XmlSerializer formats through XmlConvert with the invariant culture.
            ' So 1234.50D is written as "1234.50" with a point on any Windows regional
            ' setting, and -10D is written as "-10".
            Me.q05A05081AA56243Field = Value
        End Set
    End Property

    ''' <summary>
    ''' When reading a file, XmlSerializer sets this flag True if the element is present. If the
    ''' element is absent, the flag stays False and the amount stays 0. Code that loads a file
    ''' should test the flag, not the amount, to tell a missing entry from a zero entry.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A05081AA56243Specified() As Boolean
        Get
            ' The serializer consults this getter while writing. With False it writes nothing for
            ' Q05A05081AA56243, and whatever that amount holds has no effect on the file.
            Return Me.q05A05081AA56243FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            ' To drop an entry loaded from a file before the next save, clear this flag. Setting
            ' Q05A05081AA56243 to 0 instead would still write the element, now with the text 0.
            Me.q05A05081AA56243FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' None of the XmlElement attributes here sets Order. If Order is ever added to one member,
    ''' XmlSerializer requires it on every element member of the class. Otherwise it throws
    ''' InvalidOperationException when the serializer is built.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5624-4")> _
    Public Property Q05A05081AA56244() As Decimal
        Get
            ' Returns the stored value with its scale intact. If a caller assigned 2.50D * 2D,
            ' this returns 5.00, because Decimal multiplication adds the scales of its operands,
            ' and the element is written as 5.00 rather than 5.
            Return Me.q05A05081AA56244Field
        End Get
        Set(ByVal Value As Decimal)
            ' Both accessors must stay public. XmlSerializer only handles public read/write
            ' properties, so without a setter this amount would be skipped when writing and
            ' never filled when reading.
            Me.q05A05081AA56244Field = Value
        End Set
    End Property

    ''' <summary>
    ''' The serializer pairs this flag with Q05A05081AA56244 by property name, not by element name.
    ''' Renaming only one of the two breaks the pairing, and the amount is then written on every
    ''' save whatever this flag holds.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A05081AA56244Specified() As Boolean
        Get
            ' Returns the flag without looking at the amount, so it can be True while
            ' Q05A05081AA56244 is 0, or False while that amount holds a large value.
            Return Me.q05A05081AA56244FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            ' Stores the flag only. Code that copies amounts from one AnexoASNCType to another has
            ' to copy each flag too, or the copied amounts are left out when the target is
            ' written.
            Me.q05A05081AA56244FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Decimal holds base-ten digits exactly, so 0.1D + 0.2D stored here is written as 0.3. The
    ''' same sum done in Double is 0.30000000000000004 before any conversion.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5624-5")> _
    Public Property Q05A05081AA56245() As Decimal
        Get
            ' Returns the value last stored, whether a caller assigned it or the serializer filled
            ' it from a file. Nothing in the getter tells the two sources apart.
            Return Me.q05A05081AA56245Field
        End Get
        Set(ByVal Value As Decimal)
            ' Overflowing arithmetic fails in the caller before this setter runs. Decimal.MaxValue
            ' + 1D raises OverflowException, so the field never receives an overflowed result.
            Me.q05A05081AA56245Field = Value
        End Set
    End Property

    ''' <summary>
    ''' When a file being read has no A5624-5 element, the serializer leaves this flag False and
    ''' never assigns Q05A05081AA56245, so the amount keeps whatever the object already held.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A05081AA56245Specified() As Boolean
        Get
            Return Me.q05A05081AA56245FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            ' Assigning Nothing to the amount in VB stores 0D, not an absent value, so clearing
            ' this flag is the only way to keep A5624-5 out of the file.
            Me.q05A05081AA56245FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Division yields up to 28 decimal places, so 10D / 3D stored here is written as
    ''' 3.3333333333333333333333333333. Rounding to cents has to happen before the assignment, for
    ''' example Math.Round(10D / 3D, 2), which gives 3.33.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5624-6")> _
    Public Property Q05A05081AA56246() As Decimal
        Get
            Return Me.q05A05081AA56246Field
        End Get
        Set(ByVal Value As Decimal)
            ' Math.Round on Decimal rounds halves to even by default. Rounding 2.345D to two
            ' places stores 2.34, while 2.355D gives 2.36, unless MidpointRounding.AwayFromZero is
            ' passed.
            Me.q05A05081AA56246Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Element names are matched case-sensitively when reading. An element spelled in lower case is
    ''' treated as unknown, and this flag stays False.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A05081AA56246Specified() As Boolean
        Get
            Return Me.q05A05081AA56246FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56246FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Decimal equality ignores scale. 7.1D = 7.10D is True, yet the two are written as 7.1 and
    ''' 7.10, so equal amounts do not guarantee equal XML text.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5624-7")> _
    Public Property Q05A05081AA56247() As Decimal
        Get
            ' The serializer takes the written text from this getter, so whatever it returns at
            ' the moment of writing is what the file records.
            Return Me.q05A05081AA56247Field
        End Get
        Set(ByVal Value As Decimal)
            ' Reading parses the element text through XmlConvert, which accepts a leading sign and
            ' a point but no group separator. Text such as 1,234.50 makes Deserialize throw
            ' InvalidOperationException.
            Me.q05A05081AA56247Field = Value
        End Set
    End Property

    ''' <summary>
    ''' An element that is present but empty is not read as zero. Empty text is not a valid Decimal,
    ''' so deserialization fails rather than setting this flag.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A05081AA56247Specified() As Boolean
        Get
            Return Me.q05A05081AA56247FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56247FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Parsing keeps the scale found in the file, so reading 7.10 gives a value that is written
    ''' back as 7.10 on the next save.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5624-8")> _
    Public Property Q05A05081AA56248() As Decimal
        Get
            Return Me.q05A05081AA56248Field
        End Get
        Set(ByVal Value As Decimal)
            ' A file value beyond the Decimal range, such as 1 followed by 29 zeros, cannot reach
            ' this setter. Parsing throws and the whole read fails.
            Me.q05A05081AA56248Field = Value
        End Set
    End Property

    ''' <summary>
    ''' AnexoASNCType is a class, so two variables can refer to one object. Setting this flag
    ''' through either of them changes what both serialize.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A05081AA56248Specified() As Boolean
        Get
            Return Me.q05A05081AA56248FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56248FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the last plain item of A5624. A caller totalling the group might find 25.5 in -3 and
    ''' 4.5 in -9, giving 30. That total reaches the file only once it is assigned to the -10-soma
    ''' property and its flag is set.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5624-9")> _
    Public Property Q05A05081AA56249() As Decimal
        Get
            Return Me.q05A05081AA56249Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56249Field = Value
        End Set
    End Property

    ''' <summary>
    ''' A total built from the fields alone can count amounts that are not written. If -9 holds 40
    ''' while this flag is False, the total includes 40 though the file has no -9 element. Checking
    ''' each flag keeps the total in line with the output.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A05081AA56249Specified() As Boolean
        Get
            Return Me.q05A05081AA56249FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56249FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' These accessors do not tie the -soma amount to the numbered amounts before it. For
    ''' example, if -1 holds 100 and -2 holds 25.5, this property still holds 0 until something
    ''' assigns 125.5 to it. Whatever is stored is written as it stands.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5624-10-soma")> _
    Public Property Q05A05081AA562410soma() As Decimal
        Get
            ' Returns whatever was last assigned. A total stored before -3 was edited is returned
            ' unchanged afterwards, since no accessor recomputes it.
            Return Me.q05A05081AA562410somaField
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA562410somaField = Value
        End Set
    End Property

    ''' <summary>
    ''' The flag for a -soma element is separate from the flags of the numbered items. The items
    ''' can be written while the -soma element is left out, and the reverse is also possible.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A05081AA562410somaSpecified() As Boolean
        Get
            ' The serializer reads this flag only at write time. Setting it True and then False
            ' before saving leaves no trace of the A5624 total in the file.
            Return Me.q05A05081AA562410somaFieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            ' Reading a file with item elements but no A5624-10-soma element leaves this False and
            ' the total at 0. The reader does not rebuild the total from the items.
            Me.q05A05081AA562410somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Numbering restarts at -1 for each five-digit group. The digits after A in the property
    ''' name are the group number followed by the item number. For example, Q05A05081AA56253
    ''' maps to element A5625-3.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5625-1")> _
    Public Property Q05A05081AA56251() As Decimal
        Get
            ' A5625 keeps its amounts in fields separate from A5624, so filling or clearing one
            ' group leaves the amounts and flags of every other group untouched.
            Return Me.q05A05081AA56251Field
        End Get
        Set(ByVal Value As Decimal)
            ' Integer arguments widen to Decimal without loss, so assigning 5 stores 5D and writes
            ' 5. A Double argument is a narrowing conversion and needs CDec when Option Strict is
            ' On.
            Me.q05A05081AA56251Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56251Specified() As Boolean
        Get
            ' The serializer reads this getter when writing and sets the flag to True when it
            ' meets the element while reading, so both accessors are used.
            Return Me.q05A05081AA56251FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56251FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Subtraction can make an amount negative. 10D - 12.5D stored here is written as -2.5.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5625-2")> _
    Public Property Q05A05081AA56252() As Decimal
        Get
            Return Me.q05A05081AA56252Field
        End Get
        Set(ByVal Value As Decimal)
            ' Assigning 0.00D stores a zero with scale 2, written as 0.00, whereas 0D is written
            ' as 0. Both compare equal in code.
            Me.q05A05081AA56252Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56252Specified() As Boolean
        Get
            Return Me.q05A05081AA56252FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56252FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' In a round trip, assigning 3.5D here with the flag True writes 3.5, and reading that file
    ''' back gives 3.5 with the flag True again.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5625-3")> _
    Public Property Q05A05081AA56253() As Decimal
        Get
            Return Me.q05A05081AA56253Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56253Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56253Specified() As Boolean
        Get
            Return Me.q05A05081AA56253FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56253FieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5625-4")> _
    Public Property Q05A05081AA56254() As Decimal
        Get
            Return Me.q05A05081AA56254Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56254Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56254Specified() As Boolean
        Get
            Return Me.q05A05081AA56254FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56254FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The element text has no grouping, so 1000000D is written as 1000000 and read back as the
    ''' same value.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5625-5")> _
    Public Property Q05A05081AA56255() As Decimal
        Get
            Return Me.q05A05081AA56255Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56255Field = Value
        End Set
    End Property

    ''' <summary>
    ''' A loop that sets every flag in A5625 must handle Q05A05081AA562510somaSpecified separately,
    ''' since its name breaks the numeric pattern of items -1 to -9.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A05081AA56255Specified() As Boolean
        Get
            Return Me.q05A05081AA56255FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56255FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Large magnitudes keep full precision. 12345678901234567.89D is stored and written digit for
    ''' digit, unlike Double, which holds about 15 to 17 significant digits.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5625-6")> _
    Public Property Q05A05081AA56256() As Decimal
        Get
            Return Me.q05A05081AA56256Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56256Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56256Specified() As Boolean
        Get
            Return Me.q05A05081AA56256FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56256FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Reading a file into two separate objects gives them separate Decimal fields. Changing
    ''' A5625-7 in one leaves the other unchanged, since Decimal values are copied on assignment.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5625-7")> _
    Public Property Q05A05081AA56257() As Decimal
        Get
            Return Me.q05A05081AA56257Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56257Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56257Specified() As Boolean
        Get
            Return Me.q05A05081AA56257FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56257FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Whether A5625-8 appears is decided per object at write time. Serializing the same object
    ''' before and after clearing its flag gives one file with the element and one without.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5625-8")> _
    Public Property Q05A05081AA56258() As Decimal
        Get
            Return Me.q05A05081AA56258Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56258Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56258Specified() As Boolean
        Get
            Return Me.q05A05081AA56258FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56258FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the last plain item of A5625, numbered 9 like A5624-9. A total over this group
    ''' therefore spans nine amount properties and nine flags.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5625-9")> _
    Public Property Q05A05081AA56259() As Decimal
        Get
            Return Me.q05A05081AA56259Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56259Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56259Specified() As Boolean
        Get
            Return Me.q05A05081AA56259FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56259FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The property name ends in 10soma and maps to A5625-10-soma. Split the digits as group 5625
    ''' and item 10, not as 56251 and 0.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5625-10-soma")> _
    Public Property Q05A05081AA562510soma() As Decimal
        Get
            Return Me.q05A05081AA562510somaField
        End Get
        Set(ByVal Value As Decimal)
            ' Stores the total as given. If items -1 to -9 sum to 130 but 125 is assigned here,
            ' 125 is written and no error is raised.
            Me.q05A05081AA562510somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA562510somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA562510somaFieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA562510somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The A5626 elements go from -8 straight to -10-soma, and this block has no -9 property.
    ''' Code that builds property or element names in a loop cannot assume nine items in every
    ''' block.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5626-1")> _
    Public Property Q05A05081AA56261() As Decimal
        Get
            Return Me.q05A05081AA56261Field
        End Get
        Set(ByVal Value As Decimal)
            ' A5626 has eight items, so a total for its -10-soma element spans -1 to -8. For
            ' example, 10, 20 and 5.25 across three of them give 35.25.
            Me.q05A05081AA56261Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56261Specified() As Boolean
        Get
            Return Me.q05A05081AA56261FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56261FieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5626-2")> _
    Public Property Q05A05081AA56262() As Decimal
        Get
            Return Me.q05A05081AA56262Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56262Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56262Specified() As Boolean
        Get
            Return Me.q05A05081AA56262FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56262FieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5626-3")> _
    Public Property Q05A05081AA56263() As Decimal
        Get
            Return Me.q05A05081AA56263Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56263Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56263Specified() As Boolean
        Get
            Return Me.q05A05081AA56263FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56263FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Any subset of A5626 flags can be True, for example -2 and -7 only. Just those two elements
    ''' are then written.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5626-4")> _
    Public Property Q05A05081AA56264() As Decimal
        Get
            Return Me.q05A05081AA56264Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56264Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56264Specified() As Boolean
        Get
            Return Me.q05A05081AA56264FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56264FieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5626-5")> _
    Public Property Q05A05081AA56265() As Decimal
        Get
            Return Me.q05A05081AA56265Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56265Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56265Specified() As Boolean
        Get
            Return Me.q05A05081AA56265FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56265FieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5626-6")> _
    Public Property Q05A05081AA56266() As Decimal
        Get
            Return Me.q05A05081AA56266Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56266Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56266Specified() As Boolean
        Get
            Return Me.q05A05081AA56266FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56266FieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5626-7")> _
    Public Property Q05A05081AA56267() As Decimal
        Get
            Return Me.q05A05081AA56267Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56267Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56267Specified() As Boolean
        Get
            Return Me.q05A05081AA56267FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56267FieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5626-8")> _
    Public Property Q05A05081AA56268() As Decimal
        Get
            Return Me.q05A05081AA56268Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56268Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56268Specified() As Boolean
        Get
            Return Me.q05A05081AA56268FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56268FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' A file that contains an A5626-9 element matches no member here. XmlSerializer treats it as
    ''' unknown, skips it and raises its UnknownElement event, so the value is lost silently unless
    ''' that event is handled.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5626-10-soma")> _
    Public Property Q05A05081AA562610soma() As Decimal
        Get
            Return Me.q05A05081AA562610somaField
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA562610somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA562610somaSpecified() As Boolean
        Get
            ' Reading an A5626-10-soma element sets this True even when the file has no A5626 item
            ' elements at all.
            Return Me.q05A05081AA562610somaFieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA562610somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' A5627 also stops at -8 before its -10-soma element.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5627-1")> _
    Public Property Q05A05081AA56271() As Decimal
        Get
            Return Me.q05A05081AA56271Field
        End Get
        Set(ByVal Value As Decimal)
            ' A5627 items hold values independent of A5626. Copying one group into the other means
            ' pairing -1 with -1 up to -8 with -8, and copying each flag alongside.
            Me.q05A05081AA56271Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56271Specified() As Boolean
        Get
            Return Me.q05A05081AA56271FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56271FieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5627-2")> _
    Public Property Q05A05081AA56272() As Decimal
        Get
            Return Me.q05A05081AA56272Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56272Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56272Specified() As Boolean
        Get
            Return Me.q05A05081AA56272FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56272FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' When comparing a loaded object with a freshly built one, compare flags as well as amounts.
    ''' Two objects with Q05A05081AA56273 at 0 differ in output if only one has its flag True.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5627-3")> _
    Public Property Q05A05081AA56273() As Decimal
        Get
            Return Me.q05A05081AA56273Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56273Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56273Specified() As Boolean
        Get
            Return Me.q05A05081AA56273FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56273FieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5627-4")> _
    Public Property Q05A05081AA56274() As Decimal
        Get
            Return Me.q05A05081AA56274Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56274Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56274Specified() As Boolean
        Get
            Return Me.q05A05081AA56274FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56274FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' 1.005D stays 1.005 here and is written with three places unless the caller rounds it first.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5627-5")> _
    Public Property Q05A05081AA56275() As Decimal
        Get
            Return Me.q05A05081AA56275Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56275Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56275Specified() As Boolean
        Get
            Return Me.q05A05081AA56275FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56275FieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5627-6")> _
    Public Property Q05A05081AA56276() As Decimal
        Get
            Return Me.q05A05081AA56276Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56276Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56276Specified() As Boolean
        Get
            Return Me.q05A05081AA56276FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56276FieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5627-7")> _
    Public Property Q05A05081AA56277() As Decimal
        Get
            ' The amount and its flag can be set in either order. The output is the same once both
            ' are set, because nothing is written until serialization runs.
            Return Me.q05A05081AA56277Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56277Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56277Specified() As Boolean
        Get
            Return Me.q05A05081AA56277FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56277FieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5627-8")> _
    Public Property Q05A05081AA56278() As Decimal
        Get
            Return Me.q05A05081AA56278Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56278Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56278Specified() As Boolean
        Get
            Return Me.q05A05081AA56278FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56278FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Assigning to the A5627 total leaves its flag untouched. The total is written only after
    ''' Q05A05081AA562710somaSpecified is set True.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5627-10-soma")> _
    Public Property Q05A05081AA562710soma() As Decimal
        Get
            Return Me.q05A05081AA562710somaField
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA562710somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA562710somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA562710somaFieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA562710somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' A5628 has the same shape as A5626 and A5627: items -1 to -8, then -10-soma.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5628-1")> _
    Public Property Q05A05081AA56281() As Decimal
        Get
            Return Me.q05A05081AA56281Field
        End Get
        Set(ByVal Value As Decimal)
            ' A5628 follows the A5626 layout, so code that handles both groups can share one
            ' routine for items -1 to -8 and the -10-soma pair.
            Me.q05A05081AA56281Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56281Specified() As Boolean
        Get
            Return Me.q05A05081AA56281FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56281FieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5628-2")> _
    Public Property Q05A05081AA56282() As Decimal
        Get
            Return Me.q05A05081AA56282Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56282Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56282Specified() As Boolean
        Get
            Return Me.q05A05081AA56282FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56282FieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5628-3")> _
    Public Property Q05A05081AA56283() As Decimal
        Get
            Return Me.q05A05081AA56283Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56283Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56283Specified() As Boolean
        Get
            Return Me.q05A05081AA56283FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56283FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Summing A5628 in Decimal loses nothing. 0.1D added ten times gives exactly 1.0, which is
    ''' written as 1.0.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5628-4")> _
    Public Property Q05A05081AA56284() As Decimal
        Get
            Return Me.q05A05081AA56284Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56284Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56284Specified() As Boolean
        Get
            Return Me.q05A05081AA56284FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56284FieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5628-5")> _
    Public Property Q05A05081AA56285() As Decimal
        Get
            Return Me.q05A05081AA56285Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56285Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56285Specified() As Boolean
        Get
            Return Me.q05A05081AA56285FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56285FieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5628-6")> _
    Public Property Q05A05081AA56286() As Decimal
        Get
            Return Me.q05A05081AA56286Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56286Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56286Specified() As Boolean
        Get
            Return Me.q05A05081AA56286FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56286FieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5628-7")> _
    Public Property Q05A05081AA56287() As Decimal
        Get
            Return Me.q05A05081AA56287Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56287Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56287Specified() As Boolean
        Get
            Return Me.q05A05081AA56287FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56287FieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5628-8")> _
    Public Property Q05A05081AA56288() As Decimal
        Get
            Return Me.q05A05081AA56288Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56288Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56288Specified() As Boolean
        Get
            Return Me.q05A05081AA56288FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56288FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' A5628-10-soma is written only from this stored value. Changing -1 to -8 after it was set
    ''' leaves the written total out of step until it is reassigned.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5628-10-soma")> _
    Public Property Q05A05081AA562810soma() As Decimal
        Get
            Return Me.q05A05081AA562810somaField
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA562810somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA562810somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA562810somaFieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA562810somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' A5629 returns to the full run of items -1 to -9 followed by -10-soma, like A5624 and
    ''' A5625.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5629-1")> _
    Public Property Q05A05081AA56291() As Decimal
        Get
            Return Me.q05A05081AA56291Field
        End Get
        Set(ByVal Value As Decimal)
            ' With nine items again, any A5629 total needs the -9 pair, unlike A5626 to A5628.
            Me.q05A05081AA56291Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56291Specified() As Boolean
        Get
            Return Me.q05A05081AA56291FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56291FieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5629-2")> _
    Public Property Q05A05081AA56292() As Decimal
        Get
            Return Me.q05A05081AA56292Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56292Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56292Specified() As Boolean
        Get
            Return Me.q05A05081AA56292FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56292FieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5629-3")> _
    Public Property Q05A05081AA56293() As Decimal
        Get
            Return Me.q05A05081AA56293Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56293Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56293Specified() As Boolean
        Get
            Return Me.q05A05081AA56293FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56293FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Rounding each item before summing can differ from rounding the total. Three items of 1.005
    ''' rounded half-to-even give 1.00 each, summing to 3.00, while the unrounded 3.015 rounds to
    ''' 3.02.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5629-4")> _
    Public Property Q05A05081AA56294() As Decimal
        Get
            Return Me.q05A05081AA56294Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56294Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56294Specified() As Boolean
        Get
            Return Me.q05A05081AA56294FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56294FieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5629-5")> _
    Public Property Q05A05081AA56295() As Decimal
        Get
            Return Me.q05A05081AA56295Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56295Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56295Specified() As Boolean
        Get
            Return Me.q05A05081AA56295FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56295FieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5629-6")> _
    Public Property Q05A05081AA56296() As Decimal
        Get
            Return Me.q05A05081AA56296Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56296Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56296Specified() As Boolean
        Get
            Return Me.q05A05081AA56296FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56296FieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5629-7")> _
    Public Property Q05A05081AA56297() As Decimal
        Get
            Return Me.q05A05081AA56297Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56297Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56297Specified() As Boolean
        Get
            Return Me.q05A05081AA56297FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56297FieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5629-8")> _
    Public Property Q05A05081AA56298() As Decimal
        Get
            ' An object can be serialized many times, and each write reads the current flags and
            ' amounts. A later edit to A5629-8 shows up only in files written after it.
            Return Me.q05A05081AA56298Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56298Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56298Specified() As Boolean
        Get
            Return Me.q05A05081AA56298FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56298FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' A5629-9 is the final item of the group. A loop from 1 to 9 covers A5624, A5625 and A5629,
    ''' but not A5626 to A5628.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5629-9")> _
    Public Property Q05A05081AA56299() As Decimal
        Get
            Return Me.q05A05081AA56299Field
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56299Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56299Specified() As Boolean
        Get
            Return Me.q05A05081AA56299FieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56299FieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5629-10-soma")> _
    Public Property Q05A05081AA562910soma() As Decimal
        Get
            Return Me.q05A05081AA562910somaField
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA562910somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA562910somaSpecified() As Boolean
        Get
            ' The A5629 total is the last -10-soma element in the class. The A5630 group that
            ' follows has no such element.
            Return Me.q05A05081AA562910somaFieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA562910somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' A5630 has a different shape. Each of its elements carries the -soma suffix and is
    ''' numbered 1 to 9, with no plain numbered items. In the property name the item number
    ''' comes before soma, so Q05A05081AA56301soma maps to A5630-1-soma.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5630-1-soma")> _
    Public Property Q05A05081AA56301soma() As Decimal
        Get
            Return Me.q05A05081AA56301somaField
        End Get
        Set(ByVal Value As Decimal)
            ' A5630 amounts are stored one by one. Nothing here sums them, so A5630-1-soma to
            ' A5630-9-soma are nine unrelated amounts as far as these accessors go.
            Me.q05A05081AA56301somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56301somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56301somaFieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56301somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' A loop building names for A5630 places the number before soma, as in Q05A05081AA5630 &amp; n
    ''' &amp; soma, rather than following the group-plus-10 pattern used above.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5630-2-soma")> _
    Public Property Q05A05081AA56302soma() As Decimal
        Get
            Return Me.q05A05081AA56302somaField
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56302somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56302somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56302somaFieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56302somaFieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5630-3-soma")> _
    Public Property Q05A05081AA56303soma() As Decimal
        Get
            Return Me.q05A05081AA56303somaField
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56303somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56303somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56303somaFieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56303somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Negative totals are stored and written like any other amount. For example, -150.75 is
    ''' written as -150.75.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5630-4-soma")> _
    Public Property Q05A05081AA56304soma() As Decimal
        Get
            Return Me.q05A05081AA56304somaField
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56304somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56304somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56304somaFieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56304somaFieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5630-5-soma")> _
    Public Property Q05A05081AA56305soma() As Decimal
        Get
            Return Me.q05A05081AA56305somaField
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56305somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56305somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56305somaFieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56305somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Each A5630 flag is read and written on its own. Setting A5630-6-soma True does not raise the
    ''' flags of its neighbours.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5630-6-soma")> _
    Public Property Q05A05081AA56306soma() As Decimal
        Get
            Return Me.q05A05081AA56306somaField
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56306somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56306somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56306somaFieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56306somaFieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5630-7-soma")> _
    Public Property Q05A05081AA56307soma() As Decimal
        Get
            Return Me.q05A05081AA56307somaField
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56307somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56307somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56307somaFieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56307somaFieldSpecified = Value
        End Set
    End Property

    <XmlElement("Q05A-05081A-A5630-8-soma")> _
    Public Property Q05A05081AA56308soma() As Decimal
        Get
            Return Me.q05A05081AA56308somaField
        End Get
        Set(ByVal Value As Decimal)
            Me.q05A05081AA56308somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56308somaSpecified() As Boolean
        Get
            Return Me.q05A05081AA56308somaFieldSpecified
        End Get
        Set(ByVal Value As Boolean)
            Me.q05A05081AA56308somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the last -soma element of the A5630 run, numbered 9.
    ''' </summary>
    <XmlElement("Q05A-05081A-A5630-9-soma")> _
    Public Property Q05A05081AA56309soma() As Decimal
        Get
            ' Returns the stored A5630-9-soma amount. Like the other totals, the serializer reads
            ' it during writing and assigns it during reading.
            Return Me.q05A05081AA56309somaField
        End Get
        Set(ByVal Value As Decimal)
            ' Stores the amount exactly as passed, so a value such as 999.999D keeps its three
            ' places and is written that way.
            Me.q05A05081AA56309somaField = Value
        End Set
    End Property

End Class
