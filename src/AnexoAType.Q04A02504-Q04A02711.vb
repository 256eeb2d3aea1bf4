' Maps one run of XML elements, from Q04-A0250-4 through Q04-A0271-1, onto Decimal properties that
' XmlSerializer reads and writes under the names given in their XmlElement attributes. Each amount
' has a Boolean partner with the same name plus Specified. The serializer checks that partner
' before writing the element and sets it when it reads the element. No member calls another; each
' getter and setter only reads or writes its own backing field, so the fields are the only state.
' A caller must set both the amount and its flag before serializing. The "-soma" amounts are
' stored like any other and are never computed here.
Partial Public Class AnexoAType
    ''' <summary>
    ''' Each amount is a Decimal paired with a Boolean flag of the same name plus "Specified".
    ''' XmlSerializer uses that flag to decide whether the element exists in the file. The string in
    ''' this attribute is the XML contract. The property name cannot hold hyphens, so it drops them.
    ''' Renaming the property leaves the file format unchanged, but editing this string changes
    ''' which element is written and read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0250-4")>
    Public Property Q04A02504 As Decimal
        Get
            ' The getter returns the stored amount even when Q04A02504Specified is False. An
            ' element missing from the file reads back as 0, so a caller that must tell "not
            ' filed" from "filed as zero" has to check the flag, not the amount.
            Return Me.q04A02504Field
        End Get
        Set
            ' The setter only stores the value. It does not set Q04A02504Specified, so an amount
            ' assigned without also setting the flag to True is left out when the object is
            ' serialized. There is no range or sign check: negative amounts and any scale are kept
            ' as given.
            Me.q04A02504Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML. XmlSerializer pairs it with Q04A02504 by name
    ''' alone. If either property is renamed without the other, the pairing is lost and the amount
    ''' is then written every time, as an element holding 0 when nothing was set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02504Specified As Boolean
        Get
            ' After deserializing, this is True only when the element was present in the file. On
            ' a freshly created instance every flag is False, so serializing it writes none of
            ' these elements.
            Return Me.q04A02504FieldSpecified
        End Get
        Set
            ' Clearing the flag does not reset the amount. Setting it back to True writes whatever
            ' value was stored before, not 0.
            Me.q04A02504FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No Order is given on any element attribute. The serializer emits elements in the order it
    ''' finds the members, which in practice follows their declaration order here. Moving a property
    ''' block can therefore move its element in the written file.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0251-1")>
    Public Property Q04A02511 As Decimal
        Get
            ' Decimal keeps its scale, and XmlSerializer writes it with XmlConvert in the
            ' invariant culture. For example, 1234.50 is written as "1234.50", with a period,
            ' whatever regional settings the forms display with.
            Return Me.q04A02511Field
        End Get
        Set
            ' Rounding to the precision the filing expects is not done here; the value is stored
            ' with as many decimal places as the caller passes.
            Me.q04A02511Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q04A02511. The two setters never read each other, so setting the flag before or
    ''' after the amount yields the same output. Serialize looks at both only when it runs.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02511Specified As Boolean
        Get
            ' Nothing recomputes this from the amount. An amount of 0 with the flag True still
            ' produces <Q04-A0251-1>0</Q04-A0251-1> in the written file.
            Return Me.q04A02511FieldSpecified
        End Get
        Set
            ' Copying Q04A02511 alone to another instance leaves that instance's flag as it was. A
            ' copy that should appear in the output has to carry this flag across as well.
            Me.q04A02511FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading is strict per element. Text that XmlConvert cannot parse as a decimal, or a number
    ''' outside the Decimal range of about plus or minus 7.9 × 10^28, makes the whole Deserialize
    ''' call fail with InvalidOperationException, not just this one amount.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0251-2")>
    Public Property Q04A02512 As Decimal
        Get
            ' Example of a failing read: an empty element <Q04-A0251-2/>, or the text "1.234,50",
            ' cannot be parsed as a decimal. The Deserialize call then throws and hands back no
            ' object at all.
            Return Me.q04A02512Field
        End Get
        Set
            ' When reading, XmlConvert allows a leading sign, a period as the decimal point and
            ' surrounding white space, so " -12.5 " reads back as -12.5. Exponent forms such as
            ' "1E3" are rejected. Any Decimal stored here can still be written.
            Me.q04A02512Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer builds a new object on each Deserialize call, so this flag starts False there.
    ''' It becomes True only when Q04-A0251-2 is read from the input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02512Specified As Boolean
        Get
            ' Read this before the amount to tell a blank row from a zero row. False with 0 means
            ' the element was absent; True with 0 means it was filed as zero.
            Return Me.q04A02512FieldSpecified
        End Get
        Set
            ' A Boolean field cannot be left unset. Until code or Deserialize assigns it, this
            ' stays False and the paired amount stays out of the output.
            Me.q04A02512FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element names are matched case-sensitively when reading. An element whose name differs from
    ''' this string in any character is treated as unknown and skipped, which leaves the amount at 0
    ''' and the flag False without an error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0251-3")>
    Public Property Q04A02513 As Decimal
        Get
            ' Example of name matching: an element spelled "q04-a0251-3" or "Q04-A0251-03" is
            ' skipped on reading. This then returns 0 even though the file held a figure for the
            ' row.
            Return Me.q04A02513Field
        End Get
        Set
            ' A Decimal cannot hold Nothing; assigning Nothing in Visual Basic stores 0 here. To
            ' mark the row as empty, clear Q04A02513Specified rather than going through this
            ' setter.
            Me.q04A02513Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q04A02513 by property name only. The element string "Q04-A0251-3" plays no part,
    ''' so changing that string keeps the pairing intact.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02513Specified As Boolean
        Get
            Return Me.q04A02513FieldSpecified
        End Get
        Set
            Me.q04A02513FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Completes group 0251: positions 1 to 4 of the group map in order to Q04A02511 through
    ''' Q04A02514.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0251-4")>
    Public Property Q04A02514 As Decimal
        Get
            Return Me.q04A02514Field
        End Get
        Set
            ' Storing a value here changes no other field. The four positions of group 0251 are
            ' independent, and nothing checks them against each other.
            Me.q04A02514Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02514Specified As Boolean
        Get
            Return Me.q04A02514FieldSpecified
        End Get
        Set
            Me.q04A02514FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Rows written in this class follow one layout: the four-digit group after "A" in the element
    ''' name, then a trailing digit, then optionally "-soma". The property name is the same text
    ''' with the hyphens removed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0252-1")>
    Public Property Q04A02521 As Decimal
        Get
            ' Worked mapping: element Q04-A0252-1 splits into group 0252 and position 1. Removing
            ' the hyphens gives Q04A02521, the property whose field this returns.
            Return Me.q04A02521Field
        End Get
        Set
            ' XmlSerializer maps only public properties that can be both read and written.
            ' Removing this Set block would drop the element from both reading and writing.
            Me.q04A02521Field = value
        End Set
    End Property

    ''' <summary>
    ''' A new amount added to this class needs a partner like this one. Without it, a Decimal
    ''' property has no way to be left out of the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02521Specified As Boolean
        Get
            Return Me.q04A02521FieldSpecified
        End Get
        Set
            Me.q04A02521FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Groups 0251 and 0252 both carry all four positions; the gaps begin with group 0253.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0252-2")>
    Public Property Q04A02522 As Decimal
        Get
            Return Me.q04A02522Field
        End Get
        Set
            Me.q04A02522Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q04A02522. Clearing it does not touch Q04A02521Specified or any other flag in the
    ''' group.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02522Specified As Boolean
        Get
            Return Me.q04A02522FieldSpecified
        End Get
        Set
            Me.q04A02522FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0252-3")>
    Public Property Q04A02523 As Decimal
        Get
            Return Me.q04A02523Field
        End Get
        Set
            Me.q04A02523Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02523Specified As Boolean
        Get
            Return Me.q04A02523FieldSpecified
        End Get
        Set
            Me.q04A02523FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last position of group 0252. The next property is Q04A02531, from a group whose position 2
    ''' has no element here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0252-4")>
    Public Property Q04A02524 As Decimal
        Get
            Return Me.q04A02524Field
        End Get
        Set
            Me.q04A02524Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02524Specified As Boolean
        Get
            Return Me.q04A02524FieldSpecified
        End Get
        Set
            Me.q04A02524FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' For group 0253 this class has elements ending in 1, 3 and 4 only; there is no "Q04-A0253-2"
    ''' property. A value for that position cannot be stored or written through this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0253-1")>
    Public Property Q04A02531 As Decimal
        Get
            ' A file that carries "Q04-A0253-2" still loads, because that element is unknown to
            ' this class and is skipped. Loading and then saving such a file drops that figure.
            Return Me.q04A02531Field
        End Get
        Set
            Me.q04A02531Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the first of the three 0253 positions. The value-and-flag pattern is the same as
    ''' for the full groups.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02531Specified As Boolean
        Get
            Return Me.q04A02531FieldSpecified
        End Get
        Set
            Me.q04A02531FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The property name follows the element name's trailing digit, so it jumps from Q04A02531 to
    ''' Q04A02533 rather than counting on.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0253-3")>
    Public Property Q04A02533 As Decimal
        Get
            ' Returns the value read from, or to be written as, Q04-A0253-3. Because the name
            ' carries the element's digit, it stays correct whichever positions the group has.
            Return Me.q04A02533Field
        End Get
        Set
            Me.q04A02533Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02533Specified As Boolean
        Get
            Return Me.q04A02533FieldSpecified
        End Get
        Set
            Me.q04A02533FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Position 4 closes group 0253 and is followed directly by Q04-A0254-1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0253-4")>
    Public Property Q04A02534 As Decimal
        Get
            Return Me.q04A02534Field
        End Get
        Set
            Me.q04A02534Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02534Specified As Boolean
        Get
            Return Me.q04A02534FieldSpecified
        End Get
        Set
            Me.q04A02534FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 0254 has the same layout as 0253: trailing digits 1, 3 and 4, with no 2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0254-1")>
    Public Property Q04A02541 As Decimal
        Get
            ' Each of Q04-A0254-1, -3 and -4 maps to exactly one property. A read followed by a
            ' write therefore keeps these three values and their flags unchanged.
            Return Me.q04A02541Field
        End Get
        Set
            Me.q04A02541Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02541Specified As Boolean
        Get
            Return Me.q04A02541FieldSpecified
        End Get
        Set
            Me.q04A02541FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Position 3 of group 0254. As in 0253, the property name steps from ...1 to ...3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0254-3")>
    Public Property Q04A02543 As Decimal
        Get
            Return Me.q04A02543Field
        End Get
        Set
            Me.q04A02543Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02543Specified As Boolean
        Get
            Return Me.q04A02543FieldSpecified
        End Get
        Set
            Me.q04A02543FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0254-4")>
    Public Property Q04A02544 As Decimal
        Get
            Return Me.q04A02544Field
        End Get
        Set
            Me.q04A02544Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02544Specified As Boolean
        Get
            Return Me.q04A02544FieldSpecified
        End Get
        Set
            Me.q04A02544FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 0255 again carries all four trailing digits.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0255-1")>
    Public Property Q04A02551 As Decimal
        Get
            ' Example: Q04A02551 is 100 with its flag True, and Q04A02552 is 200 with its flag
            ' False. Only <Q04-A0255-1>100</Q04-A0255-1> is written for the two. Reading that file
            ' back gives Q04A02552 as 0 with a False flag.
            Return Me.q04A02551Field
        End Get
        Set
            ' Decimal keeps trailing zeros through arithmetic. A value computed as 12.50 + 7.50 is
            ' stored as 20.00 and written as "20.00", not "20".
            Me.q04A02551Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02551Specified As Boolean
        Get
            Return Me.q04A02551FieldSpecified
        End Get
        Set
            Me.q04A02551FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0255-2")>
    Public Property Q04A02552 As Decimal
        Get
            Return Me.q04A02552Field
        End Get
        Set
            ' Comparing with = ignores scale, so 20.00 = 20 is True even though the two are
            ' written as different text. When the exact output text matters, compare the strings
            ' instead.
            Me.q04A02552Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02552Specified As Boolean
        Get
            Return Me.q04A02552FieldSpecified
        End Get
        Set
            Me.q04A02552FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0255-3")>
    Public Property Q04A02553 As Decimal
        Get
            Return Me.q04A02553Field
        End Get
        Set
            Me.q04A02553Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02553Specified As Boolean
        Get
            Return Me.q04A02553FieldSpecified
        End Get
        Set
            Me.q04A02553FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0255-4")>
    Public Property Q04A02554 As Decimal
        Get
            Return Me.q04A02554Field
        End Get
        Set
            Me.q04A02554Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02554Specified As Boolean
        Get
            Return Me.q04A02554FieldSpecified
        End Get
        Set
            Me.q04A02554FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Groups 0256 and 0257 carry all four positions and have no "-soma" element. Each pair below
    ''' behaves like those of group 0255.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0256-1")>
    Public Property Q04A02561 As Decimal
        Get
            ' Getting the amount never consults the flag. A display built from getters alone shows
            ' 0 for rows that were absent from the file.
            Return Me.q04A02561Field
        End Get
        Set
            Me.q04A02561Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02561Specified As Boolean
        Get
            Return Me.q04A02561FieldSpecified
        End Get
        Set
            Me.q04A02561FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0256-2")>
    Public Property Q04A02562 As Decimal
        Get
            Return Me.q04A02562Field
        End Get
        Set
            Me.q04A02562Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02562Specified As Boolean
        Get
            Return Me.q04A02562FieldSpecified
        End Get
        Set
            Me.q04A02562FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0256-3")>
    Public Property Q04A02563 As Decimal
        Get
            Return Me.q04A02563Field
        End Get
        Set
            Me.q04A02563Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02563Specified As Boolean
        Get
            Return Me.q04A02563FieldSpecified
        End Get
        Set
            Me.q04A02563FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0256-4")>
    Public Property Q04A02564 As Decimal
        Get
            Return Me.q04A02564Field
        End Get
        Set
            Me.q04A02564Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02564Specified As Boolean
        Get
            Return Me.q04A02564FieldSpecified
        End Get
        Set
            Me.q04A02564FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First position of group 0257, the last full plain group before the first "-soma" group,
    ''' 0258.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0257-1")>
    Public Property Q04A02571 As Decimal
        Get
            Return Me.q04A02571Field
        End Get
        Set
            Me.q04A02571Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02571Specified As Boolean
        Get
            Return Me.q04A02571FieldSpecified
        End Get
        Set
            Me.q04A02571FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0257-2")>
    Public Property Q04A02572 As Decimal
        Get
            Return Me.q04A02572Field
        End Get
        Set
            Me.q04A02572Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02572Specified As Boolean
        Get
            Return Me.q04A02572FieldSpecified
        End Get
        Set
            Me.q04A02572FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0257-3")>
    Public Property Q04A02573 As Decimal
        Get
            Return Me.q04A02573Field
        End Get
        Set
            Me.q04A02573Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02573Specified As Boolean
        Get
            Return Me.q04A02573FieldSpecified
        End Get
        Set
            Me.q04A02573FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0257-4")>
    Public Property Q04A02574 As Decimal
        Get
            Return Me.q04A02574Field
        End Get
        Set
            ' Last plain amount before Q04-A0258-1-soma. Storing values anywhere in groups 0251 to
            ' 0257 leaves that "-soma" field as it was.
            Me.q04A02574Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02574Specified As Boolean
        Get
            Return Me.q04A02574FieldSpecified
        End Get
        Set
            Me.q04A02574FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The "-soma" amounts are plain stored values like the others. Nothing in this class adds up
    ''' other properties or checks this figure against them. When a caller changes an amount that
    ''' feeds this figure, it must store the new figure here and set its flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0258-1-soma")>
    Public Property Q04A02581soma As Decimal
        Get
            ' The property name keeps "soma" after the digit, mirroring the "-soma" suffix of the
            ' element name.
            Return Me.q04A02581somaField
        End Get
        Set
            ' Worked case: the amounts that feed this figure change from 10 and 20 to 10 and 25.
            ' This still holds 30 until a caller stores 35, and a Serialize call in between writes
            ' 30.
            Me.q04A02581somaField = value
        End Set
    End Property

    ''' <summary>
    ''' This flag is independent of the flags of the other amounts. If they are True and this one is
    ''' False, the file carries those amounts without this element, and the reverse also holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02581somaSpecified As Boolean
        Get
            ' Reading sets this only when Q04-A0258-1-soma itself is present, however many other
            ' amounts the file carries.
            Return Me.q04A02581somaFieldSpecified
        End Get
        Set
            Me.q04A02581somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element names in this group append "-soma" after the position digit. The property appends
    ''' "soma" without the hyphen, giving Q04A02582soma for Q04-A0258-2-soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0258-2-soma")>
    Public Property Q04A02582soma As Decimal
        Get
            Return Me.q04A02582somaField
        End Get
        Set
            ' Any value is accepted, including one that disagrees with the surrounding amounts.
            ' The output shows exactly what is stored here.
            Me.q04A02582somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02582somaSpecified As Boolean
        Get
            Return Me.q04A02582somaFieldSpecified
        End Get
        Set
            Me.q04A02582somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third position of the 0258 "-soma" group. All four positions exist here, unlike the later
    ''' 0268 "-soma" group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0258-3-soma")>
    Public Property Q04A02583soma As Decimal
        Get
            Return Me.q04A02583somaField
        End Get
        Set
            Me.q04A02583somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02583somaSpecified As Boolean
        Get
            Return Me.q04A02583somaFieldSpecified
        End Get
        Set
            Me.q04A02583somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0258-4-soma")>
    Public Property Q04A02584soma As Decimal
        Get
            Return Me.q04A02584somaField
        End Get
        Set
            Me.q04A02584somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02584somaSpecified As Boolean
        Get
            Return Me.q04A02584somaFieldSpecified
        End Get
        Set
            Me.q04A02584somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Amounts after the 0258 "-soma" group use the same value-and-flag rules as the earlier ones.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0259-1")>
    Public Property Q04A02591 As Decimal
        Get
            ' Group 0259 returns to plain element names without the "-soma" suffix.
            Return Me.q04A02591Field
        End Get
        Set
            Me.q04A02591Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02591Specified As Boolean
        Get
            Return Me.q04A02591FieldSpecified
        End Get
        Set
            Me.q04A02591FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0259-2")>
    Public Property Q04A02592 As Decimal
        Get
            Return Me.q04A02592Field
        End Get
        Set
            Me.q04A02592Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02592Specified As Boolean
        Get
            Return Me.q04A02592FieldSpecified
        End Get
        Set
            Me.q04A02592FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0259-3")>
    Public Property Q04A02593 As Decimal
        Get
            Return Me.q04A02593Field
        End Get
        Set
            Me.q04A02593Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02593Specified As Boolean
        Get
            Return Me.q04A02593FieldSpecified
        End Get
        Set
            Me.q04A02593FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0259-4")>
    Public Property Q04A02594 As Decimal
        Get
            Return Me.q04A02594Field
        End Get
        Set
            Me.q04A02594Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02594Specified As Boolean
        Get
            Return Me.q04A02594FieldSpecified
        End Get
        Set
            Me.q04A02594FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Groups 0259 through 0264 all carry four positions and follow each other with no gap in the
    ''' group number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0260-1")>
    Public Property Q04A02601 As Decimal
        Get
            Return Me.q04A02601Field
        End Get
        Set
            Me.q04A02601Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02601Specified As Boolean
        Get
            Return Me.q04A02601FieldSpecified
        End Get
        Set
            Me.q04A02601FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0260-2")>
    Public Property Q04A02602 As Decimal
        Get
            Return Me.q04A02602Field
        End Get
        Set
            Me.q04A02602Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02602Specified As Boolean
        Get
            Return Me.q04A02602FieldSpecified
        End Get
        Set
            Me.q04A02602FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0260-3")>
    Public Property Q04A02603 As Decimal
        Get
            Return Me.q04A02603Field
        End Get
        Set
            Me.q04A02603Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02603Specified As Boolean
        Get
            Return Me.q04A02603FieldSpecified
        End Get
        Set
            Me.q04A02603FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0260-4")>
    Public Property Q04A02604 As Decimal
        Get
            Return Me.q04A02604Field
        End Get
        Set
            Me.q04A02604Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02604Specified As Boolean
        Get
            Return Me.q04A02604FieldSpecified
        End Get
        Set
            Me.q04A02604FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First position of group 0261. Nothing here loops over positions, so each new position needs
    ''' its own element name, property and flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0261-1")>
    Public Property Q04A02611 As Decimal
        Get
            Return Me.q04A02611Field
        End Get
        Set
            Me.q04A02611Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02611Specified As Boolean
        Get
            Return Me.q04A02611FieldSpecified
        End Get
        Set
            Me.q04A02611FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0261-2")>
    Public Property Q04A02612 As Decimal
        Get
            Return Me.q04A02612Field
        End Get
        Set
            Me.q04A02612Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02612Specified As Boolean
        Get
            Return Me.q04A02612FieldSpecified
        End Get
        Set
            Me.q04A02612FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0261-3")>
    Public Property Q04A02613 As Decimal
        Get
            Return Me.q04A02613Field
        End Get
        Set
            Me.q04A02613Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02613Specified As Boolean
        Get
            Return Me.q04A02613FieldSpecified
        End Get
        Set
            Me.q04A02613FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0261-4")>
    Public Property Q04A02614 As Decimal
        Get
            Return Me.q04A02614Field
        End Get
        Set
            Me.q04A02614Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02614Specified As Boolean
        Get
            Return Me.q04A02614FieldSpecified
        End Get
        Set
            Me.q04A02614FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0262-1")>
    Public Property Q04A02621 As Decimal
        Get
            Return Me.q04A02621Field
        End Get
        Set
            ' The setter raises no event. Code that must react to a change has to check the value
            ' itself.
            Me.q04A02621Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02621Specified As Boolean
        Get
            Return Me.q04A02621FieldSpecified
        End Get
        Set
            Me.q04A02621FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0262-2")>
    Public Property Q04A02622 As Decimal
        Get
            Return Me.q04A02622Field
        End Get
        Set
            Me.q04A02622Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02622Specified As Boolean
        Get
            Return Me.q04A02622FieldSpecified
        End Get
        Set
            Me.q04A02622FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0262-3")>
    Public Property Q04A02623 As Decimal
        Get
            Return Me.q04A02623Field
        End Get
        Set
            Me.q04A02623Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02623Specified As Boolean
        Get
            Return Me.q04A02623FieldSpecified
        End Get
        Set
            Me.q04A02623FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0262-4")>
    Public Property Q04A02624 As Decimal
        Get
            Return Me.q04A02624Field
        End Get
        Set
            Me.q04A02624Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02624Specified As Boolean
        Get
            Return Me.q04A02624FieldSpecified
        End Get
        Set
            Me.q04A02624FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0263-1")>
    Public Property Q04A02631 As Decimal
        Get
            Return Me.q04A02631Field
        End Get
        Set
            Me.q04A02631Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02631Specified As Boolean
        Get
            Return Me.q04A02631FieldSpecified
        End Get
        Set
            Me.q04A02631FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0263-2")>
    Public Property Q04A02632 As Decimal
        Get
            Return Me.q04A02632Field
        End Get
        Set
            Me.q04A02632Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02632Specified As Boolean
        Get
            Return Me.q04A02632FieldSpecified
        End Get
        Set
            Me.q04A02632FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0263-3")>
    Public Property Q04A02633 As Decimal
        Get
            Return Me.q04A02633Field
        End Get
        Set
            Me.q04A02633Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02633Specified As Boolean
        Get
            Return Me.q04A02633FieldSpecified
        End Get
        Set
            Me.q04A02633FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0263-4")>
    Public Property Q04A02634 As Decimal
        Get
            Return Me.q04A02634Field
        End Get
        Set
            Me.q04A02634Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02634Specified As Boolean
        Get
            Return Me.q04A02634FieldSpecified
        End Get
        Set
            Me.q04A02634FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 0264 is the last plain group before the second "-soma" group, 0265.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0264-1")>
    Public Property Q04A02641 As Decimal
        Get
            Return Me.q04A02641Field
        End Get
        Set
            Me.q04A02641Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02641Specified As Boolean
        Get
            Return Me.q04A02641FieldSpecified
        End Get
        Set
            Me.q04A02641FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0264-2")>
    Public Property Q04A02642 As Decimal
        Get
            Return Me.q04A02642Field
        End Get
        Set
            Me.q04A02642Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02642Specified As Boolean
        Get
            Return Me.q04A02642FieldSpecified
        End Get
        Set
            Me.q04A02642FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0264-3")>
    Public Property Q04A02643 As Decimal
        Get
            Return Me.q04A02643Field
        End Get
        Set
            Me.q04A02643Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02643Specified As Boolean
        Get
            Return Me.q04A02643FieldSpecified
        End Get
        Set
            Me.q04A02643FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0264-4")>
    Public Property Q04A02644 As Decimal
        Get
            Return Me.q04A02644Field
        End Get
        Set
            Me.q04A02644Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02644Specified As Boolean
        Get
            Return Me.q04A02644FieldSpecified
        End Get
        Set
            Me.q04A02644FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second "-soma" group, 0265. It is stored and flagged independently, like 0258: setting the
    ''' 0259 to 0264 amounts does not touch it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0265-1-soma")>
    Public Property Q04A02651soma As Decimal
        Get
            ' Same rule as Q04A02581soma: this holds whatever was last stored or read. It is not
            ' built from the 0259 to 0264 amounts.
            Return Me.q04A02651somaField
        End Get
        Set
            ' Storing a new figure here leaves Q04A02651somaSpecified as it was. If that flag is
            ' False, the figure is not written.
            Me.q04A02651somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for position 1 of the 0265 "-soma" group. It is independent of the 0258 "-soma" flags,
    ''' so one "-soma" group can be written while the other is left out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02651somaSpecified As Boolean
        Get
            Return Me.q04A02651somaFieldSpecified
        End Get
        Set
            Me.q04A02651somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0265-2-soma")>
    Public Property Q04A02652soma As Decimal
        Get
            Return Me.q04A02652somaField
        End Get
        Set
            Me.q04A02652somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02652somaSpecified As Boolean
        Get
            Return Me.q04A02652somaFieldSpecified
        End Get
        Set
            Me.q04A02652somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0265-3-soma")>
    Public Property Q04A02653soma As Decimal
        Get
            Return Me.q04A02653somaField
        End Get
        Set
            Me.q04A02653somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for position 3 of the 0265 "-soma" group. All four flags of this group start False and
    ''' are set one by one, by the caller or by Deserialize.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02653somaSpecified As Boolean
        Get
            Return Me.q04A02653somaFieldSpecified
        End Get
        Set
            Me.q04A02653somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0265-4-soma")>
    Public Property Q04A02654soma As Decimal
        Get
            Return Me.q04A02654somaField
        End Get
        Set
            Me.q04A02654somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02654somaSpecified As Boolean
        Get
            Return Me.q04A02654somaFieldSpecified
        End Get
        Set
            Me.q04A02654somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' From 0266 through 0270 each group has trailing digits 1, 3 and 4 only, with no 2. A value
    ''' for that position has no property in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0266-1")>
    Public Property Q04A02661 As Decimal
        Get
            ' First of group 0266. For groups 0266 to 0270 the properties step 1, 3, 4, mirroring
            ' the elements.
            Return Me.q04A02661Field
        End Get
        Set
            Me.q04A02661Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02661Specified As Boolean
        Get
            Return Me.q04A02661FieldSpecified
        End Get
        Set
            Me.q04A02661FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04A02663 follows Q04A02661 directly because there is no Q04-A0266-2 element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0266-3")>
    Public Property Q04A02663 As Decimal
        Get
            Return Me.q04A02663Field
        End Get
        Set
            Me.q04A02663Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02663Specified As Boolean
        Get
            Return Me.q04A02663FieldSpecified
        End Get
        Set
            Me.q04A02663FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0266-4")>
    Public Property Q04A02664 As Decimal
        Get
            Return Me.q04A02664Field
        End Get
        Set
            Me.q04A02664Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02664Specified As Boolean
        Get
            Return Me.q04A02664FieldSpecified
        End Get
        Set
            Me.q04A02664FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 0267 has the same three positions as group 0266.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0267-1")>
    Public Property Q04A02671 As Decimal
        Get
            Return Me.q04A02671Field
        End Get
        Set
            Me.q04A02671Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q04A02671. Like the other flags it is kept out of the XML and affects the output
    ''' only through its pairing with the amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02671Specified As Boolean
        Get
            Return Me.q04A02671FieldSpecified
        End Get
        Set
            Me.q04A02671FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0267-3")>
    Public Property Q04A02673 As Decimal
        Get
            Return Me.q04A02673Field
        End Get
        Set
            Me.q04A02673Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02673Specified As Boolean
        Get
            Return Me.q04A02673FieldSpecified
        End Get
        Set
            Me.q04A02673FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0267-4")>
    Public Property Q04A02674 As Decimal
        Get
            Return Me.q04A02674Field
        End Get
        Set
            Me.q04A02674Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02674Specified As Boolean
        Get
            Return Me.q04A02674FieldSpecified
        End Get
        Set
            Me.q04A02674FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The 0268 "-soma" group also has only 1, 3 and 4. There is no Q04A02682soma, so a figure for
    ''' position 2 cannot be written under this group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0268-1-soma")>
    Public Property Q04A02681soma As Decimal
        Get
            ' Position 1 of group 0268. Here, unlike 0258 and 0265, the "-soma" group skips
            ' position 2.
            Return Me.q04A02681somaField
        End Get
        Set
            ' Like the other "-soma" setters, this only stores the value. Nothing ties it to the
            ' 0266 or 0267 amounts.
            Me.q04A02681somaField = value
        End Set
    End Property

    ''' <summary>
    ''' As with the other "-soma" flags, this one must be set by the caller. Reading a file without
    ''' this element leaves it False and the amount 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02681somaSpecified As Boolean
        Get
            Return Me.q04A02681somaFieldSpecified
        End Get
        Set
            Me.q04A02681somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Position 3 of the 0268 "-soma" group. Its element name is Q04-A0268-3-soma and its property
    ''' is Q04A02683soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0268-3-soma")>
    Public Property Q04A02683soma As Decimal
        Get
            Return Me.q04A02683somaField
        End Get
        Set
            Me.q04A02683somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02683somaSpecified As Boolean
        Get
            Return Me.q04A02683somaFieldSpecified
        End Get
        Set
            Me.q04A02683somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0268-4-soma")>
    Public Property Q04A02684soma As Decimal
        Get
            Return Me.q04A02684somaField
        End Get
        Set
            Me.q04A02684somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the last 0268 "-soma" amount. After reading a file, it is True only if
    ''' Q04-A0268-4-soma was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02684somaSpecified As Boolean
        Get
            Return Me.q04A02684somaFieldSpecified
        End Get
        Set
            Me.q04A02684somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 0269 follows the 1, 3, 4 layout of 0266 to 0268.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0269-1")>
    Public Property Q04A02691 As Decimal
        Get
            ' Group 0269 comes after the 0268 "-soma" group and returns to plain names without
            ' "-soma".
            Return Me.q04A02691Field
        End Get
        Set
            Me.q04A02691Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02691Specified As Boolean
        Get
            Return Me.q04A02691FieldSpecified
        End Get
        Set
            Me.q04A02691FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0269-3")>
    Public Property Q04A02693 As Decimal
        Get
            Return Me.q04A02693Field
        End Get
        Set
            Me.q04A02693Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02693Specified As Boolean
        Get
            Return Me.q04A02693FieldSpecified
        End Get
        Set
            Me.q04A02693FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Position 4 of group 0269. The group has no Q04-A0269-2 counterpart.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0269-4")>
    Public Property Q04A02694 As Decimal
        Get
            Return Me.q04A02694Field
        End Get
        Set
            Me.q04A02694Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02694Specified As Boolean
        Get
            Return Me.q04A02694FieldSpecified
        End Get
        Set
            Me.q04A02694FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group 0270 also has no "-2" element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0270-1")>
    Public Property Q04A02701 As Decimal
        Get
            ' Reading a file that contains Q04-A0270-2 skips that element silently, as with the
            ' other groups that lack position 2.
            Return Me.q04A02701Field
        End Get
        Set
            Me.q04A02701Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q04A02701. Clearing it drops this row from the output while the value stays stored.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02701Specified As Boolean
        Get
            Return Me.q04A02701FieldSpecified
        End Get
        Set
            Me.q04A02701FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-A0270-3")>
    Public Property Q04A02703 As Decimal
        Get
            Return Me.q04A02703Field
        End Get
        Set
            Me.q04A02703Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02703Specified As Boolean
        Get
            Return Me.q04A02703FieldSpecified
        End Get
        Set
            Me.q04A02703FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last position of group 0270. The next element in this class is Q04-A0271-1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0270-4")>
    Public Property Q04A02704 As Decimal
        Get
            Return Me.q04A02704Field
        End Get
        Set
            Me.q04A02704Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02704Specified As Boolean
        Get
            Return Me.q04A02704FieldSpecified
        End Get
        Set
            Me.q04A02704FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Only trailing digit 1 of group 0271 is declared in this block.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0271-1")>
    Public Property Q04A02711 As Decimal
        Get
            ' Returns the stored Q04-A0271-1 amount. Like every getter here, it gives 0 when the
            ' element was absent from the input or never set.
            Return Me.q04A02711Field
        End Get
        Set
            ' After storing, set Q04A02711Specified to True for this amount to appear in the
            ' output.
            Me.q04A02711Field = value
        End Set
    End Property

    ''' <summary>
    ''' As with every other amount, Q04A02711 is written only while this flag is True, and reading
    ''' sets it True only when "Q04-A0271-1" is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04A02711Specified As Boolean
        Get
            Return Me.q04A02711FieldSpecified
        End Get
        Set
            ' Setting this False after a Deserialize call drops Q04-A0271-1 from the next
            ' Serialize output. The amount is still readable through Q04A02711.
            Me.q04A02711FieldSpecified = value
        End Set
    End Property

End Class
