' Holds values that XmlSerializer maps to and from a flat run of XML elements, one public property
' per element, with each getter and setter doing nothing but read or write its own private backing
' field. Every Decimal property, and the single Boolean one, is paired with an XmlIgnore property
' named after it plus Specified. The serializer writes the element only while that flag is True,
' and sets the flag to True when it reads the element. Code that builds a document must therefore
' set both a value and its flag, and code that reads one should check the flag before trusting a 0
' or False. The single String property has no flag and is left out whenever it is Nothing.
Imports System.Xml.Serialization


Partial Public Class AnexoASNCType

    ''' <summary>
    ''' The attribute string "Q05A-0522A-A5921-7-soma" is the element name the serializer writes and
    ''' matches on read. Hyphens are not allowed in VB identifiers, so the property carries the same
    ''' text without them. Renaming only the property leaves the XML untouched, while editing only
    ''' the string changes the document format.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5921-7-soma")> _
    Public Property Q05A0522AA59217soma() As Decimal
        Get
            ' Returns the backing field unchanged. A Decimal field starts at 0, so on a fresh
            ' object, or after reading a document without this element, the getter yields 0, and
            ' only Q05A0522AA59217somaSpecified tells an absent element from a real zero.
            Return Me.q05A0522AA59217somaField
        End Get
        Set
            ' Assigning a value leaves the flag alone. After Q05A0522AA59217soma = 250.75 by
            ' itself, serialization still omits the element, and it appears only once
            ' Q05A0522AA59217somaSpecified is also True; the two assignments may come in either
            ' order.
            Me.q05A0522AA59217somaField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag from becoming an element of its own. Its name, the value property's
    ''' name followed by Specified, is what XmlSerializer looks for when deciding whether to write
    ''' Q05A-0522A-A5921-7-soma. Renaming either property breaks that pairing, and the Decimal is
    ''' then written on every save.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59217somaSpecified() As Boolean
        Get
            ' After deserialization this is True only if the element was present in the input. The
            ' serializer sets the flag as it reads the element, and otherwise the new object keeps
            ' the default False.
            Return Me.q05A0522AA59217somaFieldSpecified
        End Get
        Set
            ' Turning the flag off does not clear the stored number. Setting it False while the
            ' value is 250.75 hides the element, and setting it True again later brings 250.75
            ' back into the output.
            Me.q05A0522AA59217somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A5921 group in this class holds only members 7, 8 and 9, each ending in -soma and each
    ''' with its own flag. No accessor here reads another field, so nothing in this class keeps any
    ''' arithmetic relation between these values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5921-8-soma")> _
    Public Property Q05A0522AA59218soma() As Decimal
        Get
            Return Me.q05A0522AA59218somaField
        End Get
        Set
            ' The setter stores whatever Decimal it receives, including negatives and zero, with
            ' no range check or rounding. A value of -0.005 is therefore kept and later written as
            ' -0.005.
            Me.q05A0522AA59218somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59218somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59218somaFieldSpecified
        End Get
        Set
            Me.q05A0522AA59218somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' On write, the serializer converts the Decimal with the invariant culture. So 1234.5 becomes
    ''' the text 1234.5, with a period and no grouping separator, whatever the thread's culture is,
    ''' and reading expects that same form.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5921-9-soma")> _
    Public Property Q05A0522AA59219soma() As Decimal
        Get
            Return Me.q05A0522AA59219somaField
        End Get
        Set
            Me.q05A0522AA59219somaField = value
        End Set
    End Property

    ''' <summary>
    ''' A value assigned to Q05A0522AA59219soma while this flag is still False is silently dropped
    ''' from the output, so code building a new document has to raise the flag for each element it
    ''' wants written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59219somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59219somaFieldSpecified
        End Get
        Set
            Me.q05A0522AA59219somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5922 is the first full run: unsuffixed elements A5922-1 through A5922-8 followed by
    ''' A5922-9-soma, nine values and nine flags stored independently. The -9-soma member is never
    ''' computed from the other eight anywhere in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5922-1")> _
    Public Property Q05A0522AA59221() As Decimal
        Get
            ' On read, the serializer parses the element text as a Decimal, calls the setter and
            ' marks Q05A0522AA59221Specified True. Text such as 12,5, or an empty element, is not
            ' a valid invariant Decimal, and Deserialize then throws an InvalidOperationException
            ' instead of leaving 0.
            Return Me.q05A0522AA59221Field
        End Get
        Set
            Me.q05A0522AA59221Field = value
        End Set
    End Property

    ''' <summary>
    ''' To send an explicit zero, set Q05A0522AA59221 to 0 and this flag to True, which writes the
    ''' element with text 0. With the flag False the same 0 is not written, and a reader sees the
    ''' element as missing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59221Specified() As Boolean
        Get
            Return Me.q05A0522AA59221FieldSpecified
        End Get
        Set
            Me.q05A0522AA59221FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' None of these XmlElement attributes sets an Order, so the element sequence in produced XML
    ''' follows the member order the serializer discovers. Moving property blocks around can
    ''' therefore change the order of elements in saved documents.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5922-2")> _
    Public Property Q05A0522AA59222() As Decimal
        Get
            Return Me.q05A0522AA59222Field
        End Get
        Set
            Me.q05A0522AA59222Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59222Specified() As Boolean
        Get
            Return Me.q05A0522AA59222FieldSpecified
        End Get
        Set
            ' Only the flag field changes here. The value in q05A0522AA59222Field keeps whatever
            ' it held, so a caller clearing an element should decide separately whether to reset
            ' the number too.
            Me.q05A0522AA59222FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Deserialize returns a new object filled through these setters, so nothing set on an earlier
    ''' instance carries over. Reusing one instance for several writes, on the other hand, keeps
    ''' every value and flag from the previous write until changed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5922-3")> _
    Public Property Q05A0522AA59223() As Decimal
        Get
            Return Me.q05A0522AA59223Field
        End Get
        Set
            Me.q05A0522AA59223Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59223Specified() As Boolean
        Get
            ' With this flag True and Q05A0522AA59223 holding 7.25, the serializer writes the
            ' element Q05A-0522A-A5922-3 with the text 7.25; with the flag False, no trace of the
            ' element appears.
            Return Me.q05A0522AA59223FieldSpecified
        End Get
        Set
            Me.q05A0522AA59223FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5922-4")> _
    Public Property Q05A0522AA59224() As Decimal
        Get
            Return Me.q05A0522AA59224Field
        End Get
        Set
            Me.q05A0522AA59224Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59224Specified() As Boolean
        Get
            Return Me.q05A0522AA59224FieldSpecified
        End Get
        Set
            Me.q05A0522AA59224FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Parsing accepts surrounding whitespace, a leading minus and a decimal point, so element text
    ''' of " -42.10 " reads as -42.10. An exponent form such as 1E3 is not accepted and makes
    ''' deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5922-5")> _
    Public Property Q05A0522AA59225() As Decimal
        Get
            Return Me.q05A0522AA59225Field
        End Get
        Set
            Me.q05A0522AA59225Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59225Specified() As Boolean
        Get
            Return Me.q05A0522AA59225FieldSpecified
        End Get
        Set
            Me.q05A0522AA59225FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5922-6")> _
    Public Property Q05A0522AA59226() As Decimal
        Get
            Return Me.q05A0522AA59226Field
        End Get
        Set
            Me.q05A0522AA59226Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59226Specified() As Boolean
        Get
            Return Me.q05A0522AA59226FieldSpecified
        End Get
        Set
            Me.q05A0522AA59226FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element text beyond the Decimal range cannot be parsed, and deserialization throws rather
    ''' than clamping. Values inside the range are stored as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5922-7")> _
    Public Property Q05A0522AA59227() As Decimal
        Get
            Return Me.q05A0522AA59227Field
        End Get
        Set
            Me.q05A0522AA59227Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59227Specified() As Boolean
        Get
            Return Me.q05A0522AA59227FieldSpecified
        End Get
        Set
            Me.q05A0522AA59227FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5922-8")> _
    Public Property Q05A0522AA59228() As Decimal
        Get
            ' Because the getter returns a Decimal and never Nothing, a test such as
            ' Q05A0522AA59228 = 0 cannot separate a missing element from a written zero; read
            ' Q05A0522AA59228Specified first.
            Return Me.q05A0522AA59228Field
        End Get
        Set
            Me.q05A0522AA59228Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59228Specified() As Boolean
        Get
            Return Me.q05A0522AA59228FieldSpecified
        End Get
        Set
            Me.q05A0522AA59228FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5922-9-soma closes the A5922 run, and its flag is independent of the eight before it. A
    ''' document may carry this element while all of A5922-1 to -8 are omitted, or the reverse.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5922-9-soma")> _
    Public Property Q05A0522AA59229soma() As Decimal
        Get
            Return Me.q05A0522AA59229somaField
        End Get
        Set
            Me.q05A0522AA59229somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59229somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59229somaFieldSpecified
        End Get
        Set
            Me.q05A0522AA59229somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5923 repeats the A5922 layout exactly, elements 1 through 8 and then 9-soma. The same
    ''' mapping from suffix to property applies, and only the fourth hyphen segment of each element
    ''' name differs.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5923-1")> _
    Public Property Q05A0522AA59231() As Decimal
        Get
            Return Me.q05A0522AA59231Field
        End Get
        Set
            Me.q05A0522AA59231Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59231Specified() As Boolean
        Get
            Return Me.q05A0522AA59231FieldSpecified
        End Get
        Set
            Me.q05A0522AA59231FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5923-2")> _
    Public Property Q05A0522AA59232() As Decimal
        Get
            Return Me.q05A0522AA59232Field
        End Get
        Set
            Me.q05A0522AA59232Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59232Specified() As Boolean
        Get
            Return Me.q05A0522AA59232FieldSpecified
        End Get
        Set
            Me.q05A0522AA59232FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5923-3")> _
    Public Property Q05A0522AA59233() As Decimal
        Get
            ' Reading this getter on an object that was never filled returns 0, exactly as it does
            ' for a document that wrote 0 with the flag set, so only Q05A0522AA59233Specified
            ' tells the two apart.
            Return Me.q05A0522AA59233Field
        End Get
        Set
            Me.q05A0522AA59233Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59233Specified() As Boolean
        Get
            Return Me.q05A0522AA59233FieldSpecified
        End Get
        Set
            Me.q05A0522AA59233FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5923-4")> _
    Public Property Q05A0522AA59234() As Decimal
        Get
            Return Me.q05A0522AA59234Field
        End Get
        Set
            Me.q05A0522AA59234Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59234Specified() As Boolean
        Get
            Return Me.q05A0522AA59234FieldSpecified
        End Get
        Set
            Me.q05A0522AA59234FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5923-5")> _
    Public Property Q05A0522AA59235() As Decimal
        Get
            Return Me.q05A0522AA59235Field
        End Get
        Set
            Me.q05A0522AA59235Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59235Specified() As Boolean
        Get
            Return Me.q05A0522AA59235FieldSpecified
        End Get
        Set
            ' Setting this flag True without ever assigning Q05A0522AA59235 writes the element
            ' with the default text 0, which a reader cannot tell from a deliberately entered
            ' zero.
            Me.q05A0522AA59235FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5923-6")> _
    Public Property Q05A0522AA59236() As Decimal
        Get
            Return Me.q05A0522AA59236Field
        End Get
        Set
            Me.q05A0522AA59236Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59236Specified() As Boolean
        Get
            Return Me.q05A0522AA59236FieldSpecified
        End Get
        Set
            Me.q05A0522AA59236FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5923-7")> _
    Public Property Q05A0522AA59237() As Decimal
        Get
            Return Me.q05A0522AA59237Field
        End Get
        Set
            Me.q05A0522AA59237Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59237Specified() As Boolean
        Get
            Return Me.q05A0522AA59237FieldSpecified
        End Get
        Set
            Me.q05A0522AA59237FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last unsuffixed member of the A5923 run; like the others, its value and flag are plain
    ''' storage and take no part in any check against neighbouring elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5923-8")> _
    Public Property Q05A0522AA59238() As Decimal
        Get
            Return Me.q05A0522AA59238Field
        End Get
        Set
            Me.q05A0522AA59238Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59238Specified() As Boolean
        Get
            Return Me.q05A0522AA59238FieldSpecified
        End Get
        Set
            Me.q05A0522AA59238FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5923-9-soma ends the A5923 run. Whether it is written depends only on
    ''' Q05A0522AA59239somaSpecified, never on whether any A5923-1 to -8 element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5923-9-soma")> _
    Public Property Q05A0522AA59239soma() As Decimal
        Get
            Return Me.q05A0522AA59239somaField
        End Get
        Set
            Me.q05A0522AA59239somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59239somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59239somaFieldSpecified
        End Get
        Set
            Me.q05A0522AA59239somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5924 follows the same nine-member shape as A5922 and A5923, with eight unsuffixed elements
    ''' and a closing -9-soma element, each value paired one to one with a flag of the same stem.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5924-1")> _
    Public Property Q05A0522AA59241() As Decimal
        Get
            Return Me.q05A0522AA59241Field
        End Get
        Set
            Me.q05A0522AA59241Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59241Specified() As Boolean
        Get
            Return Me.q05A0522AA59241FieldSpecified
        End Get
        Set
            Me.q05A0522AA59241FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5924-2")> _
    Public Property Q05A0522AA59242() As Decimal
        Get
            Return Me.q05A0522AA59242Field
        End Get
        Set
            Me.q05A0522AA59242Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59242Specified() As Boolean
        Get
            Return Me.q05A0522AA59242FieldSpecified
        End Get
        Set
            Me.q05A0522AA59242FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5924-3")> _
    Public Property Q05A0522AA59243() As Decimal
        Get
            Return Me.q05A0522AA59243Field
        End Get
        Set
            Me.q05A0522AA59243Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59243Specified() As Boolean
        Get
            Return Me.q05A0522AA59243FieldSpecified
        End Get
        Set
            Me.q05A0522AA59243FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5924-4")> _
    Public Property Q05A0522AA59244() As Decimal
        Get
            ' Returns the field as stored, with no recalculation on read. If a caller changes
            ' another A5924 value afterwards, this one does not move with it.
            Return Me.q05A0522AA59244Field
        End Get
        Set
            Me.q05A0522AA59244Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59244Specified() As Boolean
        Get
            Return Me.q05A0522AA59244FieldSpecified
        End Get
        Set
            Me.q05A0522AA59244FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5924-5")> _
    Public Property Q05A0522AA59245() As Decimal
        Get
            Return Me.q05A0522AA59245Field
        End Get
        Set
            Me.q05A0522AA59245Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59245Specified() As Boolean
        Get
            Return Me.q05A0522AA59245FieldSpecified
        End Get
        Set
            Me.q05A0522AA59245FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5924-6")> _
    Public Property Q05A0522AA59246() As Decimal
        Get
            Return Me.q05A0522AA59246Field
        End Get
        Set
            Me.q05A0522AA59246Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59246Specified() As Boolean
        Get
            Return Me.q05A0522AA59246FieldSpecified
        End Get
        Set
            Me.q05A0522AA59246FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5924-7")> _
    Public Property Q05A0522AA59247() As Decimal
        Get
            Return Me.q05A0522AA59247Field
        End Get
        Set
            Me.q05A0522AA59247Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59247Specified() As Boolean
        Get
            Return Me.q05A0522AA59247FieldSpecified
        End Get
        Set
            Me.q05A0522AA59247FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5924-8")> _
    Public Property Q05A0522AA59248() As Decimal
        Get
            Return Me.q05A0522AA59248Field
        End Get
        Set
            Me.q05A0522AA59248Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59248Specified() As Boolean
        Get
            Return Me.q05A0522AA59248FieldSpecified
        End Get
        Set
            Me.q05A0522AA59248FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5924-9-soma is written only under its own flag. Setting flags on A5924-1 to -8 does not
    ''' raise this one, so it stays out of the XML until set explicitly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5924-9-soma")> _
    Public Property Q05A0522AA59249soma() As Decimal
        Get
            Return Me.q05A0522AA59249somaField
        End Get
        Set
            Me.q05A0522AA59249somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59249somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59249somaFieldSpecified
        End Get
        Set
            Me.q05A0522AA59249somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the neighbouring groups, every A5925 element from 1 to 9 carries the -soma suffix.
    ''' Each is still a separate Decimal with its own flag, and no accessor derives one from
    ''' another.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5925-1-soma")> _
    Public Property Q05A0522AA59251soma() As Decimal
        Get
            Return Me.q05A0522AA59251somaField
        End Get
        Set
            Me.q05A0522AA59251somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59251somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59251somaFieldSpecified
        End Get
        Set
            Me.q05A0522AA59251somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5925-2-soma")> _
    Public Property Q05A0522AA59252soma() As Decimal
        Get
            Return Me.q05A0522AA59252somaField
        End Get
        Set
            Me.q05A0522AA59252somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59252somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59252somaFieldSpecified
        End Get
        Set
            Me.q05A0522AA59252somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5925-3-soma")> _
    Public Property Q05A0522AA59253soma() As Decimal
        Get
            Return Me.q05A0522AA59253somaField
        End Get
        Set
            Me.q05A0522AA59253somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59253somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59253somaFieldSpecified
        End Get
        Set
            Me.q05A0522AA59253somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5925-4-soma")> _
    Public Property Q05A0522AA59254soma() As Decimal
        Get
            Return Me.q05A0522AA59254somaField
        End Get
        Set
            ' Assigning Q05A0522AA59254soma = 0.10 stores that Decimal as given. The element still
            ' needs Q05A0522AA59254somaSpecified set True before any output carries it.
            Me.q05A0522AA59254somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59254somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59254somaFieldSpecified
        End Get
        Set
            Me.q05A0522AA59254somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5925-5-soma")> _
    Public Property Q05A0522AA59255soma() As Decimal
        Get
            Return Me.q05A0522AA59255somaField
        End Get
        Set
            Me.q05A0522AA59255somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59255somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59255somaFieldSpecified
        End Get
        Set
            Me.q05A0522AA59255somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5925-6-soma")> _
    Public Property Q05A0522AA59256soma() As Decimal
        Get
            Return Me.q05A0522AA59256somaField
        End Get
        Set
            Me.q05A0522AA59256somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59256somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59256somaFieldSpecified
        End Get
        Set
            Me.q05A0522AA59256somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5925-7-soma")> _
    Public Property Q05A0522AA59257soma() As Decimal
        Get
            Return Me.q05A0522AA59257somaField
        End Get
        Set
            Me.q05A0522AA59257somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59257somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59257somaFieldSpecified
        End Get
        Set
            Me.q05A0522AA59257somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5925-8-soma")> _
    Public Property Q05A0522AA59258soma() As Decimal
        Get
            Return Me.q05A0522AA59258somaField
        End Get
        Set
            Me.q05A0522AA59258somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59258somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59258somaFieldSpecified
        End Get
        Set
            Me.q05A0522AA59258somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5925-9-soma is the last of the all-suffixed A5925 run. Its element name ends in 9-soma like
    ''' the closing members of the other groups, but here the eight before it share the suffix too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5925-9-soma")> _
    Public Property Q05A0522AA59259soma() As Decimal
        Get
            Return Me.q05A0522AA59259somaField
        End Get
        Set
            Me.q05A0522AA59259somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59259somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59259somaFieldSpecified
        End Get
        Set
            Me.q05A0522AA59259somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5926 returns to the mixed layout, A5926-1 through -8 unsuffixed and then A5926-9-soma.
    ''' Property names again drop only the hyphens from the attribute strings.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5926-1")> _
    Public Property Q05A0522AA59261() As Decimal
        Get
            Return Me.q05A0522AA59261Field
        End Get
        Set
            Me.q05A0522AA59261Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59261Specified() As Boolean
        Get
            Return Me.q05A0522AA59261FieldSpecified
        End Get
        Set
            Me.q05A0522AA59261FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5926-2")> _
    Public Property Q05A0522AA59262() As Decimal
        Get
            Return Me.q05A0522AA59262Field
        End Get
        Set
            Me.q05A0522AA59262Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59262Specified() As Boolean
        Get
            Return Me.q05A0522AA59262FieldSpecified
        End Get
        Set
            Me.q05A0522AA59262FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5926-3")> _
    Public Property Q05A0522AA59263() As Decimal
        Get
            Return Me.q05A0522AA59263Field
        End Get
        Set
            Me.q05A0522AA59263Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59263Specified() As Boolean
        Get
            Return Me.q05A0522AA59263FieldSpecified
        End Get
        Set
            Me.q05A0522AA59263FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5926-4")> _
    Public Property Q05A0522AA59264() As Decimal
        Get
            Return Me.q05A0522AA59264Field
        End Get
        Set
            Me.q05A0522AA59264Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59264Specified() As Boolean
        Get
            ' A flag read as False after deserialization means the element was absent from the
            ' input, since the serializer raises it only while reading that element.
            Return Me.q05A0522AA59264FieldSpecified
        End Get
        Set
            Me.q05A0522AA59264FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5926-5")> _
    Public Property Q05A0522AA59265() As Decimal
        Get
            Return Me.q05A0522AA59265Field
        End Get
        Set
            Me.q05A0522AA59265Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59265Specified() As Boolean
        Get
            Return Me.q05A0522AA59265FieldSpecified
        End Get
        Set
            Me.q05A0522AA59265FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5926-6")> _
    Public Property Q05A0522AA59266() As Decimal
        Get
            Return Me.q05A0522AA59266Field
        End Get
        Set
            Me.q05A0522AA59266Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59266Specified() As Boolean
        Get
            Return Me.q05A0522AA59266FieldSpecified
        End Get
        Set
            Me.q05A0522AA59266FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5926-7")> _
    Public Property Q05A0522AA59267() As Decimal
        Get
            Return Me.q05A0522AA59267Field
        End Get
        Set
            Me.q05A0522AA59267Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59267Specified() As Boolean
        Get
            Return Me.q05A0522AA59267FieldSpecified
        End Get
        Set
            Me.q05A0522AA59267FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5926-8")> _
    Public Property Q05A0522AA59268() As Decimal
        Get
            Return Me.q05A0522AA59268Field
        End Get
        Set
            Me.q05A0522AA59268Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59268Specified() As Boolean
        Get
            Return Me.q05A0522AA59268FieldSpecified
        End Get
        Set
            Me.q05A0522AA59268FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5926-9-soma closes the A5926 run, written under its own flag alone, independent of the
    ''' eight elements before it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5926-9-soma")> _
    Public Property Q05A0522AA59269soma() As Decimal
        Get
            Return Me.q05A0522AA59269somaField
        End Get
        Set
            Me.q05A0522AA59269somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59269somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59269somaFieldSpecified
        End Get
        Set
            Me.q05A0522AA59269somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5927 is the last run of the 0522A prefix and has the same shape, 1 through 8 and then
    ''' 9-soma, each with its paired Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5927-1")> _
    Public Property Q05A0522AA59271() As Decimal
        Get
            Return Me.q05A0522AA59271Field
        End Get
        Set
            Me.q05A0522AA59271Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59271Specified() As Boolean
        Get
            Return Me.q05A0522AA59271FieldSpecified
        End Get
        Set
            Me.q05A0522AA59271FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5927-2")> _
    Public Property Q05A0522AA59272() As Decimal
        Get
            Return Me.q05A0522AA59272Field
        End Get
        Set
            Me.q05A0522AA59272Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59272Specified() As Boolean
        Get
            Return Me.q05A0522AA59272FieldSpecified
        End Get
        Set
            Me.q05A0522AA59272FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5927-3")> _
    Public Property Q05A0522AA59273() As Decimal
        Get
            Return Me.q05A0522AA59273Field
        End Get
        Set
            Me.q05A0522AA59273Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59273Specified() As Boolean
        Get
            Return Me.q05A0522AA59273FieldSpecified
        End Get
        Set
            Me.q05A0522AA59273FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5927-4")> _
    Public Property Q05A0522AA59274() As Decimal
        Get
            Return Me.q05A0522AA59274Field
        End Get
        Set
            Me.q05A0522AA59274Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59274Specified() As Boolean
        Get
            Return Me.q05A0522AA59274FieldSpecified
        End Get
        Set
            Me.q05A0522AA59274FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5927-5")> _
    Public Property Q05A0522AA59275() As Decimal
        Get
            Return Me.q05A0522AA59275Field
        End Get
        Set
            Me.q05A0522AA59275Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59275Specified() As Boolean
        Get
            Return Me.q05A0522AA59275FieldSpecified
        End Get
        Set
            ' Clearing this flag before a save removes Q05A-0522A-A5927-5 from the output while
            ' keeping the stored Decimal, so a later save with the flag True writes the old number
            ' again.
            Me.q05A0522AA59275FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5927-6")> _
    Public Property Q05A0522AA59276() As Decimal
        Get
            Return Me.q05A0522AA59276Field
        End Get
        Set
            Me.q05A0522AA59276Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59276Specified() As Boolean
        Get
            Return Me.q05A0522AA59276FieldSpecified
        End Get
        Set
            Me.q05A0522AA59276FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5927-7")> _
    Public Property Q05A0522AA59277() As Decimal
        Get
            Return Me.q05A0522AA59277Field
        End Get
        Set
            Me.q05A0522AA59277Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59277Specified() As Boolean
        Get
            Return Me.q05A0522AA59277FieldSpecified
        End Get
        Set
            Me.q05A0522AA59277FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5927-8")> _
    Public Property Q05A0522AA59278() As Decimal
        Get
            Return Me.q05A0522AA59278Field
        End Get
        Set
            Me.q05A0522AA59278Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59278Specified() As Boolean
        Get
            Return Me.q05A0522AA59278FieldSpecified
        End Get
        Set
            Me.q05A0522AA59278FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5927-9-soma is the last Decimal with the 0522A prefix. Its element is governed only by
    ''' Q05A0522AA59279somaSpecified, like every other value property in the class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5927-9-soma")> _
    Public Property Q05A0522AA59279soma() As Decimal
        Get
            Return Me.q05A0522AA59279somaField
        End Get
        Set
            Me.q05A0522AA59279somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0522AA59279somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59279somaFieldSpecified
        End Get
        Set
            Me.q05A0522AA59279somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is the only member without a Specified flag. A String left as Nothing is simply not
    ''' written, while an empty String is written as an empty element, so presence here depends on
    ''' Nothing versus any string, including an empty one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-divulgacao")> _
    Public Property Q05A0522Adivulgacao() As String
        Get
            ' Returns Nothing until the property is set or read from an element, and returns an
            ' empty string when the input held an empty element, so callers comparing text need to
            ' allow for both.
            Return Me.q05A0522AdivulgacaoField
        End Get
        Set
            Me.q05A0522AdivulgacaoField = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean elements are written as true or false, and on read they also accept 1 and 0. A False
    ''' value still needs its flag set True to appear; without it, a reader cannot distinguish an
    ''' explicit False from absence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-indicador")> _
    Public Property Q05A0523Aindicador() As Boolean
        Get
            ' No other accessor reads this field, so its value does not decide whether any of the
            ' Q05A-0523A Decimal elements are written. Each of those follows only its own
            ' Specified flag.
            Return Me.q05A0523AindicadorField
        End Get
        Set
            Me.q05A0523AindicadorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AindicadorSpecified() As Boolean
        Get
            ' False after reading means the element Q05A-0523A-indicador was missing, in which
            ' case the getter above also returns False. Check this flag before treating False as
            ' an answer.
            Return Me.q05A0523AindicadorFieldSpecified
        End Get
        Set
            Me.q05A0523AindicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The Q05A-0523A elements use deeper numbering: A5928-1-1, A5928-1-2, A5928-2, A5928-3-1 and
    ''' A5928-3-2, all with -soma. Since the property names drop every hyphen, the attribute string
    ''' is the only reliable key for the element name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5928-1-1-soma")> _
    Public Property Q05A0523AA592811soma() As Decimal
        Get
            Return Me.q05A0523AA592811somaField
        End Get
        Set
            ' The setter stores the value with no sign or range check and leaves
            ' Q05A0523AA592811somaSpecified unchanged, so both must be assigned for the element to
            ' be written.
            Me.q05A0523AA592811somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA592811somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA592811somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA592811somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5928-1-2-soma")> _
    Public Property Q05A0523AA592812soma() As Decimal
        Get
            Return Me.q05A0523AA592812somaField
        End Get
        Set
            Me.q05A0523AA592812somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA592812somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA592812somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA592812somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5928-2-soma sits between the two-level members A5928-1-x and A5928-3-x, and it has its own
    ''' value and flag like theirs. No accessor relates it to either neighbour.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5928-2-soma")> _
    Public Property Q05A0523AA59282soma() As Decimal
        Get
            Return Me.q05A0523AA59282somaField
        End Get
        Set
            Me.q05A0523AA59282somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA59282somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA59282somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA59282somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5928-3-1-soma and A5928-3-2-soma form the last pair. Each is written only when its own flag
    ''' is True, so a document may contain one without the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5928-3-1-soma")> _
    Public Property Q05A0523AA592831soma() As Decimal
        Get
            Return Me.q05A0523AA592831somaField
        End Get
        Set
            Me.q05A0523AA592831somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA592831somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA592831somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA592831somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5928-3-2-soma")> _
    Public Property Q05A0523AA592832soma() As Decimal
        Get
            Return Me.q05A0523AA592832somaField
        End Get
        Set
            ' Last value setter of the class. Like all the others, it only stores the Decimal, and
            ' it relies on Q05A0523AA592832somaSpecified to decide whether the element reaches the
            ' XML.
            Me.q05A0523AA592832somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A0523AA592832somaSpecified() As Boolean
        Get
            ' True after reading only if the input held Q05A-0523A-A5928-3-2-soma; otherwise
            ' False, with the paired getter returning 0.
            Return Me.q05A0523AA592832somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA592832somaFieldSpecified = value
        End Set
    End Property
End Class
