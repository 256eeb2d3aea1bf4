' Holds a flat set of values for XmlSerializer to write to and read from a form annex: a repeating
' list of lines, a block of 05301A totals and a series of 05302A runs of columns with totals. Most
' values are paired with an ignored Boolean flag. The serializer writes an element only when its
' flag is True, and it sets the flag to True when it reads that element. Every getter and setter
' shown only reads or stores its own backing field, so no member validates, rounds or derives
' anything from another. Data comes either from calling code that assigns values and flags before
' Serialize, or from Deserialize, which fills them from the file. Only the state at the moment
' Serialize runs decides the output.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType

    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer pairs a Boolean named
    ''' &lt;member&gt;Specified with the member of the same name, here Q05A0530Aindicador. When the
    ''' flag is False that element is not written. After reading, the flag is True only if the
    ''' element was in the file. If either name changes so they no longer match, the serializer
    ''' stops seeing the flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0530AindicadorSpecified() As Boolean
        Get
            ' Returns the stored flag and nothing else. The getter never looks at
            ' Q05A0530Aindicador itself, so the flag alone decides whether that element appears,
            ' whatever the indicator holds.
            Return Me.q05A0530AindicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Keep this setter public and writable. XmlSerializer only uses public read/write
            ' properties, and Deserialize sets the flag to True through it when the element is
            ' found.
            Me.q05A0530AindicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The list is written as one Q05A-05301A-lista element that wraps one Q05A-05301A-linha
    ''' element per array entry, in array order. Nothing writes no wrapper at all, while an empty
    ''' array writes an empty wrapper, so the two produce different XML. IsNullable:=False means a
    ''' Nothing entry inside the array is skipped rather than written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Q05A-05301A-linha", IsNullable:=False),
     System.Xml.Serialization.XmlArrayAttribute("Q05A-05301A-lista")>
    Public Property Q05A05301Alista() As AnexoASNCTypeQ05A05301Alinha()
        Get
            ' Returns the stored array itself, not a copy. Changing an element through the
            ' returned array changes what will be serialized.
            Return Me.q05A05301AlistaField
        End Get
        Set(ByVal value As AnexoASNCTypeQ05A05301Alinha())
            ' Stores the caller's array reference as given. It is not checked for Nothing, for
            ' empty, or against the totals below.
            Me.q05A05301AlistaField = value
        End Set
    End Property

    ''' <summary>
    ''' Each -soma value in this class is stored exactly as set. Nothing here recomputes it from the
    ''' list lines or checks it against them, so the caller must keep it in step with
    ''' Q05A05301Alista before writing. The hyphenated XML name exists only in the attribute string.
    ''' Renaming the property leaves the file format alone, but editing the string changes the
    ''' element name the file must use.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6041-4-soma")>
    Public Property Q05A05301AA60414soma() As Decimal
        Get
            ' Returns the field with its scale untouched. A value set as 1500D reads back and is
            ' written as 1500, while 1500.00D is written as 1500.00, even though the two compare
            ' equal with =.
            Return Me.q05A05301AA60414somaField
        End Get
        Set(ByVal value As Decimal)
            ' Setting a value does not set Q05A05301AA60414somaSpecified. Until that flag is True
            ' the element is left out, even for a nonzero value such as 1500.00.
            Me.q05A05301AA60414somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal cannot be Nothing, so this flag is the only way to tell an absent element from an
    ''' explicit 0. After reading, False with a value of 0 means the element was missing, while True
    ''' with 0 means the file held 0. Code that fills the annex must set the flag together with the
    ''' value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05301AA60414somaSpecified() As Boolean
        Get
            ' XmlSerializer calls this getter while writing and skips the element when it returns
            ' False. Nothing links the flag to the value, so a total of 0 with the flag True is
            ' written as an explicit 0 element.
            Return Me.q05A05301AA60414somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Value and flag may be assigned in either order, since each setter only stores a
            ' field. Setting False does not reset the value, so turning the flag on again later
            ' writes the old amount once more.
            Me.q05A05301AA60414somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The totals from A6042 through A6064 repeat the A6041 pair: a value element plus an ignored
    ''' flag with the same name and Specified appended. The rules above hold for each of them,
    ''' except A6053, which is a Long.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6042-4-soma")>
    Public Property Q05A05301AA60424soma() As Decimal
        Get
            ' A file value such as 2,500.00 or 2.5E3 makes Deserialize throw. XmlSerializer parses
            ' Decimal through XmlConvert, which accepts an optional sign, a period and surrounding
            ' whitespace, but no group separators and no exponent.
            Return Me.q05A05301AA60424somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05301AA60424somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05301AA60424somaSpecified() As Boolean
        Get
            ' If only this flag is set True and the value is never assigned, the element is still
            ' written. It holds whatever the field contains, which is 0 if nothing has assigned
            ' it.
            Return Me.q05A05301AA60424somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05301AA60424somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer matches the file against the attribute string exactly. An element spelled
    ''' without hyphens, such as Q05A05301AA60434soma, is not read into this property, and its flag
    ''' stays False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6043-4-soma")>
    Public Property Q05A05301AA60434soma() As Decimal
        Get
            Return Me.q05A05301AA60434somaField
        End Get
        Set(ByVal value As Decimal)
            ' Overwriting a value does not touch the flag. After a read that found 0 and set the
            ' flag True, assigning 320.10 keeps the flag True, and the new amount is written.
            Me.q05A05301AA60434somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05301AA60434somaSpecified() As Boolean
        Get
            ' After reading a document that lacks this element, the flag stays False and the value
            ' keeps what it had. A consumer that adds up totals without checking the flags
            ' therefore counts an absent total as that value, usually 0.
            Return Me.q05A05301AA60434somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05301AA60434somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No total in this block reads or writes another, so editing one pair of properties cannot
    ''' change what any neighbouring element writes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6044-4-soma")>
    Public Property Q05A05301AA60444soma() As Decimal
        Get
            Return Me.q05A05301AA60444somaField
        End Get
        Set(ByVal value As Decimal)
            ' Round trip example: writing 75.5 with the flag True gives a Q05A-05301A-A6044-4-soma
            ' element containing 75.5. Reading that back stores 75.5 here and sets the flag True,
            ' so a second Serialize writes the same element.
            Me.q05A05301AA60444somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05301AA60444somaSpecified() As Boolean
        Get
            Return Me.q05A05301AA60444somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting False on an object that was read from a file drops the element on the next
            ' Serialize. The field still holds the amount that was read.
            Me.q05A05301AA60444somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No sign check is made on any total. A negative amount such as -150.25 is stored and written
    ''' as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6045-4-soma")>
    Public Property Q05A05301AA60454soma() As Decimal
        Get
            ' A file value with a leading plus, such as +150.25, is accepted on reading and stored
            ' as 150.25. It is written back without the plus.
            Return Me.q05A05301AA60454somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05301AA60454somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05301AA60454somaSpecified() As Boolean
        Get
            ' Whitespace around the number inside the element, such as a line break before 150.25,
            ' is tolerated on reading, and the flag is still set True.
            Return Me.q05A05301AA60454somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05301AA60454somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6046-4-soma")>
    Public Property Q05A05301AA60464soma() As Decimal
        Get
            ' Trailing zeros read from a file are kept. A file value of 12.00 is stored with two
            ' decimal places and written back as 12.00, not as 12.
            Return Me.q05A05301AA60464somaField
        End Get
        Set(ByVal value As Decimal)
            ' The setter applies no scale limit, so rounding is left to the caller.
            ' Math.Round(10.005D, 2) gives 10.00 because it rounds half to even, while
            ' MidpointRounding.AwayFromZero gives 10.01.
            Me.q05A05301AA60464somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05301AA60464somaSpecified() As Boolean
        Get
            Return Me.q05A05301AA60464somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' To clear this entry, set the flag False so the element is dropped. Setting the value
            ' to 0 as well stops a later flag change from bringing back the old amount.
            Me.q05A05301AA60464somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XML names are case-sensitive, so a file element written as q05a-05301a-a6047-4-soma is not
    ''' matched here, and this pair keeps its prior state.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6047-4-soma")>
    Public Property Q05A05301AA60474soma() As Decimal
        Get
            Return Me.q05A05301AA60474somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05301AA60474somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05301AA60474somaSpecified() As Boolean
        Get
            ' A freshly read object reports True here only for elements that were actually in the
            ' file, so this getter can tell which totals the file supplied.
            Return Me.q05A05301AA60474somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05301AA60474somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6048-4-soma")>
    Public Property Q05A05301AA60484soma() As Decimal
        Get
            ' Decimal keeps 28 to 29 significant digits, so a total such as
            ' 12345678901234567890.12 is stored and written without loss.
            Return Me.q05A05301AA60484somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05301AA60484somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05301AA60484somaSpecified() As Boolean
        Get
            ' Copying a total from one annex object to another needs both setters. Copy the value
            ' and this flag together, or the target keeps its own flag and may leave the element
            ' out.
            Return Me.q05A05301AA60484somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05301AA60484somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6049-4-soma")>
    Public Property Q05A05301AA60494soma() As Decimal
        Get
            ' Caller arithmetic on these totals follows Decimal rules. Adding 0.1D ten times gives
            ' exactly 1.0, so no binary rounding error reaches the written XML.
            Return Me.q05A05301AA60494somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05301AA60494somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05301AA60494somaSpecified() As Boolean
        Get
            ' The getter does no check on the value, so it cannot report whether the total is
            ' nonzero. Code that writes only nonzero totals must compare the value itself and
            ' assign the flag.
            Return Me.q05A05301AA60494somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05301AA60494somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6050-4-soma")>
    Public Property Q05A05301AA60504soma() As Decimal
        Get
            ' Decimal is a structure, so the getter hands back a copy of the number. Changing it
            ' in a caller's variable leaves this total alone, unlike the list array, which is
            ' returned by reference.
            Return Me.q05A05301AA60504somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05301AA60504somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05301AA60504somaSpecified() As Boolean
        Get
            ' Nothing synchronizes a value with its flag. A thread reading the pair while another
            ' thread assigns it can see the new value with the old flag, or the reverse.
            Return Me.q05A05301AA60504somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05301AA60504somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6051-4-soma")>
    Public Property Q05A05301AA60514soma() As Decimal
        Get
            ' Decimal.MaxValue is written as 79228162514264337593543950335 and reads back
            ' unchanged. A file value one greater overflows, and Deserialize throws.
            Return Me.q05A05301AA60514somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05301AA60514somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05301AA60514somaSpecified() As Boolean
        Get
            Return Me.q05A05301AA60514somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05301AA60514somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Totals may be assigned in any order, because each setter stores only into its own field and
    ''' none reads another member.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6052-4-soma")>
    Public Property Q05A05301AA60524soma() As Decimal
        Get
            Return Me.q05A05301AA60524somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05301AA60524somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05301AA60524somaSpecified() As Boolean
        Get
            ' Two objects holding equal amounts but different flags write different documents.
            ' Comparing annexes by value alone therefore misses an element that one of them drops
            ' or adds.
            Return Me.q05A05301AA60524somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05301AA60524somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This total is a Long, unlike its Decimal neighbours, so it holds whole numbers only. A file
    ''' value such as 12.5 makes Deserialize throw instead of rounding. Converting a Decimal for it
    ''' with CLng rounds half to even, so 12.5 becomes 12 and 13.5 becomes 14.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6053-4-soma")>
    Public Property Q05A05301AA60534soma() As Long
        Get
            ' The Long is written as a plain integer such as 12, with no decimal point. A file
            ' value written as 12.0 also makes Deserialize throw, since only digits with an
            ' optional sign are accepted.
            Return Me.q05A05301AA60534somaField
        End Get
        Set(ByVal value As Long)
            ' The range is about plus or minus 9.22E18. CLng on a Decimal outside that range
            ' throws OverflowException before this setter is reached.
            Me.q05A05301AA60534somaField = value
        End Set
    End Property

    ''' <summary>
    ''' This follows the same pairing rule as the Decimal totals. The default False means a Long of
    ''' 0 is not written until the flag is set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05301AA60534somaSpecified() As Boolean
        Get
            Return Me.q05A05301AA60534somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Reading sets this True even when the element holds 0, so a zero that was in the file
            ' stays present after a round trip.
            Me.q05A05301AA60534somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This returns to Decimal. Any value with a fractional part is kept to the scale it was given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6054-4-soma")>
    Public Property Q05A05301AA60544soma() As Decimal
        Get
            ' A value taken from the Long total above converts to Decimal exactly, since every
            ' Long fits within Decimal's range and precision.
            Return Me.q05A05301AA60544somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05301AA60544somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05301AA60544somaSpecified() As Boolean
        Get
            ' Flags are plain Booleans with no record of how they became True. A flag set by
            ' Deserialize and one set by caller code cannot be told apart afterwards.
            Return Me.q05A05301AA60544somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05301AA60544somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6055-4-soma")>
    Public Property Q05A05301AA60554soma() As Decimal
        Get
            Return Me.q05A05301AA60554somaField
        End Get
        Set(ByVal value As Decimal)
            ' Converting a Double with CDec before assigning rounds it to about 15 significant
            ' digits, so CDec(0.1 + 0.2) stores 0.3.
            Me.q05A05301AA60554somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05301AA60554somaSpecified() As Boolean
        Get
            Return Me.q05A05301AA60554somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05301AA60554somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6056-4-soma")>
    Public Property Q05A05301AA60564soma() As Decimal
        Get
            ' Nothing is cached or computed on read, so the getter returns the value currently in
            ' the field, as last stored by the setter or by Deserialize.
            Return Me.q05A05301AA60564somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05301AA60564somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05301AA60564somaSpecified() As Boolean
        Get
            Return Me.q05A05301AA60564somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05301AA60564somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6057-4-soma")>
    Public Property Q05A05301AA60574soma() As Decimal
        Get
            ' A6057 is written and read independently of A6056 and A6058. A file may supply any
            ' subset of these totals, and each absent one leaves its flag False.
            Return Me.q05A05301AA60574somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05301AA60574somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05301AA60574somaSpecified() As Boolean
        Get
            Return Me.q05A05301AA60574somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05301AA60574somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6058-4-soma")>
    Public Property Q05A05301AA60584soma() As Decimal
        Get
            ' Multiplying two amounts adds their scales. For example, 2.50D * 1.20D gives 3.0000,
            ' which is written with four decimal places unless the caller rounds first.
            Return Me.q05A05301AA60584somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05301AA60584somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05301AA60584somaSpecified() As Boolean
        Get
            Return Me.q05A05301AA60584somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05301AA60584somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6059-4-soma")>
    Public Property Q05A05301AA60594soma() As Decimal
        Get
            ' Dividing can produce long fractions. 100D / 3D gives 33.333333333333333333333333333,
            ' and that full digit string would be written here if assigned unrounded.
            Return Me.q05A05301AA60594somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05301AA60594somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05301AA60594somaSpecified() As Boolean
        Get
            Return Me.q05A05301AA60594somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05301AA60594somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6060-4-soma")>
    Public Property Q05A05301AA60604soma() As Decimal
        Get
            Return Me.q05A05301AA60604somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05301AA60604somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05301AA60604somaSpecified() As Boolean
        Get
            Return Me.q05A05301AA60604somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05301AA60604somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6061-4-soma")>
    Public Property Q05A05301AA60614soma() As Decimal
        Get
            ' A6061 behaves like the other 05301A totals. Only A6053 in this block differs in
            ' type, so shared handling written for Decimal fits every other total from A6041 to
            ' A6064.
            Return Me.q05A05301AA60614somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05301AA60614somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05301AA60614somaSpecified() As Boolean
        Get
            Return Me.q05A05301AA60614somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05301AA60614somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6062-4-soma")>
    Public Property Q05A05301AA60624soma() As Decimal
        Get
            Return Me.q05A05301AA60624somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05301AA60624somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05301AA60624somaSpecified() As Boolean
        Get
            Return Me.q05A05301AA60624somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05301AA60624somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6063-4-soma")>
    Public Property Q05A05301AA60634soma() As Decimal
        Get
            Return Me.q05A05301AA60634somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05301AA60634somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05301AA60634somaSpecified() As Boolean
        Get
            Return Me.q05A05301AA60634somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05301AA60634somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked check for any total in this block: if the matching amounts across the list lines are
    ''' 100.00 and 50.25, the caller sets 150.25 here with its flag True. Storing 150.2 instead
    ''' would be written as given without complaint.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05301A-A6064-4-soma")>
    Public Property Q05A05301AA60644soma() As Decimal
        Get
            Return Me.q05A05301AA60644somaField
        End Get
        Set(ByVal value As Decimal)
            ' The 05302A runs below use their own value and flag pairs, and none of them reads
            ' this total.
            Me.q05A05301AA60644somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05301AA60644somaSpecified() As Boolean
        Get
            Return Me.q05A05301AA60644somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' As with every flag here, assigning True or False stores the Boolean and nothing
            ' more; no event or validation runs.
            Me.q05A05301AA60644somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' From here the values come in runs of -1, -2, -3 and a -4-soma for each A60nn code. Every
    ''' element has its own Specified flag, so any single column can be present or absent
    ''' independently of the others in its run. Writing a total does not make its parts appear, and
    ''' writing the parts does not make the total appear.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6065-1")>
    Public Property Q05A05302AA60651() As Decimal
        Get
            ' XmlSerializer writes Decimal in invariant form with a period and keeps the stored
            ' scale, so a value set as 1234.50D is written as 1234.50. This does not depend on the
            ' regional settings the forms display with. A file value outside Decimal's range of
            ' about 7.9E28 makes Deserialize throw.
            Return Me.q05A05302AA60651Field
        End Get
        Set(ByVal value As Decimal)
            ' Example: a run entered as 100, 200 and 50 with its three flags True writes three
            ' elements. Its -4-soma stays absent, or keeps an older amount, unless the caller also
            ' sets 350 and that total's flag.
            Me.q05A05302AA60651Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag for each plain column works like the totals' flags. Leaving it False drops the
    ''' element even when the value was typed in.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60651Specified() As Boolean
        Get
            Return Me.q05A05302AA60651FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The written document does not depend on which flags were set first. Assigning the -3
            ' flag before the -1 flag gives the same output, since the serializer only reads the
            ' final state.
            Me.q05A05302AA60651FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6065-2")>
    Public Property Q05A05302AA60652() As Decimal
        Get
            ' A file may carry the -2 column of a run without the -1 or -3 columns. Reading such a
            ' file sets only this flag among the run's three value flags.
            Return Me.q05A05302AA60652Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60652Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60652Specified() As Boolean
        Get
            ' The A6065-1 flag being True does not mean the -2 flag is True, so check each
            ' column's own flag before using its value.
            Return Me.q05A05302AA60652FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60652FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6065-3")>
    Public Property Q05A05302AA60653() As Decimal
        Get
            ' Amounts in a run are not limited to positive values or to two decimals. A value of
            ' -0.125 in the -3 column is stored and written as given.
            Return Me.q05A05302AA60653Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60653Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60653Specified() As Boolean
        Get
            ' After loading a file, a run whose three column flags are False while its total flag
            ' is True came from a file carrying only that total.
            Return Me.q05A05302AA60653FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60653FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is stored as set, like the 05301A totals. No value in this class is derived from the -1
    ''' to -3 columns of A6065.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6065-4-soma")>
    Public Property Q05A05302AA60654soma() As Decimal
        Get
            ' A file whose -4-soma disagrees with its columns, say 340 against 100 + 200 + 50,
            ' loads both as written. Writing the object back reproduces the same mismatch.
            Return Me.q05A05302AA60654somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60654somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60654somaSpecified() As Boolean
        Get
            ' Reading a run with only its -4-soma present sets just this flag. The three column
            ' flags stay False, and their values keep what they had.
            Return Me.q05A05302AA60654somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60654somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A6066 to A6071 runs below repeat the A6065 layout of three values and a -4-soma, each
    ''' with its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6066-1")>
    Public Property Q05A05302AA60661() As Decimal
        Get
            Return Me.q05A05302AA60661Field
        End Get
        Set(ByVal value As Decimal)
            ' A6066 shares no state with A6065. Each run's values live in their own fields, so
            ' filling one run cannot alter another.
            Me.q05A05302AA60661Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60661Specified() As Boolean
        Get
            Return Me.q05A05302AA60661FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60661FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6066-2")>
    Public Property Q05A05302AA60662() As Decimal
        Get
            Return Me.q05A05302AA60662Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60662Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60662Specified() As Boolean
        Get
            ' Two column flags of one run may differ after reading, so a form rebuilt from this
            ' object should blank the columns whose flag is False.
            Return Me.q05A05302AA60662FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60662FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6066-3")>
    Public Property Q05A05302AA60663() As Decimal
        Get
            Return Me.q05A05302AA60663Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60663Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60663Specified() As Boolean
        Get
            Return Me.q05A05302AA60663FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60663FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6066-4-soma")>
    Public Property Q05A05302AA60664soma() As Decimal
        Get
            ' Summing a run in caller code is plain Decimal addition. For example, 10.10 + 20.20 +
            ' 30.30 = 60.60, kept at two decimal places, before it is assigned here.
            Return Me.q05A05302AA60664somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60664somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60664somaSpecified() As Boolean
        Get
            Return Me.q05A05302AA60664somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60664somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6067-1")>
    Public Property Q05A05302AA60671() As Decimal
        Get
            ' Each A6067 column is independent. Leaving a column blank on a form means leaving its
            ' flag False; assigning 0 with the flag True would write an explicit 0 instead.
            Return Me.q05A05302AA60671Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60671Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60671Specified() As Boolean
        Get
            Return Me.q05A05302AA60671FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60671FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6067-2")>
    Public Property Q05A05302AA60672() As Decimal
        Get
            Return Me.q05A05302AA60672Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60672Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60672Specified() As Boolean
        Get
            Return Me.q05A05302AA60672FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60672FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6067-3")>
    Public Property Q05A05302AA60673() As Decimal
        Get
            Return Me.q05A05302AA60673Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60673Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60673Specified() As Boolean
        Get
            Return Me.q05A05302AA60673FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60673FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6067-4-soma")>
    Public Property Q05A05302AA60674soma() As Decimal
        Get
            Return Me.q05A05302AA60674somaField
        End Get
        Set(ByVal value As Decimal)
            ' Setting the A6067 total before or after its columns produces the same output,
            ' because nothing is computed at assignment time.
            Me.q05A05302AA60674somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60674somaSpecified() As Boolean
        Get
            Return Me.q05A05302AA60674somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60674somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6068-1")>
    Public Property Q05A05302AA60681() As Decimal
        Get
            ' A6068 follows the same layout of three values and a total, and its fields and flags
            ' are touched only by their own properties.
            Return Me.q05A05302AA60681Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60681Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60681Specified() As Boolean
        Get
            Return Me.q05A05302AA60681FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60681FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6068-2")>
    Public Property Q05A05302AA60682() As Decimal
        Get
            ' Negative and positive columns may be mixed in a run, such as 100 and -30. A
            ' caller-set total of 70 is not checked against them.
            Return Me.q05A05302AA60682Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60682Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60682Specified() As Boolean
        Get
            Return Me.q05A05302AA60682FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60682FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6068-3")>
    Public Property Q05A05302AA60683() As Decimal
        Get
            Return Me.q05A05302AA60683Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60683Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60683Specified() As Boolean
        Get
            Return Me.q05A05302AA60683FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60683FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6068-4-soma")>
    Public Property Q05A05302AA60684soma() As Decimal
        Get
            Return Me.q05A05302AA60684somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60684somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60684somaSpecified() As Boolean
        Get
            Return Me.q05A05302AA60684somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60684somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6069-1")>
    Public Property Q05A05302AA60691() As Decimal
        Get
            ' Reused objects keep earlier values. If A6069-1 was set for one submission and its
            ' flag is later cleared, the amount is still readable through this getter.
            Return Me.q05A05302AA60691Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60691Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60691Specified() As Boolean
        Get
            Return Me.q05A05302AA60691FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60691FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6069-2")>
    Public Property Q05A05302AA60692() As Decimal
        Get
            Return Me.q05A05302AA60692Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60692Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60692Specified() As Boolean
        Get
            Return Me.q05A05302AA60692FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60692FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6069-3")>
    Public Property Q05A05302AA60693() As Decimal
        Get
            ' Large amounts are accepted here just as they are for the totals, bounded only by
            ' Decimal itself.
            Return Me.q05A05302AA60693Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60693Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60693Specified() As Boolean
        Get
            Return Me.q05A05302AA60693FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60693FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6069-4-soma")>
    Public Property Q05A05302AA60694soma() As Decimal
        Get
            Return Me.q05A05302AA60694somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60694somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60694somaSpecified() As Boolean
        Get
            Return Me.q05A05302AA60694somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60694somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6070-1")>
    Public Property Q05A05302AA60701() As Decimal
        Get
            Return Me.q05A05302AA60701Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60701Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60701Specified() As Boolean
        Get
            Return Me.q05A05302AA60701FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60701FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6070-2")>
    Public Property Q05A05302AA60702() As Decimal
        Get
            ' Deserialize builds new objects, so reading a second file into the same variable
            ' replaces the object, and flags from the first file do not carry into the second.
            Return Me.q05A05302AA60702Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60702Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60702Specified() As Boolean
        Get
            Return Me.q05A05302AA60702FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60702FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6070-3")>
    Public Property Q05A05302AA60703() As Decimal
        Get
            Return Me.q05A05302AA60703Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60703Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60703Specified() As Boolean
        Get
            Return Me.q05A05302AA60703FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60703FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6070-4-soma")>
    Public Property Q05A05302AA60704soma() As Decimal
        Get
            ' An unflagged column stays out of the output, yet its value still sits in the field.
            ' Callers computing this -4-soma must decide whether to include unflagged columns.
            Return Me.q05A05302AA60704somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60704somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60704somaSpecified() As Boolean
        Get
            Return Me.q05A05302AA60704somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60704somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6071-1")>
    Public Property Q05A05302AA60711() As Decimal
        Get
            Return Me.q05A05302AA60711Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60711Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60711Specified() As Boolean
        Get
            Return Me.q05A05302AA60711FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60711FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6071-2")>
    Public Property Q05A05302AA60712() As Decimal
        Get
            ' The -2 column of A6071 is written only when its own flag is True. The -1 and -3
            ' flags of the run have no bearing on it.
            Return Me.q05A05302AA60712Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60712Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60712Specified() As Boolean
        Get
            Return Me.q05A05302AA60712FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60712FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6071-3")>
    Public Property Q05A05302AA60713() As Decimal
        Get
            Return Me.q05A05302AA60713Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60713Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60713Specified() As Boolean
        Get
            Return Me.q05A05302AA60713FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60713FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6071-4-soma")>
    Public Property Q05A05302AA60714soma() As Decimal
        Get
            ' For A6071, as for the earlier runs, a -4-soma assigned with no column flags set
            ' produces a document that holds only the total.
            Return Me.q05A05302AA60714somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60714somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60714somaSpecified() As Boolean
        Get
            Return Me.q05A05302AA60714somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60714somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A6072 has a -soma element in every column and no plain -1 to -3 values. Each of its four
    ''' totals is set and flagged on its own, like every other total here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6072-1-soma")>
    Public Property Q05A05302AA60721soma() As Decimal
        Get
            ' Unlike the earlier runs, the first column of A6072 is itself a -soma element, so the
            ' serializer writes Q05A-05302A-A6072-1-soma. A file using a plain Q05A-05302A-A6072-1
            ' name is not matched here.
            Return Me.q05A05302AA60721somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60721somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60721somaSpecified() As Boolean
        Get
            Return Me.q05A05302AA60721somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60721somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' As with -1-soma, this value is written only when its flag is True. Setting one column of
    ''' A6072 has no effect on the others.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6072-2-soma")>
    Public Property Q05A05302AA60722soma() As Decimal
        Get
            Return Me.q05A05302AA60722somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60722somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60722somaSpecified() As Boolean
        Get
            Return Me.q05A05302AA60722somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60722somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6072-3-soma")>
    Public Property Q05A05302AA60723soma() As Decimal
        Get
            ' A6072-3-soma is independent of the A6073 run that follows, even though their element
            ' names sit next to each other.
            Return Me.q05A05302AA60723somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60723somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60723somaSpecified() As Boolean
        Get
            Return Me.q05A05302AA60723somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60723somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6072-4-soma")>
    Public Property Q05A05302AA60724soma() As Decimal
        Get
            Return Me.q05A05302AA60724somaField
        End Get
        Set(ByVal value As Decimal)
            ' The -4-soma of A6072 is a separate value from its -1 to -3 totals. No member here
            ' adds them, so any relation between them rests with the caller.
            Me.q05A05302AA60724somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60724somaSpecified() As Boolean
        Get
            Return Me.q05A05302AA60724somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60724somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A6073 returns to the layout of three values and a -4-soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6073-1")>
    Public Property Q05A05302AA60731() As Decimal
        Get
            ' With A6073 the plain element names return, so the serializer expects
            ' Q05A-05302A-A6073-1 rather than a -soma name for this column.
            Return Me.q05A05302AA60731Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60731Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60731Specified() As Boolean
        Get
            Return Me.q05A05302AA60731FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60731FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6073-2")>
    Public Property Q05A05302AA60732() As Decimal
        Get
            Return Me.q05A05302AA60732Field
        End Get
        Set(ByVal value As Decimal)
            ' Setting A6073-2 leaves the A6072 totals above untouched, since nothing ties the runs
            ' together.
            Me.q05A05302AA60732Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60732Specified() As Boolean
        Get
            Return Me.q05A05302AA60732FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60732FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6073-3")>
    Public Property Q05A05302AA60733() As Decimal
        Get
            ' Columns of A6073 accept the same file input as the other Decimal values here: an
            ' optional sign, a period and digits, and no thousands separators.
            Return Me.q05A05302AA60733Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60733Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60733Specified() As Boolean
        Get
            Return Me.q05A05302AA60733FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60733FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6073-4-soma")>
    Public Property Q05A05302AA60734soma() As Decimal
        Get
            ' The A6073 total follows the same rules as the other -4-soma values: it is stored as
            ' set and written only when its flag is True.
            Return Me.q05A05302AA60734somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60734somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60734somaSpecified() As Boolean
        Get
            Return Me.q05A05302AA60734somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60734somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A6074 starts another run in the same layout. Its -1 value has the usual paired flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6074-1")>
    Public Property Q05A05302AA60741() As Decimal
        Get
            ' Values read into A6074-1 come only from an element named exactly
            ' Q05A-05302A-A6074-1. Any other spelling leaves this field and its flag unchanged.
            Return Me.q05A05302AA60741Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05302AA60741Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05302AA60741Specified() As Boolean
        Get
            Return Me.q05A05302AA60741FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05302AA60741FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05302A-A6074-2")>
    Public Property Q05A05302AA60742() As Decimal
        Get
            ' The -2 column of A6074 is returned exactly as stored, with the scale it was given,
            ' like the other run values.
            Return Me.q05A05302AA60742Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter only stores the amount and checks nothing, so a negative value or one
            ' with many decimals is kept as given.
            Me.q05A05302AA60742Field = value
        End Set
    End Property
End Class
