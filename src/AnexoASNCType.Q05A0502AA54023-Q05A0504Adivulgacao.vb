' Maps elements whose names begin Q05A-0502A, Q05A-0503A, Q05A-0504A, Q05A-05041A and Q05A-05042A
' onto AnexoASNCType properties that XmlSerializer reads and writes. Most entries are Decimal
' values, each paired with an XmlIgnore'd Boolean whose name adds a Specified suffix. The
' serializer writes a value element only while its flag is True, and it sets the flag when it
' reads that element. The indicador Booleans use the same pairing. The divulgacao strings have no
' flag and are left out only when Nothing. Accessors only move values to and from fields, so a
' caller building a document sets each value and its flag, in either order, before serializing.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType


    ''' <summary>
    ''' XmlSerializer pairs this flag with a public member named Q05A0502AA54023 because the names
    ''' differ only by the Specified suffix. The element for that member is written only while the
    ''' flag is True, and reading a document that contains the element sets the flag to True.
    ''' XmlIgnore keeps the flag from appearing as an element of its own.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54023Specified() As Boolean
        Get
            ' Returns the stored flag and nothing more. No code in this class raises it when the
            ' matching value is assigned, so assigning a value leaves the flag as it was.
            Return Me.q05A0502AA54023FieldSpecified
        End Get
        Set(value As Boolean)
            ' The setter must stay public. XmlSerializer can only mark the element as present
            ' during reading through a settable Specified member.
            Me.q05A0502AA54023FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The attribute gives the exact element name, which contains hyphens and so cannot be a VB
    ''' identifier. The property name is that text with the hyphens removed, so "Q05A-0502A-A5403-2"
    ''' becomes Q05A0502AA54032. Renaming the property leaves the XML unchanged, but editing the
    ''' string changes which element is read and written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5403-2")>
    Public Property Q05A0502AA54032() As Decimal
        Get
            ' Returns the stored Decimal exactly. Decimal keeps its scale, so a value read from
            ' the text 10.50 is written back as 10.50 rather than 10.5.
            Return Me.q05A0502AA54032Field
        End Get
        Set(value As Decimal)
            ' Stores any Decimal, including negatives and fractions, with no range, sign or
            ' rounding check. Any such check has to happen in the caller before assignment.
            Me.q05A0502AA54032Field = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: with Q05A0502AA54032 = 1500.25 and this flag left False, the output has no
    ''' Q05A-0502A-A5403-2 element. With the flag True it contains
    ''' &lt;Q05A-0502A-A5403-2&gt;1500.25&lt;/Q05A-0502A-A5403-2&gt;, because XmlSerializer formats
    ''' Decimal invariantly with a dot separator.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54032Specified() As Boolean
        Get
            Return Me.q05A0502AA54032FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this to False after a read drops the element on the next write, even though
            ' Q05A0502AA54032 still holds the value that was read.
            Me.q05A0502AA54032FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' On reading, the serializer parses the text of Q05A-0502A-A5403-3 as xs:decimal into this
    ''' property and sets Q05A0502AA54033Specified to True. Text that is not a valid decimal, such
    ''' as 1.500,25, makes Deserialize fail with an InvalidOperationException instead of storing a
    ''' partial value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5403-3")>
    Public Property Q05A0502AA54033() As Decimal
        Get
            Return Me.q05A0502AA54033Field
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54033Field = value
        End Set
    End Property

    ''' <summary>
    ''' This flag separates an explicit zero from an absent element. After reading, a value of 0
    ''' with the flag True means the input held Q05A-0502A-A5403-3 with 0, while 0 with the flag
    ''' False means the element was missing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54033Specified() As Boolean
        Get
            Return Me.q05A0502AA54033FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54033FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5404 has a -2 and a -3 entry, like A5403. Each is a separate Decimal with its own flag, so
    ''' a document may carry either one, both or neither.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5404-2")>
    Public Property Q05A0502AA54042() As Decimal
        Get
            Return Me.q05A0502AA54042Field
        End Get
        Set(value As Decimal)
            ' Deserialize calls this setter for each matching element it reads. The setter only
            ' stores the value, so reading it changes no other property.
            Me.q05A0502AA54042Field = value
        End Set
    End Property

    ''' <summary>
    ''' Renaming either Q05A0502AA54042 or this flag without the other breaks the name pairing. The
    ''' serializer would then treat this Boolean as an ordinary ignored member and write the value
    ''' element unconditionally.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54042Specified() As Boolean
        Get
            Return Me.q05A0502AA54042FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54042FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5404-3")>
    Public Property Q05A0502AA54043() As Decimal
        Get
            Return Me.q05A0502AA54043Field
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54043Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54043Specified() As Boolean
        Get
            Return Me.q05A0502AA54043FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54043FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Only the -2 element is mapped for A5405, unlike its neighbours A5404 and A5406, which also
    ''' have a -3 entry.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5405-2")>
    Public Property Q05A0502AA54052() As Decimal
        Get
            Return Me.q05A0502AA54052Field
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54052Field = value
        End Set
    End Property

    ''' <summary>
    ''' If XmlIgnore were removed here, XmlSerializer would emit this flag as an XML element of its
    ''' own, because a public Boolean property is otherwise serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54052Specified() As Boolean
        Get
            Return Me.q05A0502AA54052FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54052FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5406-2")>
    Public Property Q05A0502AA54062() As Decimal
        Get
            Return Me.q05A0502AA54062Field
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54062Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54062Specified() As Boolean
        Get
            Return Me.q05A0502AA54062FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54062FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5406-3")>
    Public Property Q05A0502AA54063() As Decimal
        Get
            Return Me.q05A0502AA54063Field
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54063Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54063Specified() As Boolean
        Get
            Return Me.q05A0502AA54063FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54063FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5407 has a plain -1 entry followed by three entries whose element names end in -soma. That
    ''' suffix belongs to the element name string and appears unchanged in the property names.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5407-1")>
    Public Property Q05A0502AA54071() As Decimal
        Get
            Return Me.q05A0502AA54071Field
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54071Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54071Specified() As Boolean
        Get
            Return Me.q05A0502AA54071FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54071FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The getter returns only what was stored. It does not combine Q05A0502AA54071 or any other
    ''' property, so any relation this value has to the others is up to the code that assigns it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5407-2-soma")>
    Public Property Q05A0502AA54072soma() As Decimal
        Get
            Return Me.q05A0502AA54072somaField
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54072somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Both the value and this flag are read only when Serialize runs. Setting the flag first and
    ''' assigning Q05A0502AA54072soma later still writes the later value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54072somaSpecified() As Boolean
        Get
            Return Me.q05A0502AA54072somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54072somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5407-3-soma")>
    Public Property Q05A0502AA54073soma() As Decimal
        Get
            Return Me.q05A0502AA54073somaField
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54073somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54073somaSpecified() As Boolean
        Get
            Return Me.q05A0502AA54073somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54073somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The -4-soma entry for A5407 is independent of the -2-soma and -3-soma entries. Any of the
    ''' three can be flagged present while the others are left out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5407-4-soma")>
    Public Property Q05A0502AA54074soma() As Decimal
        Get
            Return Me.q05A0502AA54074somaField
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54074somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54074somaSpecified() As Boolean
        Get
            Return Me.q05A0502AA54074somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54074somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' From A5408 the -2 and -3 pattern resumes. Each pair member is flagged on its own, so output
    ''' can contain the -3 element without the -2 one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5408-2")>
    Public Property Q05A0502AA54082() As Decimal
        Get
            Return Me.q05A0502AA54082Field
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54082Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54082Specified() As Boolean
        Get
            Return Me.q05A0502AA54082FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54082FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal holds up to 28 or 29 significant digits exactly. A value such as 0.1 therefore
    ''' round-trips through this element without the binary drift a Double would add.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5408-3")>
    Public Property Q05A0502AA54083() As Decimal
        Get
            Return Me.q05A0502AA54083Field
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54083Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54083Specified() As Boolean
        Get
            Return Me.q05A0502AA54083FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54083FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5409-2")>
    Public Property Q05A0502AA54092() As Decimal
        Get
            Return Me.q05A0502AA54092Field
        End Get
        Set(value As Decimal)
            ' No notification or recalculation follows the assignment. Anything displaying or
            ' totalling these values must read the property again after changes.
            Me.q05A0502AA54092Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54092Specified() As Boolean
        Get
            Return Me.q05A0502AA54092FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54092FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5409-3")>
    Public Property Q05A0502AA54093() As Decimal
        Get
            Return Me.q05A0502AA54093Field
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54093Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54093Specified() As Boolean
        Get
            Return Me.q05A0502AA54093FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54093FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5410 again has paired -2 and -3 elements with independent Specified flags, mapped exactly
    ''' like A5409 above.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5410-2")>
    Public Property Q05A0502AA54102() As Decimal
        Get
            Return Me.q05A0502AA54102Field
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54102Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54102Specified() As Boolean
        Get
            Return Me.q05A0502AA54102FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54102FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5410-3")>
    Public Property Q05A0502AA54103() As Decimal
        Get
            Return Me.q05A0502AA54103Field
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54103Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54103Specified() As Boolean
        Get
            Return Me.q05A0502AA54103FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54103FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5411 and A5417 map only a -2 element, so no -3 counterpart exists for either code in this
    ''' class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5411-2")>
    Public Property Q05A0502AA54112() As Decimal
        Get
            Return Me.q05A0502AA54112Field
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54112Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54112Specified() As Boolean
        Get
            Return Me.q05A0502AA54112FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54112FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5412-2")>
    Public Property Q05A0502AA54122() As Decimal
        Get
            Return Me.q05A0502AA54122Field
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54122Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54122Specified() As Boolean
        Get
            Return Me.q05A0502AA54122FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54122FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5412-3")>
    Public Property Q05A0502AA54123() As Decimal
        Get
            Return Me.q05A0502AA54123Field
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54123Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54123Specified() As Boolean
        Get
            Return Me.q05A0502AA54123FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54123FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5413 repeats the A5407 layout: a plain -1 entry followed by -2-soma, -3-soma and -4-soma
    ''' entries, each a stored Decimal with its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5413-1")>
    Public Property Q05A0502AA54131() As Decimal
        Get
            Return Me.q05A0502AA54131Field
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54131Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54131Specified() As Boolean
        Get
            Return Me.q05A0502AA54131FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54131FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other -soma properties, this stores the assigned value unchanged. Reading it never
    ''' yields a figure computed from other properties.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5413-2-soma")>
    Public Property Q05A0502AA54132soma() As Decimal
        Get
            Return Me.q05A0502AA54132somaField
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54132somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54132somaSpecified() As Boolean
        Get
            Return Me.q05A0502AA54132somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54132somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5413-3-soma")>
    Public Property Q05A0502AA54133soma() As Decimal
        Get
            Return Me.q05A0502AA54133somaField
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54133somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Clearing this flag is how a caller removes Q05A-0502A-A5413-3-soma from output. The value
    ''' itself need not be reset, because the serializer ignores it while the flag is False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54133somaSpecified() As Boolean
        Get
            Return Me.q05A0502AA54133somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54133somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5413-4-soma")>
    Public Property Q05A0502AA54134soma() As Decimal
        Get
            Return Me.q05A0502AA54134somaField
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54134somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54134somaSpecified() As Boolean
        Get
            Return Me.q05A0502AA54134somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54134somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5414 to A5416 and A5418 return to the paired -2 and -3 layout. Each element gets its own
    ''' Decimal and flag, so they are read and written independently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5414-2")>
    Public Property Q05A0502AA54142() As Decimal
        Get
            Return Me.q05A0502AA54142Field
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54142Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54142Specified() As Boolean
        Get
            Return Me.q05A0502AA54142FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54142FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5414-3")>
    Public Property Q05A0502AA54143() As Decimal
        Get
            Return Me.q05A0502AA54143Field
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54143Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54143Specified() As Boolean
        Get
            Return Me.q05A0502AA54143FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54143FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element names are matched exactly and case-sensitively when reading. An input element
    ''' spelled differently from "Q05A-0502A-A5415-2" leaves this property and its flag untouched.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5415-2")>
    Public Property Q05A0502AA54152() As Decimal
        Get
            Return Me.q05A0502AA54152Field
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54152Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54152Specified() As Boolean
        Get
            Return Me.q05A0502AA54152FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54152FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5415-3")>
    Public Property Q05A0502AA54153() As Decimal
        Get
            Return Me.q05A0502AA54153Field
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54153Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54153Specified() As Boolean
        Get
            Return Me.q05A0502AA54153FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54153FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5416-2")>
    Public Property Q05A0502AA54162() As Decimal
        Get
            Return Me.q05A0502AA54162Field
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54162Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54162Specified() As Boolean
        Get
            Return Me.q05A0502AA54162FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54162FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5416-3")>
    Public Property Q05A0502AA54163() As Decimal
        Get
            Return Me.q05A0502AA54163Field
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54163Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54163Specified() As Boolean
        Get
            Return Me.q05A0502AA54163FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54163FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A single -2 entry for A5417, with its own flag like the other Decimal members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5417-2")>
    Public Property Q05A0502AA54172() As Decimal
        Get
            Return Me.q05A0502AA54172Field
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54172Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54172Specified() As Boolean
        Get
            Return Me.q05A0502AA54172FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54172FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5418-2")>
    Public Property Q05A0502AA54182() As Decimal
        Get
            Return Me.q05A0502AA54182Field
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54182Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54182Specified() As Boolean
        Get
            Return Me.q05A0502AA54182FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54182FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last numeric entry of the Q05A-0502A block. Q05A-0502A-divulgacao follows in declaration
    ''' order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-A5418-3")>
    Public Property Q05A0502AA54183() As Decimal
        Get
            Return Me.q05A0502AA54183Field
        End Get
        Set(value As Decimal)
            Me.q05A0502AA54183Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0502AA54183Specified() As Boolean
        Get
            Return Me.q05A0502AA54183FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0502AA54183FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This String has no Specified partner. XmlSerializer omits the element when the value is
    ''' Nothing and writes it for any other string, even one with no characters, so Nothing is the
    ''' only way to keep it out. Reading a document without the element leaves the property as it
    ''' was.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0502A-divulgacao")>
    Public Property Q05A0502Adivulgacao() As String
        Get
            ' The text goes into the element as stored. XmlSerializer escapes characters such as <
            ' and & on output, so callers assign plain text, not pre-escaped markup.
            Return Me.q05A0502AdivulgacaoField
        End Get
        Set(value As String)
            Me.q05A0502AdivulgacaoField = value
        End Set
    End Property

    ''' <summary>
    ''' False is a real value here, so the Specified flag decides whether
    ''' &lt;Q05A-0503A-indicador&gt;false&lt;/Q05A-0503A-indicador&gt; is written or the element is
    ''' omitted. XmlSerializer writes true or false, and on reading it also accepts 1 and 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0503A-indicador")>
    Public Property Q05A0503Aindicador() As Boolean
        Get
            Return Me.q05A0503AindicadorField
        End Get
        Set(value As Boolean)
            Me.q05A0503AindicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' After a read, Q05A0503Aindicador alone cannot separate a missing element from an explicit
    ''' false, since both leave it False. This flag is what distinguishes them.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0503AindicadorSpecified() As Boolean
        Get
            Return Me.q05A0503AindicadorFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0503AindicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' In the Q05A-0503A block only this text and the indicator above are mapped, with no numeric
    ''' entries, unlike the 0502A and 0504A blocks.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0503A-divulgacao")>
    Public Property Q05A0503Adivulgacao() As String
        Get
            Return Me.q05A0503AdivulgacaoField
        End Get
        Set(value As String)
            Me.q05A0503AdivulgacaoField = value
        End Set
    End Property

    ''' <summary>
    ''' In declaration order this indicator comes first, then the Q05A-05041A and Q05A-05042A
    ''' numeric elements, then Q05A-0504A-divulgacao. Nothing here links the indicator's value to
    ''' whether those numeric elements are flagged present; every flag is set on its own.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0504A-indicador")>
    Public Property Q05A0504Aindicador() As Boolean
        Get
            Return Me.q05A0504AindicadorField
        End Get
        Set(value As Boolean)
            Me.q05A0504AindicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' An indicator set to True but left unflagged is not written. A caller setting
    ''' Q05A0504Aindicador must also set this flag for the element to appear.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0504AindicadorSpecified() As Boolean
        Get
            Return Me.q05A0504AindicadorFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0504AindicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' In the Q05A-05041A group, codes A5419, A5420, A5421 and A5423 each have -1, -2 and -3
    ''' entries plus a -4-soma entry. A5422 has four entries, all of whose names end in -soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05041A-A5419-1")>
    Public Property Q05A05041AA54191() As Decimal
        Get
            Return Me.q05A05041AA54191Field
        End Get
        Set(value As Decimal)
            Me.q05A05041AA54191Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05041AA54191Specified() As Boolean
        Get
            Return Me.q05A05041AA54191FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05041AA54191FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05041A-A5419-2")>
    Public Property Q05A05041AA54192() As Decimal
        Get
            Return Me.q05A05041AA54192Field
        End Get
        Set(value As Decimal)
            Me.q05A05041AA54192Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05041AA54192Specified() As Boolean
        Get
            Return Me.q05A05041AA54192FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05041AA54192FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05041A-A5419-3")>
    Public Property Q05A05041AA54193() As Decimal
        Get
            Return Me.q05A05041AA54193Field
        End Get
        Set(value As Decimal)
            Me.q05A05041AA54193Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05041AA54193Specified() As Boolean
        Get
            Return Me.q05A05041AA54193FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05041AA54193FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A stored value only, like every -soma property. The getter reads no other member, so -1, -2
    ''' and -3 can change without this value changing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05041A-A5419-4-soma")>
    Public Property Q05A05041AA54194soma() As Decimal
        Get
            Return Me.q05A05041AA54194somaField
        End Get
        Set(value As Decimal)
            Me.q05A05041AA54194somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05041AA54194somaSpecified() As Boolean
        Get
            Return Me.q05A05041AA54194somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05041AA54194somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A5420 entries mirror A5419: three plain Decimals and one -4-soma Decimal, each with an
    ''' independent Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05041A-A5420-1")>
    Public Property Q05A05041AA54201() As Decimal
        Get
            Return Me.q05A05041AA54201Field
        End Get
        Set(value As Decimal)
            Me.q05A05041AA54201Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05041AA54201Specified() As Boolean
        Get
            Return Me.q05A05041AA54201FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05041AA54201FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05041A-A5420-2")>
    Public Property Q05A05041AA54202() As Decimal
        Get
            Return Me.q05A05041AA54202Field
        End Get
        Set(value As Decimal)
            Me.q05A05041AA54202Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05041AA54202Specified() As Boolean
        Get
            Return Me.q05A05041AA54202FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05041AA54202FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05041A-A5420-3")>
    Public Property Q05A05041AA54203() As Decimal
        Get
            Return Me.q05A05041AA54203Field
        End Get
        Set(value As Decimal)
            Me.q05A05041AA54203Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05041AA54203Specified() As Boolean
        Get
            Return Me.q05A05041AA54203FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05041AA54203FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The pattern of a -4-soma entry closing each numeric code repeats here for A5420. It is still
    ''' a plain stored Decimal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05041A-A5420-4-soma")>
    Public Property Q05A05041AA54204soma() As Decimal
        Get
            Return Me.q05A05041AA54204somaField
        End Get
        Set(value As Decimal)
            Me.q05A05041AA54204somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05041AA54204somaSpecified() As Boolean
        Get
            Return Me.q05A05041AA54204somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05041AA54204somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05041A-A5421-1")>
    Public Property Q05A05041AA54211() As Decimal
        Get
            Return Me.q05A05041AA54211Field
        End Get
        Set(value As Decimal)
            ' As with the other setters, a later assignment simply replaces the earlier value. No
            ' history or previous value is kept.
            Me.q05A05041AA54211Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05041AA54211Specified() As Boolean
        Get
            Return Me.q05A05041AA54211FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05041AA54211FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05041A-A5421-2")>
    Public Property Q05A05041AA54212() As Decimal
        Get
            Return Me.q05A05041AA54212Field
        End Get
        Set(value As Decimal)
            Me.q05A05041AA54212Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05041AA54212Specified() As Boolean
        Get
            Return Me.q05A05041AA54212FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05041AA54212FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05041A-A5421-3")>
    Public Property Q05A05041AA54213() As Decimal
        Get
            Return Me.q05A05041AA54213Field
        End Get
        Set(value As Decimal)
            Me.q05A05041AA54213Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05041AA54213Specified() As Boolean
        Get
            Return Me.q05A05041AA54213FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05041AA54213FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05041A-A5421-4-soma")>
    Public Property Q05A05041AA54214soma() As Decimal
        Get
            Return Me.q05A05041AA54214somaField
        End Get
        Set(value As Decimal)
            Me.q05A05041AA54214somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05041AA54214somaSpecified() As Boolean
        Get
            Return Me.q05A05041AA54214somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05041AA54214somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' All four A5422 element names carry -soma, yet each is still an independent stored Decimal
    ''' with its own flag and no computation behind it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05041A-A5422-1-soma")>
    Public Property Q05A05041AA54221soma() As Decimal
        Get
            Return Me.q05A05041AA54221somaField
        End Get
        Set(value As Decimal)
            Me.q05A05041AA54221somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05041AA54221somaSpecified() As Boolean
        Get
            Return Me.q05A05041AA54221somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05041AA54221somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05041A-A5422-2-soma")>
    Public Property Q05A05041AA54222soma() As Decimal
        Get
            Return Me.q05A05041AA54222somaField
        End Get
        Set(value As Decimal)
            Me.q05A05041AA54222somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05041AA54222somaSpecified() As Boolean
        Get
            Return Me.q05A05041AA54222somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05041AA54222somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05041A-A5422-3-soma")>
    Public Property Q05A05041AA54223soma() As Decimal
        Get
            Return Me.q05A05041AA54223somaField
        End Get
        Set(value As Decimal)
            Me.q05A05041AA54223somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05041AA54223somaSpecified() As Boolean
        Get
            Return Me.q05A05041AA54223somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05041AA54223somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05041A-A5422-4-soma")>
    Public Property Q05A05041AA54224soma() As Decimal
        Get
            Return Me.q05A05041AA54224somaField
        End Get
        Set(value As Decimal)
            Me.q05A05041AA54224somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05041AA54224somaSpecified() As Boolean
        Get
            Return Me.q05A05041AA54224somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05041AA54224somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5423 closes the Q05A-05041A group with the same -1, -2, -3 and -4-soma layout as A5419 to
    ''' A5421.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05041A-A5423-1")>
    Public Property Q05A05041AA54231() As Decimal
        Get
            Return Me.q05A05041AA54231Field
        End Get
        Set(value As Decimal)
            Me.q05A05041AA54231Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05041AA54231Specified() As Boolean
        Get
            Return Me.q05A05041AA54231FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05041AA54231FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05041A-A5423-2")>
    Public Property Q05A05041AA54232() As Decimal
        Get
            Return Me.q05A05041AA54232Field
        End Get
        Set(value As Decimal)
            Me.q05A05041AA54232Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05041AA54232Specified() As Boolean
        Get
            Return Me.q05A05041AA54232FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05041AA54232FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05041A-A5423-3")>
    Public Property Q05A05041AA54233() As Decimal
        Get
            Return Me.q05A05041AA54233Field
        End Get
        Set(value As Decimal)
            Me.q05A05041AA54233Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05041AA54233Specified() As Boolean
        Get
            Return Me.q05A05041AA54233FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05041AA54233FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05041A-A5423-4-soma")>
    Public Property Q05A05041AA54234soma() As Decimal
        Get
            Return Me.q05A05041AA54234somaField
        End Get
        Set(value As Decimal)
            Me.q05A05041AA54234somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05041AA54234somaSpecified() As Boolean
        Get
            Return Me.q05A05041AA54234somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05041AA54234somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The Q05A-05042A element names end at the code, with no numeric index, so "Q05A-05042A-A5424"
    ''' maps to Q05A05042AA5424.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05042A-A5424")>
    Public Property Q05A05042AA5424() As Decimal
        Get
            Return Me.q05A05042AA5424Field
        End Get
        Set(value As Decimal)
            Me.q05A05042AA5424Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05042AA5424Specified() As Boolean
        Get
            Return Me.q05A05042AA5424FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05042AA5424FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05042A-A5425")>
    Public Property Q05A05042AA5425() As Decimal
        Get
            Return Me.q05A05042AA5425Field
        End Get
        Set(value As Decimal)
            Me.q05A05042AA5425Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05042AA5425Specified() As Boolean
        Get
            Return Me.q05A05042AA5425FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05042AA5425FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A6099 to A6102 are declared between A5425 and A5426, so declaration order here does not
    ''' follow numeric order. These attributes set no Order value, so the output sequence depends on
    ''' member order as the serializer sees it, not on an explicit position. Keep that in mind
    ''' before moving members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05042A-A6099")>
    Public Property Q05A05042AA6099() As Decimal
        Get
            Return Me.q05A05042AA6099Field
        End Get
        Set(value As Decimal)
            Me.q05A05042AA6099Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05042AA6099Specified() As Boolean
        Get
            Return Me.q05A05042AA6099FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05042AA6099FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05042A-A6100")>
    Public Property Q05A05042AA6100() As Decimal
        Get
            Return Me.q05A05042AA6100Field
        End Get
        Set(value As Decimal)
            Me.q05A05042AA6100Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05042AA6100Specified() As Boolean
        Get
            Return Me.q05A05042AA6100FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05042AA6100FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05042A-A6101")>
    Public Property Q05A05042AA6101() As Decimal
        Get
            Return Me.q05A05042AA6101Field
        End Get
        Set(value As Decimal)
            Me.q05A05042AA6101Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05042AA6101Specified() As Boolean
        Get
            Return Me.q05A05042AA6101FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05042AA6101FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05042A-A6102")>
    Public Property Q05A05042AA6102() As Decimal
        Get
            Return Me.q05A05042AA6102Field
        End Get
        Set(value As Decimal)
            Me.q05A05042AA6102Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05042AA6102Specified() As Boolean
        Get
            Return Me.q05A05042AA6102FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05042AA6102FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5426 is the last numeric entry of the Q05A-05042A group and follows the A6099 to A6102
    ''' entries in declaration order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05042A-A5426")>
    Public Property Q05A05042AA5426() As Decimal
        Get
            Return Me.q05A05042AA5426Field
        End Get
        Set(value As Decimal)
            Me.q05A05042AA5426Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05042AA5426Specified() As Boolean
        Get
            Return Me.q05A05042AA5426FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05042AA5426FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Ends the Q05A-0504A block with its free-text element. As with the other divulgacao strings
    ''' there is no Specified flag, so Nothing is what keeps the element out of the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0504A-divulgacao")>
    Public Property Q05A0504Adivulgacao() As String
        Get
            Return Me.q05A0504AdivulgacaoField
        End Get
        Set(value As String)
            Me.q05A0504AdivulgacaoField = value
        End Set
    End Property


End Class
