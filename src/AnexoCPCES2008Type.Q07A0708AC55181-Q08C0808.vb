' Holds one run of numeric answer elements of the partial class AnexoCPCES2008Type and maps them
' to and from XML through System.Xml.Serialization.XmlSerializer. Each value property carries an
' XmlElementAttribute that names its hyphenated element, and it reads or writes one field of the
' same class without any check or conversion. Nearly every value property has a Boolean
' ...Specified companion marked XmlIgnore. The serializer writes the element only while that
' companion is True, and it sets the companion to True when it reads the element back, so a caller
' must set both the number and its flag. The 0709A elements are Long and the rest here are
' Decimal, and Option Strict Off lets other numeric types be assigned to them with an implicit
' run-time conversion.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type

    ''' <summary>
    ''' XmlIgnore keeps this Boolean out of the XML. XmlSerializer recognises the Specified suffix
    ''' and treats the flag as the presence switch for the same-named member without the suffix, so
    ''' that element is emitted only while the flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0708AC55181Specified() As Boolean
        Get
            ' Returns the stored flag unchanged. The serializer calls this getter once per object
            ' before it decides whether to write the paired element.
            Return Me.q07A0708AC55181FieldSpecified
        End Get
        Set
            ' XmlSerializer calls this setter with True when the paired element appears in the
            ' input and never calls it for an absent element. After Deserialize, False therefore
            ' means the element was not in the document.
            Me.q07A0708AC55181FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' VB identifiers cannot contain hyphens, so the attribute carries the real element name and
    ''' the property name drops them: Q07A-0708A-C5518-2 becomes Q07A0708AC55182. Editing this
    ''' string changes what the serializer reads and writes, whatever the property is called.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5518-2")>
    Public Property Q07A0708AC55182() As Decimal
        Get
            ' Returns the stored Decimal even while the companion flag is False. An element that
            ' was never set or never read comes back as 0D, never as Nothing, because Decimal is a
            ' value type.
            Return Me.q07A0708AC55182Field
        End Get
        Set
            ' Assigning here leaves Q07A0708AC55182Specified alone. Setting this to 12.5D without
            ' also setting the flag to True leaves the flag False on a new object, and the
            ' serializer omits the element from the output.
            Me.q07A0708AC55182Field = Value
        End Set
    End Property

    ''' <summary>
    ''' A new instance starts with this flag at False, the Boolean default. The element stays out of
    ''' serialized output until code or the deserializer sets the flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0708AC55182Specified() As Boolean
        Get
            ' Getter reports presence only. It does not look at the Decimal value, so a stored 0
            ' with the flag True is still written as an element.
            Return Me.q07A0708AC55182FieldSpecified
        End Get
        Set
            ' Example: reading an element with text 0 leaves the value at 0 and the flag at True,
            ' and reading input without the element leaves the value at 0 and the flag at False.
            ' Only this flag tells an explicit zero apart from an absent answer.
            Me.q07A0708AC55182FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer formats Decimal values with XmlConvert, which uses the invariant culture. A
    ''' value of 1234.5D is therefore written with a period separator whatever the thread culture,
    ''' and the stored scale is kept, so 1234.50D is written as 1234.50.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5518-3")>
    Public Property Q07A0708AC55183() As Decimal
        Get
            Return Me.q07A0708AC55183Field
        End Get
        Set
            ' During Deserialize the element text is parsed as xs:decimal before this setter runs.
            ' Text such as 1,5 or an empty element fails to parse, and the whole Deserialize call
            ' throws an InvalidOperationException instead of storing a value.
            Me.q07A0708AC55183Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Same presence contract as the earlier flags: it is False until set and True after the
    ''' element is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0708AC55183Specified() As Boolean
        Get
            Return Me.q07A0708AC55183FieldSpecified
        End Get
        Set
            Me.q07A0708AC55183FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Setter and getter apply no range, sign or rounding rule, so a negative amount such as
    ''' -250.75D is stored and written exactly as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5518-4")>
    Public Property Q07A0708AC55184() As Decimal
        Get
            Return Me.q07A0708AC55184Field
        End Get
        Set
            ' Under Option Strict Off a Double or numeric String assigned here is converted
            ' implicitly at run time. Assigning "abc" compiles but throws InvalidCastException
            ' when the line runs.
            Me.q07A0708AC55184Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0708AC55184Specified() As Boolean
        Get
            Return Me.q07A0708AC55184FieldSpecified
        End Get
        Set
            ' The deserializer may set this flag without touching the value. Code that resets an
            ' object for reuse has to clear both the value and the flag, or a stale True keeps the
            ' old number in the next output.
            Me.q07A0708AC55184FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Last element of the C5518 set. The numeric suffix after the final hyphen is part of the
    ''' element name only and has no meaning to the code.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5518-5")>
    Public Property Q07A0708AC55185() As Decimal
        Get
            Return Me.q07A0708AC55185Field
        End Get
        Set
            Me.q07A0708AC55185Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0708AC55185Specified() As Boolean
        Get
            Return Me.q07A0708AC55185FieldSpecified
        End Get
        Set
            Me.q07A0708AC55185FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The C5519 set repeats the suffix pattern -1 to -5 of C5518, and each member keeps its own
    ''' value field and flag field, so the five answers are independent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5519-1")>
    Public Property Q07A0708AC55191() As Decimal
        Get
            Return Me.q07A0708AC55191Field
        End Get
        Set
            ' Stores the Decimal unchanged. The property is not linked to any other value, and
            ' nothing here sums or cross-checks the -1 to -5 members.
            Me.q07A0708AC55191Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0708AC55191Specified() As Boolean
        Get
            Return Me.q07A0708AC55191FieldSpecified
        End Get
        Set
            ' As with every flag in this run, only this Boolean decides whether
            ' Q07A-0709A-C5519-1's neighbour Q07A-0708A-C5519-1 is written; the Decimal value
            ' itself has no effect on presence.
            Me.q07A0708AC55191FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5519-2")>
    Public Property Q07A0708AC55192() As Decimal
        Get
            Return Me.q07A0708AC55192Field
        End Get
        Set
            Me.q07A0708AC55192Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0708AC55192Specified() As Boolean
        Get
            Return Me.q07A0708AC55192FieldSpecified
        End Get
        Set
            Me.q07A0708AC55192FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Mapping example for this set: element Q07A-0708A-C5519-3 binds to property Q07A0708AC55193,
    ''' which is the same characters with the three hyphens removed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5519-3")>
    Public Property Q07A0708AC55193() As Decimal
        Get
            Return Me.q07A0708AC55193Field
        End Get
        Set
            Me.q07A0708AC55193Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0708AC55193Specified() As Boolean
        Get
            Return Me.q07A0708AC55193FieldSpecified
        End Get
        Set
            Me.q07A0708AC55193FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Decimal holds 28 to 29 significant digits. A value that XmlConvert cannot fit, such as a
    ''' 40-digit number in the input, makes Deserialize throw instead of rounding silently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5519-4")>
    Public Property Q07A0708AC55194() As Decimal
        Get
            Return Me.q07A0708AC55194Field
        End Get
        Set
            Me.q07A0708AC55194Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0708AC55194Specified() As Boolean
        Get
            Return Me.q07A0708AC55194FieldSpecified
        End Get
        Set
            Me.q07A0708AC55194FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Closes the C5519 set. Any new element added to this set needs both a value property and a
    ''' Specified companion, or the serializer writes the element on every call.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5519-5")>
    Public Property Q07A0708AC55195() As Decimal
        Get
            Return Me.q07A0708AC55195Field
        End Get
        Set
            Me.q07A0708AC55195Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0708AC55195Specified() As Boolean
        Get
            Return Me.q07A0708AC55195FieldSpecified
        End Get
        Set
            Me.q07A0708AC55195FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The C5520 set follows the same -1 to -5 shape and the same Decimal type as C5518 and C5519.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5520-1")>
    Public Property Q07A0708AC55201() As Decimal
        Get
            Return Me.q07A0708AC55201Field
        End Get
        Set
            Me.q07A0708AC55201Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Flag for C5520-1. It starts at False, so a caller filling the form from code must set it
    ''' explicitly.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0708AC55201Specified() As Boolean
        Get
            Return Me.q07A0708AC55201FieldSpecified
        End Get
        Set
            Me.q07A0708AC55201FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Element Q07A-0708A-C5520-2 is bound to Q07A0708AC55202. Renaming the property is harmless
    ''' for the XML, but changing the attribute string changes the element name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5520-2")>
    Public Property Q07A0708AC55202() As Decimal
        Get
            Return Me.q07A0708AC55202Field
        End Get
        Set
            Me.q07A0708AC55202Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0708AC55202Specified() As Boolean
        Get
            Return Me.q07A0708AC55202FieldSpecified
        End Get
        Set
            Me.q07A0708AC55202FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer generally emits elements in the order it reflects the members, which follows
    ''' declaration order, so moving these properties can change the element order in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5520-3")>
    Public Property Q07A0708AC55203() As Decimal
        Get
            Return Me.q07A0708AC55203Field
        End Get
        Set
            Me.q07A0708AC55203Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0708AC55203Specified() As Boolean
        Get
            Return Me.q07A0708AC55203FieldSpecified
        End Get
        Set
            Me.q07A0708AC55203FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Reading an element twice in one parent lets the later occurrence overwrite the earlier
    ''' value. The flag is simply set to True again.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5520-4")>
    Public Property Q07A0708AC55204() As Decimal
        Get
            Return Me.q07A0708AC55204Field
        End Get
        Set
            Me.q07A0708AC55204Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0708AC55204Specified() As Boolean
        Get
            Return Me.q07A0708AC55204FieldSpecified
        End Get
        Set
            Me.q07A0708AC55204FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' End of the Decimal 0708A run; the 0709A members that follow switch to Long.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0708A-C5520-5")>
    Public Property Q07A0708AC55205() As Decimal
        Get
            Return Me.q07A0708AC55205Field
        End Get
        Set
            Me.q07A0708AC55205Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Once this flag is True, even the default 0 is written as an element with text 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0708AC55205Specified() As Boolean
        Get
            Return Me.q07A0708AC55205FieldSpecified
        End Get
        Set
            Me.q07A0708AC55205FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' From here the values are Long and map to xs:long, so the input text must be a whole number.
    ''' Text such as 3.5 or anything above 9223372036854775807 makes Deserialize throw.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0709A-C5521")>
    Public Property Q07A0709AC5521() As Long
        Get
            Return Me.q07A0709AC5521Field
        End Get
        Set
            ' With Option Strict Off, assigning a Double here converts with banker's rounding: 2.5
            ' stores 2 and 3.5 stores 4. A Double beyond the Long range raises OverflowException.
            Me.q07A0709AC5521Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Same Specified convention as the Decimal members. A Long defaults to 0, so only this flag
    ''' separates an absent count from a zero count.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0709AC5521Specified() As Boolean
        Get
            Return Me.q07A0709AC5521FieldSpecified
        End Get
        Set
            Me.q07A0709AC5521FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' C5568 is declared between C5521 and C5522 rather than in numeric order. Because output order
    ''' follows declaration, keeping this placement keeps the elements in the same sequence a
    ''' schema-ordered reader expects.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0709A-C5568")>
    Public Property Q07A0709AC5568() As Long
        Get
            Return Me.q07A0709AC5568Field
        End Get
        Set
            Me.q07A0709AC5568Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0709AC5568Specified() As Boolean
        Get
            Return Me.q07A0709AC5568FieldSpecified
        End Get
        Set
            Me.q07A0709AC5568FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Resumes the ascending run at C5522 after the interleaved C5568.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0709A-C5522")>
    Public Property Q07A0709AC5522() As Long
        Get
            Return Me.q07A0709AC5522Field
        End Get
        Set
            Me.q07A0709AC5522Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0709AC5522Specified() As Boolean
        Get
            Return Me.q07A0709AC5522FieldSpecified
        End Get
        Set
            Me.q07A0709AC5522FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Long is a signed 64-bit type, and a negative number such as -7 is accepted both from code
    ''' and from the input text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0709A-C5523")>
    Public Property Q07A0709AC5523() As Long
        Get
            Return Me.q07A0709AC5523Field
        End Get
        Set
            Me.q07A0709AC5523Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0709AC5523Specified() As Boolean
        Get
            Return Me.q07A0709AC5523FieldSpecified
        End Get
        Set
            Me.q07A0709AC5523FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Another independent Long with its own flag field. No member here derives its value from
    ''' another.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0709A-C5524")>
    Public Property Q07A0709AC5524() As Long
        Get
            Return Me.q07A0709AC5524Field
        End Get
        Set
            Me.q07A0709AC5524Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0709AC5524Specified() As Boolean
        Get
            Return Me.q07A0709AC5524FieldSpecified
        End Get
        Set
            Me.q07A0709AC5524FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0709A-C5525")>
    Public Property Q07A0709AC5525() As Long
        Get
            Return Me.q07A0709AC5525Field
        End Get
        Set
            Me.q07A0709AC5525Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0709AC5525Specified() As Boolean
        Get
            Return Me.q07A0709AC5525FieldSpecified
        End Get
        Set
            Me.q07A0709AC5525FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the raw stored Long. Nothing is computed on read, so repeated gets always
    ''' return the last value set or deserialized.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0709A-C5526")>
    Public Property Q07A0709AC5526() As Long
        Get
            Return Me.q07A0709AC5526Field
        End Get
        Set
            Me.q07A0709AC5526Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0709AC5526Specified() As Boolean
        Get
            Return Me.q07A0709AC5526FieldSpecified
        End Get
        Set
            Me.q07A0709AC5526FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Serialized as plain integer text through XmlConvert, with no thousands separator, so 1500000
    ''' is written as 1500000.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0709A-C5527")>
    Public Property Q07A0709AC5527() As Long
        Get
            Return Me.q07A0709AC5527Field
        End Get
        Set
            Me.q07A0709AC5527Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0709AC5527Specified() As Boolean
        Get
            Return Me.q07A0709AC5527FieldSpecified
        End Get
        Set
            Me.q07A0709AC5527FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Same Long pattern. Leading zeros in the input, such as 007, parse to 7, and 7 is written
    ''' back without the zeros.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0709A-C5528")>
    Public Property Q07A0709AC5528() As Long
        Get
            Return Me.q07A0709AC5528Field
        End Get
        Set
            Me.q07A0709AC5528Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0709AC5528Specified() As Boolean
        Get
            Return Me.q07A0709AC5528FieldSpecified
        End Get
        Set
            Me.q07A0709AC5528FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0709A-C5529")>
    Public Property Q07A0709AC5529() As Long
        Get
            Return Me.q07A0709AC5529Field
        End Get
        Set
            Me.q07A0709AC5529Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0709AC5529Specified() As Boolean
        Get
            Return Me.q07A0709AC5529FieldSpecified
        End Get
        Set
            Me.q07A0709AC5529FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' C5569 appears between C5529 and C5530. This is the second place where the declaration order
    ''' departs from the numeric order of the element codes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0709A-C5569")>
    Public Property Q07A0709AC5569() As Long
        Get
            Return Me.q07A0709AC5569Field
        End Get
        Set
            Me.q07A0709AC5569Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0709AC5569Specified() As Boolean
        Get
            Return Me.q07A0709AC5569FieldSpecified
        End Get
        Set
            Me.q07A0709AC5569FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Back in sequence with C5530 after the interleaved C5569.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0709A-C5530")>
    Public Property Q07A0709AC5530() As Long
        Get
            Return Me.q07A0709AC5530Field
        End Get
        Set
            Me.q07A0709AC5530Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0709AC5530Specified() As Boolean
        Get
            Return Me.q07A0709AC5530FieldSpecified
        End Get
        Set
            Me.q07A0709AC5530FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' C5570 follows C5530 and precedes C5531. As with C5568 and C5569, this order is what the
    ''' serializer reproduces.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0709A-C5570")>
    Public Property Q07A0709AC5570() As Long
        Get
            Return Me.q07A0709AC5570Field
        End Get
        Set
            Me.q07A0709AC5570Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0709AC5570Specified() As Boolean
        Get
            Return Me.q07A0709AC5570FieldSpecified
        End Get
        Set
            Me.q07A0709AC5570FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The ascending run resumes at C5531 and continues to C5538.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0709A-C5531")>
    Public Property Q07A0709AC5531() As Long
        Get
            Return Me.q07A0709AC5531Field
        End Get
        Set
            Me.q07A0709AC5531Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0709AC5531Specified() As Boolean
        Get
            Return Me.q07A0709AC5531FieldSpecified
        End Get
        Set
            Me.q07A0709AC5531FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0709A-C5532")>
    Public Property Q07A0709AC5532() As Long
        Get
            Return Me.q07A0709AC5532Field
        End Get
        Set
            Me.q07A0709AC5532Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0709AC5532Specified() As Boolean
        Get
            Return Me.q07A0709AC5532FieldSpecified
        End Get
        Set
            Me.q07A0709AC5532FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' A Long element set to 0 with its flag True is written as 0. A value of 0 with its flag False
    ''' is omitted, and that difference survives a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0709A-C5533")>
    Public Property Q07A0709AC5533() As Long
        Get
            Return Me.q07A0709AC5533Field
        End Get
        Set
            Me.q07A0709AC5533Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0709AC5533Specified() As Boolean
        Get
            Return Me.q07A0709AC5533FieldSpecified
        End Get
        Set
            Me.q07A0709AC5533FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0709A-C5534")>
    Public Property Q07A0709AC5534() As Long
        Get
            Return Me.q07A0709AC5534Field
        End Get
        Set
            Me.q07A0709AC5534Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0709AC5534Specified() As Boolean
        Get
            Return Me.q07A0709AC5534FieldSpecified
        End Get
        Set
            Me.q07A0709AC5534FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' An empty element text for a Long fails xs:long parsing, and the whole Deserialize call
    ''' throws. It does not default to 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0709A-C5535")>
    Public Property Q07A0709AC5535() As Long
        Get
            Return Me.q07A0709AC5535Field
        End Get
        Set
            Me.q07A0709AC5535Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0709AC5535Specified() As Boolean
        Get
            Return Me.q07A0709AC5535FieldSpecified
        End Get
        Set
            Me.q07A0709AC5535FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0709A-C5536")>
    Public Property Q07A0709AC5536() As Long
        Get
            Return Me.q07A0709AC5536Field
        End Get
        Set
            Me.q07A0709AC5536Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0709AC5536Specified() As Boolean
        Get
            Return Me.q07A0709AC5536FieldSpecified
        End Get
        Set
            Me.q07A0709AC5536FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Another Long with independent value and flag fields; setting one member never changes
    ''' another.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0709A-C5537")>
    Public Property Q07A0709AC5537() As Long
        Get
            Return Me.q07A0709AC5537Field
        End Get
        Set
            Me.q07A0709AC5537Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0709AC5537Specified() As Boolean
        Get
            Return Me.q07A0709AC5537FieldSpecified
        End Get
        Set
            Me.q07A0709AC5537FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0709A-C5538")>
    Public Property Q07A0709AC5538() As Long
        Get
            Return Me.q07A0709AC5538Field
        End Get
        Set
            Me.q07A0709AC5538Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0709AC5538Specified() As Boolean
        Get
            Return Me.q07A0709AC5538FieldSpecified
        End Get
        Set
            Me.q07A0709AC5538FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' C5571 closes the 0709A group after C5538, so the group ends out of numeric order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0709A-C5571")>
    Public Property Q07A0709AC5571() As Long
        Get
            Return Me.q07A0709AC5571Field
        End Get
        Set
            Me.q07A0709AC5571Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0709AC5571Specified() As Boolean
        Get
            Return Me.q07A0709AC5571FieldSpecified
        End Get
        Set
            Me.q07A0709AC5571FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The 0710A group returns to Decimal, so fractional answers such as 0.25D are valid again and
    ''' are written with invariant formatting.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0710A-C5539")>
    Public Property Q07A0710AC5539() As Decimal
        Get
            Return Me.q07A0710AC5539Field
        End Get
        Set
            Me.q07A0710AC5539Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0710AC5539Specified() As Boolean
        Get
            Return Me.q07A0710AC5539FieldSpecified
        End Get
        Set
            Me.q07A0710AC5539FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Decimal stores the value exactly in base ten. 0.1D + 0.2D stored here reads back as exactly
    ''' 0.3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0710A-C5540")>
    Public Property Q07A0710AC5540() As Decimal
        Get
            Return Me.q07A0710AC5540Field
        End Get
        Set
            Me.q07A0710AC5540Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0710AC5540Specified() As Boolean
        Get
            Return Me.q07A0710AC5540FieldSpecified
        End Get
        Set
            Me.q07A0710AC5540FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0710A-C5541")>
    Public Property Q07A0710AC5541() As Decimal
        Get
            Return Me.q07A0710AC5541Field
        End Get
        Set
            Me.q07A0710AC5541Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0710AC5541Specified() As Boolean
        Get
            Return Me.q07A0710AC5541FieldSpecified
        End Get
        Set
            Me.q07A0710AC5541FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Plain pass-through setter. Any rounding to a fixed number of places has to be done by the
    ''' caller before assignment.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0710A-C5542")>
    Public Property Q07A0710AC5542() As Decimal
        Get
            Return Me.q07A0710AC5542Field
        End Get
        Set
            Me.q07A0710AC5542Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0710AC5542Specified() As Boolean
        Get
            Return Me.q07A0710AC5542FieldSpecified
        End Get
        Set
            Me.q07A0710AC5542FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0710A-C5543")>
    Public Property Q07A0710AC5543() As Decimal
        Get
            Return Me.q07A0710AC5543Field
        End Get
        Set
            Me.q07A0710AC5543Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0710AC5543Specified() As Boolean
        Get
            Return Me.q07A0710AC5543FieldSpecified
        End Get
        Set
            Me.q07A0710AC5543FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0710A-C5544")>
    Public Property Q07A0710AC5544() As Decimal
        Get
            Return Me.q07A0710AC5544Field
        End Get
        Set
            Me.q07A0710AC5544Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0710AC5544Specified() As Boolean
        Get
            Return Me.q07A0710AC5544FieldSpecified
        End Get
        Set
            Me.q07A0710AC5544FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as the rest of the Decimal members. The flag must be True for this answer to
    ''' reach the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0710A-C5545")>
    Public Property Q07A0710AC5545() As Decimal
        Get
            Return Me.q07A0710AC5545Field
        End Get
        Set
            Me.q07A0710AC5545Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0710AC5545Specified() As Boolean
        Get
            Return Me.q07A0710AC5545FieldSpecified
        End Get
        Set
            Me.q07A0710AC5545FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0710A-C5546")>
    Public Property Q07A0710AC5546() As Decimal
        Get
            Return Me.q07A0710AC5546Field
        End Get
        Set
            Me.q07A0710AC5546Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0710AC5546Specified() As Boolean
        Get
            Return Me.q07A0710AC5546FieldSpecified
        End Get
        Set
            Me.q07A0710AC5546FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' C5547 is followed by C5572 to C5576 before the ascending run continues at C5548.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0710A-C5547")>
    Public Property Q07A0710AC5547() As Decimal
        Get
            Return Me.q07A0710AC5547Field
        End Get
        Set
            Me.q07A0710AC5547Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0710AC5547Specified() As Boolean
        Get
            Return Me.q07A0710AC5547FieldSpecified
        End Get
        Set
            Me.q07A0710AC5547FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The first of five interleaved codes, C5572 to C5576. Their position in this file fixes where
    ''' they appear in the serialized sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0710A-C5572")>
    Public Property Q07A0710AC5572() As Decimal
        Get
            Return Me.q07A0710AC5572Field
        End Get
        Set
            Me.q07A0710AC5572Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0710AC5572Specified() As Boolean
        Get
            Return Me.q07A0710AC5572FieldSpecified
        End Get
        Set
            Me.q07A0710AC5572FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0710A-C5573")>
    Public Property Q07A0710AC5573() As Decimal
        Get
            Return Me.q07A0710AC5573Field
        End Get
        Set
            Me.q07A0710AC5573Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0710AC5573Specified() As Boolean
        Get
            Return Me.q07A0710AC5573FieldSpecified
        End Get
        Set
            Me.q07A0710AC5573FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Element Q07A-0710A-C5574 binds to Q07A0710AC5574 by the same hyphen-removal rule as the
    ''' other names.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0710A-C5574")>
    Public Property Q07A0710AC5574() As Decimal
        Get
            Return Me.q07A0710AC5574Field
        End Get
        Set
            Me.q07A0710AC5574Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0710AC5574Specified() As Boolean
        Get
            Return Me.q07A0710AC5574FieldSpecified
        End Get
        Set
            Me.q07A0710AC5574FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0710A-C5575")>
    Public Property Q07A0710AC5575() As Decimal
        Get
            Return Me.q07A0710AC5575Field
        End Get
        Set
            Me.q07A0710AC5575Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0710AC5575Specified() As Boolean
        Get
            Return Me.q07A0710AC5575FieldSpecified
        End Get
        Set
            Me.q07A0710AC5575FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Last interleaved member before C5548 resumes the ascending run.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0710A-C5576")>
    Public Property Q07A0710AC5576() As Decimal
        Get
            Return Me.q07A0710AC5576Field
        End Get
        Set
            Me.q07A0710AC5576Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0710AC5576Specified() As Boolean
        Get
            Return Me.q07A0710AC5576FieldSpecified
        End Get
        Set
            Me.q07A0710AC5576FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The ascending run picks up again at C5548 and goes to C5552.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0710A-C5548")>
    Public Property Q07A0710AC5548() As Decimal
        Get
            Return Me.q07A0710AC5548Field
        End Get
        Set
            Me.q07A0710AC5548Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0710AC5548Specified() As Boolean
        Get
            Return Me.q07A0710AC5548FieldSpecified
        End Get
        Set
            Me.q07A0710AC5548FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0710A-C5549")>
    Public Property Q07A0710AC5549() As Decimal
        Get
            Return Me.q07A0710AC5549Field
        End Get
        Set
            Me.q07A0710AC5549Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0710AC5549Specified() As Boolean
        Get
            Return Me.q07A0710AC5549FieldSpecified
        End Get
        Set
            Me.q07A0710AC5549FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Decimal value with its own flag. Two members holding equal values are still written as two
    ''' separate elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0710A-C5550")>
    Public Property Q07A0710AC5550() As Decimal
        Get
            Return Me.q07A0710AC5550Field
        End Get
        Set
            Me.q07A0710AC5550Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0710AC5550Specified() As Boolean
        Get
            Return Me.q07A0710AC5550FieldSpecified
        End Get
        Set
            Me.q07A0710AC5550FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0710A-C5551")>
    Public Property Q07A0710AC5551() As Decimal
        Get
            Return Me.q07A0710AC5551Field
        End Get
        Set
            Me.q07A0710AC5551Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0710AC5551Specified() As Boolean
        Get
            Return Me.q07A0710AC5551FieldSpecified
        End Get
        Set
            Me.q07A0710AC5551FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' C5552 is the last of the ascending run. The codes C5577 to C5580 follow it in declaration
    ''' order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0710A-C5552")>
    Public Property Q07A0710AC5552() As Decimal
        Get
            Return Me.q07A0710AC5552Field
        End Get
        Set
            Me.q07A0710AC5552Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0710AC5552Specified() As Boolean
        Get
            Return Me.q07A0710AC5552FieldSpecified
        End Get
        Set
            Me.q07A0710AC5552FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' C5577 to C5580 end the 0710A group. They follow the same Decimal and Specified contract as
    ''' the rest of the group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0710A-C5577")>
    Public Property Q07A0710AC5577() As Decimal
        Get
            Return Me.q07A0710AC5577Field
        End Get
        Set
            Me.q07A0710AC5577Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0710AC5577Specified() As Boolean
        Get
            Return Me.q07A0710AC5577FieldSpecified
        End Get
        Set
            Me.q07A0710AC5577FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07A-0710A-C5578")>
    Public Property Q07A0710AC5578() As Decimal
        Get
            Return Me.q07A0710AC5578Field
        End Get
        Set
            Me.q07A0710AC5578Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0710AC5578Specified() As Boolean
        Get
            Return Me.q07A0710AC5578FieldSpecified
        End Get
        Set
            Me.q07A0710AC5578FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Mapping example: element Q07A-0710A-C5579 binds to property Q07A0710AC5579.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0710A-C5579")>
    Public Property Q07A0710AC5579() As Decimal
        Get
            Return Me.q07A0710AC5579Field
        End Get
        Set
            Me.q07A0710AC5579Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0710AC5579Specified() As Boolean
        Get
            Return Me.q07A0710AC5579FieldSpecified
        End Get
        Set
            Me.q07A0710AC5579FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Last member of the Q07A elements in this part of the class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0710A-C5580")>
    Public Property Q07A0710AC5580() As Decimal
        Get
            Return Me.q07A0710AC5580Field
        End Get
        Set
            Me.q07A0710AC5580Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0710AC5580Specified() As Boolean
        Get
            Return Me.q07A0710AC5580FieldSpecified
        End Get
        Set
            Me.q07A0710AC5580FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The Q08 elements use a shorter two-part name. Q08-C0801 loses one hyphen to become Q08C0801,
    ''' and the value is Decimal as in the 0710A group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0801")>
    Public Property Q08C0801() As Decimal
        Get
            Return Me.q08C0801Field
        End Get
        Set
            Me.q08C0801Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Same presence flag convention. The Q08 values are omitted from output until their flags are
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08C0801Specified() As Boolean
        Get
            Return Me.q08C0801FieldSpecified
        End Get
        Set
            Me.q08C0801FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0802")>
    Public Property Q08C0802() As Decimal
        Get
            Return Me.q08C0802Field
        End Get
        Set
            Me.q08C0802Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08C0802Specified() As Boolean
        Get
            Return Me.q08C0802FieldSpecified
        End Get
        Set
            Me.q08C0802FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Stores any Decimal unchanged; negative, zero and fractional values are all accepted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0803")>
    Public Property Q08C0803() As Decimal
        Get
            Return Me.q08C0803Field
        End Get
        Set
            Me.q08C0803Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08C0803Specified() As Boolean
        Get
            Return Me.q08C0803FieldSpecified
        End Get
        Set
            Me.q08C0803FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0804")>
    Public Property Q08C0804() As Decimal
        Get
            Return Me.q08C0804Field
        End Get
        Set
            Me.q08C0804Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08C0804Specified() As Boolean
        Get
            Return Me.q08C0804FieldSpecified
        End Get
        Set
            Me.q08C0804FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' A Decimal read from the input keeps the scale of its text, so 10.00 reads back and is
    ''' written again as 10.00.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0805")>
    Public Property Q08C0805() As Decimal
        Get
            Return Me.q08C0805Field
        End Get
        Set
            Me.q08C0805Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08C0805Specified() As Boolean
        Get
            Return Me.q08C0805FieldSpecified
        End Get
        Set
            Me.q08C0805FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q08-C0806")>
    Public Property Q08C0806() As Decimal
        Get
            Return Me.q08C0806Field
        End Get
        Set
            Me.q08C0806Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08C0806Specified() As Boolean
        Get
            Return Me.q08C0806FieldSpecified
        End Get
        Set
            Me.q08C0806FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Same pattern for Q08-C0807, with an independent value field and flag field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0807")>
    Public Property Q08C0807() As Decimal
        Get
            Return Me.q08C0807Field
        End Get
        Set
            Me.q08C0807Field = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08C0807Specified() As Boolean
        Get
            Return Me.q08C0807FieldSpecified
        End Get
        Set
            Me.q08C0807FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Decimal element Q08-C0808. A non-nullable Decimal member that no Specified flag governs is
    ''' written by XmlSerializer on every serialization, including a 0 on a new object.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0808")>
    Public Property Q08C0808() As Decimal
        Get
            Return Me.q08C0808Field
        End Get
        Set
            ' Stores the assigned Decimal directly, with no validation or side effect on any other
            ' member.
            Me.q08C0808Field = Value
        End Set
    End Property

End Class
