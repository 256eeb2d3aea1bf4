' Maps a long run of Decimal amounts on AnexoASNCType to XML elements for XmlSerializer. Each
' property reads and writes one backing field and does no calculation or validation. Almost every
' amount has a Boolean companion named with the Specified suffix, which the serializer finds by
' name: if it is False the element is left out on write, and if the element is present on read the
' serializer sets it to True. So the amount and its flag have to be set together. The XmlElement
' strings, not the property names, decide the XML, covering groups A5212 through A5218.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType

    ''' <summary>
    ''' XmlElement fixes the written name because hyphens cannot appear in a VB identifier. The
    ''' property can be renamed without changing the XML, but editing this string stops documents
    ''' that use the old name from reading into it. Example: with the amount 1500.25 and the flag
    ''' True, the serializer writes &lt;Q04B-A5212-3&gt;1500.25&lt;/Q04B-A5212-3&gt;. It formats
    ''' through XmlConvert with the invariant culture, so the decimal separator is a period whatever
    ''' the machine locale.
    ''' </summary>
    <XmlElement("Q04B-A5212-3")>
    Public Property Q04BA52123 As Decimal
        Get
            ' Returns the stored field unchanged. Before any assignment or successful read it is
            ' Decimal's default of 0, which cannot be told apart from a real zero without checking
            ' Q04BA52123Specified.
            Return q04BA52123Field
        End Get
        Set(value As Decimal)
            ' Assigning here does not touch the flag, so an amount set on its own is dropped on
            ' serialization until Q04BA52123Specified is also set to True. There is no range or
            ' sign check: -12.5 is stored and written as -12.5.
            q04BA52123Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag out of the XML; without it the serializer would also write a
    ''' Q04BA52123Specified element. The serializer still links it to Q04BA52123 through the
    ''' Specified suffix, so renaming either property breaks that link.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q04BA52123Specified As Boolean
        Get
            ' The serializer reads this before writing Q04BA52123. False skips the element even
            ' when the stored amount is nonzero, and True writes it even when the amount is 0.
            Return q04BA52123FieldSpecified
        End Get
        Set(value As Boolean)
            ' Deserialize calls this with True when it meets a Q04B-A5212-3 element. If the
            ' element is absent, the flag keeps its current value, which is False for a new
            ' instance, and the amount stays 0.
            q04BA52123FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal keeps its scale, so 10.50 assigned here is written as 10.50 and 10.5 as 10.5.
    ''' Anything that compares the XML text rather than the numbers has to allow for this
    ''' difference.
    ''' </summary>
    <XmlElement("Q04B-A5212-4")>
    Public Property Q04BA52124 As Decimal
        Get
            ' The getter has no side effects, so the serializer and callers can read it any number
            ' of times without changing state.
            Return q04BA52124Field
        End Get
        Set(value As Decimal)
            q04BA52124Field = value
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as the other flags. Clearing it to False after a read suppresses Q04B-A5212-4
    ''' on the next write while the Decimal keeps its value, so the amount can be hidden and shown
    ''' again without re-entering it.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q04BA52124Specified As Boolean
        Get
            Return q04BA52124FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52124FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' On read, text that is not a valid decimal, such as 1,5 or an empty element, makes
    ''' Deserialize fail with an InvalidOperationException that wraps the parse error. Such input is
    ''' never turned into 0 here.
    ''' </summary>
    <XmlElement("Q04B-A5212-5")>
    Public Property Q04BA52125 As Decimal
        Get
            Return q04BA52125Field
        End Get
        Set(value As Decimal)
            ' During Deserialize, both this setter and the flag setter are called for an element
            ' that is present. Any code added to either accessor therefore runs on every read as
            ' well as on caller assignments.
            q04BA52125Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52125Specified As Boolean
        Get
            Return q04BA52125FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52125FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' These XmlElement attributes give no Order, so the sequence of elements in the output follows
    ''' the member order the serializer takes from reflection. In practice that tracks declaration
    ''' order, so moving this block can move Q04B-A5212-6 in the written XML.
    ''' </summary>
    <XmlElement("Q04B-A5212-6")>
    Public Property Q04BA52126 As Decimal
        Get
            Return q04BA52126Field
        End Get
        Set(value As Decimal)
            q04BA52126Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag is independent of its neighbours: setting Q04BA52126Specified has no effect on -5
    ''' or -7. A document can therefore carry any subset of the A5212 elements.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q04BA52126Specified As Boolean
        Get
            Return q04BA52126FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52126FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5212-7")>
    Public Property Q04BA52127 As Decimal
        Get
            Return q04BA52127Field
        End Get
        Set(value As Decimal)
            q04BA52127Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52127Specified As Boolean
        Get
            Return q04BA52127FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52127FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A Decimal holds about 28 to 29 significant digits, up to roughly 7.9e28. A larger number in
    ''' the XML makes the read fail instead of being clipped to the maximum.
    ''' </summary>
    <XmlElement("Q04B-A5212-8")>
    Public Property Q04BA52128 As Decimal
        Get
            Return q04BA52128Field
        End Get
        Set(value As Decimal)
            q04BA52128Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52128Specified As Boolean
        Get
            Return q04BA52128FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52128FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlConvert does not accept exponent notation for a Decimal, so 1E3 in Q04B-A5212-9 fails to
    ''' read while 1000 works. Leading and trailing white space around the number is tolerated.
    ''' </summary>
    <XmlElement("Q04B-A5212-9")>
    Public Property Q04BA52129 As Decimal
        Get
            Return q04BA52129Field
        End Get
        Set(value As Decimal)
            q04BA52129Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52129Specified As Boolean
        Get
            Return q04BA52129FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52129FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' From -10 onward the property name just appends both digits, so Q04BA521210 carries the -10
    ''' element of A5212. Only the XmlElement string tells the -10 element apart from any other
    ''' reading of the digits.
    ''' </summary>
    <XmlElement("Q04B-A5212-10")>
    Public Property Q04BA521210 As Decimal
        Get
            Return q04BA521210Field
        End Get
        Set(value As Decimal)
            q04BA521210Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA521210Specified As Boolean
        Get
            Return q04BA521210FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA521210FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5212-11")>
    Public Property Q04BA521211 As Decimal
        Get
            Return q04BA521211Field
        End Get
        Set(value As Decimal)
            q04BA521211Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA521211Specified As Boolean
        Get
            Return q04BA521211FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA521211FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Although its element name ends in -soma, this value is stored like the others. No accessor
    ''' derives it from Q04BA52123 through Q04BA521211 or checks it against them, so whatever the
    ''' caller assigns, together with its flag, is what gets written.
    ''' </summary>
    <XmlElement("Q04B-A5212-12-soma")>
    Public Property Q04BA521212soma As Decimal
        Get
            Return q04BA521212somaField
        End Get
        Set(value As Decimal)
            q04BA521212somaField = value
        End Set
    End Property

    ''' <summary>
    ''' When set to True with an amount of 0, this writes
    ''' &lt;Q04B-A5212-12-soma&gt;0&lt;/Q04B-A5212-12-soma&gt;. When False, no element appears at
    ''' all, and a reader sees the two cases differently.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q04BA521212somaSpecified As Boolean
        Get
            Return q04BA521212somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA521212somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Starts the A5213 run: members -1 through -11, then -12-soma, each with a flag. Round trip:
    ''' reading &lt;Q04B-A5213-1&gt;0&lt;/Q04B-A5213-1&gt; leaves the amount at 0 and the flag True,
    ''' so writing again reproduces the element. A document without the element leaves the flag
    ''' False, and the element stays out.
    ''' </summary>
    <XmlElement("Q04B-A5213-1")>
    Public Property Q04BA52131 As Decimal
        Get
            Return q04BA52131Field
        End Get
        Set(value As Decimal)
            ' A new value simply replaces the old one. There is no change tracking, so nothing
            ' else on the object learns that the A5213 amounts changed.
            q04BA52131Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52131Specified As Boolean
        Get
            Return q04BA52131FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52131FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5213-2")>
    Public Property Q04BA52132 As Decimal
        Get
            Return q04BA52132Field
        End Get
        Set(value As Decimal)
            q04BA52132Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52132Specified As Boolean
        Get
            Return q04BA52132FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52132FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5213-3")>
    Public Property Q04BA52133 As Decimal
        Get
            Return q04BA52133Field
        End Get
        Set(value As Decimal)
            q04BA52133Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52133Specified As Boolean
        Get
            Return q04BA52133FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52133FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The pattern repeats unchanged. For example, 0.01 assigned here with the flag True is written
    ''' as &lt;Q04B-A5213-4&gt;0.01&lt;/Q04B-A5213-4&gt;, and reading it back gives 0.01 with scale
    ''' 2.
    ''' </summary>
    <XmlElement("Q04B-A5213-4")>
    Public Property Q04BA52134 As Decimal
        Get
            Return q04BA52134Field
        End Get
        Set(value As Decimal)
            q04BA52134Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52134Specified As Boolean
        Get
            Return q04BA52134FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52134FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5213-5")>
    Public Property Q04BA52135 As Decimal
        Get
            Return q04BA52135Field
        End Get
        Set(value As Decimal)
            q04BA52135Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52135Specified As Boolean
        Get
            Return q04BA52135FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52135FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5213-6")>
    Public Property Q04BA52136 As Decimal
        Get
            Return q04BA52136Field
        End Get
        Set(value As Decimal)
            q04BA52136Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52136Specified As Boolean
        Get
            Return q04BA52136FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52136FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5213-7")>
    Public Property Q04BA52137 As Decimal
        Get
            Return q04BA52137Field
        End Get
        Set(value As Decimal)
            q04BA52137Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52137Specified As Boolean
        Get
            Return q04BA52137FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52137FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A negative amount such as -250.75 passes through unchanged in both directions. No sign rule
    ''' is applied in these accessors, so any such limits would have to be enforced where the object
    ''' is filled or consumed.
    ''' </summary>
    <XmlElement("Q04B-A5213-8")>
    Public Property Q04BA52138 As Decimal
        Get
            Return q04BA52138Field
        End Get
        Set(value As Decimal)
            q04BA52138Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52138Specified As Boolean
        Get
            Return q04BA52138FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52138FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5213-9")>
    Public Property Q04BA52139 As Decimal
        Get
            Return q04BA52139Field
        End Get
        Set(value As Decimal)
            q04BA52139Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52139Specified As Boolean
        Get
            Return q04BA52139FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52139FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5213-10")>
    Public Property Q04BA521310 As Decimal
        Get
            Return q04BA521310Field
        End Get
        Set(value As Decimal)
            q04BA521310Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA521310Specified As Boolean
        Get
            Return q04BA521310FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA521310FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5213-11")>
    Public Property Q04BA521311 As Decimal
        Get
            Return q04BA521311Field
        End Get
        Set(value As Decimal)
            q04BA521311Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA521311Specified As Boolean
        Get
            Return q04BA521311FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA521311FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes the A5213 run. Setting Q04BA52131 through Q04BA521311 leaves this value where it was,
    ''' 0 for a new instance. Nothing here updates it when those amounts change.
    ''' </summary>
    <XmlElement("Q04B-A5213-12-soma")>
    Public Property Q04BA521312soma As Decimal
        Get
            Return q04BA521312somaField
        End Get
        Set(value As Decimal)
            q04BA521312somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Reading a document whose A5213 block lacks the -12-soma element leaves this False. A later
    ''' write then omits the element even if other A5213 amounts are present.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q04BA521312somaSpecified As Boolean
        Get
            Return q04BA521312somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA521312somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Starts the A5214 run, laid out like A5213. Trace: setting Q04BA52141 = 0.5 and
    ''' Q04BA52141Specified = True yields &lt;Q04B-A5214-1&gt;0.5&lt;/Q04B-A5214-1&gt;. Setting only
    ''' the amount yields no element, and reading that output back gives 0 and False.
    ''' </summary>
    <XmlElement("Q04B-A5214-1")>
    Public Property Q04BA52141 As Decimal
        Get
            Return q04BA52141Field
        End Get
        Set(value As Decimal)
            q04BA52141Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52141Specified As Boolean
        Get
            Return q04BA52141FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52141FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5214-2")>
    Public Property Q04BA52142 As Decimal
        Get
            Return q04BA52142Field
        End Get
        Set(value As Decimal)
            q04BA52142Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52142Specified As Boolean
        Get
            Return q04BA52142FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52142FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5214-3")>
    Public Property Q04BA52143 As Decimal
        Get
            Return q04BA52143Field
        End Get
        Set(value As Decimal)
            q04BA52143Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52143Specified As Boolean
        Get
            Return q04BA52143FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52143FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5214-4")>
    Public Property Q04BA52144 As Decimal
        Get
            ' As with every getter here, the serializer calls it only after the matching flag
            ' allows the element, so its value does not matter while the flag is False.
            Return q04BA52144Field
        End Get
        Set(value As Decimal)
            q04BA52144Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52144Specified As Boolean
        Get
            Return q04BA52144FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52144FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5214-5")>
    Public Property Q04BA52145 As Decimal
        Get
            Return q04BA52145Field
        End Get
        Set(value As Decimal)
            q04BA52145Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52145Specified As Boolean
        Get
            Return q04BA52145FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52145FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5214-6")>
    Public Property Q04BA52146 As Decimal
        Get
            Return q04BA52146Field
        End Get
        Set(value As Decimal)
            q04BA52146Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52146Specified As Boolean
        Get
            Return q04BA52146FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52146FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5214-7")>
    Public Property Q04BA52147 As Decimal
        Get
            Return q04BA52147Field
        End Get
        Set(value As Decimal)
            q04BA52147Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52147Specified As Boolean
        Get
            Return q04BA52147FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52147FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5214-8")>
    Public Property Q04BA52148 As Decimal
        Get
            Return q04BA52148Field
        End Get
        Set(value As Decimal)
            q04BA52148Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52148Specified As Boolean
        Get
            Return q04BA52148FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52148FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5214-9")>
    Public Property Q04BA52149 As Decimal
        Get
            Return q04BA52149Field
        End Get
        Set(value As Decimal)
            q04BA52149Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52149Specified As Boolean
        Get
            Return q04BA52149FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52149FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Two-digit suffix again: Q04BA521410 maps to Q04B-A5214-10. Renaming the property leaves the
    ''' XML unchanged, as long as the attribute string is kept.
    ''' </summary>
    <XmlElement("Q04B-A5214-10")>
    Public Property Q04BA521410 As Decimal
        Get
            Return q04BA521410Field
        End Get
        Set(value As Decimal)
            q04BA521410Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA521410Specified As Boolean
        Get
            Return q04BA521410FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA521410FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5214-11")>
    Public Property Q04BA521411 As Decimal
        Get
            Return q04BA521411Field
        End Get
        Set(value As Decimal)
            q04BA521411Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA521411Specified As Boolean
        Get
            Return q04BA521411FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA521411FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A5214 -soma amount is independent of the eleven amounts before it. For example, amounts
    ''' of 1 and 2 in -1 and -2 leave this at 0 unless it is assigned.
    ''' </summary>
    <XmlElement("Q04B-A5214-12-soma")>
    Public Property Q04BA521412soma As Decimal
        Get
            Return q04BA521412somaField
        End Get
        Set(value As Decimal)
            q04BA521412somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA521412somaSpecified As Boolean
        Get
            Return q04BA521412somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA521412somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Starts the A5215 run, with the same eleven members plus -12-soma. Example: -3.5 with the
    ''' flag True writes &lt;Q04B-A5215-1&gt;-3.5&lt;/Q04B-A5215-1&gt;, and Deserialize restores
    ''' -3.5 with the flag True.
    ''' </summary>
    <XmlElement("Q04B-A5215-1")>
    Public Property Q04BA52151 As Decimal
        Get
            Return q04BA52151Field
        End Get
        Set(value As Decimal)
            q04BA52151Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52151Specified As Boolean
        Get
            Return q04BA52151FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52151FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5215-2")>
    Public Property Q04BA52152 As Decimal
        Get
            Return q04BA52152Field
        End Get
        Set(value As Decimal)
            q04BA52152Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52152Specified As Boolean
        Get
            Return q04BA52152FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52152FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5215-3")>
    Public Property Q04BA52153 As Decimal
        Get
            Return q04BA52153Field
        End Get
        Set(value As Decimal)
            q04BA52153Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52153Specified As Boolean
        Get
            Return q04BA52153FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52153FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5215-4")>
    Public Property Q04BA52154 As Decimal
        Get
            Return q04BA52154Field
        End Get
        Set(value As Decimal)
            q04BA52154Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52154Specified As Boolean
        Get
            Return q04BA52154FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52154FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like its neighbours, the flag starts False for a new instance. A freshly created object
    ''' serialized with no assignments therefore writes none of the flagged A5215 elements.
    ''' </summary>
    <XmlElement("Q04B-A5215-5")>
    Public Property Q04BA52155 As Decimal
        Get
            Return q04BA52155Field
        End Get
        Set(value As Decimal)
            q04BA52155Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52155Specified As Boolean
        Get
            Return q04BA52155FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52155FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5215-6")>
    Public Property Q04BA52156 As Decimal
        Get
            Return q04BA52156Field
        End Get
        Set(value As Decimal)
            q04BA52156Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52156Specified As Boolean
        Get
            Return q04BA52156FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52156FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5215-7")>
    Public Property Q04BA52157 As Decimal
        Get
            Return q04BA52157Field
        End Get
        Set(value As Decimal)
            q04BA52157Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52157Specified As Boolean
        Get
            Return q04BA52157FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52157FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5215-8")>
    Public Property Q04BA52158 As Decimal
        Get
            Return q04BA52158Field
        End Get
        Set(value As Decimal)
            q04BA52158Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52158Specified As Boolean
        Get
            Return q04BA52158FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52158FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5215-9")>
    Public Property Q04BA52159 As Decimal
        Get
            Return q04BA52159Field
        End Get
        Set(value As Decimal)
            q04BA52159Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52159Specified As Boolean
        Get
            Return q04BA52159FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52159FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5215-10")>
    Public Property Q04BA521510 As Decimal
        Get
            Return q04BA521510Field
        End Get
        Set(value As Decimal)
            q04BA521510Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA521510Specified As Boolean
        Get
            Return q04BA521510FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA521510FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5215-11")>
    Public Property Q04BA521511 As Decimal
        Get
            Return q04BA521511Field
        End Get
        Set(value As Decimal)
            q04BA521511Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA521511Specified As Boolean
        Get
            Return q04BA521511FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA521511FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes A5215 with a stored -soma value that nothing here computes or checks against -1
    ''' through -11.
    ''' </summary>
    <XmlElement("Q04B-A5215-12-soma")>
    Public Property Q04BA521512soma As Decimal
        Get
            Return q04BA521512somaField
        End Get
        Set(value As Decimal)
            q04BA521512somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA521512somaSpecified As Boolean
        Get
            Return q04BA521512somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA521512somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Starts the A5216 run. Whatever the current culture, text such as 1.234,56 fails to read
    ''' here, because parsing uses the invariant format. Such input raises an error rather than
    ''' producing a different number.
    ''' </summary>
    <XmlElement("Q04B-A5216-1")>
    Public Property Q04BA52161 As Decimal
        Get
            Return q04BA52161Field
        End Get
        Set(value As Decimal)
            q04BA52161Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52161Specified As Boolean
        Get
            Return q04BA52161FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52161FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5216-2")>
    Public Property Q04BA52162 As Decimal
        Get
            Return q04BA52162Field
        End Get
        Set(value As Decimal)
            q04BA52162Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52162Specified As Boolean
        Get
            Return q04BA52162FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52162FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5216-3")>
    Public Property Q04BA52163 As Decimal
        Get
            Return q04BA52163Field
        End Get
        Set(value As Decimal)
            q04BA52163Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52163Specified As Boolean
        Get
            Return q04BA52163FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52163FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5216-4")>
    Public Property Q04BA52164 As Decimal
        Get
            Return q04BA52164Field
        End Get
        Set(value As Decimal)
            q04BA52164Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52164Specified As Boolean
        Get
            Return q04BA52164FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52164FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5216-5")>
    Public Property Q04BA52165 As Decimal
        Get
            Return q04BA52165Field
        End Get
        Set(value As Decimal)
            q04BA52165Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52165Specified As Boolean
        Get
            Return q04BA52165FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52165FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5216-6")>
    Public Property Q04BA52166 As Decimal
        Get
            Return q04BA52166Field
        End Get
        Set(value As Decimal)
            q04BA52166Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52166Specified As Boolean
        Get
            Return q04BA52166FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52166FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5216-7")>
    Public Property Q04BA52167 As Decimal
        Get
            Return q04BA52167Field
        End Get
        Set(value As Decimal)
            q04BA52167Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52167Specified As Boolean
        Get
            Return q04BA52167FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52167FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5216-8")>
    Public Property Q04BA52168 As Decimal
        Get
            Return q04BA52168Field
        End Get
        Set(value As Decimal)
            q04BA52168Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52168Specified As Boolean
        Get
            Return q04BA52168FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52168FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same pattern. A value of 100 assigned with the flag True is written as 100, with no added
    ''' fractional digits, because the scale of the Decimal is preserved.
    ''' </summary>
    <XmlElement("Q04B-A5216-9")>
    Public Property Q04BA52169 As Decimal
        Get
            Return q04BA52169Field
        End Get
        Set(value As Decimal)
            q04BA52169Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52169Specified As Boolean
        Get
            Return q04BA52169FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52169FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5216-10")>
    Public Property Q04BA521610 As Decimal
        Get
            Return q04BA521610Field
        End Get
        Set(value As Decimal)
            q04BA521610Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA521610Specified As Boolean
        Get
            Return q04BA521610FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA521610FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5216-11")>
    Public Property Q04BA521611 As Decimal
        Get
            Return q04BA521611Field
        End Get
        Set(value As Decimal)
            q04BA521611Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA521611Specified As Boolean
        Get
            Return q04BA521611FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA521611FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes A5216. As in the earlier groups, the -12-soma value is whatever was assigned or read;
    ''' it is not kept in step with the other A5216 amounts.
    ''' </summary>
    <XmlElement("Q04B-A5216-12-soma")>
    Public Property Q04BA521612soma As Decimal
        Get
            Return q04BA521612somaField
        End Get
        Set(value As Decimal)
            q04BA521612somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA521612somaSpecified As Boolean
        Get
            Return q04BA521612somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA521612somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' From here every A5217 element carries -soma, and the numbering runs -1 through -12. Each
    ''' amount is still a plain stored Decimal with its own flag, and no accessor derives any of
    ''' them.
    ''' </summary>
    <XmlElement("Q04B-A5217-1-soma")>
    Public Property Q04BA52171soma As Decimal
        Get
            Return q04BA52171somaField
        End Get
        Set(value As Decimal)
            q04BA52171somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52171somaSpecified As Boolean
        Get
            Return q04BA52171somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52171somaFieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5217-2-soma")>
    Public Property Q04BA52172soma As Decimal
        Get
            Return q04BA52172somaField
        End Get
        Set(value As Decimal)
            q04BA52172somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52172somaSpecified As Boolean
        Get
            Return q04BA52172somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52172somaFieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5217-3-soma")>
    Public Property Q04BA52173soma As Decimal
        Get
            Return q04BA52173somaField
        End Get
        Set(value As Decimal)
            q04BA52173somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52173somaSpecified As Boolean
        Get
            Return q04BA52173somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52173somaFieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5217-4-soma")>
    Public Property Q04BA52174soma As Decimal
        Get
            Return q04BA52174somaField
        End Get
        Set(value As Decimal)
            q04BA52174somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52174somaSpecified As Boolean
        Get
            Return q04BA52174somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52174somaFieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5217-5-soma")>
    Public Property Q04BA52175soma As Decimal
        Get
            Return q04BA52175somaField
        End Get
        Set(value As Decimal)
            q04BA52175somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52175somaSpecified As Boolean
        Get
            Return q04BA52175somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52175somaFieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5217-6-soma")>
    Public Property Q04BA52176soma As Decimal
        Get
            Return q04BA52176somaField
        End Get
        Set(value As Decimal)
            q04BA52176somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52176somaSpecified As Boolean
        Get
            Return q04BA52176somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52176somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each A5217 flag is independent, so marking Q04BA52177soma present has no effect on -6 or -8.
    ''' A written document can contain any subset of the twelve.
    ''' </summary>
    <XmlElement("Q04B-A5217-7-soma")>
    Public Property Q04BA52177soma As Decimal
        Get
            Return q04BA52177somaField
        End Get
        Set(value As Decimal)
            q04BA52177somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52177somaSpecified As Boolean
        Get
            Return q04BA52177somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52177somaFieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5217-8-soma")>
    Public Property Q04BA52178soma As Decimal
        Get
            Return q04BA52178somaField
        End Get
        Set(value As Decimal)
            q04BA52178somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52178somaSpecified As Boolean
        Get
            Return q04BA52178somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52178somaFieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5217-9-soma")>
    Public Property Q04BA52179soma As Decimal
        Get
            Return q04BA52179somaField
        End Get
        Set(value As Decimal)
            q04BA52179somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52179somaSpecified As Boolean
        Get
            Return q04BA52179somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52179somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Here the two-digit suffix attaches to a -soma name: Q04BA521710soma carries
    ''' Q04B-A5217-10-soma, and the attribute string decides the mapping.
    ''' </summary>
    <XmlElement("Q04B-A5217-10-soma")>
    Public Property Q04BA521710soma As Decimal
        Get
            Return q04BA521710somaField
        End Get
        Set(value As Decimal)
            q04BA521710somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA521710somaSpecified As Boolean
        Get
            Return q04BA521710somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA521710somaFieldSpecified = value
        End Set
    End Property

    <XmlElement("Q04B-A5217-11-soma")>
    Public Property Q04BA521711soma As Decimal
        Get
            Return q04BA521711somaField
        End Get
        Set(value As Decimal)
            q04BA521711somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA521711somaSpecified As Boolean
        Get
            Return q04BA521711somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA521711somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last of the A5217 run. It follows the same rules: set the flag to True for the element to be
    ''' written, and a read sets the flag when the element is present.
    ''' </summary>
    <XmlElement("Q04B-A5217-12-soma")>
    Public Property Q04BA521712soma As Decimal
        Get
            Return q04BA521712somaField
        End Get
        Set(value As Decimal)
            q04BA521712somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA521712somaSpecified As Boolean
        Get
            Return q04BA521712somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA521712somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Starts A5218, which has two members, -1-soma and -2-soma. 42 assigned here with the flag
    ''' True writes &lt;Q04B-A5218-1-soma&gt;42&lt;/Q04B-A5218-1-soma&gt;.
    ''' </summary>
    <XmlElement("Q04B-A5218-1-soma")>
    Public Property Q04BA52181soma As Decimal
        Get
            Return q04BA52181somaField
        End Get
        Set(value As Decimal)
            q04BA52181somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q04BA52181somaSpecified As Boolean
        Get
            Return q04BA52181somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52181somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The getter and setter work as above. 75.00 assigned here reads back as 75.00 after a
    ''' write-and-read round trip, because XmlConvert writes both fractional digits and parsing
    ''' restores the scale.
    ''' </summary>
    <XmlElement("Q04B-A5218-2-soma")>
    Public Property Q04BA52182soma As Decimal
        Get
            Return q04BA52182somaField
        End Get
        Set(value As Decimal)
            q04BA52182somaField = value
        End Set
    End Property
End Class
