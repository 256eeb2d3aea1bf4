' Holds Decimal amounts, one Boolean indicator and one String as public properties that
' XmlSerializer maps to hyphenated element names through the XmlElement and XmlIgnore attributes
' from the namespace imported here. Data moves only between the caller and the serializer. The
' caller assigns an amount and its Boolean flag, and the serializer writes the element only while
' the flag is True. On reading, the serializer calls the setter of each element it meets and then
' marks the matching flag. The properties share no state, do no arithmetic and check no range, so
' members with soma in their names hold only what is assigned, and an amount and its flag may be
' set in either order as long as both are set before the object is written.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType

    ''' <summary>
    ''' Each amount in this class is paired with a Boolean ...Specified flag. XmlSerializer writes
    ''' an amount only while its flag is True, so setting a value alone puts nothing in the XML. A
    ''' declared zero needs its flag set to tell it apart from a blank entry. On reading, the
    ''' serializer sets the flag to True for each element it finds and leaves it False for absent
    ''' ones, whose amount then stays at 0.
    ''' </summary>
    Private q05A05091AA56698somaFieldSpecified As Boolean

    ''' <summary>
    ''' XmlSerializer reads and writes only the public properties below, never these private fields,
    ''' so a field added without a public property is never filed.
    ''' </summary>
    Private q05A05091AA56699Field As Decimal

    ''' <summary>
    ''' Field order has no effect on the XML, since the serializer looks only at the public
    ''' properties, so these declarations can be regrouped without changing any written document.
    ''' </summary>
    Private q05A05091AA56699FieldSpecified As Boolean

    ''' <summary>
    ''' No field here has an initializer, so unless a constructor assigns them, an instance starts
    ''' with every amount at 0, every flag False, the indicator False and the String at Nothing.
    ''' Writing such an instance at once produces none of the elements these properties map to.
    ''' </summary>
    Private q05A05091AA56701Field As Decimal

    ''' <summary>
    ''' An amount field and its flag field are linked only by their matching names; nothing in the
    ''' language connects them, and the pairing the serializer relies on comes from the property
    ''' names further down, not from these fields.
    ''' </summary>
    Private q05A05091AA56701FieldSpecified As Boolean

    Private q05A05091AA56702Field As Decimal

    Private q05A05091AA56702FieldSpecified As Boolean

    Private q05A05091AA56703Field As Decimal

    Private q05A05091AA56703FieldSpecified As Boolean

    Private q05A05091AA56704Field As Decimal

    Private q05A05091AA56704FieldSpecified As Boolean

    Private q05A05091AA56705Field As Decimal

    Private q05A05091AA56705FieldSpecified As Boolean

    Private q05A05091AA56706Field As Decimal

    Private q05A05091AA56706FieldSpecified As Boolean

    Private q05A05091AA56707Field As Decimal

    Private q05A05091AA56707FieldSpecified As Boolean

    Private q05A05091AA56708somaField As Decimal

    Private q05A05091AA56708somaFieldSpecified As Boolean

    Private q05A05091AA56709Field As Decimal

    Private q05A05091AA56709FieldSpecified As Boolean

    Private q05A05091AA56711Field As Decimal

    Private q05A05091AA56711FieldSpecified As Boolean

    Private q05A05091AA56712Field As Decimal

    Private q05A05091AA56712FieldSpecified As Boolean

    Private q05A05091AA56713Field As Decimal

    Private q05A05091AA56713FieldSpecified As Boolean

    Private q05A05091AA56714Field As Decimal

    Private q05A05091AA56714FieldSpecified As Boolean

    Private q05A05091AA56715Field As Decimal

    Private q05A05091AA56715FieldSpecified As Boolean

    Private q05A05091AA56716Field As Decimal

    Private q05A05091AA56716FieldSpecified As Boolean

    Private q05A05091AA56717Field As Decimal

    Private q05A05091AA56717FieldSpecified As Boolean

    Private q05A05091AA56718somaField As Decimal

    Private q05A05091AA56718somaFieldSpecified As Boolean

    Private q05A05091AA56719Field As Decimal

    Private q05A05091AA56719FieldSpecified As Boolean

    Private q05A05091AA56721somaField As Decimal

    Private q05A05091AA56721somaFieldSpecified As Boolean

    Private q05A05091AA56722somaField As Decimal

    Private q05A05091AA56722somaFieldSpecified As Boolean

    Private q05A05091AA56723somaField As Decimal

    Private q05A05091AA56723somaFieldSpecified As Boolean

    Private q05A05091AA56724somaField As Decimal

    Private q05A05091AA56724somaFieldSpecified As Boolean

    Private q05A05091AA56725somaField As Decimal

    Private q05A05091AA56725somaFieldSpecified As Boolean

    Private q05A05091AA56726somaField As Decimal

    Private q05A05091AA56726somaFieldSpecified As Boolean

    Private q05A05091AA56727somaField As Decimal

    Private q05A05091AA56727somaFieldSpecified As Boolean

    Private q05A05091AA56728somaField As Decimal

    Private q05A05091AA56728somaFieldSpecified As Boolean

    Private q05A05091AA56729somaField As Decimal

    Private q05A05091AA56729somaFieldSpecified As Boolean

    Private q05A05091AA56731Field As Decimal

    Private q05A05091AA56731FieldSpecified As Boolean

    Private q05A05091AA56732Field As Decimal

    Private q05A05091AA56732FieldSpecified As Boolean

    Private q05A05091AA56733Field As Decimal

    Private q05A05091AA56733FieldSpecified As Boolean

    Private q05A05091AA56734Field As Decimal

    Private q05A05091AA56734FieldSpecified As Boolean

    Private q05A05091AA56735Field As Decimal

    Private q05A05091AA56735FieldSpecified As Boolean

    Private q05A05091AA56736Field As Decimal

    Private q05A05091AA56736FieldSpecified As Boolean

    Private q05A05091AA56737Field As Decimal

    Private q05A05091AA56737FieldSpecified As Boolean

    Private q05A05091AA56738somaField As Decimal

    Private q05A05091AA56738somaFieldSpecified As Boolean

    Private q05A05091AA56739Field As Decimal

    Private q05A05091AA56739FieldSpecified As Boolean

    Private q05A05091AA56741Field As Decimal

    Private q05A05091AA56741FieldSpecified As Boolean

    Private q05A05091AA56742Field As Decimal

    Private q05A05091AA56742FieldSpecified As Boolean

    Private q05A05091AA56743Field As Decimal

    Private q05A05091AA56743FieldSpecified As Boolean

    Private q05A05091AA56744Field As Decimal

    Private q05A05091AA56744FieldSpecified As Boolean

    Private q05A05091AA56745Field As Decimal

    Private q05A05091AA56745FieldSpecified As Boolean

    Private q05A05091AA56746Field As Decimal

    Private q05A05091AA56746FieldSpecified As Boolean

    Private q05A05091AA56747Field As Decimal

    Private q05A05091AA56747FieldSpecified As Boolean

    Private q05A05091AA56748somaField As Decimal

    Private q05A05091AA56748somaFieldSpecified As Boolean

    Private q05A05091AA56749Field As Decimal

    Private q05A05091AA56749FieldSpecified As Boolean

    Private q05A05092AA5675Field As Decimal

    Private q05A05092AA5675FieldSpecified As Boolean

    Private q05A05092AA5676Field As Decimal

    Private q05A05092AA5676FieldSpecified As Boolean

    Private q05A05092AA56771Field As Decimal

    Private q05A05092AA56771FieldSpecified As Boolean

    Private q05A05092AA56772Field As Decimal

    Private q05A05092AA56772FieldSpecified As Boolean

    Private q05A05092AA56773Field As Decimal

    Private q05A05092AA56773FieldSpecified As Boolean

    Private q05A05092AA56781Field As Decimal

    Private q05A05092AA56781FieldSpecified As Boolean

    Private q05A05092AA56782Field As Decimal

    Private q05A05092AA56782FieldSpecified As Boolean

    Private q05A05092AA56783Field As Decimal

    Private q05A05092AA56783FieldSpecified As Boolean

    Private q05A0509AdivulgacaoField As String

    Private q05A0510AindicadorField As Boolean

    Private q05A0510AindicadorFieldSpecified As Boolean

    Private q05A0510AA56791Field As Decimal

    Private q05A0510AA56791FieldSpecified As Boolean

    Private q05A0510AA56792Field As Decimal

    Private q05A0510AA56792FieldSpecified As Boolean

    Private q05A0510AA56793Field As Decimal

    Private q05A0510AA56793FieldSpecified As Boolean

    Private q05A0510AA56794somaField As Decimal

    Private q05A0510AA56794somaFieldSpecified As Boolean

    Private q05A0510AA56801Field As Decimal

    Private q05A0510AA56801FieldSpecified As Boolean

    Private q05A0510AA56802Field As Decimal

    Private q05A0510AA56802FieldSpecified As Boolean

    Private q05A0510AA56803Field As Decimal

    Private q05A0510AA56803FieldSpecified As Boolean

    Private q05A0510AA56804somaField As Decimal

    ''' <summary>
    ''' Last flag field. An amount added later needs four pieces to behave like the others: a
    ''' Decimal field, a Boolean field, a value property with XmlElement, and a flag property with
    ''' XmlIgnore named as the value property plus Specified. Without the flag property the amount
    ''' appears on every write.
    ''' </summary>
    Private q05A0510AA56804somaFieldSpecified As Boolean

    ''' <summary>
    ''' XmlSerializer finds this flag by name alone: the value member's name followed by
    ''' "Specified". &lt;XmlIgnore()&gt; keeps the flag out of the XML; without it the flag would be
    ''' written as an element of its own. If this name or its value member's name changes so the two
    ''' no longer match, the pairing is lost and the amount is written on every save, 0 included.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A05091AA56698somaSpecified() As Boolean
        Get
            ' The getter only returns the stored flag; the serializer calls it while writing and
            ' skips the matching amount element whenever it returns False.
            Return Me.q05A05091AA56698somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' The setter assigns only the flag and changes nothing else. The serializer calls it
            ' with True after reading the matching element, and a caller can set it False to hide
            ' an amount from later writes.
            Me.q05A05091AA56698somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The string in XmlElement is the name written and read. The property name is that string with
    ''' the hyphens dropped, but only the attribute string reaches the XML, so it must match the
    ''' filed element name exactly. The element order in the output follows the order of these
    ''' properties, so moving a property can move its element.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5669-9")> _
    Public Property Q05A05091AA56699() As Decimal
        Get
            ' Reading the amount leaves its flag alone, so a result of 0 can come from an element
            ' holding 0 or from no element at all; after a read, Q05A05091AA56699Specified is the
            ' only way to tell the two apart.
            Return Me.q05A05091AA56699Field
        End Get
        Set(value As Decimal)
            ' The setter takes any Decimal, negative included, with no range or scale check, and
            ' it does not touch the paired flag. A caller must set the amount's flag to True
            ' separately for the value to be written.
            Me.q05A05091AA56699Field = value
        End Set
    End Property

    ''' <summary>
    ''' While this is False the amount above is left out even if it is nonzero. For example, 1500
    ''' with the flag False writes no element, while 0 with the flag True writes one holding 0.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A05091AA56699Specified() As Boolean
        Get
            Return Me.q05A05091AA56699FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing the flag does not reset the amount. With 820 stored, setting False drops
            ' the element, and setting True again writes 820 once more, so a caller that wants the
            ' old value gone must also assign 0.
            Me.q05A05091AA56699FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Amounts are written in invariant form with a point as the decimal separator, whatever the
    ''' machine's culture. Decimal keeps its scale, so 1234.5 is written as 1234.5 and 1234.50 as
    ''' 1234.50. The number of places in the XML follows how the value was produced, not a fixed
    ''' format.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5670-1")> _
    Public Property Q05A05091AA56701() As Decimal
        Get
            ' When reading, text that is not a number, or that exceeds the Decimal range, makes
            ' the whole deserialization fail with an InvalidOperationException, not just this
            ' amount.
            Return Me.q05A05091AA56701Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56701Field = value
        End Set
    End Property

    ''' <summary>
    ''' Copying this amount into another instance takes two assignments, the value and this flag.
    ''' Copying the value alone leaves the element out of the target's XML, while copying the flag
    ''' alone writes the target's own amount.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A05091AA56701Specified() As Boolean
        Get
            Return Me.q05A05091AA56701FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56701FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning 250.75D to this property and True to Q05A05091AA56702Specified writes an element
    ''' named Q05A-05091A-A5670-2 holding the text 250.75.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5670-2")> _
    Public Property Q05A05091AA56702() As Decimal
        Get
            Return Me.q05A05091AA56702Field
        End Get
        Set(value As Decimal)
            ' No rounding happens on set: 1234.5678D is stored and written with all four places. A
            ' caller that needs two places has to round first, for example with
            ' Math.Round(1234.5678D, 2), which gives 1234.57.
            Me.q05A05091AA56702Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56702Specified() As Boolean
        Get
            Return Me.q05A05091AA56702FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56702FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Equality ignores scale, so 1234.5D = 1234.50D is True in code even though the two are
    ''' written as 1234.5 and 1234.50. A check that compares written text rather than values can
    ''' therefore fail where a numeric check passes.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5670-3")> _
    Public Property Q05A05091AA56703() As Decimal
        Get
            Return Me.q05A05091AA56703Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56703Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56703Specified() As Boolean
        Get
            Return Me.q05A05091AA56703FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56703FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal covers roughly plus or minus 7.9 times ten to the 28th with 28 or 29 significant
    ''' digits. A caller's sum beyond that range throws OverflowException in the caller's own
    ''' arithmetic, before any value reaches this setter, which itself only stores what it receives.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5670-4")> _
    Public Property Q05A05091AA56704() As Decimal
        Get
            Return Me.q05A05091AA56704Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56704Field = value
        End Set
    End Property

    ''' <summary>
    ''' Setting only this flag to True, with the amount never assigned, writes the element holding
    ''' 0, because the amount field still has its default value.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A05091AA56704Specified() As Boolean
        Get
            Return Me.q05A05091AA56704FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56704FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Negative amounts are written with a leading minus sign, for example -250.75, and read back
    ''' the same way; no member here rejects them.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5670-5")> _
    Public Property Q05A05091AA56705() As Decimal
        Get
            Return Me.q05A05091AA56705Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56705Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56705Specified() As Boolean
        Get
            Return Me.q05A05091AA56705FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56705FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' On reading, the text is also parsed in invariant form. A comma as decimal separator or a
    ''' group separator, as in 1234,56 or 1,234.56, is not a valid number and fails the whole read,
    ''' so input must use the plain point form that writing produces.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5670-6")> _
    Public Property Q05A05091AA56706() As Decimal
        Get
            Return Me.q05A05091AA56706Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56706Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56706Specified() As Boolean
        Get
            Return Me.q05A05091AA56706FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56706FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element names are matched exactly on reading, case and hyphens included. An element spelled
    ''' q05a-05091a-a5670-7 is not recognised and the serializer skips it as unknown without an
    ''' error, so this amount stays at 0 with its flag False.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5670-7")> _
    Public Property Q05A05091AA56707() As Decimal
        Get
            Return Me.q05A05091AA56707Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56707Field = value
        End Set
    End Property

    ''' <summary>
    ''' A flag set to True stays True when the amount changes later, so a new amount assigned
    ''' afterwards is written without touching the flag again.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A05091AA56707Specified() As Boolean
        Get
            Return Me.q05A05091AA56707FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56707FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Members with soma in the name are stored and written like any other amount. Nothing in this
    ''' class computes them from other amounts, so they hold whatever the caller sets. If the caller
    ''' fills the amounts before this one but never sets it, it stays 0 with its flag False and no
    ''' element is written for it.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5670-8-soma")> _
    Public Property Q05A05091AA56708soma() As Decimal
        Get
            Return Me.q05A05091AA56708somaField
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56708somaField = value
        End Set
    End Property

    ''' <summary>
    ''' This total has its own flag, independent of the flags of the other amounts, so it can be
    ''' written while they are not, or left out while they are.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A05091AA56708somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56708somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56708somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This plain amount follows the 5670-8 soma member, so the written order here is 5670-7,
    ''' 5670-8-soma, 5670-9. A new member meant to sit between two existing ones must be declared
    ''' between their properties.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5670-9")> _
    Public Property Q05A05091AA56709() As Decimal
        Get
            Return Me.q05A05091AA56709Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56709Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56709Specified() As Boolean
        Get
            Return Me.q05A05091AA56709FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56709FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Arithmetic scale shows in the XML. 1000.25D + 499.75D gives 1500.00 and is written as
    ''' 1500.00, while 100D * 1.5D gives 150.0 and is written as 150.0, because addition keeps the
    ''' larger scale and multiplication adds the two scales.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5671-1")> _
    Public Property Q05A05091AA56711() As Decimal
        Get
            Return Me.q05A05091AA56711Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56711Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56711Specified() As Boolean
        Get
            Return Me.q05A05091AA56711FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56711FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A value of 0.00D and one of 0D both count as zero, yet with the flag True they are written
    ''' as 0.00 and 0; the flag, not the value, decides whether either appears.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5671-2")> _
    Public Property Q05A05091AA56712() As Decimal
        Get
            Return Me.q05A05091AA56712Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56712Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56712Specified() As Boolean
        Get
            Return Me.q05A05091AA56712FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56712FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' These setters raise no event and mark nothing as changed, so code that displays or caches an
    ''' amount will not see a new value until it reads the property again.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5671-3")> _
    Public Property Q05A05091AA56713() As Decimal
        Get
            Return Me.q05A05091AA56713Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56713Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56713Specified() As Boolean
        Get
            Return Me.q05A05091AA56713FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56713FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Because the setter only stores what it gets, the serializer passes in whatever the element
    ''' holds, zero or negative included. Any check on values read from a document has to run after
    ''' deserialization returns.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5671-4")> _
    Public Property Q05A05091AA56714() As Decimal
        Get
            Return Me.q05A05091AA56714Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56714Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56714Specified() As Boolean
        Get
            Return Me.q05A05091AA56714FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56714FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer includes a value-type property only when it has both a public getter and a
    ''' public setter, so making this property ReadOnly would drop its element from writing and from
    ''' reading alike.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5671-5")> _
    Public Property Q05A05091AA56715() As Decimal
        Get
            Return Me.q05A05091AA56715Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56715Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56715Specified() As Boolean
        Get
            Return Me.q05A05091AA56715FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56715FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer reaches this property by reflection, so a search for its callers may find
    ''' none. Removing it as unreferenced would silently drop its element from every document
    ''' written or read.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5671-6")> _
    Public Property Q05A05091AA56716() As Decimal
        Get
            Return Me.q05A05091AA56716Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56716Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56716Specified() As Boolean
        Get
            Return Me.q05A05091AA56716FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56716FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer.Deserialize builds a new instance for each read, so an element absent from the
    ''' input leaves this amount at the new instance's starting value, not at any value held by an
    ''' object read earlier.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5671-7")> _
    Public Property Q05A05091AA56717() As Decimal
        Get
            Return Me.q05A05091AA56717Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56717Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56717Specified() As Boolean
        Get
            Return Me.q05A05091AA56717FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56717FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case for any soma member: with 300, 200 and 50 assigned to three amounts and 550
    ''' assigned here, changing the 50 to 60 leaves this member reading and writing 550 until the
    ''' caller assigns 560.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5671-8-soma")> _
    Public Property Q05A05091AA56718soma() As Decimal
        Get
            Return Me.q05A05091AA56718somaField
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56718somaField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56718somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56718somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56718somaFieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-05091A-A5671-9")> _
    Public Property Q05A05091AA56719() As Decimal
        Get
            Return Me.q05A05091AA56719Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56719Field = value
        End Set
    End Property

    ''' <summary>
    ''' Setting a flag does not check the amount, so True with any stored amount writes that amount
    ''' as it stands, negative values and long fractions included.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A05091AA56719Specified() As Boolean
        Get
            Return Me.q05A05091AA56719FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56719FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A run of soma members follows with no plain amounts between them. Each one still needs its
    ''' own flag, since a flag covers only its own element.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5672-1-soma")> _
    Public Property Q05A05091AA56721soma() As Decimal
        Get
            Return Me.q05A05091AA56721somaField
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56721somaField = value
        End Set
    End Property

    ''' <summary>
    ''' The nine soma members from 5672-1 to 5672-9 are separate properties with no index. Code that
    ''' fills them assigns each value and each flag by name, which makes eighteen assignments for
    ''' the whole run.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A05091AA56721somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56721somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56721somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each element string must be unique among these properties. If a block is copied and its
    ''' string is not changed, two members share one element name, and XmlSerializer throws
    ''' InvalidOperationException when the serializer for the type is created, before any document
    ''' is written.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5672-2-soma")> _
    Public Property Q05A05091AA56722soma() As Decimal
        Get
            Return Me.q05A05091AA56722somaField
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56722somaField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56722somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56722somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56722somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A total built by adding amounts of different scale takes the larger scale: 10.5D + 4.25D
    ''' gives 14.75, and 10.5D + 4.50D gives 15.00, which is written as 15.00.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5672-3-soma")> _
    Public Property Q05A05091AA56723soma() As Decimal
        Get
            Return Me.q05A05091AA56723somaField
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56723somaField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56723somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56723somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56723somaFieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-05091A-A5672-4-soma")> _
    Public Property Q05A05091AA56724soma() As Decimal
        Get
            Return Me.q05A05091AA56724somaField
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56724somaField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56724somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56724somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56724somaFieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-05091A-A5672-5-soma")> _
    Public Property Q05A05091AA56725soma() As Decimal
        Get
            Return Me.q05A05091AA56725somaField
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56725somaField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56725somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56725somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56725somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Division can yield long values that are written in full: 10D / 3D gives
    ''' 3.3333333333333333333333333333, with 28 decimal places, unless the caller rounds before
    ''' assigning.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5672-6-soma")> _
    Public Property Q05A05091AA56726soma() As Decimal
        Get
            Return Me.q05A05091AA56726somaField
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56726somaField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56726somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56726somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56726somaFieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-05091A-A5672-7-soma")> _
    Public Property Q05A05091AA56727soma() As Decimal
        Get
            Return Me.q05A05091AA56727somaField
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56727somaField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56727somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56727somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56727somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' When a caller rounds before assigning, Math.Round on Decimal sends midpoints to the even
    ''' digit by default. Math.Round(2.345D, 2) gives 2.34, while MidpointRounding.AwayFromZero
    ''' gives 2.35, and the written value follows whichever was used.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5672-8-soma")> _
    Public Property Q05A05091AA56728soma() As Decimal
        Get
            Return Me.q05A05091AA56728somaField
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56728somaField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56728somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56728somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56728somaFieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-05091A-A5672-9-soma")> _
    Public Property Q05A05091AA56729soma() As Decimal
        Get
            Return Me.q05A05091AA56729somaField
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56729somaField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56729somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56729somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56729somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The pattern of plain amounts followed by a soma member starts again here. The same rules
    ''' apply: set both the value and the flag for anything that must appear.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5673-1")> _
    Public Property Q05A05091AA56731() As Decimal
        Get
            Return Me.q05A05091AA56731Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56731Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56731Specified() As Boolean
        Get
            Return Me.q05A05091AA56731FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56731FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal has no binary rounding, so 0.1D + 0.2D is exactly 0.3 and is written as 0.3. Amounts
    ''' built from Double values must be converted first, and that conversion can change trailing
    ''' digits.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5673-2")> _
    Public Property Q05A05091AA56732() As Decimal
        Get
            Return Me.q05A05091AA56732Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56732Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56732Specified() As Boolean
        Get
            Return Me.q05A05091AA56732FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56732FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A write followed by a read keeps each amount's scale and flag. 1500.00 written with its flag
    ''' True reads back as 1500.00 with the flag True, while an amount whose flag was False is not
    ''' in the document and reads back as 0 with its flag False.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5673-3")> _
    Public Property Q05A05091AA56733() As Decimal
        Get
            Return Me.q05A05091AA56733Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56733Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56733Specified() As Boolean
        Get
            Return Me.q05A05091AA56733FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56733FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-05091A-A5673-4")> _
    Public Property Q05A05091AA56734() As Decimal
        Get
            Return Me.q05A05091AA56734Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56734Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56734Specified() As Boolean
        Get
            Return Me.q05A05091AA56734FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56734FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An empty element cannot stand for 0, because empty text is not a valid number and fails the
    ''' whole read. An amount with no value has to be left out through its flag rather than written
    ''' empty.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5673-5")> _
    Public Property Q05A05091AA56735() As Decimal
        Get
            Return Me.q05A05091AA56735Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56735Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56735Specified() As Boolean
        Get
            Return Me.q05A05091AA56735FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56735FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-05091A-A5673-6")> _
    Public Property Q05A05091AA56736() As Decimal
        Get
            Return Me.q05A05091AA56736Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56736Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56736Specified() As Boolean
        Get
            Return Me.q05A05091AA56736FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56736FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-05091A-A5673-7")> _
    Public Property Q05A05091AA56737() As Decimal
        Get
            Return Me.q05A05091AA56737Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56737Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56737Specified() As Boolean
        Get
            Return Me.q05A05091AA56737FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56737FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like the 5670-8 and 5671-8 members, this soma member sits at position 8 of its group,
    ''' between the -7 and -9 amounts, and keeps that place in the output only while its property
    ''' stays between those two.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5673-8-soma")> _
    Public Property Q05A05091AA56738soma() As Decimal
        Get
            ' Returns what was last assigned or read, with no recomputation, so a total read from
            ' a document may differ from the amounts read with it; the serializer does not compare
            ' them.
            Return Me.q05A05091AA56738somaField
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56738somaField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56738somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56738somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56738somaFieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-05091A-A5673-9")> _
    Public Property Q05A05091AA56739() As Decimal
        Get
            Return Me.q05A05091AA56739Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56739Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56739Specified() As Boolean
        Get
            Return Me.q05A05091AA56739FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56739FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' From here to 5674-9 the group repeats the layout of the 5670, 5671 and 5673 groups: seven
    ''' plain amounts at -1 to -7, a soma member at -8 and one plain amount at -9.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5674-1")> _
    Public Property Q05A05091AA56741() As Decimal
        Get
            Return Me.q05A05091AA56741Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56741Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56741Specified() As Boolean
        Get
            Return Me.q05A05091AA56741FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56741FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element strings in this block repeat the prefix Q05A-05091A-. A mistyped prefix compiles and
    ''' writes without error, so only a comparison against the expected element names shows it.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5674-2")> _
    Public Property Q05A05091AA56742() As Decimal
        Get
            Return Me.q05A05091AA56742Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56742Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56742Specified() As Boolean
        Get
            Return Me.q05A05091AA56742FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56742FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-05091A-A5674-3")> _
    Public Property Q05A05091AA56743() As Decimal
        Get
            Return Me.q05A05091AA56743Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56743Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56743Specified() As Boolean
        Get
            Return Me.q05A05091AA56743FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56743FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-05091A-A5674-4")> _
    Public Property Q05A05091AA56744() As Decimal
        Get
            Return Me.q05A05091AA56744Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56744Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56744Specified() As Boolean
        Get
            Return Me.q05A05091AA56744FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56744FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-05091A-A5674-5")> _
    Public Property Q05A05091AA56745() As Decimal
        Get
            Return Me.q05A05091AA56745Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56745Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56745Specified() As Boolean
        Get
            Return Me.q05A05091AA56745FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56745FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-05091A-A5674-6")> _
    Public Property Q05A05091AA56746() As Decimal
        Get
            Return Me.q05A05091AA56746Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56746Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56746Specified() As Boolean
        Get
            Return Me.q05A05091AA56746FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56746FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-05091A-A5674-7")> _
    Public Property Q05A05091AA56747() As Decimal
        Get
            Return Me.q05A05091AA56747Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56747Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56747Specified() As Boolean
        Get
            Return Me.q05A05091AA56747FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56747FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-05091A-A5674-8-soma")> _
    Public Property Q05A05091AA56748soma() As Decimal
        Get
            Return Me.q05A05091AA56748somaField
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56748somaField = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56748somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56748somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56748somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last member of the 05091A names, and the next property starts the 05092A names, so a new
    ''' 05091A member declared below this point would be written among the 05092A elements.
    ''' </summary>
    <XmlElement("Q05A-05091A-A5674-9")> _
    Public Property Q05A05091AA56749() As Decimal
        Get
            Return Me.q05A05091AA56749Field
        End Get
        Set(value As Decimal)
            Me.q05A05091AA56749Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05091AA56749Specified() As Boolean
        Get
            Return Me.q05A05091AA56749FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05091AA56749FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This block uses 05092A in both the element name and the property name. A member copied from
    ''' the 05091A block above must have both changed, or it writes under the wrong name.
    ''' </summary>
    <XmlElement("Q05A-05092A-A5675")> _
    Public Property Q05A05092AA5675() As Decimal
        Get
            Return Me.q05A05092AA5675Field
        End Get
        Set(value As Decimal)
            Me.q05A05092AA5675Field = value
        End Set
    End Property

    ''' <summary>
    ''' Same flag rule as the amounts above: False leaves the element out, True writes it even when
    ''' the amount is 0.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A05092AA5675Specified() As Boolean
        Get
            Return Me.q05A05092AA5675FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05092AA5675FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like Q05A-05092A-A5675 before it, this name has no trailing -digit part, unlike the 5677 and
    ''' 5678 members below. The string must be kept exactly as written, not extended to match their
    ''' pattern.
    ''' </summary>
    <XmlElement("Q05A-05092A-A5676")> _
    Public Property Q05A05092AA5676() As Decimal
        Get
            Return Me.q05A05092AA5676Field
        End Get
        Set(value As Decimal)
            Me.q05A05092AA5676Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05092AA5676Specified() As Boolean
        Get
            Return Me.q05A05092AA5676FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05092AA5676FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The 5677 group has three amounts, -1 to -3, with no soma member after them, unlike the
    ''' 05091A groups; the 5678 group below has the same three-member layout.
    ''' </summary>
    <XmlElement("Q05A-05092A-A5677-1")> _
    Public Property Q05A05092AA56771() As Decimal
        Get
            Return Me.q05A05092AA56771Field
        End Get
        Set(value As Decimal)
            Me.q05A05092AA56771Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05092AA56771Specified() As Boolean
        Get
            Return Me.q05A05092AA56771FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05092AA56771FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-05092A-A5677-2")> _
    Public Property Q05A05092AA56772() As Decimal
        Get
            Return Me.q05A05092AA56772Field
        End Get
        Set(value As Decimal)
            Me.q05A05092AA56772Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05092AA56772Specified() As Boolean
        Get
            Return Me.q05A05092AA56772FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05092AA56772FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-05092A-A5677-3")> _
    Public Property Q05A05092AA56773() As Decimal
        Get
            Return Me.q05A05092AA56773Field
        End Get
        Set(value As Decimal)
            Me.q05A05092AA56773Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05092AA56773Specified() As Boolean
        Get
            Return Me.q05A05092AA56773FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05092AA56773FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' These amounts are written under their 05092A names even when every 05091A amount above is
    ''' absent. The serializer handles each member on its own, so any rule that one group needs the
    ''' other has to be kept by the caller.
    ''' </summary>
    <XmlElement("Q05A-05092A-A5678-1")> _
    Public Property Q05A05092AA56781() As Decimal
        Get
            Return Me.q05A05092AA56781Field
        End Get
        Set(value As Decimal)
            Me.q05A05092AA56781Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05092AA56781Specified() As Boolean
        Get
            Return Me.q05A05092AA56781FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05092AA56781FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-05092A-A5678-2")> _
    Public Property Q05A05092AA56782() As Decimal
        Get
            Return Me.q05A05092AA56782Field
        End Get
        Set(value As Decimal)
            Me.q05A05092AA56782Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05092AA56782Specified() As Boolean
        Get
            Return Me.q05A05092AA56782FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05092AA56782FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-05092A-A5678-3")> _
    Public Property Q05A05092AA56783() As Decimal
        Get
            Return Me.q05A05092AA56783Field
        End Get
        Set(value As Decimal)
            Me.q05A05092AA56783Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05092AA56783Specified() As Boolean
        Get
            Return Me.q05A05092AA56783FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05092AA56783FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The disclosure text has no Specified flag. A Nothing value is left out of the XML, and any
    ''' other value is written as an element. The writer escapes the text, so characters such as
    ''' &lt; and &amp; need no encoding by the caller.
    ''' </summary>
    <XmlElement("Q05A-0509A-divulgacao")> _
    Public Property Q05A0509Adivulgacao() As String
        Get
            ' Callers must allow for Nothing here. When the element is absent from the input, the
            ' serializer does not call the setter, so the field keeps its starting value, which is
            ' Nothing when no constructor assigns one, and calling a String method on the result
            ' throws NullReferenceException.
            Return Me.q05A0509AdivulgacaoField
        End Get
        Set(value As String)
            ' No length or content check happens on set, so whatever string the caller assigns is
            ' what is written.
            Me.q05A0509AdivulgacaoField = value
        End Set
    End Property

    ''' <summary>
    ''' The indicator is written as lowercase true or false. When reading, 1 and 0 are accepted as
    ''' well. A Boolean cannot be unset, so the flag below alone decides whether the element
    ''' appears.
    ''' </summary>
    <XmlElement("Q05A-0510A-indicador")> _
    Public Property Q05A0510Aindicador() As Boolean
        Get
            Return Me.q05A0510AindicadorField
        End Get
        Set(value As Boolean)
            ' On reading, only the exact lowercase words true and false, or 1 and 0, are accepted.
            ' Text such as True or TRUE fails the whole deserialization rather than this member
            ' alone.
            Me.q05A0510AindicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' With this False the indicator is dropped from the XML even when it holds True. A missing
    ''' indicator and a False one both read back as False and can only be told apart by this flag.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A0510AindicadorSpecified() As Boolean
        Get
            Return Me.q05A0510AindicadorFieldSpecified
        End Get
        Set(value As Boolean)
            ' For example, setting this True while the indicator is left at its default writes an
            ' element holding false, which a later read returns as False with the flag True.
            Me.q05A0510AindicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing in this class ties these 0510A amounts to the indicator above. Each one is written
    ''' whenever its own flag is True, whatever the indicator holds, and none is cleared when the
    ''' indicator changes.
    ''' </summary>
    <XmlElement("Q05A-0510A-A5679-1")> _
    Public Property Q05A0510AA56791() As Decimal
        Get
            Return Me.q05A0510AA56791Field
        End Get
        Set(value As Decimal)
            Me.q05A0510AA56791Field = value
        End Set
    End Property

    ''' <summary>
    ''' Reading sets this flag whenever the amount's element is present, whatever the indicator
    ''' element says. Any rule linking the two has to be applied by the caller after reading.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A0510AA56791Specified() As Boolean
        Get
            Return Me.q05A0510AA56791FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0510AA56791FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The 0510A names have no digit between 0510 and A, unlike the 05091A and 05092A blocks. A new
    ''' 0510A member must follow this spelling in both its element string and its property name.
    ''' </summary>
    <XmlElement("Q05A-0510A-A5679-2")> _
    Public Property Q05A0510AA56792() As Decimal
        Get
            Return Me.q05A0510AA56792Field
        End Get
        Set(value As Decimal)
            Me.q05A0510AA56792Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A0510AA56792Specified() As Boolean
        Get
            Return Me.q05A0510AA56792FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0510AA56792FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-0510A-A5679-3")> _
    Public Property Q05A0510AA56793() As Decimal
        Get
            Return Me.q05A0510AA56793Field
        End Get
        Set(value As Decimal)
            Me.q05A0510AA56793Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A0510AA56793Specified() As Boolean
        Get
            Return Me.q05A0510AA56793FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0510AA56793FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This total, like the other soma members, is not computed here. If the amounts before it
    ''' change, the caller must set it again to keep the written total consistent with them.
    ''' </summary>
    <XmlElement("Q05A-0510A-A5679-4-soma")> _
    Public Property Q05A0510AA56794soma() As Decimal
        Get
            Return Me.q05A0510AA56794somaField
        End Get
        Set(value As Decimal)
            Me.q05A0510AA56794somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning the three amounts before this total, with their flags, does not switch this flag
    ''' on; the total appears only once the caller sets it here.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A0510AA56794somaSpecified() As Boolean
        Get
            Return Me.q05A0510AA56794somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0510AA56794somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The 5680 group mirrors the 5679 group above: three plain amounts at -1 to -3 followed by a
    ''' soma member at -4, each with its own flag.
    ''' </summary>
    <XmlElement("Q05A-0510A-A5680-1")> _
    Public Property Q05A0510AA56801() As Decimal
        Get
            Return Me.q05A0510AA56801Field
        End Get
        Set(value As Decimal)
            Me.q05A0510AA56801Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A0510AA56801Specified() As Boolean
        Get
            Return Me.q05A0510AA56801FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0510AA56801FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-0510A-A5680-2")> _
    Public Property Q05A0510AA56802() As Decimal
        Get
            Return Me.q05A0510AA56802Field
        End Get
        Set(value As Decimal)
            Me.q05A0510AA56802Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A0510AA56802Specified() As Boolean
        Get
            Return Me.q05A0510AA56802FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0510AA56802FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-0510A-A5680-3")> _
    Public Property Q05A0510AA56803() As Decimal
        Get
            Return Me.q05A0510AA56803Field
        End Get
        Set(value As Decimal)
            Me.q05A0510AA56803Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A0510AA56803Specified() As Boolean
        Get
            Return Me.q05A0510AA56803FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0510AA56803FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last member of the class. Any member added after it is written after this element, so the
    ''' place where a new property goes decides where it appears in the output.
    ''' </summary>
    <XmlElement("Q05A-0510A-A5680-4-soma")> _
    Public Property Q05A0510AA56804soma() As Decimal
        Get
            Return Me.q05A0510AA56804somaField
        End Get
        Set(value As Decimal)
            Me.q05A0510AA56804somaField = value
        End Set
    End Property

    ''' <summary>
    ''' No member reports how many amounts are set, so a caller that needs to know what will be
    ''' written has to read each flag in turn, this one included.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A0510AA56804somaSpecified() As Boolean
        Get
            Return Me.q05A0510AA56804somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0510AA56804somaFieldSpecified = value
        End Set
    End Property

End Class
