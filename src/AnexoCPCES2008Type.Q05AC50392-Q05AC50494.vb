' Binds a block of numeric answers of AnexoCPCES2008Type to XML through XmlSerializer, as one part
' of a partial class. Each value is a public property over a private field, mapped by XmlElement
' to a hyphenated element name. Each is paired with a Boolean property of the same name plus
' "Specified", which the serializer reads before writing the element and sets after reading it.
' Elements run from Q05A-C5039-2 to Q05A-C5049-4: sub-items ending 1-1, 1-2 and 1-3 are Short, and
' those ending 2 to 5 are Decimal. No accessor checks, converts or links values; range and format
' come only from the types and the serializer's parsing.
Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type

    ''' <summary>
    ''' The element name holds hyphens that a VB identifier cannot, so this attribute, not the
    ''' property name, fixes the XML contract. Renaming Q05AC50392 still writes Q05A-C5039-2, while
    ''' editing the string changes both what is written and which element is accepted on read.
    ''' </summary>
    <XmlElement("Q05A-C5039-2")>
    Public Property Q05AC50392() As Decimal
        Get
            ' Returns the stored number whatever the flag says. After reading a document that
            ' lacked Q05A-C5039-2, this is the Decimal default 0, so to tell "not given" from
            ' "given as 0" test Q05AC50392Specified instead of the value.
            Return Me.q05AC50392Field
        End Get
        Set(value As Decimal)
            ' Only stores the value and leaves the flag untouched. Q05AC50392 = 150.25 on its own
            ' keeps Q05AC50392Specified False, and nothing is written for this element; set both,
            ' in either order, before serializing.
            Me.q05AC50392Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag from becoming an element of its own, but XmlSerializer still finds
    ''' it by the pattern member name plus "Specified" and uses it as the include switch for
    ''' Q05AC50392. If the two names drift apart the pairing is lost, and the Decimal is then
    ''' written every time, 0 included.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q05AC50392Specified() As Boolean
        Get
            ' Read by the serializer while writing: False omits the whole element, and True writes
            ' it even for zero, as <Q05A-C5039-2>0</Q05A-C5039-2>. This is how an explicit 0 stays
            ' distinct from an absent answer.
            Return Me.q05AC50392FieldSpecified
        End Get
        Set(value As Boolean)
            ' The serializer sets this to True when it reads the element. When the element is
            ' missing nothing calls this setter, so the flag keeps its initial False on the
            ' instance that Deserialize builds.
            Me.q05AC50392FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal text is written and parsed with invariant culture rules. So 1234.5 appears as 1234.5
    ''' with a dot regardless of the machine's regional settings, and input such as 1234,5 is
    ''' rejected on read.
    ''' </summary>
    <XmlElement("Q05A-C5039-3")>
    Public Property Q05AC50393() As Decimal
        Get
            Return Me.q05AC50393Field
        End Get
        Set(value As Decimal)
            ' A value kept with the flag False stays in memory but leaves no trace in the output.
            ' Q05AC50393 = 7 with Q05AC50393Specified False writes no Q05A-C5039-3 element, and
            ' reading that output back yields 0 with the flag False.
            Me.q05AC50393Field = value
        End Set
    End Property

    ''' <summary>
    ''' The property is a value type, so assigning Nothing to Q05AC50393 in VB stores 0 rather than
    ''' clearing it. Setting this flag False is the way to drop a previously read element from the
    ''' next output.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q05AC50393Specified() As Boolean
        Get
            Return Me.q05AC50393FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50393FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal holds up to 28 or 29 significant digits. Element text that is empty, non-numeric or
    ''' beyond that range makes Deserialize throw an InvalidOperationException wrapping the parse
    ''' error, rather than leaving the flag False.
    ''' </summary>
    <XmlElement("Q05A-C5039-4")>
    Public Property Q05AC50394() As Decimal
        Get
            Return Me.q05AC50394Field
        End Get
        Set(value As Decimal)
            ' Stores the value as given, sign and scale included. A negative amount such as -12.5
            ' is accepted and later serialized with a leading minus, since the setter does no
            ' check of its own.
            Me.q05AC50394Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50394Specified() As Boolean
        Get
            Return Me.q05AC50394FieldSpecified
        End Get
        Set(value As Boolean)
            ' Value and flag live in two plain fields with no locking, so code on another thread
            ' may see a new value together with an old flag. Set both before handing the instance
            ' to a serializer.
            Me.q05AC50394FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Decimal item of the Q05A-C5039 run. The next run starts with three Short sub-items and
    ''' then repeats the four Decimal items; every item has its own field and flag.
    ''' </summary>
    <XmlElement("Q05A-C5039-5")>
    Public Property Q05AC50395() As Decimal
        Get
            Return Me.q05AC50395Field
        End Get
        Set(value As Decimal)
            Me.q05AC50395Field = value
        End Set
    End Property

    ''' <summary>
    ''' Only True causes Q05A-C5039-5 to be written, and only a read that meets the element sets the
    ''' flag True. Any other change comes from calling code.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q05AC50395Specified() As Boolean
        Get
            Return Me.q05AC50395FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50395FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First of three Short sub-items in the Q05A-C5040 run. Short covers -32768 to 32767, so
    ''' element text such as 40000 or 1.5 fails parsing and Deserialize throws; the value is neither
    ''' clamped nor rounded.
    ''' </summary>
    <XmlElement("Q05A-C5040-1-1")>
    Public Property Q05AC504011() As Short
        Get
            Return Me.q05AC504011Field
        End Get
        Set(value As Short)
            ' Because the parameter is Short, a wider value from code, such as an Integer 40000,
            ' must be narrowed before this setter runs. Under Option Strict On that is a compile
            ' error; with implicit narrowing it raises OverflowException under VB's default
            ' overflow checking.
            Me.q05AC504011Field = value
        End Set
    End Property

    ''' <summary>
    ''' Each Short sub-item has its own flag, so any subset of 1-1, 1-2 and 1-3 may be present. For
    ''' example, 1-1 and 1-3 True with 1-2 False writes two elements and skips the middle one.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q05AC504011Specified() As Boolean
        Get
            Return Me.q05AC504011FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504011FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second Short sub-item of Q05A-C5040. The declared type is part of the contract alongside the
    ''' element name: changing it to Decimal or Integer widens which XML text is accepted.
    ''' </summary>
    <XmlElement("Q05A-C5040-1-2")>
    Public Property Q05AC504012() As Short
        Get
            Return Me.q05AC504012Field
        End Get
        Set(value As Short)
            Me.q05AC504012Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504012Specified() As Boolean
        Get
            Return Me.q05AC504012FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504012FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third Short sub-item. After it the run switches to Decimal for items 2 to 5, so fractional
    ''' text that is valid for Q05A-C5040-2 is invalid here.
    ''' </summary>
    <XmlElement("Q05A-C5040-1-3")>
    Public Property Q05AC504013() As Short
        Get
            Return Me.q05AC504013Field
        End Get
        Set(value As Short)
            Me.q05AC504013Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504013Specified() As Boolean
        Get
            Return Me.q05AC504013FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504013FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First Decimal item of the Q05A-C5040 run, mapped to Q05A-C5040-2. Its value and flag are
    ''' separate from the Short sub-items above, so writing item 2 requires none of them.
    ''' </summary>
    <XmlElement("Q05A-C5040-2")>
    Public Property Q05AC50402() As Decimal
        Get
            Return Me.q05AC50402Field
        End Get
        Set(value As Decimal)
            Me.q05AC50402Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50402Specified() As Boolean
        Get
            Return Me.q05AC50402FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50402FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05A-C5040-3 follows the same include rule. Setting the value to 0 and the flag to True
    ''' writes an explicit zero, while with the flag False a consumer of the XML sees no element at
    ''' all.
    ''' </summary>
    <XmlElement("Q05A-C5040-3")>
    Public Property Q05AC50403() As Decimal
        Get
            Return Me.q05AC50403Field
        End Get
        Set(value As Decimal)
            Me.q05AC50403Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50403Specified() As Boolean
        Get
            Return Me.q05AC50403FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50403FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked round trip: Q05AC50404 = 0.10 with its flag True is written as Q05A-C5040-4. Reading
    ''' it back gives a Decimal equal to 0.10 and a new instance whose flag is True.
    ''' </summary>
    <XmlElement("Q05A-C5040-4")>
    Public Property Q05AC50404() As Decimal
        Get
            Return Me.q05AC50404Field
        End Get
        Set(value As Decimal)
            Me.q05AC50404Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50404Specified() As Boolean
        Get
            Return Me.q05AC50404FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50404FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes the Q05A-C5040 run. Like every member here it is independent, so the four Decimal
    ''' items of a run need not all be given together.
    ''' </summary>
    <XmlElement("Q05A-C5040-5")>
    Public Property Q05AC50405() As Decimal
        Get
            Return Me.q05AC50405Field
        End Get
        Set(value As Decimal)
            Me.q05AC50405Field = value
        End Set
    End Property

    ''' <summary>
    ''' Deserialize builds a new instance, so every flag starts False on each read. Only calling
    ''' code ever sets a flag back to False.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q05AC50405Specified() As Boolean
        Get
            Return Me.q05AC50405FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50405FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The Q05A-C5041 run opens with the same three Short sub-items. Each property is mapped on its
    ''' own, so changing the type or element name in one run leaves the matching members of the
    ''' other runs as they were.
    ''' </summary>
    <XmlElement("Q05A-C5041-1-1")>
    Public Property Q05AC504111() As Short
        Get
            Return Me.q05AC504111Field
        End Get
        Set(value As Short)
            Me.q05AC504111Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q05AC504111 by name. A typo in either name silently turns this into an ordinary
    ''' ignored property, and the Short is then always written, 0 included.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q05AC504111Specified() As Boolean
        Get
            Return Me.q05AC504111FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504111FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5041-1-2")>
    Public Property Q05AC504112() As Short
        Get
            Return Me.q05AC504112Field
        End Get
        Set(value As Short)
            Me.q05AC504112Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504112Specified() As Boolean
        Get
            Return Me.q05AC504112FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504112FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Short text is parsed as an integer only. A leading plus or minus sign and surrounding
    ''' whitespace are tolerated, but a thousands separator such as 1,200 is not.
    ''' </summary>
    <XmlElement("Q05A-C5041-1-3")>
    Public Property Q05AC504113() As Short
        Get
            Return Me.q05AC504113Field
        End Get
        Set(value As Short)
            Me.q05AC504113Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504113Specified() As Boolean
        Get
            Return Me.q05AC504113FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504113FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal item 2 of Q05A-C5041. Scientific notation such as 1E3 is not accepted for Decimal on
    ''' read, so producers must send plain digits like 1000.
    ''' </summary>
    <XmlElement("Q05A-C5041-2")>
    Public Property Q05AC50412() As Decimal
        Get
            Return Me.q05AC50412Field
        End Get
        Set(value As Decimal)
            Me.q05AC50412Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50412Specified() As Boolean
        Get
            Return Me.q05AC50412FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50412FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The getter has no side effects and may be read any number of times. Reading it does not mark
    ''' the element as given; only the flag does.
    ''' </summary>
    <XmlElement("Q05A-C5041-3")>
    Public Property Q05AC50413() As Decimal
        Get
            Return Me.q05AC50413Field
        End Get
        Set(value As Decimal)
            Me.q05AC50413Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50413Specified() As Boolean
        Get
            Return Me.q05AC50413FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50413FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Value of Q05A-C5041-4. Setting it to the same number twice has no further effect, and no
    ''' change notification is raised, since the setter only assigns the field.
    ''' </summary>
    <XmlElement("Q05A-C5041-4")>
    Public Property Q05AC50414() As Decimal
        Get
            Return Me.q05AC50414Field
        End Get
        Set(value As Decimal)
            Me.q05AC50414Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50414Specified() As Boolean
        Get
            Return Me.q05AC50414FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50414FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Decimal of the Q05A-C5041 run. Assigning a Double here from code converts it to Decimal
    ''' first, so a value such as 0.1 from a Double may carry its binary rounding into the output.
    ''' </summary>
    <XmlElement("Q05A-C5041-5")>
    Public Property Q05AC50415() As Decimal
        Get
            Return Me.q05AC50415Field
        End Get
        Set(value As Decimal)
            Me.q05AC50415Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50415Specified() As Boolean
        Get
            Return Me.q05AC50415FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50415FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05A-C5042 run, first Short sub-item. The pattern of three Short sub-items followed by
    ''' Decimal items 2 to 5 repeats once again.
    ''' </summary>
    <XmlElement("Q05A-C5042-1-1")>
    Public Property Q05AC504211() As Short
        Get
            Return Me.q05AC504211Field
        End Get
        Set(value As Short)
            Me.q05AC504211Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504211Specified() As Boolean
        Get
            Return Me.q05AC504211FieldSpecified
        End Get
        Set(value As Boolean)
            ' Set True by the serializer on read, or by callers before writing. Leaving it False
            ' while assigning Q05AC504211 is the usual way a filled-in answer goes missing from
            ' the output.
            Me.q05AC504211FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5042-1-2")>
    Public Property Q05AC504212() As Short
        Get
            Return Me.q05AC504212Field
        End Get
        Set(value As Short)
            Me.q05AC504212Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504212Specified() As Boolean
        Get
            Return Me.q05AC504212FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504212FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third Short sub-item of Q05A-C5042. The value 0 written with the flag True is distinct from
    ''' an omitted element, just as for the Decimal items.
    ''' </summary>
    <XmlElement("Q05A-C5042-1-3")>
    Public Property Q05AC504213() As Short
        Get
            Return Me.q05AC504213Field
        End Get
        Set(value As Short)
            Me.q05AC504213Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504213Specified() As Boolean
        Get
            Return Me.q05AC504213FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504213FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05A-C5042-2 maps to Q05AC50422. The hyphen positions in the element name do not follow the
    ''' property name mechanically, so copy the attribute string exactly when adding a similar
    ''' member.
    ''' </summary>
    <XmlElement("Q05A-C5042-2")>
    Public Property Q05AC50422() As Decimal
        Get
            Return Me.q05AC50422Field
        End Get
        Set(value As Decimal)
            Me.q05AC50422Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50422Specified() As Boolean
        Get
            Return Me.q05AC50422FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50422FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5042-3")>
    Public Property Q05AC50423() As Decimal
        Get
            Return Me.q05AC50423Field
        End Get
        Set(value As Decimal)
            Me.q05AC50423Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50423Specified() As Boolean
        Get
            Return Me.q05AC50423FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50423FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal item 4 of Q05A-C5042. An element with surrounding whitespace, such as " 5 ", still
    ''' parses to 5 on read.
    ''' </summary>
    <XmlElement("Q05A-C5042-4")>
    Public Property Q05AC50424() As Decimal
        Get
            Return Me.q05AC50424Field
        End Get
        Set(value As Decimal)
            Me.q05AC50424Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50424Specified() As Boolean
        Get
            Return Me.q05AC50424FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50424FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes the Q05A-C5042 run. Its flag follows the same include-on-True rule as every other
    ''' item.
    ''' </summary>
    <XmlElement("Q05A-C5042-5")>
    Public Property Q05AC50425() As Decimal
        Get
            Return Me.q05AC50425Field
        End Get
        Set(value As Decimal)
            Me.q05AC50425Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50425Specified() As Boolean
        Get
            Return Me.q05AC50425FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50425FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05A-C5043 run, first Short sub-item. Negative numbers down to -32768 are accepted, since
    ''' nothing beyond the type limits the range.
    ''' </summary>
    <XmlElement("Q05A-C5043-1-1")>
    Public Property Q05AC504311() As Short
        Get
            Return Me.q05AC504311Field
        End Get
        Set(value As Short)
            Me.q05AC504311Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504311Specified() As Boolean
        Get
            Return Me.q05AC504311FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504311FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5043-1-2")>
    Public Property Q05AC504312() As Short
        Get
            Return Me.q05AC504312Field
        End Get
        Set(value As Short)
            Me.q05AC504312Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504312Specified() As Boolean
        Get
            Return Me.q05AC504312FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504312FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third Short sub-item of Q05A-C5043. Each sub-item's flag is read separately, so a document
    ''' may carry 1-3 without 1-1 or 1-2.
    ''' </summary>
    <XmlElement("Q05A-C5043-1-3")>
    Public Property Q05AC504313() As Short
        Get
            Return Me.q05AC504313Field
        End Get
        Set(value As Short)
            Me.q05AC504313Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504313Specified() As Boolean
        Get
            Return Me.q05AC504313FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504313FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First Decimal item of Q05A-C5043. The write-side value comes straight from the field, so
    ''' whatever precision the caller stored is what appears in the element text.
    ''' </summary>
    <XmlElement("Q05A-C5043-2")>
    Public Property Q05AC50432() As Decimal
        Get
            Return Me.q05AC50432Field
        End Get
        Set(value As Decimal)
            Me.q05AC50432Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50432Specified() As Boolean
        Get
            Return Me.q05AC50432FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50432FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5043-3")>
    Public Property Q05AC50433() As Decimal
        Get
            Return Me.q05AC50433Field
        End Get
        Set(value As Decimal)
            Me.q05AC50433Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50433Specified() As Boolean
        Get
            Return Me.q05AC50433FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50433FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal item 4 of Q05A-C5043. A read that throws on any element discards the whole object
    ''' graph, so one bad number here fails the entire Deserialize call.
    ''' </summary>
    <XmlElement("Q05A-C5043-4")>
    Public Property Q05AC50434() As Decimal
        Get
            Return Me.q05AC50434Field
        End Get
        Set(value As Decimal)
            Me.q05AC50434Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50434Specified() As Boolean
        Get
            Return Me.q05AC50434FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50434FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5043-5")>
    Public Property Q05AC50435() As Decimal
        Get
            Return Me.q05AC50435Field
        End Get
        Set(value As Decimal)
            Me.q05AC50435Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50435Specified() As Boolean
        Get
            Return Me.q05AC50435FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50435FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05A-C5044 run, first Short sub-item, mapped to Q05A-C5044-1-1. Input text of 32768 is just
    ''' out of range and makes reading fail.
    ''' </summary>
    <XmlElement("Q05A-C5044-1-1")>
    Public Property Q05AC504411() As Short
        Get
            Return Me.q05AC504411Field
        End Get
        Set(value As Short)
            Me.q05AC504411Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504411Specified() As Boolean
        Get
            Return Me.q05AC504411FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504411FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5044-1-2")>
    Public Property Q05AC504412() As Short
        Get
            Return Me.q05AC504412Field
        End Get
        Set(value As Short)
            Me.q05AC504412Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504412Specified() As Boolean
        Get
            Return Me.q05AC504412FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504412FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third Short sub-item of Q05A-C5044. Its flag, below, decides alone whether the element
    ''' appears, whatever the other two sub-items say.
    ''' </summary>
    <XmlElement("Q05A-C5044-1-3")>
    Public Property Q05AC504413() As Short
        Get
            Return Me.q05AC504413Field
        End Get
        Set(value As Short)
            Me.q05AC504413Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504413Specified() As Boolean
        Get
            Return Me.q05AC504413FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504413FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal item 2 of Q05A-C5044. With the flag True and the value left at its default, the
    ''' output still contains the element with text 0.
    ''' </summary>
    <XmlElement("Q05A-C5044-2")>
    Public Property Q05AC50442() As Decimal
        Get
            Return Me.q05AC50442Field
        End Get
        Set(value As Decimal)
            Me.q05AC50442Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50442Specified() As Boolean
        Get
            Return Me.q05AC50442FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50442FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5044-3")>
    Public Property Q05AC50443() As Decimal
        Get
            Return Me.q05AC50443Field
        End Get
        Set(value As Decimal)
            Me.q05AC50443Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50443Specified() As Boolean
        Get
            Return Me.q05AC50443FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50443FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal item 4 of Q05A-C5044. Values are not rounded by this class, so 12.345 stays 12.345
    ''' in the XML.
    ''' </summary>
    <XmlElement("Q05A-C5044-4")>
    Public Property Q05AC50444() As Decimal
        Get
            Return Me.q05AC50444Field
        End Get
        Set(value As Decimal)
            Me.q05AC50444Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50444Specified() As Boolean
        Get
            Return Me.q05AC50444FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50444FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes the Q05A-C5044 run. Like the others, it is read and written without reference to any
    ''' neighbouring item.
    ''' </summary>
    <XmlElement("Q05A-C5044-5")>
    Public Property Q05AC50445() As Decimal
        Get
            Return Me.q05AC50445Field
        End Get
        Set(value As Decimal)
            Me.q05AC50445Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50445Specified() As Boolean
        Get
            Return Me.q05AC50445FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50445FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05A-C5045 run, first Short sub-item. The run repeats the element layout of the earlier runs
    ''' member for member.
    ''' </summary>
    <XmlElement("Q05A-C5045-1-1")>
    Public Property Q05AC504511() As Short
        Get
            Return Me.q05AC504511Field
        End Get
        Set(value As Short)
            Me.q05AC504511Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504511Specified() As Boolean
        Get
            Return Me.q05AC504511FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504511FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5045-1-2")>
    Public Property Q05AC504512() As Short
        Get
            Return Me.q05AC504512Field
        End Get
        Set(value As Short)
            Me.q05AC504512Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504512Specified() As Boolean
        Get
            Return Me.q05AC504512FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504512FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third Short sub-item of Q05A-C5045. Fractional text such as 2.0 is rejected because Short
    ''' parsing allows no decimal point, even for a whole value.
    ''' </summary>
    <XmlElement("Q05A-C5045-1-3")>
    Public Property Q05AC504513() As Short
        Get
            Return Me.q05AC504513Field
        End Get
        Set(value As Short)
            Me.q05AC504513Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504513Specified() As Boolean
        Get
            Return Me.q05AC504513FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504513FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal item 2 of Q05A-C5045. A value like 2.0 is accepted here, since Decimal parsing
    ''' allows a decimal point.
    ''' </summary>
    <XmlElement("Q05A-C5045-2")>
    Public Property Q05AC50452() As Decimal
        Get
            Return Me.q05AC50452Field
        End Get
        Set(value As Decimal)
            Me.q05AC50452Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50452Specified() As Boolean
        Get
            Return Me.q05AC50452FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50452FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5045-3")>
    Public Property Q05AC50453() As Decimal
        Get
            Return Me.q05AC50453Field
        End Get
        Set(value As Decimal)
            Me.q05AC50453Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50453Specified() As Boolean
        Get
            Return Me.q05AC50453FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50453FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5045-4")>
    Public Property Q05AC50454() As Decimal
        Get
            Return Me.q05AC50454Field
        End Get
        Set(value As Decimal)
            Me.q05AC50454Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50454Specified() As Boolean
        Get
            Return Me.q05AC50454FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50454FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes the Q05A-C5045 run. Clearing the flag suppresses output without resetting the stored
    ''' Decimal.
    ''' </summary>
    <XmlElement("Q05A-C5045-5")>
    Public Property Q05AC50455() As Decimal
        Get
            Return Me.q05AC50455Field
        End Get
        Set(value As Decimal)
            Me.q05AC50455Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50455Specified() As Boolean
        Get
            Return Me.q05AC50455FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50455FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05A-C5046 run, first Short sub-item. After reading, a True flag with value 0 means the
    ''' element was present with text 0, not missing.
    ''' </summary>
    <XmlElement("Q05A-C5046-1-1")>
    Public Property Q05AC504611() As Short
        Get
            Return Me.q05AC504611Field
        End Get
        Set(value As Short)
            Me.q05AC504611Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504611Specified() As Boolean
        Get
            Return Me.q05AC504611FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504611FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5046-1-2")>
    Public Property Q05AC504612() As Short
        Get
            Return Me.q05AC504612Field
        End Get
        Set(value As Short)
            Me.q05AC504612Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504612Specified() As Boolean
        Get
            Return Me.q05AC504612FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504612FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5046-1-3")>
    Public Property Q05AC504613() As Short
        Get
            Return Me.q05AC504613Field
        End Get
        Set(value As Short)
            Me.q05AC504613Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504613Specified() As Boolean
        Get
            Return Me.q05AC504613FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504613FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal item 2 of Q05A-C5046. As elsewhere, writing it needs only its own flag to be True.
    ''' </summary>
    <XmlElement("Q05A-C5046-2")>
    Public Property Q05AC50462() As Decimal
        Get
            Return Me.q05AC50462Field
        End Get
        Set(value As Decimal)
            Me.q05AC50462Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50462Specified() As Boolean
        Get
            Return Me.q05AC50462FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50462FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5046-3")>
    Public Property Q05AC50463() As Decimal
        Get
            Return Me.q05AC50463Field
        End Get
        Set(value As Decimal)
            Me.q05AC50463Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50463Specified() As Boolean
        Get
            Return Me.q05AC50463FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50463FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5046-4")>
    Public Property Q05AC50464() As Decimal
        Get
            Return Me.q05AC50464Field
        End Get
        Set(value As Decimal)
            Me.q05AC50464Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50464Specified() As Boolean
        Get
            Return Me.q05AC50464FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50464FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes the Q05A-C5046 run. The element name string must stay unique within the class, or
    ''' XmlSerializer will refuse to build a mapping for the type.
    ''' </summary>
    <XmlElement("Q05A-C5046-5")>
    Public Property Q05AC50465() As Decimal
        Get
            Return Me.q05AC50465Field
        End Get
        Set(value As Decimal)
            Me.q05AC50465Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50465Specified() As Boolean
        Get
            Return Me.q05AC50465FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50465FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05A-C5047 run, first Short sub-item. The same Short range and parsing rules apply as in
    ''' every earlier run.
    ''' </summary>
    <XmlElement("Q05A-C5047-1-1")>
    Public Property Q05AC504711() As Short
        Get
            Return Me.q05AC504711Field
        End Get
        Set(value As Short)
            Me.q05AC504711Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504711Specified() As Boolean
        Get
            Return Me.q05AC504711FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504711FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5047-1-2")>
    Public Property Q05AC504712() As Short
        Get
            Return Me.q05AC504712Field
        End Get
        Set(value As Short)
            Me.q05AC504712Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504712Specified() As Boolean
        Get
            Return Me.q05AC504712FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504712FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5047-1-3")>
    Public Property Q05AC504713() As Short
        Get
            Return Me.q05AC504713Field
        End Get
        Set(value As Short)
            Me.q05AC504713Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504713Specified() As Boolean
        Get
            Return Me.q05AC504713FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504713FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal item 2 of Q05A-C5047. An empty element such as &lt;Q05A-C5047-2/&gt; is not read as
    ''' 0; it fails Decimal parsing.
    ''' </summary>
    <XmlElement("Q05A-C5047-2")>
    Public Property Q05AC50472() As Decimal
        Get
            Return Me.q05AC50472Field
        End Get
        Set(value As Decimal)
            Me.q05AC50472Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50472Specified() As Boolean
        Get
            Return Me.q05AC50472FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50472FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5047-3")>
    Public Property Q05AC50473() As Decimal
        Get
            Return Me.q05AC50473Field
        End Get
        Set(value As Decimal)
            Me.q05AC50473Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50473Specified() As Boolean
        Get
            Return Me.q05AC50473FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50473FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5047-4")>
    Public Property Q05AC50474() As Decimal
        Get
            Return Me.q05AC50474Field
        End Get
        Set(value As Decimal)
            Me.q05AC50474Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50474Specified() As Boolean
        Get
            Return Me.q05AC50474FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50474FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes the Q05A-C5047 run. Value and flag are set independently, so a caller can prepare the
    ''' number early and decide on inclusion later.
    ''' </summary>
    <XmlElement("Q05A-C5047-5")>
    Public Property Q05AC50475() As Decimal
        Get
            Return Me.q05AC50475Field
        End Get
        Set(value As Decimal)
            Me.q05AC50475Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50475Specified() As Boolean
        Get
            Return Me.q05AC50475FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50475FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05A-C5048 run, first Short sub-item. Element text is taken as written, with no default
    ''' substituted when it cannot be parsed.
    ''' </summary>
    <XmlElement("Q05A-C5048-1-1")>
    Public Property Q05AC504811() As Short
        Get
            Return Me.q05AC504811Field
        End Get
        Set(value As Short)
            Me.q05AC504811Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504811Specified() As Boolean
        Get
            Return Me.q05AC504811FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504811FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5048-1-2")>
    Public Property Q05AC504812() As Short
        Get
            Return Me.q05AC504812Field
        End Get
        Set(value As Short)
            Me.q05AC504812Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504812Specified() As Boolean
        Get
            Return Me.q05AC504812FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504812FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5048-1-3")>
    Public Property Q05AC504813() As Short
        Get
            Return Me.q05AC504813Field
        End Get
        Set(value As Short)
            Me.q05AC504813Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504813Specified() As Boolean
        Get
            Return Me.q05AC504813FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504813FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal item 2 of Q05A-C5048. For this item too, a True flag is the only thing that puts the
    ''' element into the output.
    ''' </summary>
    <XmlElement("Q05A-C5048-2")>
    Public Property Q05AC50482() As Decimal
        Get
            Return Me.q05AC50482Field
        End Get
        Set(value As Decimal)
            Me.q05AC50482Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50482Specified() As Boolean
        Get
            Return Me.q05AC50482FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50482FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5048-3")>
    Public Property Q05AC50483() As Decimal
        Get
            Return Me.q05AC50483Field
        End Get
        Set(value As Decimal)
            Me.q05AC50483Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50483Specified() As Boolean
        Get
            Return Me.q05AC50483FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50483FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5048-4")>
    Public Property Q05AC50484() As Decimal
        Get
            Return Me.q05AC50484Field
        End Get
        Set(value As Decimal)
            Me.q05AC50484Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50484Specified() As Boolean
        Get
            Return Me.q05AC50484FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50484FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes the Q05A-C5048 run, with the same Decimal parsing and include rules as its
    ''' predecessors.
    ''' </summary>
    <XmlElement("Q05A-C5048-5")>
    Public Property Q05AC50485() As Decimal
        Get
            Return Me.q05AC50485Field
        End Get
        Set(value As Decimal)
            Me.q05AC50485Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50485Specified() As Boolean
        Get
            Return Me.q05AC50485FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50485FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05A-C5049 run, first Short sub-item. This run follows the same layout as the earlier ones.
    ''' </summary>
    <XmlElement("Q05A-C5049-1-1")>
    Public Property Q05AC504911() As Short
        Get
            Return Me.q05AC504911Field
        End Get
        Set(value As Short)
            Me.q05AC504911Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504911Specified() As Boolean
        Get
            Return Me.q05AC504911FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504911FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5049-1-2")>
    Public Property Q05AC504912() As Short
        Get
            Return Me.q05AC504912Field
        End Get
        Set(value As Short)
            Me.q05AC504912Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504912Specified() As Boolean
        Get
            Return Me.q05AC504912FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504912FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5049-1-3")>
    Public Property Q05AC504913() As Short
        Get
            Return Me.q05AC504913Field
        End Get
        Set(value As Short)
            Me.q05AC504913Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC504913Specified() As Boolean
        Get
            Return Me.q05AC504913FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC504913FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal item 2 of Q05A-C5049. Its value and flag behave exactly like those of the other
    ''' Decimal items.
    ''' </summary>
    <XmlElement("Q05A-C5049-2")>
    Public Property Q05AC50492() As Decimal
        Get
            Return Me.q05AC50492Field
        End Get
        Set(value As Decimal)
            Me.q05AC50492Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50492Specified() As Boolean
        Get
            Return Me.q05AC50492FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50492FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05A-C5049-3")>
    Public Property Q05AC50493() As Decimal
        Get
            Return Me.q05AC50493Field
        End Get
        Set(value As Decimal)
            Me.q05AC50493Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50493Specified() As Boolean
        Get
            Return Me.q05AC50493FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05AC50493FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Decimal item mapped in this part of the class, bound to Q05A-C5049-4. It is written
    ''' only when Q05AC50494Specified is True.
    ''' </summary>
    <XmlElement("Q05A-C5049-4")>
    Public Property Q05AC50494() As Decimal
        Get
            Return Me.q05AC50494Field
        End Get
        Set(value As Decimal)
            Me.q05AC50494Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q05AC50494Specified() As Boolean
        Get
            Return Me.q05AC50494FieldSpecified
        End Get
        Set(value As Boolean)
            ' The serializer's read path ends here for this member, setting True only when
            ' Q05A-C5049-4 was present in the input.
            Me.q05AC50494FieldSpecified = value
        End Set
    End Property

End Class
