' Holds 76 Decimal amounts, each paired with a Boolean presence flag, and maps every amount to a
' hyphenated XML element name so that XmlSerializer can write and read it. On writing, the
' serializer consults each flag and emits the amount under the name in its XmlElementAttribute
' only where that flag is True. On reading, it matches child elements to properties by that name,
' passes the parsed number to the setter and raises the matching flag. Each amount and its flag
' sit in two fields that nothing in this code touches except their own pair of properties, so
' nothing here keeps them in step, checks a value or derives one amount from another. A caller
' prepares output by assigning an amount and its flag for each code it wants written, then
' serializing.
Imports System.Xml.Serialization

Partial Public Class AnexoCType

    ''' <summary>
    ''' The element name is the property name with hyphens inserted: Q03C01011 becomes Q03-C0101-1,
    ''' that is Q03, then C plus the four-digit group 0101, then the final digit 1. Only the string
    ''' here reaches the XML, so it must stay exactly as written even if the property is renamed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0101-1")> _
    Public Property Q03C01011() As Decimal
        Get
            ' The getter hands back the stored Decimal whether or not Q03C01011Specified is True;
            ' the flag matters only to the serializer. Decimal is a value type, so the caller gets
            ' its own copy. Adding 100 to a returned 2500 gives 2600 in the caller's variable,
            ' while the field still holds 2500 until that result is assigned back through the
            ' setter.
            Return Me.q03C01011Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter stores any Decimal as given, including negatives and values with many
            ' decimal places; nothing is rounded or range-checked here. It leaves
            ' Q03C01011Specified untouched, so assigning an amount alone does not put it into the
            ' XML. The caller has to set the flag as well.
            Me.q03C01011Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer pairs a public Boolean named after a property plus Specified with that
    ''' property. When the flag reads False, the element is skipped on writing. XmlIgnore keeps the
    ''' flag itself out of the XML. The pairing works by name alone, so Q03C01011 and
    ''' Q03C01011Specified must be renamed together. If the names stop matching, the amount is
    ''' written every time, 0 included, whether or not it was filled in.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01011Specified() As Boolean
        Get
            ' A new object starts with this flag False and the amount at 0, and the same holds for
            ' every code below. Serializing an untouched instance therefore produces no child
            ' elements from these properties at all.
            Return Me.q03C01011FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' On deserialization the serializer sets this to True for each element it finds. A
            ' loaded file therefore comes back with exactly its present elements flagged. Elements
            ' absent from the file leave the flag False and the amount at 0.
            Me.q03C01011FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 0101 has only the final digits 1 and 4. There is no Q03-C0101-2, -3, -5 or -6 in this
    ''' class, so those codes can't be written from it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0101-4")> _
    Public Property Q03C01014() As Decimal
        Get
            ' Visual Basic identifiers can't contain hyphens, so the property name drops them and
            ' only the attribute string carries the hyphenated form, which XML accepts inside a
            ' name that starts with a letter. Matching on reading is exact and case-sensitive. An
            ' element spelled q03-c0101-4 or Q03-C01014 fits no property, so Q03C01014 stays 0 and
            ' its flag stays False.
            Return Me.q03C01014Field
        End Get
        Set(ByVal value As Decimal)
            ' During a load the serializer calls this setter with the number parsed from the
            ' element text under invariant rules. Blanks around the digits are accepted, so an
            ' element Q03-C0101-4 holding " 250.00 " loads as 250.00. An exponent form such as
            ' 2.5E2 is rejected and fails the whole read.
            Me.q03C01014Field = value
        End Set
    End Property

    ''' <summary>
    ''' Without this attribute the flag would count as an ordinary public read-write Boolean. It
    ''' would then be written as an element of its own, named Q03C01014Specified and holding true or
    ''' false, beside the amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01014Specified() As Boolean
        Get
            ' Reading the flag has no side effect. It reports the last value assigned, whether the
            ' caller set it or the serializer raised it during a load.
            Return Me.q03C01014FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Flag and amount are independent. Clearing the flag keeps, say, 250.00 in Q03C01014,
            ' and setting it True again later writes that same 250.00 without the amount being
            ' assigned anew.
            Me.q03C01014FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer writes a Decimal through XmlConvert with the invariant culture. So 1234.5 is
    ''' written as 1234.5 whatever decimal separator the machine's regional settings use, and no
    ''' thousands separators are added. A Decimal keeps the scale it was given, so 10.50 and 10.5
    ''' compare equal but can be written differently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0102-1")> _
    Public Property Q03C01021() As Decimal
        Get
            ' A negative amount is returned as stored and written with a leading minus, so -75.5
            ' becomes the text -75.5 inside Q03-C0102-1. On reading, a leading sign is accepted,
            ' so the value comes back with its sign intact.
            Return Me.q03C01021Field
        End Get
        Set(ByVal value As Decimal)
            ' Reading the text 10.50 yields a Decimal with scale 2 again. A write, a read and a
            ' second write therefore reproduce the same text rather than turning it into 10.5.
            Me.q03C01021Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01021Specified() As Boolean
        Get
            Return Me.q03C01021FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' To take an amount out of the output, set its flag back to False. Setting the amount
            ' to 0 with the flag still True writes a 0 element instead of dropping it.
            Me.q03C01021FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' When reading, the element content must parse as an XML decimal with a dot separator. Text
    ''' such as 1.234,5 makes deserialization fail rather than load a wrong amount.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0102-2")> _
    Public Property Q03C01022() As Decimal
        Get
            ' The field can hold any Decimal, up to about 7.9 × 10^28 in magnitude. If a file's
            ' element holds a larger number, it can't be parsed. XmlSerializer then ends the whole
            ' load with an InvalidOperationException and returns no object at all, rather than one
            ' with this amount left out.
            Return Me.q03C01022Field
        End Get
        Set(ByVal value As Decimal)
            ' An element that is present but empty, or that holds only blanks, does not load as 0.
            ' Empty text is not a valid decimal, so the read fails in the same way. A blank amount
            ' has to be absent from the file, and a False flag is what keeps it out on writing.
            Me.q03C01022Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01022Specified() As Boolean
        Get
            ' Each getter and setter reads and writes only the field of its own code. A flag wired
            ' to another code's field would make one amount appear or vanish according to a
            ' different one.
            Return Me.q03C01022FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Amount and flag may be assigned in either order before a write, because neither is
            ' read until serialization. Only their values at that moment count.
            Me.q03C01022FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Example: with Q03C01024 set to 1500.25, its flag True and every other flag False, the table
    ''' holds a single child, &lt;Q03-C0102-4&gt;1500.25&lt;/Q03-C0102-4&gt;.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0102-4")> _
    Public Property Q03C01024() As Decimal
        Get
            ' If a file carries Q03-C0102-4 twice, the serializer stores the first occurrence
            ' through the setter and treats the repeat as an unknown node. The second amount is
            ' neither added to the first nor used in its place.
            Return Me.q03C01024Field
        End Get
        Set(ByVal value As Decimal)
            ' Reading matches each element by its name, not its place. A file that lists
            ' Q03-C0102-4 before Q03-C0102-1 still loads both amounts; only writing follows the
            ' order of declaration.
            Me.q03C01024Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01024Specified() As Boolean
        Get
            Return Me.q03C01024FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01024FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Every code string in this class is distinct. If a pair is copied and only the property name
    ''' is edited, two properties end up claiming the same element name. XmlSerializer then throws
    ''' while building its mapping for the type, before any object is written or read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0102-5")> _
    Public Property Q03C01025() As Decimal
        Get
            Return Me.q03C01025Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01025Field = value
        End Set
    End Property

    ''' <summary>
    ''' Example: with Q03C01025 set to 0 and its flag True, the output holds
    ''' &lt;Q03-C0102-5&gt;0&lt;/Q03-C0102-5&gt;. With the flag False and the same 0, nothing is
    ''' written for this code.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01025Specified() As Boolean
        Get
            ' When the flag is False the serializer emits nothing for the code, not even an empty
            ' element. A reader of the file sees the code as absent rather than blank.
            Return Me.q03C01025FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01025FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Properties are declared in ascending code order. No Order is set on the attributes, so the
    ''' serializer emits elements following the member order it reads, and moving a property can
    ''' move its element in the output. Keep any new code in its numeric place.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0103-1")> _
    Public Property Q03C01031() As Decimal
        Get
            ' Any name built by joining a group and a final digit must be checked against the
            ' declared codes. Q03C01032, which would map to Q03-C0103-2, is not a member of this
            ' class.
            Return Me.q03C01031Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01031Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01031Specified() As Boolean
        Get
            ' A flag holds only True or False, with no third state. An amount not yet decided on
            ' and one deliberately left out look the same to the serializer.
            Return Me.q03C01031FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01031FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0103-4")> _
    Public Property Q03C01034() As Decimal
        Get
            Return Me.q03C01034Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter has to stay public. XmlSerializer maps only public members it can both
            ' read and write. A Decimal property stripped of its setter would be left out of
            ' writing and reading alike, and Q03-C0103-4 would vanish from the XML.
            Me.q03C01034Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01034Specified() As Boolean
        Get
            Return Me.q03C01034FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01034FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 0104 carries all six final digits, 1 through 6. Where an amount here is meant to
    ''' follow from others in the same group, each one still needs its own flag set, or only the
    ''' flagged ones reach the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0104-1")> _
    Public Property Q03C01041() As Decimal
        Get
            ' Totals or cross-checks over this group must consult the flags as well as the
            ' amounts. An unflagged amount still holds whatever was last assigned, so it can be
            ' nonzero in memory while it will not be written.
            Return Me.q03C01041Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01041Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01041Specified() As Boolean
        Get
            Return Me.q03C01041FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01041FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0104-2")> _
    Public Property Q03C01042() As Decimal
        Get
            ' Changing the element string breaks older files. A file written with Q03-C0104-2
            ' would no longer match any property, so on reading this amount would stay 0 and its
            ' flag False, with no error raised.
            Return Me.q03C01042Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01042Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01042Specified() As Boolean
        Get
            Return Me.q03C01042FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01042FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0104-3")> _
    Public Property Q03C01043() As Decimal
        Get
            ' Final digit 3 occurs only in groups 0104, 0109 to 0112, 0116, 0121, 0122 and 0126.
            ' This is the first of those codes in declaration order.
            Return Me.q03C01043Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01043Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01043Specified() As Boolean
        Get
            Return Me.q03C01043FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01043FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0104-4")> _
    Public Property Q03C01044() As Decimal
        Get
            Return Me.q03C01044Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01044Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01044Specified() As Boolean
        Get
            Return Me.q03C01044FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01044FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0104-5")> _
    Public Property Q03C01045() As Decimal
        Get
            Return Me.q03C01045Field
        End Get
        Set(ByVal value As Decimal)
            ' Deserialize creates a fresh object on every call, so loading a second file never
            ' merges into the first. To combine two files, amounts and flags have to be copied
            ' from one object to the other, code by code.
            Me.q03C01045Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01045Specified() As Boolean
        Get
            Return Me.q03C01045FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01045FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0104-6")> _
    Public Property Q03C01046() As Decimal
        Get
            Return Me.q03C01046Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01046Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01046Specified() As Boolean
        Get
            ' The serializer reads the flags of 0104 one at a time as it walks the group in order.
            ' With flags True only for -2 and -5, the output goes straight from Q03-C0104-2 to
            ' Q03-C0104-5, with nothing in between.
            Return Me.q03C01046FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01046FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0105-1")> _
    Public Property Q03C01051() As Decimal
        Get
            ' Decimal equality ignores scale, so Q03C01051 = 0 is True for 0 and 0.00 alike. To
            ' tell an amount filled in as zero from one never filled in, test Q03C01051Specified
            ' rather than the amount.
            Return Me.q03C01051Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01051Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01051Specified() As Boolean
        Get
            Return Me.q03C01051FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01051FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0105-4")> _
    Public Property Q03C01054() As Decimal
        Get
            Return Me.q03C01054Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01054Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01054Specified() As Boolean
        Get
            Return Me.q03C01054FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01054FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0106-1")> _
    Public Property Q03C01061() As Decimal
        Get
            Return Me.q03C01061Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01061Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01061Specified() As Boolean
        Get
            Return Me.q03C01061FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01061FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0106-2")> _
    Public Property Q03C01062() As Decimal
        Get
            Return Me.q03C01062Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01062Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01062Specified() As Boolean
        Get
            Return Me.q03C01062FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01062FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0106-4")> _
    Public Property Q03C01064() As Decimal
        Get
            Return Me.q03C01064Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01064Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01064Specified() As Boolean
        Get
            Return Me.q03C01064FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01064FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0106-5")> _
    Public Property Q03C01065() As Decimal
        Get
            Return Me.q03C01065Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01065Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01065Specified() As Boolean
        Get
            Return Me.q03C01065FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01065FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0107-1")> _
    Public Property Q03C01071() As Decimal
        Get
            ' No DefaultValueAttribute is applied, so the serializer never compares the amount
            ' with a default value. With the flag True, 0 and 1000 are handled the same way and
            ' both are written.
            Return Me.q03C01071Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01071Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01071Specified() As Boolean
        Get
            Return Me.q03C01071FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01071FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0107-4")> _
    Public Property Q03C01074() As Decimal
        Get
            Return Me.q03C01074Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01074Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01074Specified() As Boolean
        Get
            Return Me.q03C01074FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01074FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0108-1")> _
    Public Property Q03C01081() As Decimal
        Get
            ' The setter accepts any value unchecked. Limits such as a sign, a maximum or a number
            ' of decimal places must be enforced before assignment. After a load, file values land
            ' here exactly as parsed.
            Return Me.q03C01081Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01081Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01081Specified() As Boolean
        Get
            Return Me.q03C01081FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01081FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0108-2")> _
    Public Property Q03C01082() As Decimal
        Get
            Return Me.q03C01082Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01082Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01082Specified() As Boolean
        Get
            Return Me.q03C01082FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01082FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0108-4")> _
    Public Property Q03C01084() As Decimal
        Get
            Return Me.q03C01084Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01084Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01084Specified() As Boolean
        Get
            Return Me.q03C01084FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01084FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0108-5")> _
    Public Property Q03C01085() As Decimal
        Get
            Return Me.q03C01085Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01085Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01085Specified() As Boolean
        Get
            Return Me.q03C01085FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01085FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 0109 has the final digits 2, 3, 5 and 6, with no 1 or 4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0109-2")> _
    Public Property Q03C01092() As Decimal
        Get
            ' Decimal text never uses exponent notation. A small amount such as 0.0000001 is
            ' written in full positional form and reads back unchanged.
            Return Me.q03C01092Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01092Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01092Specified() As Boolean
        Get
            Return Me.q03C01092FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01092FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0109-3")> _
    Public Property Q03C01093() As Decimal
        Get
            Return Me.q03C01093Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01093Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01093Specified() As Boolean
        Get
            Return Me.q03C01093FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01093FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0109-5")> _
    Public Property Q03C01095() As Decimal
        Get
            ' Summing amounts in a caller can't silently wrap around. Decimal addition past about
            ' 7.9 × 10^28 throws OverflowException, so a total over these codes either fits or
            ' fails.
            Return Me.q03C01095Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01095Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01095Specified() As Boolean
        Get
            Return Me.q03C01095FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01095FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0109-6")> _
    Public Property Q03C01096() As Decimal
        Get
            Return Me.q03C01096Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01096Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01096Specified() As Boolean
        Get
            Return Me.q03C01096FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01096FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Groups 0110 to 0112 carry only the final digits 3 and 6.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0110-3")> _
    Public Property Q03C01103() As Decimal
        Get
            ' Q03C01103, Q03C01113 and Q03C01123 differ by one digit in the middle, matching
            ' C0110, C0111 and C0112 in the strings. When editing, the property name and its
            ' string must change at the same place. Otherwise an amount is written under a
            ' neighbouring group's element.
            Return Me.q03C01103Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01103Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01103Specified() As Boolean
        Get
            Return Me.q03C01103FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01103FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0110-6")> _
    Public Property Q03C01106() As Decimal
        Get
            Return Me.q03C01106Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01106Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01106Specified() As Boolean
        Get
            Return Me.q03C01106FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01106FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0111-3")> _
    Public Property Q03C01113() As Decimal
        Get
            Return Me.q03C01113Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01113Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01113Specified() As Boolean
        Get
            Return Me.q03C01113FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01113FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0111-6")> _
    Public Property Q03C01116() As Decimal
        Get
            Return Me.q03C01116Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01116Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01116Specified() As Boolean
        Get
            Return Me.q03C01116FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01116FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0112-3")> _
    Public Property Q03C01123() As Decimal
        Get
            Return Me.q03C01123Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01123Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01123Specified() As Boolean
        Get
            Return Me.q03C01123FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01123FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0112-6")> _
    Public Property Q03C01126() As Decimal
        Get
            Return Me.q03C01126Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01126Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01126Specified() As Boolean
        Get
            Return Me.q03C01126FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01126FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' From group 0113 the pattern returns to the final digits 1 and 4, as in 0101.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0113-1")> _
    Public Property Q03C01131() As Decimal
        Get
            ' Example of a loss on round trip: Q03C01131 is set to 980 and its flag is False. The
            ' output then has no Q03-C0113-1, and reading that output back gives 0 with the flag
            ' False. The 980 does not survive a save and reload.
            Return Me.q03C01131Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01131Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01131Specified() As Boolean
        Get
            Return Me.q03C01131FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01131FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0113-4")> _
    Public Property Q03C01134() As Decimal
        Get
            Return Me.q03C01134Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01134Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01134Specified() As Boolean
        Get
            Return Me.q03C01134FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01134FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0114-1")> _
    Public Property Q03C01141() As Decimal
        Get
            Return Me.q03C01141Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01141Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01141Specified() As Boolean
        Get
            Return Me.q03C01141FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01141FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0114-2")> _
    Public Property Q03C01142() As Decimal
        Get
            Return Me.q03C01142Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01142Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01142Specified() As Boolean
        Get
            Return Me.q03C01142FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01142FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0114-4")> _
    Public Property Q03C01144() As Decimal
        Get
            Return Me.q03C01144Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01144Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01144Specified() As Boolean
        Get
            Return Me.q03C01144FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01144FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0114-5")> _
    Public Property Q03C01145() As Decimal
        Get
            Return Me.q03C01145Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01145Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01145Specified() As Boolean
        Get
            Return Me.q03C01145FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01145FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0115-1")> _
    Public Property Q03C01151() As Decimal
        Get
            ' Assigning one object's Q03C01151 to another's copies the number, because Decimal is
            ' a value type. Changing either one afterward leaves the other as it was.
            Return Me.q03C01151Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01151Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01151Specified() As Boolean
        Get
            Return Me.q03C01151FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01151FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0115-4")> _
    Public Property Q03C01154() As Decimal
        Get
            Return Me.q03C01154Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01154Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01154Specified() As Boolean
        Get
            Return Me.q03C01154FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01154FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 0116, like 0104, has all six final digits.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0116-1")> _
    Public Property Q03C01161() As Decimal
        Get
            ' A load that finds all six codes of 0116 raises six separate flags. The group as a
            ' whole has no flag of its own, so whether any of it is present is known only by
            ' testing each of the six.
            Return Me.q03C01161Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01161Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01161Specified() As Boolean
        Get
            Return Me.q03C01161FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01161FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0116-2")> _
    Public Property Q03C01162() As Decimal
        Get
            Return Me.q03C01162Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01162Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01162Specified() As Boolean
        Get
            Return Me.q03C01162FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01162FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0116-3")> _
    Public Property Q03C01163() As Decimal
        Get
            Return Me.q03C01163Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01163Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01163Specified() As Boolean
        Get
            Return Me.q03C01163FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01163FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0116-4")> _
    Public Property Q03C01164() As Decimal
        Get
            ' Reusing one instance for a second table needs care. Every flag still True from the
            ' first use writes its old amount again, so each flag must be set False, or the
            ' instance replaced, before new values are filled in.
            Return Me.q03C01164Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01164Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01164Specified() As Boolean
        Get
            Return Me.q03C01164FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01164FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0116-5")> _
    Public Property Q03C01165() As Decimal
        Get
            Return Me.q03C01165Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01165Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01165Specified() As Boolean
        Get
            Return Me.q03C01165FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01165FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0116-6")> _
    Public Property Q03C01166() As Decimal
        Get
            Return Me.q03C01166Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01166Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01166Specified() As Boolean
        Get
            Return Me.q03C01166FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01166FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0117-1")> _
    Public Property Q03C01171() As Decimal
        Get
            ' Assigning 0.00 instead of 0 with the flag True writes 0.00, since the scale travels
            ' with the value. An amount never assigned is a plain 0 and is written as 0.
            Return Me.q03C01171Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01171Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01171Specified() As Boolean
        Get
            Return Me.q03C01171FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01171FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0117-4")> _
    Public Property Q03C01174() As Decimal
        Get
            ' A load raises this flag whenever the element is present, even when its text is 0.
            ' After a load, a True flag with a zero amount means the file carried an explicit
            ' zero.
            Return Me.q03C01174Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01174Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01174Specified() As Boolean
        Get
            Return Me.q03C01174FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01174FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0118-1")> _
    Public Property Q03C01181() As Decimal
        Get
            Return Me.q03C01181Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01181Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01181Specified() As Boolean
        Get
            Return Me.q03C01181FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01181FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0118-2")> _
    Public Property Q03C01182() As Decimal
        Get
            ' A leading plus sign is accepted on reading, so the text +5 loads as 5, but writing
            ' never adds one. A file passed through this class can therefore change from +5 to 5
            ' in its text while the amount stays equal.
            Return Me.q03C01182Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01182Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01182Specified() As Boolean
        Get
            Return Me.q03C01182FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01182FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0118-4")> _
    Public Property Q03C01184() As Decimal
        Get
            Return Me.q03C01184Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01184Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01184Specified() As Boolean
        Get
            Return Me.q03C01184FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01184FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0118-5")> _
    Public Property Q03C01185() As Decimal
        Get
            Return Me.q03C01185Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01185Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01185Specified() As Boolean
        Get
            Return Me.q03C01185FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01185FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0119-1")> _
    Public Property Q03C01191() As Decimal
        Get
            ' The read fails on anything besides surrounding blanks, one leading sign, digits and
            ' one decimal point. A currency symbol or a space used as a thousands separator fails
            ' it too.
            Return Me.q03C01191Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01191Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01191Specified() As Boolean
        Get
            Return Me.q03C01191FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01191FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0119-4")> _
    Public Property Q03C01194() As Decimal
        Get
            Return Me.q03C01194Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01194Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01194Specified() As Boolean
        Get
            Return Me.q03C01194FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01194FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 0120 has the final digits 1, 2, 4 and 5, the same set as 0102, 0106, 0108, 0114 and
    ''' 0118.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0120-1")> _
    Public Property Q03C01201() As Decimal
        Get
            ' Q03-C0120-1 is the last code in the class with final digit 1. From group 0121 on,
            ' each group begins at digit 2 or 3.
            Return Me.q03C01201Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01201Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01201Specified() As Boolean
        Get
            Return Me.q03C01201FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01201FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0120-2")> _
    Public Property Q03C01202() As Decimal
        Get
            Return Me.q03C01202Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01202Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01202Specified() As Boolean
        Get
            Return Me.q03C01202FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01202FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0120-4")> _
    Public Property Q03C01204() As Decimal
        Get
            Return Me.q03C01204Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01204Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01204Specified() As Boolean
        Get
            Return Me.q03C01204FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01204FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0120-5")> _
    Public Property Q03C01205() As Decimal
        Get
            Return Me.q03C01205Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01205Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01205Specified() As Boolean
        Get
            Return Me.q03C01205FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01205FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 0121 has the same final digits as 0109: 2, 3, 5 and 6.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0121-2")> _
    Public Property Q03C01212() As Decimal
        Get
            ' Setting the flag of one code has no effect on the others. A group such as 0121 can
            ' be written partially, say only Q03-C0121-2 and Q03-C0121-6, with nothing here
            ' requiring the other two.
            Return Me.q03C01212Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01212Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01212Specified() As Boolean
        Get
            Return Me.q03C01212FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01212FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0121-3")> _
    Public Property Q03C01213() As Decimal
        Get
            Return Me.q03C01213Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01213Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01213Specified() As Boolean
        Get
            Return Me.q03C01213FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01213FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0121-5")> _
    Public Property Q03C01215() As Decimal
        Get
            Return Me.q03C01215Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01215Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01215Specified() As Boolean
        Get
            Return Me.q03C01215FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01215FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0121-6")> _
    Public Property Q03C01216() As Decimal
        Get
            Return Me.q03C01216Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01216Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01216Specified() As Boolean
        Get
            Return Me.q03C01216FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01216FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 0122 has the same final digits as 0110 to 0112: 3 and 6.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0122-3")> _
    Public Property Q03C01223() As Decimal
        Get
            ' The serializer reads and writes flags and amounts through these public properties,
            ' not through the fields. Any logic added to a getter or setter also runs during
            ' writing and loading.
            Return Me.q03C01223Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01223Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01223Specified() As Boolean
        Get
            Return Me.q03C01223FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01223FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0122-6")> _
    Public Property Q03C01226() As Decimal
        Get
            Return Me.q03C01226Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01226Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01226Specified() As Boolean
        Get
            Return Me.q03C01226FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01226FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Groups 0123 to 0125 carry only the final digits 2 and 5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0123-2")> _
    Public Property Q03C01232() As Decimal
        Get
            ' No group from 0123 onward declares final digit 1 or 4. An amount meant for
            ' Q03-C0123-1 has no property to go into.
            Return Me.q03C01232Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01232Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01232Specified() As Boolean
        Get
            Return Me.q03C01232FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01232FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0123-5")> _
    Public Property Q03C01235() As Decimal
        Get
            Return Me.q03C01235Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01235Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01235Specified() As Boolean
        Get
            Return Me.q03C01235FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01235FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0124-2")> _
    Public Property Q03C01242() As Decimal
        Get
            Return Me.q03C01242Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01242Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01242Specified() As Boolean
        Get
            Return Me.q03C01242FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01242FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0124-5")> _
    Public Property Q03C01245() As Decimal
        Get
            Return Me.q03C01245Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01245Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01245Specified() As Boolean
        Get
            Return Me.q03C01245FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01245FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0125-2")> _
    Public Property Q03C01252() As Decimal
        Get
            Return Me.q03C01252Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01252Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01252Specified() As Boolean
        Get
            Return Me.q03C01252FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01252FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q03-C0125-5")> _
    Public Property Q03C01255() As Decimal
        Get
            ' Groups 0123, 0124 and 0125 each carry the same two final digits. When all are
            ' flagged, the output runs Q03-C0123-2, Q03-C0123-5, Q03-C0124-2, Q03-C0124-5,
            ' Q03-C0125-2, Q03-C0125-5.
            Return Me.q03C01255Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01255Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01255Specified() As Boolean
        Get
            Return Me.q03C01255FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01255FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The last group, 0126, has only the final digits 2 and 3. When reading, an element whose code
    ''' has no property in this class is skipped rather than rejected.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0126-2")> _
    Public Property Q03C01262() As Decimal
        Get
            ' Group 0126 is the only two-code group whose final digits are not three apart. It has
            ' 2 and 3, where every other two-code group pairs 1 with 4, 2 with 5 or 3 with 6.
            Return Me.q03C01262Field
        End Get
        Set(ByVal value As Decimal)
            ' Skipped elements leave no trace in this object. A caller who wants them reported can
            ' attach a handler to the serializer's UnknownElement event before deserializing.
            Me.q03C01262Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01262Specified() As Boolean
        Get
            Return Me.q03C01262FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q03C01262FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is the highest code in the class. A new code needs four members that match by name: the
    ''' Decimal field, the Boolean field, the element property with its code string, and the
    ''' Specified property marked XmlIgnore. Omitting the Specified property means the new amount is
    ''' always written, even when blank.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-C0126-3")> _
    Public Property Q03C01263() As Decimal
        Get
            ' Being declared last, Q03C01263 is the last of these amounts written whenever its
            ' flag is True.
            Return Me.q03C01263Field
        End Get
        Set(ByVal value As Decimal)
            Me.q03C01263Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q03C01263Specified() As Boolean
        Get
            Return Me.q03C01263FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Like every flag setter here, this one stores its value with no side effect and
            ' touches no other flag. Clearing the whole table means assigning False to all 76
            ' flags one by one.
            Me.q03C01263FieldSpecified = value
        End Set
    End Property

End Class
