' Holds a block of Decimal amounts for XmlSerializer. Each value property is tied to one fixed
' element name by its XmlElementAttribute, and to a Boolean property whose name adds "Specified".
' To write, a caller assigns an amount and raises its flag, and the serializer emits only the
' elements whose flag is True. To read, each element found fills its amount and raises its flag,
' and missing elements leave both halves untouched. Every accessor reads or writes only its own
' backing field, so members never depend on each other and the only ordering rule is to set both
' halves of a pair before serializing.
Partial Public Class AnexoASNCType

    ''' <summary>
    ''' Every value in this class is paired with a Boolean of the same name plus "Specified".
    ''' XmlSerializer writes the element only when that flag is True. The flag is the only way to
    ''' tell a Decimal left at its default of 0 from a 0 the user entered.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5928-4-soma")>
    Public Property Q05A0523AA59284soma() As Decimal
        Get
            ' The getter returns the stored value whether or not the flag is set. A caller reading
            ' a value that was never supplied gets 0, not an error.
            Return Me.q05A0523AA59284somaField
        End Get
        Set(value As Decimal)
            ' Assigning a value does not set the matching flag. Unless the caller also sets the
            ' Specified property to True, the value stays in memory but is left out of the file.
            ' For example, assigning 1500.75 while the flag is False writes no element at all.
            Me.q05A0523AA59284somaField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. Without it, an extra Boolean element would
    ''' be written next to the value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59284somaSpecified() As Boolean
        Get
            ' When reading a file, the serializer sets this to True for an element that is present
            ' and leaves it False for one that is absent. After loading, False means "not in the
            ' file", not "zero".
            Return Me.q05A0523AA59284somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this back to False keeps the Decimal in memory but omits it on the next
            ' write. If the old figure must not reappear when the flag is raised again, reset the
            ' value as well.
            Me.q05A0523AA59284somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The "-soma" members follow the same value-and-flag contract as the others. Nothing here adds
    ''' up the related values. The setter stores whatever total it is given, so keeping a total
    ''' consistent with its parts is the caller's responsibility.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5928-5-soma")>
    Public Property Q05A0523AA59285soma() As Decimal
        Get
            ' Decimal is a value type, so the caller gets a copy. Changing the returned number has
            ' no effect on the stored field until it is assigned back through the setter.
            Return Me.q05A0523AA59285somaField
        End Get
        Set(value As Decimal)
            ' No range, sign or scale check runs here. An amount of -250.5 is kept as -250.5 and
            ' written that way once its flag is raised, so any limit on these amounts has to be
            ' applied before the assignment.
            Me.q05A0523AA59285somaField = value
        End Set
    End Property

    ''' <summary>
    ''' This flag pairs with Q05A0523AA59285soma, so it decides only whether element
    ''' "Q05A-0523A-A5928-5-soma" is written. No other flag or value in the class affects that
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59285somaSpecified() As Boolean
        Get
            ' When serializing, the serializer tests this getter first. If it returns False, the
            ' value getter is not asked for a result, so whatever the Decimal holds never reaches
            ' the output.
            Return Me.q05A0523AA59285somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' The flag and the amount can be assigned in either order, because neither setter
            ' reads the other's field. What matters is that both are in place before Serialize is
            ' called.
            Me.q05A0523AA59285somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XML names are case-sensitive. A file that spells this element "q05a-0523a-a5928-6-soma" does
    ''' not match it. By default the serializer skips unknown elements without an error, so this
    ''' property stays at 0 and its flag stays False, with no sign that the amount was in the file
    ''' under another spelling.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5928-6-soma")>
    Public Property Q05A0523AA59286soma() As Decimal
        Get
            ' If the element is present but empty, loading fails, because empty text cannot be
            ' converted to Decimal. The serializer then throws for the whole Deserialize call, not
            ' just for this member, and no partially filled object is returned.
            Return Me.q05A0523AA59286somaField
        End Get
        Set(value As Decimal)
            ' The serializer formats Decimal with the invariant culture, so 1234.5 is written as
            ' "1234.5" with a period. It is written the same way on a machine whose locale uses a
            ' comma as the decimal separator, and it is read back the same way.
            Me.q05A0523AA59286somaField = value
        End Set
    End Property

    ''' <summary>
    ''' The flag has to stay Public with both Get and Set. The serializer reads it when writing,
    ''' assigns it when reading, and looks only at public members when it pairs a flag with its
    ''' value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59286somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA59286somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing one flag removes only one element. For example, set this to False while the
            ' flag of Q05A0523AA59287soma stays True, and of these two pairs only
            ' "Q05A-0523A-A5928-7-soma" is written.
            Me.q05A0523AA59286somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal keeps the scale it was given. An amount of 100.00 is written as "100.00" and an
    ''' amount of 100 as "100". A file value of "12.30" is loaded with two decimal places and
    ''' written back as "12.30", not "12.3".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5928-7-soma")>
    Public Property Q05A0523AA59287soma() As Decimal
        Get
            Return Me.q05A0523AA59287somaField
        End Get
        Set(value As Decimal)
            ' An assigned 0 is a real amount. With the flag raised, the element is written with
            ' the content "0" instead of being left out.
            Me.q05A0523AA59287somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59287somaSpecified() As Boolean
        Get
            ' Reading the flag has no side effects, so code may test it as often as needed. For
            ' example, it can count how many of the -4 to -7 sums in this group are present after
            ' a load.
            Return Me.q05A0523AA59287somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59287somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Identifiers are formed by dropping the hyphens, so "A5929-1-1" becomes 592911. A later
    ''' element named "A5929-11" would collapse to the same identifier. Any new member needs a name
    ''' that stays distinct after the hyphens are removed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5929-1-1-soma")>
    Public Property Q05A0523AA592911soma() As Decimal
        Get
            ' This is a worked trace. After the assignment Q05A0523AA592911soma = 42 and the
            ' raising of its flag, serialization reads 42 here and emits element
            ' "Q05A-0523A-A5929-1-1-soma" with the content "42".
            Return Me.q05A0523AA592911somaField
        End Get
        Set(value As Decimal)
            ' Assignments from code cannot overflow, because the value is already a Decimal.
            ' Decimal holds roughly ±7.9 × 10^28. A number larger than that in an input file
            ' cannot be converted, and the load fails instead.
            Me.q05A0523AA592911somaField = value
        End Set
    End Property

    ''' <summary>
    ''' This flag is matched by name to the property directly above it. Keep the two names identical
    ''' apart from the "Specified" suffix.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA592911somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA592911somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA592911somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each element string must stay distinct. If two properties carry the same element name, the
    ''' serializer rejects the type with an exception as soon as it is constructed, before any file
    ''' is read or written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5929-1-2-soma")>
    Public Property Q05A0523AA592912soma() As Decimal
        Get
            ' This is a worked example. Say a file holds -1-1 as 100 and has no -1-2. Adding the
            ' two getters gives 100 + 0 = 100, and only the flag of this property shows that the
            ' second part was never supplied.
            Return Me.q05A0523AA592912somaField
        End Get
        Set(value As Decimal)
            ' Rounding is left to the caller. An amount of 10.005 is stored with three decimal
            ' places and written as "10.005".
            Me.q05A0523AA592912somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA592912somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA592912somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA592912somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The single-level "-2" member sits between the two-level "-1-x" and "-3-x" members. The
    ''' identifier length alone does not show the nesting, so check the element string before
    ''' assuming the structure.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5929-2-soma")>
    Public Property Q05A0523AA59292soma() As Decimal
        Get
            ' The backing field differs from the property by its "Field" suffix, not only by the
            ' case of its first letter. Visual Basic ignores case in identifiers, so without the
            ' suffix the two names would clash.
            Return Me.q05A0523AA59292somaField
        End Get
        Set(value As Decimal)
            ' Decimal has no null state, so "no amount" can only be expressed through the flag.
            ' Storing 0 here does not remove the element.
            Me.q05A0523AA59292somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59292somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA59292somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59292somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5929-3-1-soma")>
    Public Property Q05A0523AA592931soma() As Decimal
        Get
            ' Two amounts that compare equal in code, such as 5 and 5.00, are still written
            ' differently. A text comparison of two output files can therefore report a change
            ' where the Decimal values are identical.
            Return Me.q05A0523AA592931somaField
        End Get
        Set(value As Decimal)
            Me.q05A0523AA592931somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA592931somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA592931somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA592931somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5929-3-2-soma")>
    Public Property Q05A0523AA592932soma() As Decimal
        Get
            Return Me.q05A0523AA592932somaField
        End Get
        Set(value As Decimal)
            ' The setter only stores the value. Assigning the same amount twice, or assigning it
            ' after the flag is already raised, leaves the pair in the same state as a single
            ' assignment.
            Me.q05A0523AA592932somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA592932somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA592932somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA592932somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5929-4-soma")>
    Public Property Q05A0523AA59294soma() As Decimal
        Get
            ' Because the getter ignores the flag, a report that reads this amount gets a number
            ' even for an element that never appeared in the file. The flag has to be read
            ' alongside it to tell those cases apart.
            Return Me.q05A0523AA59294somaField
        End Get
        Set(value As Decimal)
            Me.q05A0523AA59294somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59294somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA59294somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59294somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5929-5-soma")>
    Public Property Q05A0523AA59295soma() As Decimal
        Get
            Return Me.q05A0523AA59295somaField
        End Get
        Set(value As Decimal)
            ' As an example, the element content "7.5" becomes the Decimal 7.5 with one decimal
            ' place. That is the value passed here, so writing the object out again gives "7.5"
            ' unchanged.
            Me.q05A0523AA59295somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59295somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA59295somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59295somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5929-6-soma")>
    Public Property Q05A0523AA59296soma() As Decimal
        Get
            Return Me.q05A0523AA59296somaField
        End Get
        Set(value As Decimal)
            ' Amounts are held as Decimal rather than Double. Adding 0.1 and 0.2 taken from two of
            ' these properties gives exactly 0.3, so totals a caller builds from them have no
            ' binary rounding error.
            Me.q05A0523AA59296somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59296somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA59296somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59296somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5929-7-soma")>
    Public Property Q05A0523AA59297soma() As Decimal
        Get
            Return Me.q05A0523AA59297somaField
        End Get
        Set(value As Decimal)
            ' The setter raises no notification and touches no other member. Any total, display or
            ' related amount that depends on this value is not told when it changes.
            Me.q05A0523AA59297somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59297somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA59297somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59297somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is the first member without the "-soma" suffix. The same rules apply: the element
    ''' appears only when its flag is True, and the stored value is written as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5930-1-1")>
    Public Property Q05A0523AA593011() As Decimal
        Get
            ' When "Q05A-0523A-A5930-1-1" is absent from a file, the serializer never calls the
            ' setter, and this getter returns whatever the field held when the object was created.
            Return Me.q05A0523AA593011Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA593011Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA593011Specified() As Boolean
        Get
            Return Me.q05A0523AA593011FieldSpecified
        End Get
        Set(value As Boolean)
            ' The serializer never assigns False to this flag. It only raises it for elements it
            ' finds, so a False seen after loading comes from the object's initial state and not
            ' from the file.
            Me.q05A0523AA593011FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The "-1-2" element is a sibling of "-1-1", not a part of it. Each has its own flag and is
    ''' written or omitted independently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5930-1-2")>
    Public Property Q05A0523AA593012() As Decimal
        Get
            Return Me.q05A0523AA593012Field
        End Get
        Set(value As Decimal)
            ' Like every setter here, this stores the full Decimal without truncation. An amount
            ' with many decimal places, such as 0.123456, is written with all of them.
            Me.q05A0523AA593012Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA593012Specified() As Boolean
        Get
            ' Code that formats output should test this getter, not compare the amount with 0. A
            ' stored 0 with the flag True is a reported zero and appears in the file.
            Return Me.q05A0523AA593012FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA593012FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' When a file is read, an absent element leaves this at 0 and its flag False. Code that sums
    ''' values should check the flags if it must tell "not reported" from "reported as zero".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5930-2")>
    Public Property Q05A0523AA59302() As Decimal
        Get
            Return Me.q05A0523AA59302Field
        End Get
        Set(value As Decimal)
            ' As a scale example, assigning 0.10 writes "0.10", while assigning 0.1 writes "0.1".
            ' Both compare equal to each other in code.
            Me.q05A0523AA59302Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59302Specified() As Boolean
        Get
            Return Me.q05A0523AA59302FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59302FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5930-3-1")>
    Public Property Q05A0523AA593031() As Decimal
        Get
            Return Me.q05A0523AA593031Field
        End Get
        Set(value As Decimal)
            ' Negative amounts pass through unchanged. An amount of -80 is stored as -80 and
            ' written as "-80", and nothing in this class rejects or flips the sign.
            Me.q05A0523AA593031Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA593031Specified() As Boolean
        Get
            Return Me.q05A0523AA593031FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA593031FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5930-3-2")>
    Public Property Q05A0523AA593032() As Decimal
        Get
            ' The getter returns the field directly, with no computation from the -3-1 amount or
            ' from any other member. Each number in this class is read exactly as it was last
            ' stored.
            Return Me.q05A0523AA593032Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA593032Field = value
        End Set
    End Property

    ''' <summary>
    ''' If this flag is raised while Q05A0523AA593032 holds a stale amount from earlier use of the
    ''' same object, the stale amount is what gets written for "-3-2".
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA593032Specified() As Boolean
        Get
            Return Me.q05A0523AA593032FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA593032FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5930-4")>
    Public Property Q05A0523AA59304() As Decimal
        Get
            ' This is a worked trace for output. With the amount at 250 and the flag False, the
            ' output has no "Q05A-0523A-A5930-4" element. With the flag True, the element appears
            ' with the content "250".
            Return Me.q05A0523AA59304Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA59304Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59304Specified() As Boolean
        Get
            Return Me.q05A0523AA59304FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59304FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5930-5")>
    Public Property Q05A0523AA59305() As Decimal
        Get
            Return Me.q05A0523AA59305Field
        End Get
        Set(value As Decimal)
            ' An object written by this class and read back keeps the same shape. Each element
            ' written returns with its flag True and the same Decimal, and each element omitted
            ' returns with its flag False.
            Me.q05A0523AA59305Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59305Specified() As Boolean
        Get
            Return Me.q05A0523AA59305FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59305FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5930-6")>
    Public Property Q05A0523AA59306() As Decimal
        Get
            ' Any content that is not a plain decimal number stops the load. If
            ' "Q05A-0523A-A5930-6" holds text such as "n/a", the Decimal conversion fails and
            ' Deserialize throws for the whole document.
            Return Me.q05A0523AA59306Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA59306Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59306Specified() As Boolean
        Get
            Return Me.q05A0523AA59306FieldSpecified
        End Get
        Set(value As Boolean)
            ' To exclude this element for one write and include it again later, toggle only this
            ' flag. The amount in Q05A0523AA59306 survives the toggle untouched.
            Me.q05A0523AA59306FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5930-7")>
    Public Property Q05A0523AA59307() As Decimal
        Get
            Return Me.q05A0523AA59307Field
        End Get
        Set(value As Decimal)
            ' Each setter assigns its own field and nothing else. Giving Q05A0523AA59307 an amount
            ' therefore never changes any other group's numbers, even where the element strings
            ' look alike.
            Me.q05A0523AA59307Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59307Specified() As Boolean
        Get
            Return Me.q05A0523AA59307FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59307FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This group repeats the same element pattern as the group above with the next number. Each
    ''' member has its own backing storage and flag, so copying one group's values to another
    ''' requires copying the flags too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5931-1-1")>
    Public Property Q05A0523AA593111() As Decimal
        Get
            ' The getter has no side effects, so it can be called any number of times, including
            ' from validation code that runs before serialization.
            Return Me.q05A0523AA593111Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA593111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA593111Specified() As Boolean
        Get
            ' After a load, True here means "Q05A-0523A-A5931-1-1" was found in the input. The
            ' amount beside it is then the converted element content, not a default.
            Return Me.q05A0523AA593111FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA593111FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5931-1-2")>
    Public Property Q05A0523AA593112() As Decimal
        Get
            Return Me.q05A0523AA593112Field
        End Get
        Set(value As Decimal)
            ' As an example of independence, assigning 75 here leaves Q05A0523AA593111 as it was,
            ' even though the two elements differ only in their last digit.
            Me.q05A0523AA593112Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA593112Specified() As Boolean
        Get
            Return Me.q05A0523AA593112FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA593112FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Deserialization assigns the value and then sets the flag through these properties. Any logic
    ''' later added to either setter will run while a file is being loaded, not only on user input.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5931-2")>
    Public Property Q05A0523AA59312() As Decimal
        Get
            Return Me.q05A0523AA59312Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA59312Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59312Specified() As Boolean
        Get
            ' The flag reports presence only. A True here with an amount of 0 means the file
            ' carried the element with a zero value.
            Return Me.q05A0523AA59312FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59312FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5931-3-1")>
    Public Property Q05A0523AA593131() As Decimal
        Get
            Return Me.q05A0523AA593131Field
        End Get
        Set(value As Decimal)
            ' As a worked example, assigning 1.5 here and then 2.25 keeps only 2.25. The setter
            ' overwrites the field, and no earlier amount or history is kept.
            Me.q05A0523AA593131Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA593131Specified() As Boolean
        Get
            Return Me.q05A0523AA593131FieldSpecified
        End Get
        Set(value As Boolean)
            ' Raising this flag on an object whose -3-1 amount was never assigned writes that
            ' element with "0". In the file, this looks the same as a zero that was entered.
            Me.q05A0523AA593131FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5931-3-2")>
    Public Property Q05A0523AA593132() As Decimal
        Get
            Return Me.q05A0523AA593132Field
        End Get
        Set(value As Decimal)
            ' Renaming the element string in the attribute changes which files this property
            ' matches. A file written with the old name will then load with this property absent
            ' and its flag False.
            Me.q05A0523AA593132Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA593132Specified() As Boolean
        Get
            Return Me.q05A0523AA593132FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA593132FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5931-4")>
    Public Property Q05A0523AA59314() As Decimal
        Get
            ' Reading this getter never changes the flag. Code may read amounts for display
            ' without affecting what the next serialization writes.
            Return Me.q05A0523AA59314Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA59314Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59314Specified() As Boolean
        Get
            Return Me.q05A0523AA59314FieldSpecified
        End Get
        Set(value As Boolean)
            ' The serializer decides per element, so raising this flag and no other writes a
            ' document that contains only "Q05A-0523A-A5931-4" from this class.
            Me.q05A0523AA59314FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5931-5")>
    Public Property Q05A0523AA59315() As Decimal
        Get
            Return Me.q05A0523AA59315Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA59315Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59315Specified() As Boolean
        Get
            Return Me.q05A0523AA59315FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing this flag after a load removes "Q05A-0523A-A5931-5" from the next output,
            ' while every other element that was read keeps its flag.
            Me.q05A0523AA59315FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5931-6")>
    Public Property Q05A0523AA59316() As Decimal
        Get
            Return Me.q05A0523AA59316Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA59316Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59316Specified() As Boolean
        Get
            Return Me.q05A0523AA59316FieldSpecified
        End Get
        Set(value As Boolean)
            ' Because flags are separate, copying Q05A0523AA59316 into another object does not
            ' carry over whether the element was present. Both halves have to be copied together.
            Me.q05A0523AA59316FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5931-7")>
    Public Property Q05A0523AA59317() As Decimal
        Get
            Return Me.q05A0523AA59317Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA59317Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59317Specified() As Boolean
        Get
            ' A report can tell three states apart using this flag and the amount: the element is
            ' absent, it is present as zero, or it is present with a non-zero amount.
            Return Me.q05A0523AA59317FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59317FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element strings differ only in their digits, and a copy-paste slip in one attribute
    ''' would silently write the value under another element's name. Compare each attribute string
    ''' against its property name when editing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5932-1-1")>
    Public Property Q05A0523AA593211() As Decimal
        Get
            Return Me.q05A0523AA593211Field
        End Get
        Set(value As Decimal)
            ' As a worked trace for input, an element "Q05A-0523A-A5932-1-1" with the content
            ' "-3.40" reaches this setter as -3.40 with two decimal places, and is later written
            ' back as "-3.40".
            Me.q05A0523AA593211Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA593211Specified() As Boolean
        Get
            Return Me.q05A0523AA593211FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA593211FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5932-1-2")>
    Public Property Q05A0523AA593212() As Decimal
        Get
            Return Me.q05A0523AA593212Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA593212Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA593212Specified() As Boolean
        Get
            ' The flag's field starts as the object's initial state. Deserialize builds a new
            ' object for each call, so flags on an object already in memory are not merged with a
            ' newly read file.
            Return Me.q05A0523AA593212FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA593212FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5932-2")>
    Public Property Q05A0523AA59322() As Decimal
        Get
            Return Me.q05A0523AA59322Field
        End Get
        Set(value As Decimal)
            ' The value is stored exactly, with no rounding to cents or any other unit. Any
            ' rounding rule must be applied before the assignment.
            Me.q05A0523AA59322Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59322Specified() As Boolean
        Get
            Return Me.q05A0523AA59322FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59322FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5932-3-1")>
    Public Property Q05A0523AA593231() As Decimal
        Get
            Return Me.q05A0523AA593231Field
        End Get
        Set(value As Decimal)
            ' Two properties with the same amount are still written as separate elements. The
            ' serializer emits one element per raised flag and never merges or deduplicates
            ' values.
            Me.q05A0523AA593231Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA593231Specified() As Boolean
        Get
            Return Me.q05A0523AA593231FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA593231FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5932-3-2")>
    Public Property Q05A0523AA593232() As Decimal
        Get
            Return Me.q05A0523AA593232Field
        End Get
        Set(value As Decimal)
            ' This setter accepts amounts up to Decimal's limit. Any ceiling that applies to this
            ' figure has to be checked by the caller before the assignment.
            Me.q05A0523AA593232Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA593232Specified() As Boolean
        Get
            Return Me.q05A0523AA593232FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA593232FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5932-4")>
    Public Property Q05A0523AA59324() As Decimal
        Get
            ' Returning the field directly means a read right after a load gives exactly what the
            ' file held, including its trailing zeros.
            Return Me.q05A0523AA59324Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA59324Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59324Specified() As Boolean
        Get
            Return Me.q05A0523AA59324FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this flag to True is the only step that makes "Q05A-0523A-A5932-4" appear.
            ' Assigning a non-zero amount alone is not enough.
            Me.q05A0523AA59324FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5932-5")>
    Public Property Q05A0523AA59325() As Decimal
        Get
            Return Me.q05A0523AA59325Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA59325Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59325Specified() As Boolean
        Get
            Return Me.q05A0523AA59325FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59325FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5932-6")>
    Public Property Q05A0523AA59326() As Decimal
        Get
            ' Ordinary code may read this amount at any time. Only the serializer ties the read to
            ' the flag.
            Return Me.q05A0523AA59326Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA59326Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59326Specified() As Boolean
        Get
            Return Me.q05A0523AA59326FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59326FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5932-7")>
    Public Property Q05A0523AA59327() As Decimal
        Get
            Return Me.q05A0523AA59327Field
        End Get
        Set(value As Decimal)
            ' This is the same storage pattern as every setter above. A new rule placed here would
            ' affect only "Q05A-0523A-A5932-7", not the other sums or amounts.
            Me.q05A0523AA59327Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59327Specified() As Boolean
        Get
            Return Me.q05A0523AA59327FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59327FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The same pairing rules hold for every group: the value is stored as given, the flag controls
    ''' output, and presence on read sets the flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5933-1-1")>
    Public Property Q05A0523AA593311() As Decimal
        Get
            ' As a worked example, an object loaded from a file that carried only
            ' "Q05A-0523A-A5933-1-1" = 9 returns 9 here. Every other getter in the class returns
            ' its initial amount, with its flag False.
            Return Me.q05A0523AA593311Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA593311Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA593311Specified() As Boolean
        Get
            Return Me.q05A0523AA593311FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA593311FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5933-1-2")>
    Public Property Q05A0523AA593312() As Decimal
        Get
            Return Me.q05A0523AA593312Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA593312Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA593312Specified() As Boolean
        Get
            ' The element named "Q05A-0523A-A5933-1-2" is written only when this returns True at
            ' serialization time. Changes to the flag after Serialize returns do not affect the
            ' file already written.
            Return Me.q05A0523AA593312FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA593312FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5933-2")>
    Public Property Q05A0523AA59332() As Decimal
        Get
            Return Me.q05A0523AA59332Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA59332Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59332Specified() As Boolean
        Get
            Return Me.q05A0523AA59332FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59332FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5933-3-1")>
    Public Property Q05A0523AA593331() As Decimal
        Get
            Return Me.q05A0523AA593331Field
        End Get
        Set(value As Decimal)
            ' A Decimal never holds NaN or infinity, so every amount stored here can be written
            ' and read back as ordinary decimal text.
            Me.q05A0523AA593331Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA593331Specified() As Boolean
        Get
            Return Me.q05A0523AA593331FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA593331FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5933-3-2")>
    Public Property Q05A0523AA593332() As Decimal
        Get
            Return Me.q05A0523AA593332Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA593332Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA593332Specified() As Boolean
        Get
            ' Setting the flag and the amount from different parts of the calling code is allowed.
            ' The class records no link between the two calls beyond their shared name.
            Return Me.q05A0523AA593332FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA593332FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5933-4")>
    Public Property Q05A0523AA59334() As Decimal
        Get
            Return Me.q05A0523AA59334Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA59334Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59334Specified() As Boolean
        Get
            Return Me.q05A0523AA59334FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59334FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5933-5")>
    Public Property Q05A0523AA59335() As Decimal
        Get
            Return Me.q05A0523AA59335Field
        End Get
        Set(value As Decimal)
            ' Assigning Decimal.MaxValue is accepted and written in full digits. The amount is not
            ' reduced or checked against any business limit.
            Me.q05A0523AA59335Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59335Specified() As Boolean
        Get
            Return Me.q05A0523AA59335FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59335FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5933-6")>
    Public Property Q05A0523AA59336() As Decimal
        Get
            Return Me.q05A0523AA59336Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA59336Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59336Specified() As Boolean
        Get
            Return Me.q05A0523AA59336FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing this flag hides "Q05A-0523A-A5933-6" from output only. Code that sums
            ' amounts in memory still sees the stored Decimal.
            Me.q05A0523AA59336FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5933-7")>
    Public Property Q05A0523AA59337() As Decimal
        Get
            Return Me.q05A0523AA59337Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA59337Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59337Specified() As Boolean
        Get
            Return Me.q05A0523AA59337FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59337FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5934-1-1")>
    Public Property Q05A0523AA593411() As Decimal
        Get
            ' The getter reads only q05A0523AA593411Field. Whether the amount came from a file or
            ' from code cannot be told from the value itself.
            Return Me.q05A0523AA593411Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA593411Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA593411Specified() As Boolean
        Get
            Return Me.q05A0523AA593411FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA593411FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5934-1-2")>
    Public Property Q05A0523AA593412() As Decimal
        Get
            Return Me.q05A0523AA593412Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA593412Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA593412Specified() As Boolean
        Get
            Return Me.q05A0523AA593412FieldSpecified
        End Get
        Set(value As Boolean)
            ' As a worked example, a value of 3 with this flag True writes "3" for
            ' "Q05A-0523A-A5934-1-2". With the flag False, that element is left out even though 3
            ' stays in memory.
            Me.q05A0523AA593412FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5934-2")>
    Public Property Q05A0523AA59342() As Decimal
        Get
            Return Me.q05A0523AA59342Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA59342Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59342Specified() As Boolean
        Get
            Return Me.q05A0523AA59342FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59342FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5934-3-1")>
    Public Property Q05A0523AA593431() As Decimal
        Get
            Return Me.q05A0523AA593431Field
        End Get
        Set(value As Decimal)
            ' An element written twice in error by different code paths is not possible from this
            ' object. Each property maps to exactly one element, emitted at most once per
            ' Serialize call.
            Me.q05A0523AA593431Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA593431Specified() As Boolean
        Get
            Return Me.q05A0523AA593431FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA593431FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5934-3-2")>
    Public Property Q05A0523AA593432() As Decimal
        Get
            Return Me.q05A0523AA593432Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA593432Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA593432Specified() As Boolean
        Get
            Return Me.q05A0523AA593432FieldSpecified
        End Get
        Set(value As Boolean)
            ' Each flag is its own field, so raising -3-2 leaves -3-1 out of the output unless its
            ' own flag is also raised.
            Me.q05A0523AA593432FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5934-4")>
    Public Property Q05A0523AA59344() As Decimal
        Get
            Return Me.q05A0523AA59344Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA59344Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59344Specified() As Boolean
        Get
            Return Me.q05A0523AA59344FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59344FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5934-5")>
    Public Property Q05A0523AA59345() As Decimal
        Get
            Return Me.q05A0523AA59345Field
        End Get
        Set(value As Decimal)
            ' Like every setter here, this overwrites without comparison. Assigning a lower amount
            ' after a higher one keeps the lower one.
            Me.q05A0523AA59345Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59345Specified() As Boolean
        Get
            Return Me.q05A0523AA59345FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59345FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5934-6")>
    Public Property Q05A0523AA59346() As Decimal
        Get
            Return Me.q05A0523AA59346Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA59346Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59346Specified() As Boolean
        Get
            ' After a round trip through a file, this flag is True exactly when
            ' "Q05A-0523A-A5934-6" was written on the way out.
            Return Me.q05A0523AA59346FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59346FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5934-7")>
    Public Property Q05A0523AA59347() As Decimal
        Get
            Return Me.q05A0523AA59347Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA59347Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59347Specified() As Boolean
        Get
            Return Me.q05A0523AA59347FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59347FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last group declared. Its members follow the same naming, flag and output rules
    ''' as every group above.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5935-1-1")>
    Public Property Q05A0523AA593511() As Decimal
        Get
            Return Me.q05A0523AA593511Field
        End Get
        Set(value As Decimal)
            ' As a worked input, the content "0" sets this to 0 and the flag to True. That is how
            ' a reported zero from a file survives a load.
            Me.q05A0523AA593511Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA593511Specified() As Boolean
        Get
            Return Me.q05A0523AA593511FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA593511FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5935-1-2")>
    Public Property Q05A0523AA593512() As Decimal
        Get
            Return Me.q05A0523AA593512Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA593512Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA593512Specified() As Boolean
        Get
            ' False here after a load means "Q05A-0523A-A5935-1-2" was missing. The amount beside
            ' it then carries no information from the file.
            Return Me.q05A0523AA593512FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA593512FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5935-2")>
    Public Property Q05A0523AA59352() As Decimal
        Get
            Return Me.q05A0523AA59352Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA59352Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59352Specified() As Boolean
        Get
            Return Me.q05A0523AA59352FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA59352FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5935-3-1")>
    Public Property Q05A0523AA593531() As Decimal
        Get
            Return Me.q05A0523AA593531Field
        End Get
        Set(value As Decimal)
            ' Storing an amount here does not alter -3-2 or the single-level -2. Each of the three
            ' is written or omitted on its own flag.
            Me.q05A0523AA593531Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA593531Specified() As Boolean
        Get
            Return Me.q05A0523AA593531FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA593531FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5935-3-2")>
    Public Property Q05A0523AA593532() As Decimal
        Get
            Return Me.q05A0523AA593532Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA593532Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA593532Specified() As Boolean
        Get
            ' Raise this flag only when Q05A0523AA593532 holds the intended amount. Otherwise,
            ' whatever the field last held is what gets written.
            Return Me.q05A0523AA593532FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0523AA593532FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' New members added after this one are written after it, in declaration order. Each needs its
    ''' own XmlIgnore flag named after it, or it will always appear in the file.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5935-4")>
    Public Property Q05A0523AA59354() As Decimal
        Get
            ' This is the last getter declared. Like the others, it returns the stored Decimal
            ' with its scale intact, so "4.50" read from a file comes back as 4.50.
            Return Me.q05A0523AA59354Field
        End Get
        Set(value As Decimal)
            Me.q05A0523AA59354Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0523AA59354Specified() As Boolean
        Get
            Return Me.q05A0523AA59354FieldSpecified
        End Get
        Set(value As Boolean)
            ' Lowering this flag just before serializing is how "Q05A-0523A-A5935-4" is left out
            ' of one write without discarding the amount held for later writes.
            Me.q05A0523AA59354FieldSpecified = value
        End Set
    End Property

End Class
