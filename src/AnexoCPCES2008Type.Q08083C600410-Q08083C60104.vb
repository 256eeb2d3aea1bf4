' Maps a run of numeric XML elements, from Q08-083-C6004-10 through Q08-083-C6010-4, onto Decimal
' properties of AnexoCPCES2008Type so that XmlSerializer can read and write them. Each value
' property reads and writes one backing field, and all but the last have a Boolean companion
' ending in Specified that reads and writes its own flag field. When writing, the serializer
' checks each companion and leaves its element out if the flag is False. When reading, it stores
' the parsed amount and sets the companion to True for each element it finds. Code that builds an
' instance by hand must therefore set both the amount and its flag.
Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type

    ''' <summary>
    ''' The attribute gives the real element name because hyphens cannot appear in a Visual Basic
    ''' identifier. The property name is the same text with the hyphens removed, so Q08-083-C6004-10
    ''' becomes Q08083C600410. Reading matches on this attribute string exactly, including case. If
    ''' either spelling changes, existing documents still load without error, but the element is
    ''' skipped as unknown and the amount is not filled in.
    ''' </summary>
    <XmlElement("Q08-083-C6004-10")>
    Public Property Q08083C600410() As Decimal
        Get
            ' Returns the stored amount whether or not the Specified flag is True. After loading a
            ' document that lacks the element, this can return 0 even though no figure was given.
            ' Check Q08083C600410Specified before treating a 0 as a real value.
            Return Me.q08083C600410Field
        End Get
        Set(value As Decimal)
            ' Only the amount is stored; the companion flag is not touched. For example, assigning
            ' 150.25 while Q08083C600410Specified is False writes no Q08-083-C6004-10 element at
            ' all. The amount appears in the output only once the caller also sets that flag to
            ' True.
            Me.q08083C600410Field = value
        End Set
    End Property
    ''' <summary>
    ''' XmlIgnore keeps the flag from being written as an element of its own. XmlSerializer still
    ''' pairs it with Q08083C600410 because its name is that property's name plus the Specified
    ''' suffix. If either property is renamed so the names no longer match, the serializer stops
    ''' using this flag to decide whether to write the element.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q08083C600410Specified() As Boolean
        Get
            Return Me.q08083C600410FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting the flag to False removes the element from output but does not clear the
            ' amount, which keeps its old value. If the flag is later set back to True, that old
            ' amount is written again unless a new one has been assigned in between.
            Me.q08083C600410FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Two-digit item numbers stay unambiguous because the group part after C always has four
    ''' digits. C6004-11 becomes C600411, while C6005-1 becomes C60051. The group is always the four
    ''' digits after C, and whatever follows them is the item number.
    ''' </summary>
    <XmlElement("Q08-083-C6004-11")>
    Public Property Q08083C600411() As Decimal
        Get
            Return Me.q08083C600411Field
        End Get
        Set(value As Decimal)
            Me.q08083C600411Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C600411Specified() As Boolean
        Get
            Return Me.q08083C600411FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C600411FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An element that is present but has no text, such as an empty Q08-083-C6004-12, does not load
    ''' as zero. The empty text fails to parse as a decimal, and XmlSerializer.Deserialize reports
    ''' the failure as an InvalidOperationException for the whole document. To record that there is
    ''' no figure, leave the element out, which here means keeping Q08083C600412Specified False.
    ''' </summary>
    <XmlElement("Q08-083-C6004-12")>
    Public Property Q08083C600412() As Decimal
        Get
            Return Me.q08083C600412Field
        End Get
        Set(value As Decimal)
            Me.q08083C600412Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C600412Specified() As Boolean
        Get
            ' After deserialization this flag is True for each element that was present in the
            ' input. For an element that was absent, the serializer does not set the flag, so it
            ' keeps whatever value the new object already held.
            Return Me.q08083C600412FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C600412FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Amounts are written through XmlConvert as invariant-culture decimal text, with a point as
    ''' the separator and no digit grouping. The scale is kept, so 1234.50 is written as 1234.50
    ''' rather than 1234.5. Reading accepts only the same form: text such as 1.234,50 or 1,234.50
    ''' fails to parse and stops the whole load.
    ''' </summary>
    <XmlElement("Q08-083-C6004-13")>
    Public Property Q08083C600413() As Decimal
        Get
            Return Me.q08083C600413Field
        End Get
        Set(value As Decimal)
            Me.q08083C600413Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C600413Specified() As Boolean
        Get
            Return Me.q08083C600413FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C600413FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The C6005 group starts here and covers items 1 to 13 in the same two-property pattern. Each
    ''' item's amount and flag are independent of every other item's. Flagging one item says nothing
    ''' about its neighbours, so a partly filled group writes only the items whose flags are True.
    ''' </summary>
    <XmlElement("Q08-083-C6005-1")>
    Public Property Q08083C60051() As Decimal
        Get
            Return Me.q08083C60051Field
        End Get
        Set(value As Decimal)
            ' No range or sign check is made here. Negative, zero and fractional amounts are all
            ' stored exactly as given, and nothing in this setter validates the amount.
            Me.q08083C60051Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60051Specified() As Boolean
        Get
            Return Me.q08083C60051FieldSpecified
        End Get
        Set(value As Boolean)
            ' Code that copies figures from one instance to another must copy both members of each
            ' pair. If only Q08083C60051 is copied, the target keeps its own flag. The copied
            ' amount may then be left out of the target's output, or an unflagged amount may be
            ' written under a flag that was already True.
            Me.q08083C60051FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The value property is a non-nullable Decimal, so each pair of members together acts as an
    ''' optional number. Flag False means the element is absent. Flag True with amount 0 means an
    ''' explicit zero, written as 0. The two cases differ only in the flag, never in the amount.
    ''' </summary>
    <XmlElement("Q08-083-C6005-2")>
    Public Property Q08083C60052() As Decimal
        Get
            Return Me.q08083C60052Field
        End Get
        Set(value As Decimal)
            Me.q08083C60052Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60052Specified() As Boolean
        Get
            Return Me.q08083C60052FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60052FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal holds about 28 significant digits, with a largest magnitude near 7.9E28. Element
    ''' text beyond that range is not clipped. Parsing fails and surfaces as the same
    ''' InvalidOperationException that Deserialize raises for any other unreadable number.
    ''' </summary>
    <XmlElement("Q08-083-C6005-3")>
    Public Property Q08083C60053() As Decimal
        Get
            Return Me.q08083C60053Field
        End Get
        Set(value As Decimal)
            Me.q08083C60053Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60053Specified() As Boolean
        Get
            Return Me.q08083C60053FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60053FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Parsing uses XmlConvert rules. Spaces before and after the number are trimmed, so " 12.5 "
    ''' loads as 12.5, and a leading plus or minus sign is accepted. Exponent notation such as 1E3
    ''' is rejected, so that text fails the load.
    ''' </summary>
    <XmlElement("Q08-083-C6005-4")>
    Public Property Q08083C60054() As Decimal
        Get
            Return Me.q08083C60054Field
        End Get
        Set(value As Decimal)
            Me.q08083C60054Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60054Specified() As Boolean
        Get
            Return Me.q08083C60054FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60054FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Round-trip example: a document containing Q08-083-C6005-5 with the text 42 loads as
    ''' Q08083C60055 = 42 and Q08083C60055Specified = True. Serializing that object again writes the
    ''' element back with 42. Every other item in the group whose flag stayed False is left out of
    ''' the output.
    ''' </summary>
    <XmlElement("Q08-083-C6005-5")>
    Public Property Q08083C60055() As Decimal
        Get
            Return Me.q08083C60055Field
        End Get
        Set(value As Decimal)
            Me.q08083C60055Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60055Specified() As Boolean
        Get
            Return Me.q08083C60055FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60055FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The getter has no side effects and does not check the flag, so code that totals this group
    ''' gets 0 for each absent item. In a sum that ignores absent items this makes no difference. In
    ''' an average or a count, each Specified flag must be tested first.
    ''' </summary>
    <XmlElement("Q08-083-C6005-6")>
    Public Property Q08083C60056() As Decimal
        Get
            Return Me.q08083C60056Field
        End Get
        Set(value As Decimal)
            Me.q08083C60056Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60056Specified() As Boolean
        Get
            Return Me.q08083C60056FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60056FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' To remove an item from output, clear its flag; changing the amount is not enough. Assigning
    ''' 0 to Q08083C60057 while its flag is True still writes the element with the text 0.
    ''' </summary>
    <XmlElement("Q08-083-C6005-7")>
    Public Property Q08083C60057() As Decimal
        Get
            Return Me.q08083C60057Field
        End Get
        Set(value As Decimal)
            Me.q08083C60057Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60057Specified() As Boolean
        Get
            Return Me.q08083C60057FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60057FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6005-8")>
    Public Property Q08083C60058() As Decimal
        Get
            Return Me.q08083C60058Field
        End Get
        Set(value As Decimal)
            Me.q08083C60058Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60058Specified() As Boolean
        Get
            Return Me.q08083C60058FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60058FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No Namespace or DataType is given on any of these attributes. Each element therefore takes
    ''' the namespace in effect for the class and uses the serializer's default xs:decimal mapping
    ''' for Decimal.
    ''' </summary>
    <XmlElement("Q08-083-C6005-9")>
    Public Property Q08083C60059() As Decimal
        Get
            Return Me.q08083C60059Field
        End Get
        Set(value As Decimal)
            Me.q08083C60059Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60059Specified() As Boolean
        Get
            Return Me.q08083C60059FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60059FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Setting the flag to True does not touch the amount. The element is written with whatever
    ''' amount the field holds at serialization time. The flag and the amount may be set in either
    ''' order, provided both are set before serializing.
    ''' </summary>
    <XmlElement("Q08-083-C6005-10")>
    Public Property Q08083C600510() As Decimal
        Get
            Return Me.q08083C600510Field
        End Get
        Set(value As Decimal)
            Me.q08083C600510Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C600510Specified() As Boolean
        Get
            Return Me.q08083C600510FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C600510FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Negative figures need no special handling. Assigning -12.5 writes -12.5, and the text +12.5
    ''' in an input document loads as 12.5, because the sign is part of the accepted decimal form.
    ''' </summary>
    <XmlElement("Q08-083-C6005-11")>
    Public Property Q08083C600511() As Decimal
        Get
            Return Me.q08083C600511Field
        End Get
        Set(value As Decimal)
            Me.q08083C600511Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C600511Specified() As Boolean
        Get
            Return Me.q08083C600511FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C600511FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6005-12")>
    Public Property Q08083C600512() As Decimal
        Get
            Return Me.q08083C600512Field
        End Get
        Set(value As Decimal)
            Me.q08083C600512Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C600512Specified() As Boolean
        Get
            Return Me.q08083C600512FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C600512FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6005-13")>
    Public Property Q08083C600513() As Decimal
        Get
            Return Me.q08083C600513Field
        End Get
        Set(value As Decimal)
            Me.q08083C600513Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C600513Specified() As Boolean
        Get
            Return Me.q08083C600513FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C600513FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The C6006 group repeats the thirteen-item layout. For example, if items 1 and 3 are filled
    ''' and flagged while the others stay unflagged, the output has exactly two C6006 elements:
    ''' Q08-083-C6006-1 and Q08-083-C6006-3.
    ''' </summary>
    <XmlElement("Q08-083-C6006-1")>
    Public Property Q08083C60061() As Decimal
        Get
            Return Me.q08083C60061Field
        End Get
        Set(value As Decimal)
            Me.q08083C60061Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60061Specified() As Boolean
        Get
            Return Me.q08083C60061FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60061FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6006-2")>
    Public Property Q08083C60062() As Decimal
        Get
            Return Me.q08083C60062Field
        End Get
        Set(value As Decimal)
            Me.q08083C60062Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60062Specified() As Boolean
        Get
            ' Deserialize builds a new object instead of updating an existing one. Flags for
            ' elements missing from the input are not reset by the serializer; they keep the value
            ' the new object started with.
            Return Me.q08083C60062FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60062FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6006-3")>
    Public Property Q08083C60063() As Decimal
        Get
            Return Me.q08083C60063Field
        End Get
        Set(value As Decimal)
            Me.q08083C60063Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60063Specified() As Boolean
        Get
            Return Me.q08083C60063FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60063FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6006-4")>
    Public Property Q08083C60064() As Decimal
        Get
            Return Me.q08083C60064Field
        End Get
        Set(value As Decimal)
            Me.q08083C60064Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60064Specified() As Boolean
        Get
            Return Me.q08083C60064FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60064FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes go straight to the backing field, with no conversion, rounding or change
    ''' notification. The getter returns exactly the amount last assigned or loaded, scale included,
    ''' so 7.10 stays 7.10.
    ''' </summary>
    <XmlElement("Q08-083-C6006-5")>
    Public Property Q08083C60065() As Decimal
        Get
            Return Me.q08083C60065Field
        End Get
        Set(value As Decimal)
            Me.q08083C60065Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60065Specified() As Boolean
        Get
            Return Me.q08083C60065FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60065FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6006-6")>
    Public Property Q08083C60066() As Decimal
        Get
            Return Me.q08083C60066Field
        End Get
        Set(value As Decimal)
            Me.q08083C60066Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60066Specified() As Boolean
        Get
            Return Me.q08083C60066FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60066FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal comparison ignores scale, so 7.1 = 7.10 is True in code. The two amounts still
    ''' serialize differently, as 7.1 and 7.10. An equality test therefore cannot tell whether the
    ''' written XML will change.
    ''' </summary>
    <XmlElement("Q08-083-C6006-7")>
    Public Property Q08083C60067() As Decimal
        Get
            Return Me.q08083C60067Field
        End Get
        Set(value As Decimal)
            Me.q08083C60067Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60067Specified() As Boolean
        Get
            Return Me.q08083C60067FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60067FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6006-8")>
    Public Property Q08083C60068() As Decimal
        Get
            Return Me.q08083C60068Field
        End Get
        Set(value As Decimal)
            Me.q08083C60068Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60068Specified() As Boolean
        Get
            Return Me.q08083C60068FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60068FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6006-9")>
    Public Property Q08083C60069() As Decimal
        Get
            Return Me.q08083C60069Field
        End Get
        Set(value As Decimal)
            Me.q08083C60069Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60069Specified() As Boolean
        Get
            Return Me.q08083C60069FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60069FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6006-10")>
    Public Property Q08083C600610() As Decimal
        Get
            Return Me.q08083C600610Field
        End Get
        Set(value As Decimal)
            Me.q08083C600610Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C600610Specified() As Boolean
        Get
            Return Me.q08083C600610FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C600610FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6006-11")>
    Public Property Q08083C600611() As Decimal
        Get
            Return Me.q08083C600611Field
        End Get
        Set(value As Decimal)
            Me.q08083C600611Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C600611Specified() As Boolean
        Get
            Return Me.q08083C600611FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C600611FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6006-12")>
    Public Property Q08083C600612() As Decimal
        Get
            Return Me.q08083C600612Field
        End Get
        Set(value As Decimal)
            Me.q08083C600612Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C600612Specified() As Boolean
        Get
            Return Me.q08083C600612FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C600612FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6006-13")>
    Public Property Q08083C600613() As Decimal
        Get
            Return Me.q08083C600613Field
        End Get
        Set(value As Decimal)
            Me.q08083C600613Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C600613Specified() As Boolean
        Get
            Return Me.q08083C600613FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C600613FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The C6007 group also covers items 1 to 13. To add a new item in the same style, add a value
    ''' property whose XmlElement text is the exact element name, and a Specified property marked
    ''' XmlIgnore whose name is the value property's name plus Specified. Add the two backing fields
    ''' they use as well.
    ''' </summary>
    <XmlElement("Q08-083-C6007-1")>
    Public Property Q08083C60071() As Decimal
        Get
            Return Me.q08083C60071Field
        End Get
        Set(value As Decimal)
            Me.q08083C60071Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60071Specified() As Boolean
        Get
            Return Me.q08083C60071FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60071FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6007-2")>
    Public Property Q08083C60072() As Decimal
        Get
            Return Me.q08083C60072Field
        End Get
        Set(value As Decimal)
            Me.q08083C60072Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60072Specified() As Boolean
        Get
            Return Me.q08083C60072FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60072FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The attribute string alone decides which element a property holds; the digits in the
    ''' property name play no part in matching. If the two ever disagree, loading still works, but
    ''' the property name no longer tells a reader which element it carries.
    ''' </summary>
    <XmlElement("Q08-083-C6007-3")>
    Public Property Q08083C60073() As Decimal
        Get
            Return Me.q08083C60073Field
        End Get
        Set(value As Decimal)
            Me.q08083C60073Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60073Specified() As Boolean
        Get
            Return Me.q08083C60073FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60073FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6007-4")>
    Public Property Q08083C60074() As Decimal
        Get
            Return Me.q08083C60074Field
        End Get
        Set(value As Decimal)
            Me.q08083C60074Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60074Specified() As Boolean
        Get
            Return Me.q08083C60074FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60074FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6007-5")>
    Public Property Q08083C60075() As Decimal
        Get
            Return Me.q08083C60075Field
        End Get
        Set(value As Decimal)
            Me.q08083C60075Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60075Specified() As Boolean
        Get
            Return Me.q08083C60075FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60075FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6007-6")>
    Public Property Q08083C60076() As Decimal
        Get
            Return Me.q08083C60076Field
        End Get
        Set(value As Decimal)
            Me.q08083C60076Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60076Specified() As Boolean
        Get
            Return Me.q08083C60076FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60076FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6007-7")>
    Public Property Q08083C60077() As Decimal
        Get
            Return Me.q08083C60077Field
        End Get
        Set(value As Decimal)
            Me.q08083C60077Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60077Specified() As Boolean
        Get
            Return Me.q08083C60077FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60077FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Every item in this group is read and written the same way, so one item can be loaded, edited
    ''' and written back without affecting the amount or flag of any other item.
    ''' </summary>
    <XmlElement("Q08-083-C6007-8")>
    Public Property Q08083C60078() As Decimal
        Get
            Return Me.q08083C60078Field
        End Get
        Set(value As Decimal)
            Me.q08083C60078Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60078Specified() As Boolean
        Get
            Return Me.q08083C60078FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60078FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6007-9")>
    Public Property Q08083C60079() As Decimal
        Get
            Return Me.q08083C60079Field
        End Get
        Set(value As Decimal)
            Me.q08083C60079Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60079Specified() As Boolean
        Get
            Return Me.q08083C60079FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60079FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6007-10")>
    Public Property Q08083C600710() As Decimal
        Get
            Return Me.q08083C600710Field
        End Get
        Set(value As Decimal)
            Me.q08083C600710Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C600710Specified() As Boolean
        Get
            Return Me.q08083C600710FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C600710FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6007-11")>
    Public Property Q08083C600711() As Decimal
        Get
            Return Me.q08083C600711Field
        End Get
        Set(value As Decimal)
            Me.q08083C600711Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C600711Specified() As Boolean
        Get
            Return Me.q08083C600711FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C600711FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6007-12")>
    Public Property Q08083C600712() As Decimal
        Get
            Return Me.q08083C600712Field
        End Get
        Set(value As Decimal)
            Me.q08083C600712Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C600712Specified() As Boolean
        Get
            Return Me.q08083C600712FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C600712FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6007-13")>
    Public Property Q08083C600713() As Decimal
        Get
            Return Me.q08083C600713Field
        End Get
        Set(value As Decimal)
            Me.q08083C600713Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C600713Specified() As Boolean
        Get
            Return Me.q08083C600713FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C600713FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The C6008 group covers items 1 to 13, mapped as Q08-083-C6008-n to Q08083C6008n. For item 10
    ''' and above, the name simply grows by one digit: C6008-12 becomes C600812.
    ''' </summary>
    <XmlElement("Q08-083-C6008-1")>
    Public Property Q08083C60081() As Decimal
        Get
            Return Me.q08083C60081Field
        End Get
        Set(value As Decimal)
            Me.q08083C60081Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60081Specified() As Boolean
        Get
            Return Me.q08083C60081FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60081FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6008-2")>
    Public Property Q08083C60082() As Decimal
        Get
            Return Me.q08083C60082Field
        End Get
        Set(value As Decimal)
            Me.q08083C60082Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60082Specified() As Boolean
        Get
            Return Me.q08083C60082FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60082FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6008-3")>
    Public Property Q08083C60083() As Decimal
        Get
            Return Me.q08083C60083Field
        End Get
        Set(value As Decimal)
            Me.q08083C60083Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60083Specified() As Boolean
        Get
            Return Me.q08083C60083FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60083FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6008-4")>
    Public Property Q08083C60084() As Decimal
        Get
            Return Me.q08083C60084Field
        End Get
        Set(value As Decimal)
            Me.q08083C60084Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60084Specified() As Boolean
        Get
            Return Me.q08083C60084FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60084FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6008-5")>
    Public Property Q08083C60085() As Decimal
        Get
            Return Me.q08083C60085Field
        End Get
        Set(value As Decimal)
            Me.q08083C60085Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60085Specified() As Boolean
        Get
            Return Me.q08083C60085FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60085FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6008-6")>
    Public Property Q08083C60086() As Decimal
        Get
            Return Me.q08083C60086Field
        End Get
        Set(value As Decimal)
            Me.q08083C60086Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60086Specified() As Boolean
        Get
            Return Me.q08083C60086FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60086FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' When an instance is filled from a source that reports a missing figure, set the flag to
    ''' False and leave the amount alone. Do not fill in 0, because an explicit zero would then be
    ''' written as 0 in place of an absent element.
    ''' </summary>
    <XmlElement("Q08-083-C6008-7")>
    Public Property Q08083C60087() As Decimal
        Get
            Return Me.q08083C60087Field
        End Get
        Set(value As Decimal)
            Me.q08083C60087Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60087Specified() As Boolean
        Get
            Return Me.q08083C60087FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60087FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6008-8")>
    Public Property Q08083C60088() As Decimal
        Get
            Return Me.q08083C60088Field
        End Get
        Set(value As Decimal)
            Me.q08083C60088Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60088Specified() As Boolean
        Get
            Return Me.q08083C60088FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60088FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6008-9")>
    Public Property Q08083C60089() As Decimal
        Get
            Return Me.q08083C60089Field
        End Get
        Set(value As Decimal)
            Me.q08083C60089Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60089Specified() As Boolean
        Get
            Return Me.q08083C60089FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60089FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6008-10")>
    Public Property Q08083C600810() As Decimal
        Get
            Return Me.q08083C600810Field
        End Get
        Set(value As Decimal)
            Me.q08083C600810Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C600810Specified() As Boolean
        Get
            Return Me.q08083C600810FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C600810FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6008-11")>
    Public Property Q08083C600811() As Decimal
        Get
            Return Me.q08083C600811Field
        End Get
        Set(value As Decimal)
            Me.q08083C600811Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C600811Specified() As Boolean
        Get
            Return Me.q08083C600811FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C600811FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6008-12")>
    Public Property Q08083C600812() As Decimal
        Get
            Return Me.q08083C600812Field
        End Get
        Set(value As Decimal)
            Me.q08083C600812Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C600812Specified() As Boolean
        Get
            Return Me.q08083C600812FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C600812FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6008-13")>
    Public Property Q08083C600813() As Decimal
        Get
            Return Me.q08083C600813Field
        End Get
        Set(value As Decimal)
            Me.q08083C600813Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C600813Specified() As Boolean
        Get
            Return Me.q08083C600813FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C600813FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The C6009 group follows the same layout and rules as C6005 to C6008. An element's amount is
    ''' used only when its flag is True, and an absent or unflagged item reads as the field's stored
    ''' amount.
    ''' </summary>
    <XmlElement("Q08-083-C6009-1")>
    Public Property Q08083C60091() As Decimal
        Get
            Return Me.q08083C60091Field
        End Get
        Set(value As Decimal)
            Me.q08083C60091Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60091Specified() As Boolean
        Get
            Return Me.q08083C60091FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60091FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6009-2")>
    Public Property Q08083C60092() As Decimal
        Get
            Return Me.q08083C60092Field
        End Get
        Set(value As Decimal)
            Me.q08083C60092Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60092Specified() As Boolean
        Get
            Return Me.q08083C60092FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60092FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6009-3")>
    Public Property Q08083C60093() As Decimal
        Get
            Return Me.q08083C60093Field
        End Get
        Set(value As Decimal)
            Me.q08083C60093Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60093Specified() As Boolean
        Get
            Return Me.q08083C60093FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60093FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6009-4")>
    Public Property Q08083C60094() As Decimal
        Get
            Return Me.q08083C60094Field
        End Get
        Set(value As Decimal)
            Me.q08083C60094Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60094Specified() As Boolean
        Get
            Return Me.q08083C60094FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60094FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6009-5")>
    Public Property Q08083C60095() As Decimal
        Get
            Return Me.q08083C60095Field
        End Get
        Set(value As Decimal)
            Me.q08083C60095Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60095Specified() As Boolean
        Get
            Return Me.q08083C60095FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60095FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6009-6")>
    Public Property Q08083C60096() As Decimal
        Get
            Return Me.q08083C60096Field
        End Get
        Set(value As Decimal)
            Me.q08083C60096Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60096Specified() As Boolean
        Get
            Return Me.q08083C60096FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60096FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6009-7")>
    Public Property Q08083C60097() As Decimal
        Get
            Return Me.q08083C60097Field
        End Get
        Set(value As Decimal)
            Me.q08083C60097Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60097Specified() As Boolean
        Get
            Return Me.q08083C60097FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60097FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning an amount here never raises an error, for any Decimal value. Errors arise only
    ''' while loading text, in the parsing step described above for this class.
    ''' </summary>
    <XmlElement("Q08-083-C6009-8")>
    Public Property Q08083C60098() As Decimal
        Get
            Return Me.q08083C60098Field
        End Get
        Set(value As Decimal)
            Me.q08083C60098Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60098Specified() As Boolean
        Get
            Return Me.q08083C60098FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60098FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6009-9")>
    Public Property Q08083C60099() As Decimal
        Get
            Return Me.q08083C60099Field
        End Get
        Set(value As Decimal)
            Me.q08083C60099Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60099Specified() As Boolean
        Get
            Return Me.q08083C60099FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60099FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6009-10")>
    Public Property Q08083C600910() As Decimal
        Get
            Return Me.q08083C600910Field
        End Get
        Set(value As Decimal)
            Me.q08083C600910Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C600910Specified() As Boolean
        Get
            Return Me.q08083C600910FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C600910FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6009-11")>
    Public Property Q08083C600911() As Decimal
        Get
            Return Me.q08083C600911Field
        End Get
        Set(value As Decimal)
            Me.q08083C600911Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C600911Specified() As Boolean
        Get
            Return Me.q08083C600911FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C600911FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6009-12")>
    Public Property Q08083C600912() As Decimal
        Get
            Return Me.q08083C600912Field
        End Get
        Set(value As Decimal)
            Me.q08083C600912Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C600912Specified() As Boolean
        Get
            Return Me.q08083C600912FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C600912FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6009-13")>
    Public Property Q08083C600913() As Decimal
        Get
            Return Me.q08083C600913Field
        End Get
        Set(value As Decimal)
            Me.q08083C600913Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C600913Specified() As Boolean
        Get
            Return Me.q08083C600913FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C600913FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Only items 1 to 4 of the C6010 group appear in this file. Items 1 to 3 keep the same pairing
    ''' of amount and Specified flag used throughout.
    ''' </summary>
    <XmlElement("Q08-083-C6010-1")>
    Public Property Q08083C60101() As Decimal
        Get
            Return Me.q08083C60101Field
        End Get
        Set(value As Decimal)
            Me.q08083C60101Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60101Specified() As Boolean
        Get
            Return Me.q08083C60101FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60101FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6010-2")>
    Public Property Q08083C60102() As Decimal
        Get
            Return Me.q08083C60102Field
        End Get
        Set(value As Decimal)
            Me.q08083C60102Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60102Specified() As Boolean
        Get
            Return Me.q08083C60102FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60102FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q08-083-C6010-3")>
    Public Property Q08083C60103() As Decimal
        Get
            Return Me.q08083C60103Field
        End Get
        Set(value As Decimal)
            Me.q08083C60103Field = value
        End Set
    End Property
    <XmlIgnore()>
    Public Property Q08083C60103Specified() As Boolean
        Get
            Return Me.q08083C60103FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60103FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last mapping here. Unlike every item above it, no Q08083C60104Specified member
    ''' is declared beside it in this file. Whether Q08-083-C6010-4 is left out of the output is
    ''' therefore not decided by any flag shown here.
    ''' </summary>
    <XmlElement("Q08-083-C6010-4")>
    Public Property Q08083C60104() As Decimal
        Get
            Return Me.q08083C60104Field
        End Get
        Set(value As Decimal)
            Me.q08083C60104Field = value
        End Set
    End Property

End Class
