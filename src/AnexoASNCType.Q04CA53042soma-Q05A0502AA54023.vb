' Holds the Q04C and Q05A entries of this annex as plain values that XmlSerializer writes and
' reads, one XML element per property, with each element name fixed by its attribute string. Most
' entries are Decimal amounts, each paired with a Boolean property named after it with "Specified"
' appended. On save the serializer checks that flag to decide whether the element is written, and
' on load it sets the flag when the element is found. Amount setters and flag setters never touch
' each other, so filing an entry takes two assignments. Nothing here computes, validates or
' cross-checks values, so totals, indicators and their related amounts agree only if the calling
' code keeps them in step.
Partial Public Class AnexoASNCType

    ''' <summary>
    ''' The element names carry hyphens, which a VB identifier cannot, so the XML name exists only
    ''' in this attribute string. Renaming the property leaves the file format unchanged. Editing
    ''' the string changes which element is written and which element is read back. No Order is set
    ''' on these attributes, so the written element order follows the member order that reflection
    ''' reports. Moving these properties, or spreading them over other partial files of the class,
    ''' can change the sequence of elements in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5304-2-soma")>
    Public Property Q04CA53042soma() As Decimal
        Get
            ' The getter ignores Q04CA53042somaSpecified and returns the stored Decimal. Code that
            ' totals or displays this line therefore gets a number even when the line is not
            ' filed, and reading the flag first is the only way to tell the two apart.
            Return Me.q04CA53042somaField
        End Get
        Set(ByVal value As Decimal)
            ' The setter stores the amount and leaves Q04CA53042somaSpecified untouched. Code that
            ' fills this line must also set the flag to True, or the amount is dropped on save
            ' without any error. A Decimal cannot hold "no value", so the flag is the only way to
            ' tell an empty line from a real 0. With the flag True, 0 is written as 0. With the
            ' flag False, nothing is written.
            Me.q04CA53042somaField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer links this flag to Q04CA53042soma through the property name with "Specified"
    ''' appended, not through the element name. If one is renamed without the other, the link is
    ''' lost and the Decimal is written on every save, even as 0. When the flag is False, the
    ''' Q04C-A5304-2-soma element is left out. When reading, the serializer sets the flag to True
    ''' only if that element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53042somaSpecified() As Boolean
        Get
            ' On save the serializer reads this flag before the amount, and it reads the amount
            ' only when the flag is True. A stale value left behind a False flag never reaches the
            ' output.
            Return Me.q04CA53042somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting False withdraws a filed line without clearing its amount. Example: with
            ' Q04CA53042soma at 500D and the flag True, the element holds 500. After the flag is
            ' set to False, the next save leaves the element out, and loading that output leaves
            ' the flag False.
            Me.q04CA53042somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimals are written with the invariant culture whatever the Windows Forms thread culture
    ''' is: a point as decimal separator and no group separators. The stored scale is kept, so
    ''' 1234.50D is written as 1234.50 and 1234.5D as 1234.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5305-1")>
    Public Property Q04CA53051() As Decimal
        Get
            ' The getter returns the Decimal with no rounding, so any fixed number of places must
            ' be applied before assignment. For example, 10D / 3D assigned to Q04CA53051 is
            ' written with all its digits, as 3.3333333333333333333333333333.
            Return Me.q04CA53051Field
        End Get
        Set(ByVal value As Decimal)
            ' Negative values pass through unchanged and are written with a leading minus sign, so
            ' -75.25D appears as -75.25. Nothing in this setter limits sign or size beyond the
            ' Decimal range.
            Me.q04CA53051Field = value
        End Set
    End Property

    ''' <summary>
    ''' A Boolean field starts as False, so a newly created object writes none of these optional
    ''' amounts until each flag is switched on. XmlIgnore keeps the flag itself out of the XML.
    ''' Without it, the flag would be written as an element of its own named after the property.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53051Specified() As Boolean
        Get
            ' This flag says nothing about whether the amount is meaningful. A True flag over an
            ' amount that was never assigned writes whatever the field holds, so the amount should
            ' be assigned before or together with setting the flag.
            Return Me.q04CA53051FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The amount and this flag are separate fields that are read together only at save
            ' time, so setting the flag before or after Q04CA53051 gives the same output.
            Me.q04CA53051FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading also uses the invariant format, so text such as 1,5 or 1.234,50 does not parse. A
    ''' value outside the Decimal range fails as well. In both cases Deserialize throws
    ''' InvalidOperationException for the whole document, and no partial object is returned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5305-2")>
    Public Property Q04CA53052() As Decimal
        Get
            Return Me.q04CA53052Field
        End Get
        Set(ByVal value As Decimal)
            ' XmlSerializer assigns through this setter while loading. Any check or side effect
            ' added here also runs for every document read, and an exception thrown from it makes
            ' the whole Deserialize call fail.
            Me.q04CA53052Field = value
        End Set
    End Property

    ''' <summary>
    ''' If the element is absent when reading, this flag stays False and Q04CA53052 keeps whatever
    ''' it held after construction. Callers should check the flag before treating the amount as
    ''' filed.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53052Specified() As Boolean
        Get
            ' After a load, this getter is the only record that Q04C-A5305-2 appeared in the file.
            ' The loaded object keeps no other trace of which elements were read.
            Return Me.q04CA53052FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53052FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An element that is present but empty does not count as absent on load. Its empty text fails
    ''' Decimal parsing and the whole document is rejected, so a blank line has to be written by
    ''' leaving the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5306-1")>
    Public Property Q04CA53061() As Decimal
        Get
            Return Me.q04CA53061Field
        End Get
        Set(ByVal value As Decimal)
            ' The stored scale survives a round trip. 0D is written as 0 and 0.00D as 0.00, and
            ' each reads back with its own scale, even though VB compares the two as equal.
            Me.q04CA53061Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53061Specified() As Boolean
        Get
            Return Me.q04CA53061FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53061FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Whitespace around the number is accepted on load, so element text of 42.10 with spaces on
    ''' either side reads as 42.10. A sign may only lead the number, and exponent forms such as
    ''' 4.21E1 are rejected.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5306-2")>
    Public Property Q04CA53062() As Decimal
        Get
            Return Me.q04CA53062Field
        End Get
        Set(ByVal value As Decimal)
            ' Because the scale is kept, 12.5D and 12.50D are written as different text yet
            ' compare equal in VB. Comparing a loaded file with a saved one as text can therefore
            ' show a difference where the amounts match.
            Me.q04CA53062Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53062Specified() As Boolean
        Get
            Return Me.q04CA53062FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53062FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like every -soma member here, this property keeps exactly what was assigned. Nothing in this
    ''' class derives it from the other Q04C lines or checks it against them, so any total must be
    ''' computed and assigned by the calling code.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5307-1-soma")>
    Public Property Q04CA53071soma() As Decimal
        Get
            ' When callers add lines into a -soma total, Decimal addition throws OverflowException
            ' past about 7.9E28 instead of wrapping. An overflowing total fails in the calling
            ' code before it is ever assigned here.
            Return Me.q04CA53071somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53071somaField = value
        End Set
    End Property

    ''' <summary>
    ''' This flag is independent of the flags on the lines around it. Turning those on does not turn
    ''' this one on, and the reverse holds too, so each element must be flagged on its own.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53071somaSpecified() As Boolean
        Get
            ' A total flagged True is written even when every line it covers is unflagged, so a
            ' file can show a total with no lines behind it. Nothing here prevents that.
            Return Me.q04CA53071somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53071somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The -1 and -2 members of one line are separate fields with separate flags. Setting one
    ''' column leaves the other unset and unwritten.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5307-2-soma")>
    Public Property Q04CA53072soma() As Decimal
        Get
            Return Me.q04CA53072somaField
        End Get
        Set(ByVal value As Decimal)
            ' If this total is computed from lines whose flags are False, those unfiled amounts
            ' still count in the sum, because the getters return stored values whatever the flags
            ' say. Totals meant to cover only filed lines must test each flag.
            Me.q04CA53072somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53072somaSpecified() As Boolean
        Get
            Return Me.q04CA53072somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53072somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The XML name is matched case-sensitively on load, while the VB name is not. A file that
    ''' carries q04c-a5308-1 instead of Q04C-A5308-1 loads as if the line were absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5308-1")>
    Public Property Q04CA53081() As Decimal
        Get
            Return Me.q04CA53081Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53081Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53081Specified() As Boolean
        Get
            Return Me.q04CA53081FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53081FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An element the serializer does not recognise is skipped on load rather than rejected. A
    ''' misspelt or renamed element string therefore makes existing files load with this line
    ''' missing, and no exception shows it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5308-2")>
    Public Property Q04CA53082() As Decimal
        Get
            Return Me.q04CA53082Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53082Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53082Specified() As Boolean
        Get
            Return Me.q04CA53082FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53082FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer writes and reads only members that have both a public getter and a public
    ''' setter. Removing the setter from an amount like this one would drop its element from every
    ''' save without an error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5309-1")>
    Public Property Q04CA53091() As Decimal
        Get
            Return Me.q04CA53091Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53091Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53091Specified() As Boolean
        Get
            Return Me.q04CA53091FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53091FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Example for one line: Q04CA53091 = 200D with its flag True and Q04CA53092 = 0D with its flag
    ''' False writes only Q04C-A5309-1, holding 200. Setting Q04CA53092Specified to True adds
    ''' Q04C-A5309-2, holding 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5309-2")>
    Public Property Q04CA53092() As Decimal
        Get
            Return Me.q04CA53092Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53092Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53092Specified() As Boolean
        Get
            Return Me.q04CA53092FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53092FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Code that fills Q04CA53101 from typed text should parse with an explicit culture. CDec
    ''' follows the thread culture, so the text 1,5 becomes 1.5 under a culture with a decimal comma
    ''' but 15 under one that uses the comma for grouping, and the serializer writes whichever
    ''' Decimal results.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5310-1")>
    Public Property Q04CA53101() As Decimal
        Get
            Return Me.q04CA53101Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53101Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53101Specified() As Boolean
        Get
            Return Me.q04CA53101FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53101FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No rounding happens on the way to the XML. If a line must carry two places, round it before
    ''' assigning. Math.Round(2.345D, 2) gives 2.34 because it rounds halves to even, while
    ''' MidpointRounding.AwayFromZero gives 2.35.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5310-2")>
    Public Property Q04CA53102() As Decimal
        Get
            Return Me.q04CA53102Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53102Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53102Specified() As Boolean
        Get
            Return Me.q04CA53102FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53102FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The largest amount this element can carry is Decimal.MaxValue,
    ''' 79228162514264337593543950335, written as those digits. A file that holds one more than that
    ''' fails to load as a whole.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5311-1")>
    Public Property Q04CA53111() As Decimal
        Get
            Return Me.q04CA53111Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53111Specified() As Boolean
        Get
            Return Me.q04CA53111FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53111FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Loading and then saving with no changes reproduces each present element with the same amount
    ''' and scale, but not always the same text. A value written in a file as +7 or 007 comes back
    ''' as 7.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5311-2")>
    Public Property Q04CA53112() As Decimal
        Get
            Return Me.q04CA53112Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53112Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53112Specified() As Boolean
        Get
            Return Me.q04CA53112FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53112FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5312-1")>
    Public Property Q04CA53121() As Decimal
        Get
            Return Me.q04CA53121Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53121Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53121Specified() As Boolean
        Get
            ' After a load this returns True for any element that was found, including one whose
            ' amount is 0.
            Return Me.q04CA53121FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53121FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5312-2")>
    Public Property Q04CA53122() As Decimal
        Get
            Return Me.q04CA53122Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53122Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53122Specified() As Boolean
        Get
            Return Me.q04CA53122FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53122FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5313-1")>
    Public Property Q04CA53131() As Decimal
        Get
            Return Me.q04CA53131Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53131Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53131Specified() As Boolean
        Get
            Return Me.q04CA53131FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53131FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5313-2")>
    Public Property Q04CA53132() As Decimal
        Get
            Return Me.q04CA53132Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53132Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53132Specified() As Boolean
        Get
            Return Me.q04CA53132FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53132FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Copying an entry between objects needs both values. Assigning Q04CA53141 from another object
    ''' while leaving Q04CA53141Specified False copies a number that is never saved.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5314-1")>
    Public Property Q04CA53141() As Decimal
        Get
            Return Me.q04CA53141Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53141Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53141Specified() As Boolean
        Get
            Return Me.q04CA53141FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53141FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5314-2")>
    Public Property Q04CA53142() As Decimal
        Get
            Return Me.q04CA53142Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53142Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53142Specified() As Boolean
        Get
            Return Me.q04CA53142FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53142FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Amounts read from a file keep the scale of the text. A file holding 100.000 loads as
    ''' 100.000D and is written back as 100.000, not as 100 or 100.00.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5315-1")>
    Public Property Q04CA53151() As Decimal
        Get
            Return Me.q04CA53151Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53151Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53151Specified() As Boolean
        Get
            Return Me.q04CA53151FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53151FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A file can hold Q04C-A5315-2 without Q04C-A5315-1. Each is loaded on its own, and the
    ''' missing one simply keeps its flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5315-2")>
    Public Property Q04CA53152() As Decimal
        Get
            Return Me.q04CA53152Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53152Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53152Specified() As Boolean
        Get
            Return Me.q04CA53152FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53152FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XML that places this element under a different parent or in another namespace does not reach
    ''' this property, because the serializer matches both the local name and the namespace.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5316-1")>
    Public Property Q04CA53161() As Decimal
        Get
            Return Me.q04CA53161Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53161Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53161Specified() As Boolean
        Get
            Return Me.q04CA53161FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53161FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Code that clears a whole set of lines can set every amount to 0, but it must also decide
    ''' each flag. With the flags left True, the next save files every line as 0 rather than leaving
    ''' it blank.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5316-2")>
    Public Property Q04CA53162() As Decimal
        Get
            Return Me.q04CA53162Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53162Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53162Specified() As Boolean
        Get
            Return Me.q04CA53162FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53162FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Comparing two objects field by field has to include the flags. Two objects with equal
    ''' amounts but a different Q04CA53171Specified produce different files.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5317-1")>
    Public Property Q04CA53171() As Decimal
        Get
            Return Me.q04CA53171Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53171Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53171Specified() As Boolean
        Get
            Return Me.q04CA53171FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53171FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element text is produced from the Decimal alone, so a currency symbol, unit or percent
    ''' sign shown to a user never reaches the file. Such text inside a file makes the load fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5317-2")>
    Public Property Q04CA53172() As Decimal
        Get
            Return Me.q04CA53172Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53172Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53172Specified() As Boolean
        Get
            Return Me.q04CA53172FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53172FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5318-1")>
    Public Property Q04CA53181() As Decimal
        Get
            Return Me.q04CA53181Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53181Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53181Specified() As Boolean
        Get
            Return Me.q04CA53181FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53181FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5318-2")>
    Public Property Q04CA53182() As Decimal
        Get
            Return Me.q04CA53182Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53182Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53182Specified() As Boolean
        Get
            Return Me.q04CA53182FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53182FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' As with the other -soma members, the value is written as assigned. When it is meant to match
    ''' other lines, it must be refreshed whenever those lines change, because no setter here does
    ''' that.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5319-1-soma")>
    Public Property Q04CA53191soma() As Decimal
        Get
            ' A loaded file supplies this total exactly as written in the XML, even when it does
            ' not match the lines it is meant to sum. No step on load compares the two.
            Return Me.q04CA53191somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53191somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53191somaSpecified() As Boolean
        Get
            Return Me.q04CA53191somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53191somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5319-2-soma")>
    Public Property Q04CA53192soma() As Decimal
        Get
            Return Me.q04CA53192somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53192somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53192somaSpecified() As Boolean
        Get
            Return Me.q04CA53192somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53192somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5320-1")>
    Public Property Q04CA53201() As Decimal
        Get
            Return Me.q04CA53201Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53201Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53201Specified() As Boolean
        Get
            Return Me.q04CA53201FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53201FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5320-2")>
    Public Property Q04CA53202() As Decimal
        Get
            Return Me.q04CA53202Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53202Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53202Specified() As Boolean
        Get
            Return Me.q04CA53202FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53202FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal addition in caller code is exact for amounts like these, so summing 0.1D ten times
    ''' gives exactly 1.0, unlike Double. Building totals in Double before assigning them here can
    ''' leave small errors in the saved text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5321-1")>
    Public Property Q04CA53211() As Decimal
        Get
            Return Me.q04CA53211Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53211Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53211Specified() As Boolean
        Get
            Return Me.q04CA53211FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53211FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5321-2")>
    Public Property Q04CA53212() As Decimal
        Get
            Return Me.q04CA53212Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53212Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53212Specified() As Boolean
        Get
            Return Me.q04CA53212FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53212FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Converting a Double keeps at most 15 significant digits. CDec(0.1R + 0.2R) yields 0.3, and
    ''' CDec(1234567890.123456789R) yields 1234567890.12346, which is then written as is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5322-1")>
    Public Property Q04CA53221() As Decimal
        Get
            Return Me.q04CA53221Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53221Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53221Specified() As Boolean
        Get
            Return Me.q04CA53221FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53221FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5322-2")>
    Public Property Q04CA53222() As Decimal
        Get
            Return Me.q04CA53222Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53222Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53222Specified() As Boolean
        Get
            Return Me.q04CA53222FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53222FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Example: after loading a file that holds Q04C-A5323-1 with 0 and has no Q04C-A5323-2,
    ''' Q04CA53231Specified is True and Q04CA53232Specified is False. Saving with no changes writes
    ''' the same single element back.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5323-1")>
    Public Property Q04CA53231() As Decimal
        Get
            Return Me.q04CA53231Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53231Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53231Specified() As Boolean
        Get
            Return Me.q04CA53231FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53231FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5323-2")>
    Public Property Q04CA53232() As Decimal
        Get
            Return Me.q04CA53232Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53232Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53232Specified() As Boolean
        Get
            Return Me.q04CA53232FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53232FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A Decimal cannot be NaN or infinite, so unlike a Double every value that can be assigned has
    ''' a valid XML form. The only failures for this element come from text being read, not from
    ''' writing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5324-1")>
    Public Property Q04CA53241() As Decimal
        Get
            Return Me.q04CA53241Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53241Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53241Specified() As Boolean
        Get
            Return Me.q04CA53241FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53241FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5324-2")>
    Public Property Q04CA53242() As Decimal
        Get
            Return Me.q04CA53242Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53242Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53242Specified() As Boolean
        Get
            Return Me.q04CA53242FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53242FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5325-1")>
    Public Property Q04CA53251() As Decimal
        Get
            Return Me.q04CA53251Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53251Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53251Specified() As Boolean
        Get
            Return Me.q04CA53251FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53251FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5325-2")>
    Public Property Q04CA53252() As Decimal
        Get
            Return Me.q04CA53252Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53252Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53252Specified() As Boolean
        Get
            Return Me.q04CA53252FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53252FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5326-1")>
    Public Property Q04CA53261() As Decimal
        Get
            Return Me.q04CA53261Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53261Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53261Specified() As Boolean
        Get
            Return Me.q04CA53261FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53261FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing relates the -1 and -2 amounts of one line. Assigning 600D and 400D takes two
    ''' assignments and two flags, and no check here compares them with each other or with any
    ''' total.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5326-2")>
    Public Property Q04CA53262() As Decimal
        Get
            Return Me.q04CA53262Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53262Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53262Specified() As Boolean
        Get
            Return Me.q04CA53262FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53262FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' VB Decimal literals need the D suffix to keep their scale as typed. 5.10D is stored with two
    ''' places and written as 5.10, while CDec(5.1) stores 5.1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5327-1")>
    Public Property Q04CA53271() As Decimal
        Get
            Return Me.q04CA53271Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53271Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53271Specified() As Boolean
        Get
            Return Me.q04CA53271FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53271FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5327-2")>
    Public Property Q04CA53272() As Decimal
        Get
            Return Me.q04CA53272Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53272Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53272Specified() As Boolean
        Get
            Return Me.q04CA53272FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53272FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5328-1")>
    Public Property Q04CA53281() As Decimal
        Get
            Return Me.q04CA53281Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53281Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53281Specified() As Boolean
        Get
            Return Me.q04CA53281FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Flags can change any number of times before a save, and only the value at the moment
            ' of serialization counts. Setting this True and then False leaves no element behind.
            Me.q04CA53281FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5328-2")>
    Public Property Q04CA53282() As Decimal
        Get
            Return Me.q04CA53282Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53282Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53282Specified() As Boolean
        Get
            Return Me.q04CA53282FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53282FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5329-1")>
    Public Property Q04CA53291() As Decimal
        Get
            Return Me.q04CA53291Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53291Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53291Specified() As Boolean
        Get
            Return Me.q04CA53291FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53291FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Because absent and zero differ only through the flag, code that exports these amounts
    ''' elsewhere has to carry the flags with them. Otherwise a blank line turns into a filed 0 on
    ''' the way back.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5329-2")>
    Public Property Q04CA53292() As Decimal
        Get
            Return Me.q04CA53292Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53292Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53292Specified() As Boolean
        Get
            Return Me.q04CA53292FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53292FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Two -soma lines in a row are separate elements. Assigning one does not fill or flag the
    ''' next.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5330-1-soma")>
    Public Property Q04CA53301soma() As Decimal
        Get
            ' A total read after a load and the lines it covers come from the file independently.
            ' Code that depends on the total should decide whether to use it as loaded or
            ' recompute it from the filed lines.
            Return Me.q04CA53301somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53301somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53301somaSpecified() As Boolean
        Get
            Return Me.q04CA53301somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53301somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5330-2-soma")>
    Public Property Q04CA53302soma() As Decimal
        Get
            Return Me.q04CA53302somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53302somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53302somaSpecified() As Boolean
        Get
            Return Me.q04CA53302somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53302somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The -1 and -2 totals of A5331 can disagree with each other and with any lines in every way.
    ''' A loaded file is taken as it stands, and a save writes the same values back if nothing is
    ''' reassigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5331-1-soma")>
    Public Property Q04CA53311soma() As Decimal
        Get
            Return Me.q04CA53311somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53311somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53311somaSpecified() As Boolean
        Get
            Return Me.q04CA53311somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53311somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5331-2-soma")>
    Public Property Q04CA53312soma() As Decimal
        Get
            Return Me.q04CA53312somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53312somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53312somaSpecified() As Boolean
        Get
            Return Me.q04CA53312somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53312somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5332-1")>
    Public Property Q04CA53321() As Decimal
        Get
            Return Me.q04CA53321Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53321Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53321Specified() As Boolean
        Get
            Return Me.q04CA53321FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53321FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The flag and the amount of Q04C-A5332-2 can be set in either order, but both must be set
    ''' before the save. Setting the flag after serializing has no effect on output already written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5332-2")>
    Public Property Q04CA53322() As Decimal
        Get
            Return Me.q04CA53322Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53322Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53322Specified() As Boolean
        Get
            Return Me.q04CA53322FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53322FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Example: Q04CA53331 = 1234.5D and Q04CA53332 = -0.75D, both flagged, give two elements with
    ''' the texts 1234.5 and -0.75, in the order the members are reported.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5333-1")>
    Public Property Q04CA53331() As Decimal
        Get
            Return Me.q04CA53331Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53331Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53331Specified() As Boolean
        Get
            Return Me.q04CA53331FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53331FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5333-2")>
    Public Property Q04CA53332() As Decimal
        Get
            Return Me.q04CA53332Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53332Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53332Specified() As Boolean
        Get
            Return Me.q04CA53332FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53332FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5334-1")>
    Public Property Q04CA53341() As Decimal
        Get
            Return Me.q04CA53341Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53341Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53341Specified() As Boolean
        Get
            Return Me.q04CA53341FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53341FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5334-2")>
    Public Property Q04CA53342() As Decimal
        Get
            Return Me.q04CA53342Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04CA53342Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53342Specified() As Boolean
        Get
            Return Me.q04CA53342FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04CA53342FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The indicator is a value type. False and absent can only be told apart through
    ''' Q05A0501AindicadorSpecified: with the flag True, False is written as "false"; with the flag
    ''' False, no element is written. On reading, "1" and "0" are accepted as well as "true" and
    ''' "false".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0501A-indicador")>
    Public Property Q05A0501Aindicador() As Boolean
        Get
            ' Reading True or TRUE from the file fails, because only the lower-case words and the
            ' digits 1 and 0 are accepted. Surrounding whitespace is allowed.
            Return Me.q05A0501AindicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0501AindicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' The flag for Q05A0501Aindicador must be set separately, because the indicator setter only
    ''' stores the Boolean.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0501AindicadorSpecified() As Boolean
        Get
            ' After a load this returns True whenever Q05A-0501A-indicador was present, even when
            ' its text was false or 0. Presence and value have to be read separately.
            Return Me.q05A0501AindicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0501AindicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This String has no Specified flag, because a reference type can express absence by itself. A
    ''' value of Nothing leaves the element out of the XML. Any other string is written as element
    ''' content, so an empty string and Nothing do not give the same output. The text is written as
    ''' entered, with no length or content check in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0501A-divulgacao")>
    Public Property Q05A0501Adivulgacao() As String
        Get
            ' After a load this returns Nothing only when the element was missing. An empty
            ' Q05A-0501A-divulgacao element reads back as an empty string.
            Return Me.q05A0501AdivulgacaoField
        End Get
        Set(ByVal value As String)
            ' Callers need not escape markup characters. Text containing an ampersand or a
            ' less-than sign is escaped on save and read back unchanged.
            Me.q05A0501AdivulgacaoField = value
        End Set
    End Property

    ''' <summary>
    ''' This indicator and the Q05A-0502A amounts below are independent fields. Changing the
    ''' indicator neither clears nor flags those amounts, so keeping them consistent with it is up
    ''' to the calling code.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-indicador")>
    Public Property Q05A0502Aindicador() As Boolean
        Get
            ' Example: with Q05A0502Aindicador False and flagged, and Q05A0502AA54001 = 300D with
            ' its flag True, the file holds the indicator as false followed by the amount 300.
            ' Nothing here stops that pairing.
            Return Me.q05A0502AindicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0502AindicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' Without this flag set, the indicator is left out even when it is True. Code that only sets
    ''' Q05A0502Aindicador = True saves nothing for it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AindicadorSpecified() As Boolean
        Get
            Return Me.q05A0502AindicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0502AindicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This amount is written only when Q05A0502AA54001Specified is True, whatever the value of
    ''' Q05A0502Aindicador.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5400-1")>
    Public Property Q05A0502AA54001() As Decimal
        Get
            ' Reading this amount after a load does not tell whether the indicator was filed. Both
            ' Q05A0502AindicadorSpecified and Q05A0502AA54001Specified must be checked to know
            ' what the file held.
            Return Me.q05A0502AA54001Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0502AA54001Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54001Specified() As Boolean
        Get
            Return Me.q05A0502AA54001FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0502AA54001FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The numeric parts of these element names are used as written. They do not run in an unbroken
    ''' sequence, and renumbering them would produce elements the reading side would not match.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5400-4")>
    Public Property Q05A0502AA54004() As Decimal
        Get
            ' Q05A-0502A-A5400-4 is parsed like the Q04C amounts. Leading spaces and a leading
            ' sign are accepted, and anything else besides digits and a single point makes the
            ' load fail.
            Return Me.q05A0502AA54004Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0502AA54004Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54004Specified() As Boolean
        Get
            Return Me.q05A0502AA54004FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0502AA54004FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Example: Q05A0502AA54011 = 80D and Q05A0502AA54012soma = 80D, both flagged, writes two
    ''' elements holding 80. Changing the first to 95D later leaves the -soma element at 80 until
    ''' code reassigns it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5401-1")>
    Public Property Q05A0502AA54011() As Decimal
        Get
            Return Me.q05A0502AA54011Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0502AA54011Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54011Specified() As Boolean
        Get
            Return Me.q05A0502AA54011FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0502AA54011FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This -soma member keeps the assigned value and is not computed from Q05A0502AA54011 or any
    ''' other field in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5401-2-soma")>
    Public Property Q05A0502AA54012soma() As Decimal
        Get
            Return Me.q05A0502AA54012somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0502AA54012somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54012somaSpecified() As Boolean
        Get
            Return Me.q05A0502AA54012somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0502AA54012somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A -soma amount may be negative or fractional like any other Decimal, whether assigned or
    ''' loaded. Nothing here requires a total to be positive or whole.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5401-3-soma")>
    Public Property Q05A0502AA54013soma() As Decimal
        Get
            Return Me.q05A0502AA54013somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0502AA54013somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54013somaSpecified() As Boolean
        Get
            Return Me.q05A0502AA54013somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0502AA54013somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5401-4-soma")>
    Public Property Q05A0502AA54014soma() As Decimal
        Get
            Return Me.q05A0502AA54014somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0502AA54014somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54014somaSpecified() As Boolean
        Get
            Return Me.q05A0502AA54014somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Turning this flag off after a load drops A5401-4 from the next save. The other A5401
            ' totals keep their own flags and are still written.
            Me.q05A0502AA54014somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A5402 element names begin at -2 as written. The string must stay as it is for existing
    ''' files to load into this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5402-2")>
    Public Property Q05A0502AA54022() As Decimal
        Get
            Return Me.q05A0502AA54022Field
        End Get
        Set(ByVal value As Decimal)
            ' Setting this amount leaves Q05A0502AA54022Specified as it was. A value changed after
            ' a load is therefore written only if the element was in the file or the flag is set
            ' in code.
            Me.q05A0502AA54022Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54022Specified() As Boolean
        Get
            Return Me.q05A0502AA54022FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0502AA54022FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' On save, this element comes after all the members declared above it in this file. Any
    ''' element added below should be placed where the expected element sequence requires it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5402-3")>
    Public Property Q05A0502AA54023() As Decimal
        Get
            ' The stored amount is returned as is. Totals that include A5402-3 must read it here
            ' and combine it in the calling code, because no -soma getter or setter here reads it.
            Return Me.q05A0502AA54023Field
        End Get
        Set(ByVal value As Decimal)
            ' Validation added to this setter would also run on every load, because XmlSerializer
            ' assigns through it.
            Me.q05A0502AA54023Field = value
        End Set
    End Property

End Class
