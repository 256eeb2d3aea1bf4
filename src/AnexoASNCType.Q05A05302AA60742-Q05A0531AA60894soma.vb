' Holds a block of decimal amounts, one string and one boolean that XmlSerializer writes to and
' reads from XML elements with hyphenated names. Most value properties are paired with a Boolean
' flag named after them plus "Specified". The serializer consults that flag to decide whether the
' element appears, and sets it itself when it finds the element on reading. No property here
' computes, validates or rounds anything: getters return the stored field and setters store the
' argument. Totals in the "-soma" members, and any link between the indicator and the amounts, are
' left to the code that fills the object, which has to set both a value and its flag before
' serializing.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType

    ''' <summary>
    ''' The serializer pairs this flag with the value property whose name it extends by "Specified".
    ''' When the flag is False the element is left out of the XML. XmlIgnore keeps the flag itself
    ''' from becoming an element. A Decimal can never be Nothing, so this flag is the only way to
    ''' tell an empty field from a reported zero.
    ''' </summary>
    <XmlIgnore()> Public Property Q05A05302AA60742Specified() As Boolean
        Get
            ' The getter hands back the stored flag as it is; nothing derives it from the value,
            ' so a value of 0 and a value of 150 both report whatever was last assigned to the
            ' flag or set by the serializer on reading.
            Return Me.q05A05302AA60742FieldSpecified
        End Get
        Set(value As Boolean)
            ' Assigning the paired value never touches this flag. A caller that stores 150 in the
            ' value but leaves this False gets no element for it in the output, with no error
            ' raised.
            Me.q05A05302AA60742FieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' The element name comes from this attribute, not from the property name. Renaming the
    ''' property leaves the XML unchanged, while editing the string changes what the receiving
    ''' schema sees. The companion flag must keep exactly the property's name plus "Specified".
    ''' Otherwise the serializer no longer links them and writes this element every time, zero
    ''' included.
    ''' </summary>
    <XmlElement("Q05A-05302A-A6074-3")>
    Public Property Q05A05302AA60743() As Decimal
        Get
            ' Decimal is a value type, so a caller receives a copy; adding 10 to that copy has no
            ' effect on the object until the result is assigned back through the setter.
            Return Me.q05A05302AA60743Field
        End Get
        Set(value As Decimal)
            ' Decimal goes out through XmlConvert with the invariant culture, so 1234.50 is
            ' written as "1234.50" and -75 as "-75" whatever the machine's regional settings are.
            ' The decimal keeps its scale, so 1234.5 and 1234.50 produce different text for the
            ' same amount.
            Me.q05A05302AA60743Field = value
        End Set
    End Property

    ''' <summary>
    ''' On reading, an element holding "0" gives a value of 0 with this flag True. An absent element
    ''' leaves the value at 0 with the flag False. Code that consumes these figures has to check the
    ''' flag before treating 0 as an amount that was reported.
    ''' </summary>
    <XmlIgnore()> Public Property Q05A05302AA60743Specified() As Boolean
        Get
            ' After a document is read into a new instance, this is True only if the element was
            ' present in the input, so writing that instance again reproduces exactly the amounts
            ' that were read, as long as no flag is changed in between.
            Return Me.q05A05302AA60743FieldSpecified
        End Get
        Set(value As Boolean)
            ' The setter has to stay public. The serializer sets this flag to True when it finds
            ' the element on reading, and it cannot do so without a public setter. The value would
            ' then arrive while the flag stayed False, and the element would be dropped on the
            ' next write.
            Me.q05A05302AA60743FieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' Elements ending in "-soma" are stored exactly as assigned. Nothing in this class adds up the
    ''' members declared beside them, so any total has to be worked out before it is set here, and
    ''' its flag has to be set to True as well.
    ''' </summary>
    <XmlElement("Q05A-05302A-A6074-4-soma")>
    Public Property Q05A05302AA60744soma() As Decimal
        Get
            ' The total is returned as stored, with no comparison against its neighbours; if the
            ' members add up to 350.75 but 300 was assigned here, 300 is what gets written.
            Return Me.q05A05302AA60744somaField
        End Get
        Set(value As Decimal)
            ' Adding the Decimal members gives an exact total: 100.50 + 200.25 + 50 gives 350.75,
            ' and Decimal addition keeps the larger scale, so 1.10 + 2.20 gives 3.30 and is
            ' written with two decimals.
            Me.q05A05302AA60744somaField = value
        End Set
    End Property

    ''' <summary>
    ''' The "-soma" flag works like every other flag here: a correct total is still left out of the
    ''' output while this stays False.
    ''' </summary>
    <XmlIgnore()> Public Property Q05A05302AA60744somaSpecified() As Boolean
        Get
            ' Reading a document that contains this total element sets this flag to True even when
            ' the text is "0", so a read followed by a write keeps an explicit zero total.
            Return Me.q05A05302AA60744somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this False is the way to drop the total from the output; assigning 0 to the
            ' total instead still writes "0" while the flag stays True.
            Me.q05A05302AA60744somaFieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' Reading an element whose text is not a plain decimal, such as "1E3" or "1,000", makes
    ''' XmlSerializer.Deserialize throw an InvalidOperationException rather than store 0 here, so
    ''' one bad amount stops the whole read.
    ''' </summary>
    <XmlElement("Q05A-05302A-A6075-1")>
    Public Property Q05A05302AA60751() As Decimal
        Get
            Return Me.q05A05302AA60751Field
        End Get
        Set(value As Decimal)
            ' Multiplying keeps the sum of the scales: 2.5 times 1.20 stores 3.000, which is
            ' written with three decimals unless it is rounded first.
            Me.q05A05302AA60751Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flags can be set before or after their value, because the serializer looks at the flag only
    ''' when it writes; setting the flag True first and assigning 42 later still writes 42.
    ''' </summary>
    <XmlIgnore()> Public Property Q05A05302AA60751Specified() As Boolean
        Get
            Return Me.q05A05302AA60751FieldSpecified
        End Get
        Set(value As Boolean)
            ' Copying this member to another AnexoASNCType instance means copying both the value
            ' and this flag; copying only the value leaves the element out of the copy's XML.
            Me.q05A05302AA60751FieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' Leading and trailing whitespace around the number is accepted on reading, so "  75.10 " is
    ''' stored as 75.10; a leading plus sign is accepted as well, while currency symbols are not.
    ''' </summary>
    <XmlElement("Q05A-05302A-A6075-2")>
    Public Property Q05A05302AA60752() As Decimal
        Get
            Return Me.q05A05302AA60752Field
        End Get
        Set(value As Decimal)
            ' No rounding happens on assignment or on output, and every digit the Decimal holds is
            ' written. 10D / 3D stored here goes out as "3.3333333333333333333333333333". Any
            ' rounding to a fixed number of places has to be done before the value is assigned.
            Me.q05A05302AA60752Field = value
        End Set
    End Property

    ''' <summary>
    ''' With rounding done before assignment, Decimal.Round(10D / 3D, 2) stores 3.33, which is
    ''' written as "3.33"; the flag still has to be True for that text to appear.
    ''' </summary>
    <XmlIgnore()> Public Property Q05A05302AA60752Specified() As Boolean
        Get
            Return Me.q05A05302AA60752FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05302AA60752FieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' On reading, a number beyond Decimal's range, about 7.9 × 10^28 in size, cannot be stored,
    ''' and the read fails with an exception instead of clipping it.
    ''' </summary>
    <XmlElement("Q05A-05302A-A6075-3")>
    Public Property Q05A05302AA60753() As Decimal
        Get
            Return Me.q05A05302AA60753Field
        End Get
        Set(value As Decimal)
            Me.q05A05302AA60753Field = value
        End Set
    End Property

    ''' <summary>
    ''' Element names are matched case-sensitively on reading; an input element spelled
    ''' "q05a-05302a-a6075-3" is treated as unknown and skipped, so the value stays 0 and this flag
    ''' stays False with no error raised.
    ''' </summary>
    <XmlIgnore()> Public Property Q05A05302AA60753Specified() As Boolean
        Get
            Return Me.q05A05302AA60753FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05302AA60753FieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' Each "-soma" member is independent of its neighbours. Clearing the flag of a plain member
    ''' does not clear the flag of the total, and the reverse also holds.
    ''' </summary>
    <XmlElement("Q05A-05302A-A6075-4-soma")>
    Public Property Q05A05302AA60754soma() As Decimal
        Get
            ' The getter gives the stored total only; it does not add Q05A05302AA60751,
            ' Q05A05302AA60752 and Q05A05302AA60753, whatever they hold.
            Return Me.q05A05302AA60754somaField
        End Get
        Set(value As Decimal)
            Me.q05A05302AA60754somaField = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A05302AA60754somaSpecified() As Boolean
        Get
            Return Me.q05A05302AA60754somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05302AA60754somaFieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' Scale survives a round trip: text "100.00" read here is stored with two decimal places, and
    ''' writing the object again gives "100.00" rather than "100".
    ''' </summary>
    <XmlElement("Q05A-05302A-A6076-1")>
    Public Property Q05A05302AA60761() As Decimal
        Get
            Return Me.q05A05302AA60761Field
        End Get
        Set(value As Decimal)
            Me.q05A05302AA60761Field = value
        End Set
    End Property

    ''' <summary>
    ''' Because flag and value are separate properties, a flag can be True while the value was never
    ''' assigned; the element is then written with whatever the value currently holds, such as "0".
    ''' </summary>
    <XmlIgnore()> Public Property Q05A05302AA60761Specified() As Boolean
        Get
            Return Me.q05A05302AA60761FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05302AA60761FieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' Arithmetic on these values is exact in base ten: 0.1 + 0.2 assigned here is stored and
    ''' written as "0.3", unlike the same sum done in Double.
    ''' </summary>
    <XmlElement("Q05A-05302A-A6076-2")>
    Public Property Q05A05302AA60762() As Decimal
        Get
            Return Me.q05A05302AA60762Field
        End Get
        Set(value As Decimal)
            Me.q05A05302AA60762Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A05302AA60762Specified() As Boolean
        Get
            Return Me.q05A05302AA60762FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05302AA60762FieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' An empty element with this name on input has no digits to parse and fails the read, so only
    ''' a fully absent element leads to the state of 0 with the flag False.
    ''' </summary>
    <XmlElement("Q05A-05302A-A6076-3")>
    Public Property Q05A05302AA60763() As Decimal
        Get
            Return Me.q05A05302AA60763Field
        End Get
        Set(value As Decimal)
            Me.q05A05302AA60763Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A05302AA60763Specified() As Boolean
        Get
            Return Me.q05A05302AA60763FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05302AA60763FieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' To reuse an instance without this total, set the flag False; the old number can stay in the
    ''' value, since it is not written while the flag is False.
    ''' </summary>
    <XmlElement("Q05A-05302A-A6076-4-soma")>
    Public Property Q05A05302AA60764soma() As Decimal
        Get
            Return Me.q05A05302AA60764somaField
        End Get
        Set(value As Decimal)
            Me.q05A05302AA60764somaField = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A05302AA60764somaSpecified() As Boolean
        Get
            Return Me.q05A05302AA60764somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05302AA60764somaFieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' The 6077 members share only a common element-name prefix; no code here links their values or
    ''' flags, so each is filled, cleared and written on its own.
    ''' </summary>
    <XmlElement("Q05A-05302A-A6077-1")>
    Public Property Q05A05302AA60771() As Decimal
        Get
            Return Me.q05A05302AA60771Field
        End Get
        Set(value As Decimal)
            Me.q05A05302AA60771Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A05302AA60771Specified() As Boolean
        Get
            Return Me.q05A05302AA60771FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05302AA60771FieldSpecified = value
        End Set
    End Property


    <XmlElement("Q05A-05302A-A6077-2")>
    Public Property Q05A05302AA60772() As Decimal
        Get
            Return Me.q05A05302AA60772Field
        End Get
        Set(value As Decimal)
            Me.q05A05302AA60772Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A05302AA60772Specified() As Boolean
        Get
            Return Me.q05A05302AA60772FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05302AA60772FieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' A value copied out through the getter and assigned to another member carries its scale
    ''' along, so 4.50 moved between members is still written as "4.50".
    ''' </summary>
    <XmlElement("Q05A-05302A-A6077-3")>
    Public Property Q05A05302AA60773() As Decimal
        Get
            Return Me.q05A05302AA60773Field
        End Get
        Set(value As Decimal)
            Me.q05A05302AA60773Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A05302AA60773Specified() As Boolean
        Get
            Return Me.q05A05302AA60773FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05302AA60773FieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' Changing one of the neighbouring members after a total was worked out leaves this total as
    ''' it was; any total derived from them has to be computed and assigned again.
    ''' </summary>
    <XmlElement("Q05A-05302A-A6077-4-soma")>
    Public Property Q05A05302AA60774soma() As Decimal
        Get
            Return Me.q05A05302AA60774somaField
        End Get
        Set(value As Decimal)
            Me.q05A05302AA60774somaField = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A05302AA60774somaSpecified() As Boolean
        Get
            Return Me.q05A05302AA60774somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05302AA60774somaFieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' Values read from XML arrive through the same public setter callers use, so nothing
    ''' distinguishes an amount that came from a file from one assigned in code.
    ''' </summary>
    <XmlElement("Q05A-05302A-A6078-1")>
    Public Property Q05A05302AA60781() As Decimal
        Get
            Return Me.q05A05302AA60781Field
        End Get
        Set(value As Decimal)
            Me.q05A05302AA60781Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A05302AA60781Specified() As Boolean
        Get
            Return Me.q05A05302AA60781FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05302AA60781FieldSpecified = value
        End Set
    End Property


    <XmlElement("Q05A-05302A-A6078-2")>
    Public Property Q05A05302AA60782() As Decimal
        Get
            Return Me.q05A05302AA60782Field
        End Get
        Set(value As Decimal)
            Me.q05A05302AA60782Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A05302AA60782Specified() As Boolean
        Get
            Return Me.q05A05302AA60782FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05302AA60782FieldSpecified = value
        End Set
    End Property


    <XmlElement("Q05A-05302A-A6078-3")>
    Public Property Q05A05302AA60783() As Decimal
        Get
            Return Me.q05A05302AA60783Field
        End Get
        Set(value As Decimal)
            Me.q05A05302AA60783Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A05302AA60783Specified() As Boolean
        Get
            Return Me.q05A05302AA60783FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05302AA60783FieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' Totals keep the scale their arithmetic produced: 10.5 + 20.25 + 3 gives 33.75, while 10.50 +
    ''' 20.00 + 3.00 gives 33.50 and is written with its trailing zero.
    ''' </summary>
    <XmlElement("Q05A-05302A-A6078-4-soma")>
    Public Property Q05A05302AA60784soma() As Decimal
        Get
            Return Me.q05A05302AA60784somaField
        End Get
        Set(value As Decimal)
            Me.q05A05302AA60784somaField = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A05302AA60784somaSpecified() As Boolean
        Get
            Return Me.q05A05302AA60784somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05302AA60784somaFieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' A zero that was computed as 1.25 minus 1.25 carries two decimals, so it is stored as 0.00
    ''' and written as "0.00" rather than "0".
    ''' </summary>
    <XmlElement("Q05A-05302A-A6079-1")>
    Public Property Q05A05302AA60791() As Decimal
        Get
            Return Me.q05A05302AA60791Field
        End Get
        Set(value As Decimal)
            Me.q05A05302AA60791Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A05302AA60791Specified() As Boolean
        Get
            Return Me.q05A05302AA60791FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05302AA60791FieldSpecified = value
        End Set
    End Property


    <XmlElement("Q05A-05302A-A6079-2")>
    Public Property Q05A05302AA60792() As Decimal
        Get
            Return Me.q05A05302AA60792Field
        End Get
        Set(value As Decimal)
            Me.q05A05302AA60792Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A05302AA60792Specified() As Boolean
        Get
            Return Me.q05A05302AA60792FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05302AA60792FieldSpecified = value
        End Set
    End Property


    <XmlElement("Q05A-05302A-A6079-3")>
    Public Property Q05A05302AA60793() As Decimal
        Get
            Return Me.q05A05302AA60793Field
        End Get
        Set(value As Decimal)
            Me.q05A05302AA60793Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A05302AA60793Specified() As Boolean
        Get
            Return Me.q05A05302AA60793FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05302AA60793FieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' After deserializing, this flag shows only whether the total element was present in the
    ''' input, not whether its value agrees with the members beside it.
    ''' </summary>
    <XmlElement("Q05A-05302A-A6079-4-soma")>
    Public Property Q05A05302AA60794soma() As Decimal
        Get
            Return Me.q05A05302AA60794somaField
        End Get
        Set(value As Decimal)
            Me.q05A05302AA60794somaField = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A05302AA60794somaSpecified() As Boolean
        Get
            Return Me.q05A05302AA60794somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05302AA60794somaFieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' A String needs no Specified flag. When it is Nothing the serializer leaves the element out,
    ''' while an empty string still produces an empty element. Text is escaped on output, so
    ''' characters such as "&lt;" and "&amp;" can be assigned as they are.
    ''' </summary>
    <XmlElement("Q05A-0530A-divulgacao")>
    Public Property Q05A0530Adivulgacao() As String
        Get
            ' The stored reference is returned as it is; String is immutable, so a caller cannot
            ' change the stored text through it, only replace it with the setter.
            Return Me.q05A0530AdivulgacaoField
        End Get
        Set(value As String)
            ' On reading, an empty element gives back "" while an absent element leaves the value
            ' that was there before, so the two cases stay apart after a round trip.
            Me.q05A0530AdivulgacaoField = value
        End Set
    End Property


    ''' <summary>
    ''' Written as "true" or "false". On reading, XmlConvert also accepts "1" and "0". As with the
    ''' amounts, False here and an absent element differ only through the flag below.
    ''' </summary>
    <XmlElement("Q05A-0531A-indicador")>
    Public Property Q05A0531Aindicador() As Boolean
        Get
            ' Besides "1" and "0", reading accepts only lowercase "true" and "false"; text such as
            ' "True" or "yes" makes the read fail with an exception.
            Return Me.q05A0531AindicadorField
        End Get
        Set(value As Boolean)
            Me.q05A0531AindicadorField = value
        End Set
    End Property
    ''' <summary>
    ''' While this is False the indicator element is omitted even when the value holds True. When
    ''' the flag is True, a False value is written explicitly as "false".
    ''' </summary>
    <XmlIgnore()> Public Property Q05A0531AindicadorSpecified() As Boolean
        Get
            Return Me.q05A0531AindicadorFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AindicadorFieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' Nothing in this class links the amounts below to Q05A0531Aindicador. Setting or clearing the
    ''' indicator leaves every flag in this block as it was, so any rule tying them together must be
    ''' kept by the code that fills the object.
    ''' </summary>
    <XmlElement("Q05A-0531A-A6080-1")>
    Public Property Q05A0531AA60801() As Decimal
        Get
            Return Me.q05A0531AA60801Field
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60801Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60801Specified() As Boolean
        Get
            Return Me.q05A0531AA60801FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60801FieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' The order in which setters are called has no effect on the output; the serializer writes the
    ''' elements in an order of its own that does not depend on when each value was assigned.
    ''' </summary>
    <XmlElement("Q05A-0531A-A6080-2")>
    Public Property Q05A0531AA60802() As Decimal
        Get
            Return Me.q05A0531AA60802Field
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60802Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60802Specified() As Boolean
        Get
            Return Me.q05A0531AA60802FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60802FieldSpecified = value
        End Set
    End Property


    <XmlElement("Q05A-0531A-A6080-3")>
    Public Property Q05A0531AA60803() As Decimal
        Get
            Return Me.q05A0531AA60803Field
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60803Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60803Specified() As Boolean
        Get
            Return Me.q05A0531AA60803FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60803FieldSpecified = value
        End Set
    End Property


    <XmlElement("Q05A-0531A-A6080-4-soma")>
    Public Property Q05A0531AA60804soma() As Decimal
        Get
            Return Me.q05A0531AA60804somaField
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60804somaField = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60804somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60804somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60804somaFieldSpecified = value
        End Set
    End Property


    <XmlElement("Q05A-0531A-A6081-1")>
    Public Property Q05A0531AA60811() As Decimal
        Get
            Return Me.q05A0531AA60811Field
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60811Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60811Specified() As Boolean
        Get
            Return Me.q05A0531AA60811FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60811FieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' An amount worked out by subtraction can be negative; 30 minus 45.5 stores -15.5, written as
    ''' "-15.5", since the setter accepts any sign.
    ''' </summary>
    <XmlElement("Q05A-0531A-A6081-2")>
    Public Property Q05A0531AA60812() As Decimal
        Get
            Return Me.q05A0531AA60812Field
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60812Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60812Specified() As Boolean
        Get
            Return Me.q05A0531AA60812FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60812FieldSpecified = value
        End Set
    End Property


    <XmlElement("Q05A-0531A-A6081-3")>
    Public Property Q05A0531AA60813() As Decimal
        Get
            Return Me.q05A0531AA60813Field
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60813Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60813Specified() As Boolean
        Get
            Return Me.q05A0531AA60813FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60813FieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' Reading a document where this total is present but its members are absent sets only this
    ''' flag to True and leaves the member flags False.
    ''' </summary>
    <XmlElement("Q05A-0531A-A6081-4-soma")>
    Public Property Q05A0531AA60814soma() As Decimal
        Get
            Return Me.q05A0531AA60814somaField
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60814somaField = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60814somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60814somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60814somaFieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' Reusing one instance for several documents carries flags over: a flag set True for the
    ''' previous document stays True, so its old amount is written again unless the flag is cleared.
    ''' </summary>
    <XmlElement("Q05A-0531A-A6082-1")>
    Public Property Q05A0531AA60821() As Decimal
        Get
            Return Me.q05A0531AA60821Field
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60821Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60821Specified() As Boolean
        Get
            Return Me.q05A0531AA60821FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60821FieldSpecified = value
        End Set
    End Property


    <XmlElement("Q05A-0531A-A6082-2")>
    Public Property Q05A0531AA60822() As Decimal
        Get
            Return Me.q05A0531AA60822Field
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60822Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60822Specified() As Boolean
        Get
            Return Me.q05A0531AA60822FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60822FieldSpecified = value
        End Set
    End Property


    <XmlElement("Q05A-0531A-A6082-3")>
    Public Property Q05A0531AA60823() As Decimal
        Get
            Return Me.q05A0531AA60823Field
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60823Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60823Specified() As Boolean
        Get
            Return Me.q05A0531AA60823FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60823FieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' If this total is derived from the members above, add only those whose flags are True; a
    ''' member with a False flag still holds a number that was never written.
    ''' </summary>
    <XmlElement("Q05A-0531A-A6082-4-soma")>
    Public Property Q05A0531AA60824soma() As Decimal
        Get
            Return Me.q05A0531AA60824somaField
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60824somaField = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60824somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60824somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60824somaFieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' This run of elements is made up only of "-soma" members with no plain members between them.
    ''' Each one still needs its own flag set to True before it appears in the output, and each
    ''' holds whatever value it is given.
    ''' </summary>
    <XmlElement("Q05A-0531A-A6083-1-soma")>
    Public Property Q05A0531AA60831soma() As Decimal
        Get
            Return Me.q05A0531AA60831somaField
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60831somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Each flag in this run stands alone; setting Q05A0531AA60831somaSpecified to True leaves the
    ''' flags of the other 6083 totals as they were.
    ''' </summary>
    <XmlIgnore()> Public Property Q05A0531AA60831somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60831somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60831somaFieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' A total read from XML is taken as written in the file; the setter compares it with nothing,
    ''' so a file whose totals do not add up is read without complaint.
    ''' </summary>
    <XmlElement("Q05A-0531A-A6083-2-soma")>
    Public Property Q05A0531AA60832soma() As Decimal
        Get
            Return Me.q05A0531AA60832somaField
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60832somaField = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60832somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60832somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60832somaFieldSpecified = value
        End Set
    End Property


    <XmlElement("Q05A-0531A-A6083-3-soma")>
    Public Property Q05A0531AA60833soma() As Decimal
        Get
            Return Me.q05A0531AA60833somaField
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60833somaField = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60833somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60833somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60833somaFieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' Assigning the same value again changes nothing observable, because the setter has no effect
    ''' beyond storing the number.
    ''' </summary>
    <XmlElement("Q05A-0531A-A6083-4-soma")>
    Public Property Q05A0531AA60834soma() As Decimal
        Get
            Return Me.q05A0531AA60834somaField
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60834somaField = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60834somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60834somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60834somaFieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' Reading ignores elements that have no matching member, so an unexpected element among these
    ''' amounts is skipped and does not disturb the values around it.
    ''' </summary>
    <XmlElement("Q05A-0531A-A6084-1")>
    Public Property Q05A0531AA60841() As Decimal
        Get
            Return Me.q05A0531AA60841Field
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60841Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60841Specified() As Boolean
        Get
            Return Me.q05A0531AA60841FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60841FieldSpecified = value
        End Set
    End Property


    <XmlElement("Q05A-0531A-A6084-2")>
    Public Property Q05A0531AA60842() As Decimal
        Get
            Return Me.q05A0531AA60842Field
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60842Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60842Specified() As Boolean
        Get
            Return Me.q05A0531AA60842FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60842FieldSpecified = value
        End Set
    End Property


    <XmlElement("Q05A-0531A-A6084-3")>
    Public Property Q05A0531AA60843() As Decimal
        Get
            Return Me.q05A0531AA60843Field
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60843Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60843Specified() As Boolean
        Get
            Return Me.q05A0531AA60843FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60843FieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' With members 60.10, 39.90 and 0, Decimal addition gives 100.00, which is written as
    ''' "100.00", keeping the two decimal places of its inputs.
    ''' </summary>
    <XmlElement("Q05A-0531A-A6084-4-soma")>
    Public Property Q05A0531AA60844soma() As Decimal
        Get
            Return Me.q05A0531AA60844somaField
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60844somaField = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60844somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60844somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60844somaFieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' A Double passes through a conversion before it can be stored here: CDec(1.0R / 3.0R) gives
    ''' 0.333333333333333, fifteen digits, and all of them are written.
    ''' </summary>
    <XmlElement("Q05A-0531A-A6085-1")>
    Public Property Q05A0531AA60851() As Decimal
        Get
            Return Me.q05A0531AA60851Field
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60851Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60851Specified() As Boolean
        Get
            Return Me.q05A0531AA60851FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60851FieldSpecified = value
        End Set
    End Property


    <XmlElement("Q05A-0531A-A6085-2")>
    Public Property Q05A0531AA60852() As Decimal
        Get
            Return Me.q05A0531AA60852Field
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60852Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60852Specified() As Boolean
        Get
            Return Me.q05A0531AA60852FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60852FieldSpecified = value
        End Set
    End Property


    <XmlElement("Q05A-0531A-A6085-3")>
    Public Property Q05A0531AA60853() As Decimal
        Get
            Return Me.q05A0531AA60853Field
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60853Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60853Specified() As Boolean
        Get
            Return Me.q05A0531AA60853FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60853FieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' Totals sit in the same flat list as the members; each is written as a sibling element, with
    ''' no wrapper element grouping a total with its members.
    ''' </summary>
    <XmlElement("Q05A-0531A-A6085-4-soma")>
    Public Property Q05A0531AA60854soma() As Decimal
        Get
            Return Me.q05A0531AA60854somaField
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60854somaField = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60854somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60854somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60854somaFieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' Two instances with equal amounts but different flags produce different XML, so comparing
    ''' objects by their values alone does not tell whether their output matches.
    ''' </summary>
    <XmlElement("Q05A-0531A-A6086-1")>
    Public Property Q05A0531AA60861() As Decimal
        Get
            Return Me.q05A0531AA60861Field
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60861Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60861Specified() As Boolean
        Get
            Return Me.q05A0531AA60861FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60861FieldSpecified = value
        End Set
    End Property


    <XmlElement("Q05A-0531A-A6086-2")>
    Public Property Q05A0531AA60862() As Decimal
        Get
            Return Me.q05A0531AA60862Field
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60862Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60862Specified() As Boolean
        Get
            Return Me.q05A0531AA60862FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60862FieldSpecified = value
        End Set
    End Property


    <XmlElement("Q05A-0531A-A6086-3")>
    Public Property Q05A0531AA60863() As Decimal
        Get
            Return Me.q05A0531AA60863Field
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60863Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60863Specified() As Boolean
        Get
            Return Me.q05A0531AA60863FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60863FieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' Because this total is not checked against its members, code that sets only the members and
    ''' then serializes gets this total as 0 or not at all, unless it assigns the total and its flag
    ''' too.
    ''' </summary>
    <XmlElement("Q05A-0531A-A6086-4-soma")>
    Public Property Q05A0531AA60864soma() As Decimal
        Get
            Return Me.q05A0531AA60864somaField
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60864somaField = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60864somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60864somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60864somaFieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' Reading "007.50" stores 7.50; the leading zeros are not kept, so the element is written back
    ''' as "7.50", while the trailing zero remains.
    ''' </summary>
    <XmlElement("Q05A-0531A-A6087-1")>
    Public Property Q05A0531AA60871() As Decimal
        Get
            Return Me.q05A0531AA60871Field
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60871Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60871Specified() As Boolean
        Get
            Return Me.q05A0531AA60871FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60871FieldSpecified = value
        End Set
    End Property


    <XmlElement("Q05A-0531A-A6087-2")>
    Public Property Q05A0531AA60872() As Decimal
        Get
            Return Me.q05A0531AA60872Field
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60872Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60872Specified() As Boolean
        Get
            Return Me.q05A0531AA60872FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60872FieldSpecified = value
        End Set
    End Property


    <XmlElement("Q05A-0531A-A6087-3")>
    Public Property Q05A0531AA60873() As Decimal
        Get
            Return Me.q05A0531AA60873Field
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60873Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60873Specified() As Boolean
        Get
            Return Me.q05A0531AA60873FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60873FieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' After members 12, 8.5 and 0.25 are assigned, their sum 20.75 can be stored here, but with
    ''' the flag left False the stored 20.75 does not appear in the output.
    ''' </summary>
    <XmlElement("Q05A-0531A-A6087-4-soma")>
    Public Property Q05A0531AA60874soma() As Decimal
        Get
            Return Me.q05A0531AA60874somaField
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60874somaField = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60874somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60874somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60874somaFieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' The same holds here: these four totals are stored as assigned and written only when their
    ''' own flags are True.
    ''' </summary>
    <XmlElement("Q05A-0531A-A6088-1-soma")>
    Public Property Q05A0531AA60881soma() As Decimal
        Get
            ' These four totals have no plain members beside them, so their values come only from
            ' assignment or from reading, and a read sets both the value and its flag.
            Return Me.q05A0531AA60881somaField
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60881somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Clearing this flag after a read drops the total from the next write while the getter still
    ''' returns the value that was read.
    ''' </summary>
    <XmlIgnore()> Public Property Q05A0531AA60881somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60881somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60881somaFieldSpecified = value
        End Set
    End Property


    <XmlElement("Q05A-0531A-A6088-2-soma")>
    Public Property Q05A0531AA60882soma() As Decimal
        Get
            Return Me.q05A0531AA60882somaField
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60882somaField = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60882somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60882somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60882somaFieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' A total changed to 250 after a read keeps the flag True that the read set, so 250 is what
    ''' the next write produces.
    ''' </summary>
    <XmlElement("Q05A-0531A-A6088-3-soma")>
    Public Property Q05A0531AA60883soma() As Decimal
        Get
            Return Me.q05A0531AA60883somaField
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60883somaField = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60883somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60883somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60883somaFieldSpecified = value
        End Set
    End Property


    <XmlElement("Q05A-0531A-A6088-4-soma")>
    Public Property Q05A0531AA60884soma() As Decimal
        Get
            Return Me.q05A0531AA60884somaField
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60884somaField = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60884somaSpecified() As Boolean
        Get
            Return Me.q05A0531AA60884somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60884somaFieldSpecified = value
        End Set
    End Property


    ''' <summary>
    ''' The 6089 group follows the 1, 2, 3 then "-soma" pattern used above. A value assigned to any
    ''' of its members is written only once that member's own flag is set.
    ''' </summary>
    <XmlElement("Q05A-0531A-A6089-1")>
    Public Property Q05A0531AA60891() As Decimal
        Get
            ' Input text with a comma as the decimal mark, such as "12,5", fails to parse, because
            ' reading uses the invariant format with a period.
            Return Me.q05A0531AA60891Field
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60891Field = value
        End Set
    End Property

    ''' <summary>
    ''' After a read, each flag in this group is True only for the elements that were present in the
    ''' input.
    ''' </summary>
    <XmlIgnore()> Public Property Q05A0531AA60891Specified() As Boolean
        Get
            Return Me.q05A0531AA60891FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60891FieldSpecified = value
        End Set
    End Property


    <XmlElement("Q05A-0531A-A6089-2")>
    Public Property Q05A0531AA60892() As Decimal
        Get
            Return Me.q05A0531AA60892Field
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60892Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60892Specified() As Boolean
        Get
            Return Me.q05A0531AA60892FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60892FieldSpecified = value
        End Set
    End Property


    <XmlElement("Q05A-0531A-A6089-3")>
    Public Property Q05A0531AA60893() As Decimal
        Get
            Return Me.q05A0531AA60893Field
        End Get
        Set(value As Decimal)
            Me.q05A0531AA60893Field = value
        End Set
    End Property

    <XmlIgnore()> Public Property Q05A0531AA60893Specified() As Boolean
        Get
            Return Me.q05A0531AA60893FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0531AA60893FieldSpecified = value
        End Set
    End Property


    <XmlElement("Q05A-0531A-A6089-4-soma")>
    Public Property Q05A0531AA60894soma() As Decimal
        Get
            ' The getter returns the stored total, and the number assigned here is what reaches
            ' the XML, with no check against the 6089 members.
            Return Me.q05A0531AA60894somaField
        End Get
        Set(value As Decimal)
            ' Any value in Decimal's range is accepted; the largest, about 7.9 × 10^28, is written
            ' as a 29-digit integer, because Decimal text never uses an exponent.
            Me.q05A0531AA60894somaField = value
        End Set
    End Property



End Class
