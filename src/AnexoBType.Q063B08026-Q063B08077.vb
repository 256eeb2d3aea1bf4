' Holds part of AnexoBType as optional Decimal values that XmlSerializer reads from and writes to
' XML elements named by each XmlElementAttribute string, such as Q063-B0805-3. Each value is a
' plain get/set over a private backing field. Each value has a Boolean partner whose name ends in
' Specified and which is marked XmlIgnore. The serializer checks that flag to decide whether to
' write the element, and sets it to True when it reads one. A Decimal cannot be Nothing, so the
' flag is what tells an absent element apart from a real zero. A caller that assigns a value must
' also set its flag.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Partial Public Class AnexoBType

    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML. XmlSerializer matches it by name to Q063B08026,
    ''' writes that element only while this returns True, and sets it to True when it reads the
    ''' element.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08026Specified As Boolean
        Get
            ' A new instance returns False here, the Boolean default, until a setter or the
            ' serializer changes the flag.
            Return Me.q063B08026FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting False stops the paired element from being written even if its Decimal holds
            ' a nonzero value. The stored value is kept and comes back if the flag is set to True
            ' again.
            Me.q063B08026FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The attribute string is the XML element name. The identifier is that name with its hyphens
    ''' removed, so "Q063-B0802-7" becomes Q063B08027. Renaming the property leaves the XML
    ''' unchanged, but editing the string changes the element that is read and written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0802-7")>
    Public Property Q063B08027 As Decimal
        Get
            ' Returns 0 both when nothing was assigned or read and when zero was stored. Only
            ' Q063B08027Specified tells these two cases apart.
            Return Me.q063B08027Field
        End Get
        Set(value As Decimal)
            ' Stores the value without touching Q063B08027Specified. Assigning here alone does not
            ' make the element appear in serialized output.
            Me.q063B08027Field = value
        End Set
    End Property

    ''' <summary>
    ''' The pairing is purely by name: the value's name followed by Specified. If this were renamed,
    ''' the serializer would no longer find a flag for Q063B08027 and would write that element
    ''' whenever the object is serialized.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08027Specified As Boolean
        Get
            Return Me.q063B08027FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08027FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0802-8" by the same hyphen-dropping rule. The element text is parsed as an XML
    ''' decimal, so text that is not a number makes deserialization fail rather than leaving 0 here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0802-8")>
    Public Property Q063B08028 As Decimal
        Get
            Return Me.q063B08028Field
        End Get
        Set(value As Decimal)
            Me.q063B08028Field = value
        End Set
    End Property

    ''' <summary>
    ''' Reading a document that contains Q063-B0802-8 leaves this True with the parsed value stored.
    ''' Reading one without it leaves False and 0.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08028Specified As Boolean
        Get
            Return Me.q063B08028FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08028FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0802-9". Values are written with invariant formatting, so 1234.5 appears as
    ''' 1234.5 whatever the current culture's decimal separator is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0802-9")>
    Public Property Q063B08029 As Decimal
        Get
            Return Me.q063B08029Field
        End Get
        Set(value As Decimal)
            Me.q063B08029Field = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this True without assigning Q063B08029 writes the element with the value 0.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08029Specified As Boolean
        Get
            Return Me.q063B08029FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08029FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' With a two-digit item number the identifier becomes ambiguous to read: Q063B080210 comes
    ''' from "Q063-B0802-10". The attribute is the only reliable guide to where the group code ends.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0802-10")>
    Public Property Q063B080210 As Decimal
        Get
            Return Me.q063B080210Field
        End Get
        Set(value As Decimal)
            Me.q063B080210Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080210. Like the other flags, it is set independently of the value, so keeping
    ''' the two consistent is the caller's job.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080210Specified As Boolean
        Get
            Return Me.q063B080210FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080210FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0802-11". The setter has no range or sign check, so negative values and any
    ''' Decimal are stored and written as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0802-11")>
    Public Property Q063B080211 As Decimal
        Get
            Return Me.q063B080211Field
        End Get
        Set(value As Decimal)
            Me.q063B080211Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080211. It is True after deserialization only if the input carried the
    ''' Q063-B0802-11 element.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080211Specified As Boolean
        Get
            Return Me.q063B080211FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080211FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0802-12". With Option Strict Off, assigning a Double or String here compiles and
    ''' is converted at run time. A String that cannot be converted raises InvalidCastException at
    ''' the assignment.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0802-12")>
    Public Property Q063B080212 As Decimal
        Get
            Return Me.q063B080212Field
        End Get
        Set(value As Decimal)
            Me.q063B080212Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080212. Clearing it is how a caller removes the element from output without
    ''' losing the stored number.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080212Specified As Boolean
        Get
            Return Me.q063B080212FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080212FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0802-13". A number in the XML that is beyond the Decimal range cannot be stored,
    ''' so reading it fails instead of clipping.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0802-13")>
    Public Property Q063B080213 As Decimal
        Get
            Return Me.q063B080213Field
        End Get
        Set(value As Decimal)
            Me.q063B080213Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080213, read by the serializer before it writes that element.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080213Specified As Boolean
        Get
            Return Me.q063B080213FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080213FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0802-14". The getter returns the backing field directly with no computation, so
    ''' the value read back equals the last one assigned or deserialized.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0802-14")>
    Public Property Q063B080214 As Decimal
        Get
            Return Me.q063B080214Field
        End Get
        Set(value As Decimal)
            Me.q063B080214Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080214. Its XmlIgnore attribute keeps it from becoming an element named
    ''' Q063B080214Specified.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080214Specified As Boolean
        Get
            Return Me.q063B080214FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080214FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0802-15", the highest item number declared in the B0802 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0802-15")>
    Public Property Q063B080215 As Decimal
        Get
            Return Me.q063B080215Field
        End Get
        Set(value As Decimal)
            Me.q063B080215Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080215. A False flag leaves the element out of the output entirely; it is not
    ''' written as empty.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080215Specified As Boolean
        Get
            Return Me.q063B080215FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080215FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The first property of the B0803 group, mapping "Q063-B0803-1". Groups B0803 to B0806 each
    ''' run from item 1 to item 15 with the same value-and-flag layout.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0803-1")>
    Public Property Q063B08031 As Decimal
        Get
            Return Me.q063B08031Field
        End Get
        Set(value As Decimal)
            Me.q063B08031Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08031. It must be True for the serializer to emit Q063-B0803-1.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08031Specified As Boolean
        Get
            Return Me.q063B08031FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08031FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0803-2". Note that dropping hyphens turns B0803 item 2 into Q063B08032.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0803-2")>
    Public Property Q063B08032 As Decimal
        Get
            Return Me.q063B08032Field
        End Get
        Set(value As Decimal)
            Me.q063B08032Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08032. When Q063B08032 is changed, set this as well so the new value is
    ''' actually written.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08032Specified As Boolean
        Get
            Return Me.q063B08032FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08032FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0803-3" to a Decimal field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0803-3")>
    Public Property Q063B08033 As Decimal
        Get
            Return Me.q063B08033Field
        End Get
        Set(value As Decimal)
            Me.q063B08033Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08033. It stays False if the source XML omits Q063-B0803-3.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08033Specified As Boolean
        Get
            Return Me.q063B08033FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08033FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0803-4". The XML name is fixed by the string here, so the identifier can be
    ''' searched for in code and the attribute for the XML name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0803-4")>
    Public Property Q063B08034 As Decimal
        Get
            Return Me.q063B08034Field
        End Get
        Set(value As Decimal)
            Me.q063B08034Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08034, paired to it by name.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08034Specified As Boolean
        Get
            Return Me.q063B08034FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08034FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0803-5". Zero is a legitimate value and is written when the flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0803-5")>
    Public Property Q063B08035 As Decimal
        Get
            Return Me.q063B08035Field
        End Get
        Set(value As Decimal)
            Me.q063B08035Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08035. Both the getter and the setter go straight to the backing flag with no
    ''' side effects on the value.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08035Specified As Boolean
        Get
            Return Me.q063B08035FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08035FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0803-6".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0803-6")>
    Public Property Q063B08036 As Decimal
        Get
            Return Me.q063B08036Field
        End Get
        Set(value As Decimal)
            Me.q063B08036Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08036, consulted when writing and set when reading.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08036Specified As Boolean
        Get
            Return Me.q063B08036FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08036FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0803-7".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0803-7")>
    Public Property Q063B08037 As Decimal
        Get
            Return Me.q063B08037Field
        End Get
        Set(value As Decimal)
            Me.q063B08037Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08037. Changing it does not alter Q063B08037's stored number.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08037Specified As Boolean
        Get
            Return Me.q063B08037FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08037FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0803-8".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0803-8")>
    Public Property Q063B08038 As Decimal
        Get
            Return Me.q063B08038Field
        End Get
        Set(value As Decimal)
            Me.q063B08038Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08038. On a fresh object it is False, so nothing for this item is emitted.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08038Specified As Boolean
        Get
            Return Me.q063B08038FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08038FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0803-9", the last single-digit item of the B0803 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0803-9")>
    Public Property Q063B08039 As Decimal
        Get
            Return Me.q063B08039Field
        End Get
        Set(value As Decimal)
            Me.q063B08039Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08039.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08039Specified As Boolean
        Get
            Return Me.q063B08039FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08039FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0803-10". The identifier Q063B080310 could equally be read as group B08031 item
    ''' 0, so rely on the attribute string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0803-10")>
    Public Property Q063B080310 As Decimal
        Get
            Return Me.q063B080310Field
        End Get
        Set(value As Decimal)
            Me.q063B080310Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080310.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080310Specified As Boolean
        Get
            Return Me.q063B080310FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080310FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0803-11".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0803-11")>
    Public Property Q063B080311 As Decimal
        Get
            Return Me.q063B080311Field
        End Get
        Set(value As Decimal)
            Me.q063B080311Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080311. Set it True to write the element, or False to omit it.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080311Specified As Boolean
        Get
            Return Me.q063B080311FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080311FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0803-12".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0803-12")>
    Public Property Q063B080312 As Decimal
        Get
            Return Me.q063B080312Field
        End Get
        Set(value As Decimal)
            Me.q063B080312Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080312.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080312Specified As Boolean
        Get
            Return Me.q063B080312FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080312FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0803-13".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0803-13")>
    Public Property Q063B080313 As Decimal
        Get
            Return Me.q063B080313Field
        End Get
        Set(value As Decimal)
            Me.q063B080313Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080313.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080313Specified As Boolean
        Get
            Return Me.q063B080313FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080313FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0803-14".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0803-14")>
    Public Property Q063B080314 As Decimal
        Get
            Return Me.q063B080314Field
        End Get
        Set(value As Decimal)
            Me.q063B080314Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080314.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080314Specified As Boolean
        Get
            Return Me.q063B080314FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080314FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0803-15", closing the fifteen items of the B0803 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0803-15")>
    Public Property Q063B080315 As Decimal
        Get
            Return Me.q063B080315Field
        End Get
        Set(value As Decimal)
            Me.q063B080315Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080315.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080315Specified As Boolean
        Get
            Return Me.q063B080315FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080315FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the B0804 group with "Q063-B0804-1". The pattern repeats exactly: each item has a
    ''' Decimal element property followed by its XmlIgnore flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0804-1")>
    Public Property Q063B08041 As Decimal
        Get
            Return Me.q063B08041Field
        End Get
        Set(value As Decimal)
            Me.q063B08041Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08041. The serializer finds it through the name suffix Specified, not through
    ''' any attribute.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08041Specified As Boolean
        Get
            Return Me.q063B08041FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08041FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0804-2".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0804-2")>
    Public Property Q063B08042 As Decimal
        Get
            Return Me.q063B08042Field
        End Get
        Set(value As Decimal)
            Me.q063B08042Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08042.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08042Specified As Boolean
        Get
            Return Me.q063B08042FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08042FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0804-3".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0804-3")>
    Public Property Q063B08043 As Decimal
        Get
            Return Me.q063B08043Field
        End Get
        Set(value As Decimal)
            Me.q063B08043Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08043.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08043Specified As Boolean
        Get
            Return Me.q063B08043FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08043FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0804-4".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0804-4")>
    Public Property Q063B08044 As Decimal
        Get
            Return Me.q063B08044Field
        End Get
        Set(value As Decimal)
            Me.q063B08044Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08044.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08044Specified As Boolean
        Get
            Return Me.q063B08044FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08044FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0804-5".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0804-5")>
    Public Property Q063B08045 As Decimal
        Get
            Return Me.q063B08045Field
        End Get
        Set(value As Decimal)
            Me.q063B08045Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08045.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08045Specified As Boolean
        Get
            Return Me.q063B08045FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08045FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0804-6".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0804-6")>
    Public Property Q063B08046 As Decimal
        Get
            Return Me.q063B08046Field
        End Get
        Set(value As Decimal)
            Me.q063B08046Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08046.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08046Specified As Boolean
        Get
            Return Me.q063B08046FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08046FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0804-7".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0804-7")>
    Public Property Q063B08047 As Decimal
        Get
            Return Me.q063B08047Field
        End Get
        Set(value As Decimal)
            Me.q063B08047Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08047.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08047Specified As Boolean
        Get
            Return Me.q063B08047FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08047FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0804-8".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0804-8")>
    Public Property Q063B08048 As Decimal
        Get
            Return Me.q063B08048Field
        End Get
        Set(value As Decimal)
            Me.q063B08048Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08048.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08048Specified As Boolean
        Get
            Return Me.q063B08048FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08048FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0804-9".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0804-9")>
    Public Property Q063B08049 As Decimal
        Get
            Return Me.q063B08049Field
        End Get
        Set(value As Decimal)
            Me.q063B08049Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08049.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08049Specified As Boolean
        Get
            Return Me.q063B08049FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08049FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0804-10"; the two-digit suffix gives the eleven-character identifier
    ''' Q063B080410.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0804-10")>
    Public Property Q063B080410 As Decimal
        Get
            Return Me.q063B080410Field
        End Get
        Set(value As Decimal)
            Me.q063B080410Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080410.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080410Specified As Boolean
        Get
            Return Me.q063B080410FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080410FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0804-11".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0804-11")>
    Public Property Q063B080411 As Decimal
        Get
            Return Me.q063B080411Field
        End Get
        Set(value As Decimal)
            Me.q063B080411Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080411.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080411Specified As Boolean
        Get
            Return Me.q063B080411FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080411FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0804-12".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0804-12")>
    Public Property Q063B080412 As Decimal
        Get
            Return Me.q063B080412Field
        End Get
        Set(value As Decimal)
            Me.q063B080412Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080412.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080412Specified As Boolean
        Get
            Return Me.q063B080412FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080412FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0804-13".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0804-13")>
    Public Property Q063B080413 As Decimal
        Get
            Return Me.q063B080413Field
        End Get
        Set(value As Decimal)
            Me.q063B080413Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080413.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080413Specified As Boolean
        Get
            Return Me.q063B080413FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080413FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0804-14".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0804-14")>
    Public Property Q063B080414 As Decimal
        Get
            Return Me.q063B080414Field
        End Get
        Set(value As Decimal)
            Me.q063B080414Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080414.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080414Specified As Boolean
        Get
            Return Me.q063B080414FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080414FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0804-15", the last item of B0804.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0804-15")>
    Public Property Q063B080415 As Decimal
        Get
            Return Me.q063B080415Field
        End Get
        Set(value As Decimal)
            Me.q063B080415Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080415.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080415Specified As Boolean
        Get
            Return Me.q063B080415FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080415FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the B0805 group with "Q063-B0805-1".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0805-1")>
    Public Property Q063B08051 As Decimal
        Get
            Return Me.q063B08051Field
        End Get
        Set(value As Decimal)
            Me.q063B08051Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08051. It is True after reading only when Q063-B0805-1 was present.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08051Specified As Boolean
        Get
            Return Me.q063B08051FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08051FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0805-2".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0805-2")>
    Public Property Q063B08052 As Decimal
        Get
            Return Me.q063B08052Field
        End Get
        Set(value As Decimal)
            Me.q063B08052Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08052.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08052Specified As Boolean
        Get
            Return Me.q063B08052FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08052FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0805-3".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0805-3")>
    Public Property Q063B08053 As Decimal
        Get
            Return Me.q063B08053Field
        End Get
        Set(value As Decimal)
            Me.q063B08053Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08053.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08053Specified As Boolean
        Get
            Return Me.q063B08053FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08053FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0805-4".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0805-4")>
    Public Property Q063B08054 As Decimal
        Get
            Return Me.q063B08054Field
        End Get
        Set(value As Decimal)
            Me.q063B08054Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08054.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08054Specified As Boolean
        Get
            Return Me.q063B08054FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08054FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0805-5".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0805-5")>
    Public Property Q063B08055 As Decimal
        Get
            Return Me.q063B08055Field
        End Get
        Set(value As Decimal)
            Me.q063B08055Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08055.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08055Specified As Boolean
        Get
            Return Me.q063B08055FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08055FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0805-6".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0805-6")>
    Public Property Q063B08056 As Decimal
        Get
            Return Me.q063B08056Field
        End Get
        Set(value As Decimal)
            Me.q063B08056Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08056.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08056Specified As Boolean
        Get
            Return Me.q063B08056FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08056FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0805-7".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0805-7")>
    Public Property Q063B08057 As Decimal
        Get
            Return Me.q063B08057Field
        End Get
        Set(value As Decimal)
            Me.q063B08057Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08057.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08057Specified As Boolean
        Get
            Return Me.q063B08057FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08057FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0805-8".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0805-8")>
    Public Property Q063B08058 As Decimal
        Get
            Return Me.q063B08058Field
        End Get
        Set(value As Decimal)
            Me.q063B08058Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08058.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08058Specified As Boolean
        Get
            Return Me.q063B08058FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08058FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0805-9".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0805-9")>
    Public Property Q063B08059 As Decimal
        Get
            Return Me.q063B08059Field
        End Get
        Set(value As Decimal)
            Me.q063B08059Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08059.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08059Specified As Boolean
        Get
            Return Me.q063B08059FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08059FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0805-10".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0805-10")>
    Public Property Q063B080510 As Decimal
        Get
            Return Me.q063B080510Field
        End Get
        Set(value As Decimal)
            Me.q063B080510Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080510.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080510Specified As Boolean
        Get
            Return Me.q063B080510FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080510FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0805-11".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0805-11")>
    Public Property Q063B080511 As Decimal
        Get
            Return Me.q063B080511Field
        End Get
        Set(value As Decimal)
            Me.q063B080511Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080511.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080511Specified As Boolean
        Get
            Return Me.q063B080511FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080511FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0805-12".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0805-12")>
    Public Property Q063B080512 As Decimal
        Get
            Return Me.q063B080512Field
        End Get
        Set(value As Decimal)
            Me.q063B080512Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080512.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080512Specified As Boolean
        Get
            Return Me.q063B080512FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080512FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0805-13".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0805-13")>
    Public Property Q063B080513 As Decimal
        Get
            Return Me.q063B080513Field
        End Get
        Set(value As Decimal)
            Me.q063B080513Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080513.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080513Specified As Boolean
        Get
            Return Me.q063B080513FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080513FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0805-14".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0805-14")>
    Public Property Q063B080514 As Decimal
        Get
            Return Me.q063B080514Field
        End Get
        Set(value As Decimal)
            Me.q063B080514Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080514.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080514Specified As Boolean
        Get
            Return Me.q063B080514FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080514FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0805-15", the last item of B0805.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0805-15")>
    Public Property Q063B080515 As Decimal
        Get
            Return Me.q063B080515Field
        End Get
        Set(value As Decimal)
            Me.q063B080515Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080515.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080515Specified As Boolean
        Get
            Return Me.q063B080515FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080515FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the B0806 group with "Q063-B0806-1".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0806-1")>
    Public Property Q063B08061 As Decimal
        Get
            Return Me.q063B08061Field
        End Get
        Set(value As Decimal)
            Me.q063B08061Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08061.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08061Specified As Boolean
        Get
            Return Me.q063B08061FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08061FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0806-2".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0806-2")>
    Public Property Q063B08062 As Decimal
        Get
            Return Me.q063B08062Field
        End Get
        Set(value As Decimal)
            Me.q063B08062Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08062.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08062Specified As Boolean
        Get
            Return Me.q063B08062FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08062FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0806-3".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0806-3")>
    Public Property Q063B08063 As Decimal
        Get
            Return Me.q063B08063Field
        End Get
        Set(value As Decimal)
            Me.q063B08063Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08063.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08063Specified As Boolean
        Get
            Return Me.q063B08063FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08063FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0806-4".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0806-4")>
    Public Property Q063B08064 As Decimal
        Get
            Return Me.q063B08064Field
        End Get
        Set(value As Decimal)
            Me.q063B08064Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08064.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08064Specified As Boolean
        Get
            Return Me.q063B08064FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08064FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0806-5".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0806-5")>
    Public Property Q063B08065 As Decimal
        Get
            Return Me.q063B08065Field
        End Get
        Set(value As Decimal)
            Me.q063B08065Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08065.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08065Specified As Boolean
        Get
            Return Me.q063B08065FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08065FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0806-6".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0806-6")>
    Public Property Q063B08066 As Decimal
        Get
            Return Me.q063B08066Field
        End Get
        Set(value As Decimal)
            Me.q063B08066Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08066.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08066Specified As Boolean
        Get
            Return Me.q063B08066FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08066FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0806-7".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0806-7")>
    Public Property Q063B08067 As Decimal
        Get
            Return Me.q063B08067Field
        End Get
        Set(value As Decimal)
            Me.q063B08067Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08067.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08067Specified As Boolean
        Get
            Return Me.q063B08067FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08067FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0806-8".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0806-8")>
    Public Property Q063B08068 As Decimal
        Get
            Return Me.q063B08068Field
        End Get
        Set(value As Decimal)
            Me.q063B08068Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08068.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08068Specified As Boolean
        Get
            Return Me.q063B08068FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08068FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0806-9".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0806-9")>
    Public Property Q063B08069 As Decimal
        Get
            Return Me.q063B08069Field
        End Get
        Set(value As Decimal)
            Me.q063B08069Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08069.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08069Specified As Boolean
        Get
            Return Me.q063B08069FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08069FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0806-10".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0806-10")>
    Public Property Q063B080610 As Decimal
        Get
            Return Me.q063B080610Field
        End Get
        Set(value As Decimal)
            Me.q063B080610Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080610.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080610Specified As Boolean
        Get
            Return Me.q063B080610FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080610FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0806-11".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0806-11")>
    Public Property Q063B080611 As Decimal
        Get
            Return Me.q063B080611Field
        End Get
        Set(value As Decimal)
            Me.q063B080611Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080611.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080611Specified As Boolean
        Get
            Return Me.q063B080611FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080611FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0806-12".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0806-12")>
    Public Property Q063B080612 As Decimal
        Get
            Return Me.q063B080612Field
        End Get
        Set(value As Decimal)
            Me.q063B080612Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080612.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080612Specified As Boolean
        Get
            Return Me.q063B080612FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080612FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0806-13".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0806-13")>
    Public Property Q063B080613 As Decimal
        Get
            Return Me.q063B080613Field
        End Get
        Set(value As Decimal)
            Me.q063B080613Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080613.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080613Specified As Boolean
        Get
            Return Me.q063B080613FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080613FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0806-14".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0806-14")>
    Public Property Q063B080614 As Decimal
        Get
            Return Me.q063B080614Field
        End Get
        Set(value As Decimal)
            Me.q063B080614Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080614.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080614Specified As Boolean
        Get
            Return Me.q063B080614FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080614FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0806-15", the last item of B0806.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0806-15")>
    Public Property Q063B080615 As Decimal
        Get
            Return Me.q063B080615Field
        End Get
        Set(value As Decimal)
            Me.q063B080615Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B080615.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B080615Specified As Boolean
        Get
            Return Me.q063B080615FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B080615FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the B0807 group with "Q063-B0807-1". Items 1 to 7 of this group are declared here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0807-1")>
    Public Property Q063B08071 As Decimal
        Get
            Return Me.q063B08071Field
        End Get
        Set(value As Decimal)
            Me.q063B08071Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08071.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08071Specified As Boolean
        Get
            Return Me.q063B08071FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08071FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0807-2".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0807-2")>
    Public Property Q063B08072 As Decimal
        Get
            Return Me.q063B08072Field
        End Get
        Set(value As Decimal)
            Me.q063B08072Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08072.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08072Specified As Boolean
        Get
            Return Me.q063B08072FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08072FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0807-3".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0807-3")>
    Public Property Q063B08073 As Decimal
        Get
            Return Me.q063B08073Field
        End Get
        Set(value As Decimal)
            Me.q063B08073Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08073.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08073Specified As Boolean
        Get
            Return Me.q063B08073FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08073FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0807-4".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0807-4")>
    Public Property Q063B08074 As Decimal
        Get
            Return Me.q063B08074Field
        End Get
        Set(value As Decimal)
            Me.q063B08074Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08074.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08074Specified As Boolean
        Get
            Return Me.q063B08074FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08074FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0807-5".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0807-5")>
    Public Property Q063B08075 As Decimal
        Get
            Return Me.q063B08075Field
        End Get
        Set(value As Decimal)
            Me.q063B08075Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08075.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08075Specified As Boolean
        Get
            Return Me.q063B08075FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08075FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0807-6".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0807-6")>
    Public Property Q063B08076 As Decimal
        Get
            Return Me.q063B08076Field
        End Get
        Set(value As Decimal)
            Me.q063B08076Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063B08076. Like the others, it decides whether Q063-B0807-6 is written,
    ''' independently of the value stored.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q063B08076Specified As Boolean
        Get
            Return Me.q063B08076FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q063B08076FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps "Q063-B0807-7" by the same rule. Its getter and setter work directly on q063B08077Field
    ''' with no conversion or check.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0807-7")>
    Public Property Q063B08077 As Decimal
        Get
            Return Me.q063B08077Field
        End Get
        Set(value As Decimal)
            ' Assigning here changes only the stored number; whether the element is emitted
            ' depends on the serializer's Specified convention for this name.
            Me.q063B08077Field = value
        End Set
    End Property

End Class
