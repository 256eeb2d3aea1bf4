' Holds a run of optional Decimal amounts of AnexoAType that XmlSerializer writes and reads as
' elements with hyphenated names such as Q04-A0211-2 or Q04-A0218-1-soma. Each amount is a pair of
' members. A Decimal property carries the figure and names its element through
' XmlElementAttribute, and a Boolean property with the same name plus "Specified" acts as that
' element's presence switch. On writing, the serializer reads each flag and emits the element only
' when it is True; on reading, it stores each element it finds and then sets that flag. Callers
' must therefore fill both members of a pair, in either order, before serializing, and must test
' the flag rather than the amount after deserializing. The accessors only store and return their
' fields, with no checks and no links between amounts.
Option Strict Off
Option Explicit On


Partial Public Class AnexoAType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0211-2")>  _
    Public Property Q04A02112() As Decimal
        Get
            ' XmlSerializer pairs this amount with Q04A02112Specified by name. The amount is
            ' written only while that flag is True, so a value assigned here alone never reaches
            ' the XML.
            Return Me.q04A02112Field
        End Get
        Set
            ' Assigning the amount leaves Q04A02112Specified unchanged. Callers must set the flag
            ' too; otherwise a figure such as 1500 stays in memory but Q04-A0211-2 is left out of
            ' the output.
            Me.q04A02112Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02112Specified() As Boolean
        Get
            ' After reading a document, this is True only when the Q04-A0211-2 element was
            ' present. An absent element leaves the amount at 0 and this flag False, so the flag
            ' is the only way to tell "not filled" from a real zero.
            Return Me.q04A02112FieldSpecified
        End Get
        Set
            ' XmlIgnoreAttribute stops this flag from becoming an element of its own; the
            ' serializer uses it only as the presence switch it finds by the "Specified" suffix.
            ' If either member is renamed so the names no longer pair, the amount is always
            ' written, zero included.
            Me.q04A02112FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0211-3")>  _
    Public Property Q04A02113() As Decimal
        Get
            ' Decimal keeps its scale, and XmlSerializer writes it with invariant formatting. So
            ' 1234.50D goes out as "1234.50", with a point as the separator whatever the machine's
            ' culture.
            Return Me.q04A02113Field
        End Get
        Set
            ' Every amount in this class follows the same rule. Setting the value and setting its
            ' Specified flag are two separate steps, and both are needed for the element to
            ' appear.
            Me.q04A02113Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02113Specified() As Boolean
        Get
            ' With the flag True and the amount 0, an element holding 0 is written. With the flag
            ' False nothing is written, even for a non-zero amount: amount 250 with flag False
            ' gives output with no Q04-A0211-3.
            Return Me.q04A02113FieldSpecified
        End Get
        Set
            ' Clearing this flag drops Q04-A0211-3 from the output without touching the stored
            ' amount, which can still be read in code.
            Me.q04A02113FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0211-4")>  _
    Public Property Q04A02114() As Decimal
        Get
            ' The element name that is written and matched on reading comes from the
            ' XmlElementAttribute string, not the property name. A Visual Basic identifier cannot
            ' contain the hyphens in "Q04-A0211-4", so the two always differ. If the string does
            ' not match an incoming element, that element is treated as unknown and this amount
            ' reads as absent.
            Return Me.q04A02114Field
        End Get
        Set
            ' Option Strict Off governs only code in this file, and each accessor here moves a
            ' value of its own type, so nothing is converted inside them. A caller whose own file
            ' has Option Strict Off can still assign a String such as "12,5" to these Decimal
            ' properties. That conversion follows the current culture, unlike the invariant text
            ' the serializer writes and reads.
            Me.q04A02114Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02114Specified() As Boolean
        Get
            ' When writing, the serializer calls this getter to decide on Q04-A0211-4 and reads
            ' the amount only if it returns True, so the amount's getter is never reached for a
            ' switched-off element.
            Return Me.q04A02114FieldSpecified
        End Get
        Set
            ' While reading, the serializer assigns True here right after storing the parsed
            ' amount. It never assigns False, so for an element absent from the document the flag
            ' keeps the value the new instance started with.
            Me.q04A02114FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0212-1")>  _
    Public Property Q04A02121() As Decimal
        Get
            ' Changing this attribute's string changes both the element written and the element
            ' accepted on reading. It has to match the schema exactly, case included.
            Return Me.q04A02121Field
        End Get
        Set
            ' Nothing here limits the range or sign. A negative amount is stored and written with
            ' a leading minus, so -75.3D goes out as "-75.3".
            Me.q04A02121Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02121Specified() As Boolean
        Get
            ' A read-then-write cycle keeps the input's text for the amount: "75.30" is stored as
            ' 75.30D with scale 2 and written back as "75.30", provided neither the amount nor
            ' this flag is changed in between.
            Return Me.q04A02121FieldSpecified
        End Get
        Set
            ' The flag and the amount are separate fields, so code copying figures between two
            ' instances has to copy both. Copying only Q04A02121 leaves the target's flag as it
            ' was, and the copied figure is then written or dropped according to that old flag.
            Me.q04A02121FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0212-2")>  _
    Public Property Q04A02122() As Decimal
        Get
            ' If the element is present but empty, or its text is not a decimal number,
            ' deserialization fails with an exception rather than leaving this at 0.
            Return Me.q04A02122Field
        End Get
        Set
            ' On reading, the text of Q04-A0212-2 is parsed with invariant rules that allow a
            ' leading sign, a point and surrounding whitespace. "+5" is read as 5 and written back
            ' as "5", while a thousands separator or an exponent, as in "1,234.50" or "1E3", makes
            ' the read fail with an exception.
            Me.q04A02122Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02122Specified() As Boolean
        Get
            ' A zero written for a switched-on flag keeps its scale: 0D goes out as "0", but
            ' 0.00D, such as the result of 5.00D - 5D, goes out as "0.00".
            Return Me.q04A02122FieldSpecified
        End Get
        Set
            Me.q04A02122FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0212-3")>  _
    Public Property Q04A02123() As Decimal
        Get
            ' If the incoming number is beyond Decimal's range (about ±7.9E28), reading fails with
            ' an exception. Fractional digits beyond Decimal's precision are rounded instead.
            Return Me.q04A02123Field
        End Get
        Set
            ' No rounding is applied on assignment, so the stored scale is whatever the caller
            ' computed. Math.Round(12.345D, 2) gives 12.34 under its default to-even rule, while
            ' Math.Round(12.345D, 2, MidpointRounding.AwayFromZero) gives 12.35, and the choice
            ' changes the written text.
            Me.q04A02123Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02123Specified() As Boolean
        Get
            ' Like the other flags, this one is read by the serializer only while Serialize runs;
            ' changing it afterwards has no effect on XML already produced.
            Return Me.q04A02123FieldSpecified
        End Get
        Set
            Me.q04A02123FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0212-4")>  _
    Public Property Q04A02124() As Decimal
        Get
            Return Me.q04A02124Field
        End Get
        Set
            ' Totals built from these amounts stay exact in Decimal: 0.1D + 0.2D equals 0.3D, and
            ' addition keeps the larger scale, so 1.5D + 2.25D gives 3.75D. A sum beyond Decimal's
            ' range throws OverflowException instead of wrapping around.
            Me.q04A02124Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02124Specified() As Boolean
        Get
            Return Me.q04A02124FieldSpecified
        End Get
        Set
            ' Setting Q04A02124 = 10D and Q04A02124Specified = True on an instance makes its
            ' serialized form contain <Q04-A0212-4>10</Q04-A0212-4> among its children.
            Me.q04A02124FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0213-1")>  _
    Public Property Q04A02131() As Decimal
        Get
            ' None of these attributes sets an Order. The written sequence therefore follows the
            ' order in which the serializer finds the members, so moving property declarations can
            ' reorder the output elements.
            Return Me.q04A02131Field
        End Get
        Set
            ' Setting an amount raises no event, so a bound control or a cached total that depends
            ' on this figure is not told it changed and has to be refreshed by the caller.
            Me.q04A02131Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02131Specified() As Boolean
        Get
            ' XmlSerializer builds one mapping from all members of the combined partial class. If
            ' two members anywhere in AnexoAType name the same element, constructing the
            ' serializer for the type fails with InvalidOperationException, so a new amount needs
            ' an element name not used by any other member.
            Return Me.q04A02131FieldSpecified
        End Get
        Set
            Me.q04A02131FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0213-2")>  _
    Public Property Q04A02132() As Decimal
        Get
            Return Me.q04A02132Field
        End Get
        Set
            ' The serializer binds only public properties that have both a public getter and a
            ' public setter. Making this setter non-public or removing it takes Q04-A0213-2 out of
            ' both writing and reading.
            Me.q04A02132Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02132Specified() As Boolean
        Get
            Return Me.q04A02132FieldSpecified
        End Get
        Set
            Me.q04A02132FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0213-3")>  _
    Public Property Q04A02133() As Decimal
        Get
            ' Decimal comparison ignores scale, so 1.0D = 1.00D is True, yet the two are written
            ' as "1.0" and "1.00". Equal amounts therefore do not guarantee equal XML text.
            Return Me.q04A02133Field
        End Get
        Set
            Me.q04A02133Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02133Specified() As Boolean
        Get
            Return Me.q04A02133FieldSpecified
        End Get
        Set
            Me.q04A02133FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0213-4")>  _
    Public Property Q04A02134() As Decimal
        Get
            Return Me.q04A02134Field
        End Get
        Set
            ' XmlConvert.ToString applied to a Decimal gives the same text the serializer writes
            ' for it. That call can check the text for Q04-A0213-4 without serializing the whole
            ' object.
            Me.q04A02134Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02134Specified() As Boolean
        Get
            Return Me.q04A02134FieldSpecified
        End Get
        Set
            Me.q04A02134FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0214-1")>  _
    Public Property Q04A02141() As Decimal
        Get
            Return Me.q04A02141Field
        End Get
        Set
            Me.q04A02141Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02141Specified() As Boolean
        Get
            ' Decimal.ToString without arguments uses the current culture, so code that displays
            ' this amount may show "1234,5" while the XML for Q04-A0214-1 still holds "1234.5".
            Return Me.q04A02141FieldSpecified
        End Get
        Set
            Me.q04A02141FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0214-2")>  _
    Public Property Q04A02142() As Decimal
        Get
            Return Me.q04A02142Field
        End Get
        Set
            Me.q04A02142Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02142Specified() As Boolean
        Get
            Return Me.q04A02142FieldSpecified
        End Get
        Set
            Me.q04A02142FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0214-3")>  _
    Public Property Q04A02143() As Decimal
        Get
            Return Me.q04A02143Field
        End Get
        Set
            ' Division results keep all the digits Decimal can hold. 10D / 3D gives
            ' 3.3333333333333333333333333333, and that full text is what goes out unless the value
            ' is rounded before it is assigned here.
            Me.q04A02143Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02143Specified() As Boolean
        Get
            Return Me.q04A02143FieldSpecified
        End Get
        Set
            Me.q04A02143FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0214-4")>  _
    Public Property Q04A02144() As Decimal
        Get
            Return Me.q04A02144Field
        End Get
        Set
            Me.q04A02144Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02144Specified() As Boolean
        Get
            Return Me.q04A02144FieldSpecified
        End Get
        Set
            Me.q04A02144FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0215-1")>  _
    Public Property Q04A02151() As Decimal
        Get
            Return Me.q04A02151Field
        End Get
        Set
            ' Multiplication adds the scales of its operands: 1000D * 0.23D gives 230.00D, written
            ' as "230.00", while 1000D * 0.2D gives 200.0D, written as "200.0".
            Me.q04A02151Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02151Specified() As Boolean
        Get
            Return Me.q04A02151FieldSpecified
        End Get
        Set
            Me.q04A02151FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0215-2")>  _
    Public Property Q04A02152() As Decimal
        Get
            Return Me.q04A02152Field
        End Get
        Set
            Me.q04A02152Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02152Specified() As Boolean
        Get
            Return Me.q04A02152FieldSpecified
        End Get
        Set
            ' An incoming element is matched by its local name and by the namespace the serializer
            ' expects for AnexoAType's children. The name Q04-A0215-2 under another namespace
            ' neither fills this amount nor sets this flag.
            Me.q04A02152FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0215-3")>  _
    Public Property Q04A02153() As Decimal
        Get
            Return Me.q04A02153Field
        End Get
        Set
            Me.q04A02153Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02153Specified() As Boolean
        Get
            Return Me.q04A02153FieldSpecified
        End Get
        Set
            Me.q04A02153FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0215-4")>  _
    Public Property Q04A02154() As Decimal
        Get
            Return Me.q04A02154Field
        End Get
        Set
            Me.q04A02154Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02154Specified() As Boolean
        Get
            Return Me.q04A02154FieldSpecified
        End Get
        Set
            Me.q04A02154FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0216-1")>  _
    Public Property Q04A02161() As Decimal
        Get
            Return Me.q04A02161Field
        End Get
        Set
            ' The element names in this group go from Q04-A0216-1 to Q04-A0216-3, and each
            ' property name is its element name without hyphens. An incoming element that no
            ' member of the class names is skipped on reading; the serializer's UnknownElement
            ' event reports it if a handler is attached.
            Me.q04A02161Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02161Specified() As Boolean
        Get
            Return Me.q04A02161FieldSpecified
        End Get
        Set
            Me.q04A02161FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0216-3")>  _
    Public Property Q04A02163() As Decimal
        Get
            Return Me.q04A02163Field
        End Get
        Set
            ' Reading sets this pair only when Q04-A0216-3 itself appears. Nothing in the
            ' accessors copies or derives it from Q04-A0216-1, so each switched-on element carries
            ' exactly the figure the caller or the document gave it.
            Me.q04A02163Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02163Specified() As Boolean
        Get
            Return Me.q04A02163FieldSpecified
        End Get
        Set
            Me.q04A02163FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0216-4")>  _
    Public Property Q04A02164() As Decimal
        Get
            Return Me.q04A02164Field
        End Get
        Set
            Me.q04A02164Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02164Specified() As Boolean
        Get
            Return Me.q04A02164FieldSpecified
        End Get
        Set
            Me.q04A02164FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0217-1")>  _
    Public Property Q04A02171() As Decimal
        Get
            Return Me.q04A02171Field
        End Get
        Set
            ' Decimal.MaxValue, 79228162514264337593543950335, is written out digit by digit.
            ' Decimal text never uses an exponent, so the serializer's own output stays within the
            ' parsing rules that reject "1E3".
            Me.q04A02171Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02171Specified() As Boolean
        Get
            Return Me.q04A02171FieldSpecified
        End Get
        Set
            Me.q04A02171FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0217-3")>  _
    Public Property Q04A02173() As Decimal
        Get
            Return Me.q04A02173Field
        End Get
        Set
            ' Math.Round(2.5D) gives 2 and Math.Round(3.5D) gives 4 under the default to-even
            ' rule. Rounding to whole units before assigning here can therefore move half values
            ' down or up.
            Me.q04A02173Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02173Specified() As Boolean
        Get
            Return Me.q04A02173FieldSpecified
        End Get
        Set
            Me.q04A02173FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0217-4")>  _
    Public Property Q04A02174() As Decimal
        Get
            Return Me.q04A02174Field
        End Get
        Set
            Me.q04A02174Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02174Specified() As Boolean
        Get
            Return Me.q04A02174FieldSpecified
        End Get
        Set
            Me.q04A02174FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0218-1-soma")>  _
    Public Property Q04A02181soma() As Decimal
        Get
            ' This amount uses the same presence rule as the others: it is written only while
            ' Q04A02181somaSpecified is True.
            Return Me.q04A02181somaField
        End Get
        Set
            ' This setter computes nothing from the other amounts in the class. Q04-A0218-1-soma
            ' is written exactly as assigned, so any relation to other figures has to be kept by
            ' the caller.
            Me.q04A02181somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02181somaSpecified() As Boolean
        Get
            ' Because of XmlIgnoreAttribute, an input element literally named
            ' Q04A02181somaSpecified is not read into this flag either. The flag changes only
            ' through code or through the serializer finding Q04-A0218-1-soma.
            Return Me.q04A02181somaFieldSpecified
        End Get
        Set
            ' Setting this flag to True while the amount was never assigned writes the element
            ' with whatever value is stored, which is 0 for a Decimal unless set elsewhere.
            Me.q04A02181somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0218-2-soma")>  _
    Public Property Q04A02182soma() As Decimal
        Get
            ' Each -soma amount in group A0218 has its own flag, so switching on
            ' Q04A02181somaSpecified does not switch on this one; writing all four -soma elements
            ' takes four flag assignments.
            Return Me.q04A02182somaField
        End Get
        Set
            Me.q04A02182somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02182somaSpecified() As Boolean
        Get
            Return Me.q04A02182somaFieldSpecified
        End Get
        Set
            ' A total whose flag is False is left out even when the figures it adds up are
            ' written. The output can therefore contain parts without their sum, and keeping the
            ' two consistent is up to the caller.
            Me.q04A02182somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0218-3-soma")>  _
    Public Property Q04A02183soma() As Decimal
        Get
            Return Me.q04A02183somaField
        End Get
        Set
            Me.q04A02183somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02183somaSpecified() As Boolean
        Get
            Return Me.q04A02183somaFieldSpecified
        End Get
        Set
            Me.q04A02183somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0218-4-soma")>  _
    Public Property Q04A02184soma() As Decimal
        Get
            ' A caller filling this total from figures such as 1000.5D and -200D stores 800.5D
            ' and, with the flag set, writes "800.5". Nothing here checks that total against those
            ' figures.
            Return Me.q04A02184somaField
        End Get
        Set
            Me.q04A02184somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02184somaSpecified() As Boolean
        Get
            Return Me.q04A02184somaFieldSpecified
        End Get
        Set
            Me.q04A02184somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0219-1")>  _
    Public Property Q04A02191() As Decimal
        Get
            Return Me.q04A02191Field
        End Get
        Set
            ' Text read from the document converts to Decimal without binary rounding: "0.1"
            ' becomes exactly 0.1D, so figures loaded from XML can be added and compared exactly.
            Me.q04A02191Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02191Specified() As Boolean
        Get
            Return Me.q04A02191FieldSpecified
        End Get
        Set
            Me.q04A02191FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0219-2")>  _
    Public Property Q04A02192() As Decimal
        Get
            Return Me.q04A02192Field
        End Get
        Set
            Me.q04A02192Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02192Specified() As Boolean
        Get
            Return Me.q04A02192FieldSpecified
        End Get
        Set
            ' Decimal has no NaN or infinity, so every value these properties can hold has a
            ' finite text form that the reader accepts back.
            Me.q04A02192FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0219-3")>  _
    Public Property Q04A02193() As Decimal
        Get
            Return Me.q04A02193Field
        End Get
        Set
            Me.q04A02193Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02193Specified() As Boolean
        Get
            Return Me.q04A02193FieldSpecified
        End Get
        Set
            Me.q04A02193FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0219-4")>  _
    Public Property Q04A02194() As Decimal
        Get
            Return Me.q04A02194Field
        End Get
        Set
            Me.q04A02194Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02194Specified() As Boolean
        Get
            Return Me.q04A02194FieldSpecified
        End Get
        Set
            Me.q04A02194FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0220-1")>  _
    Public Property Q04A02201() As Decimal
        Get
            Return Me.q04A02201Field
        End Get
        Set
            ' Converting a Double into one of these amounts keeps at most 15 significant digits.
            ' CDec(1.0 / 3.0) gives 0.333333333333333, not the 28 threes that 1D / 3D gives.
            Me.q04A02201Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02201Specified() As Boolean
        Get
            Return Me.q04A02201FieldSpecified
        End Get
        Set
            Me.q04A02201FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0220-2")>  _
    Public Property Q04A02202() As Decimal
        Get
            Return Me.q04A02202Field
        End Get
        Set
            Me.q04A02202Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02202Specified() As Boolean
        Get
            Return Me.q04A02202FieldSpecified
        End Get
        Set
            Me.q04A02202FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0220-3")>  _
    Public Property Q04A02203() As Decimal
        Get
            Return Me.q04A02203Field
        End Get
        Set
            Me.q04A02203Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02203Specified() As Boolean
        Get
            Return Me.q04A02203FieldSpecified
        End Get
        Set
            ' The same document reads to the same amount on every machine. "1234.50" becomes
            ' 1234.50D whatever the current culture, unlike Decimal.Parse called without a format
            ' provider, which uses that culture.
            Me.q04A02203FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0220-4")>  _
    Public Property Q04A02204() As Decimal
        Get
            Return Me.q04A02204Field
        End Get
        Set
            Me.q04A02204Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02204Specified() As Boolean
        Get
            Return Me.q04A02204FieldSpecified
        End Get
        Set
            Me.q04A02204FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0221-1")>  _
    Public Property Q04A02211() As Decimal
        Get
            Return Me.q04A02211Field
        End Get
        Set
            Me.q04A02211Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02211Specified() As Boolean
        Get
            Return Me.q04A02211FieldSpecified
        End Get
        Set
            Me.q04A02211FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0221-2")>  _
    Public Property Q04A02212() As Decimal
        Get
            Return Me.q04A02212Field
        End Get
        Set
            ' Math.Round(-2.5D) gives -2 and Decimal.Truncate(-2.7D) gives -2, while
            ' Decimal.Floor(-2.7D) gives -3. For negative figures these results differ, and
            ' whichever one is chosen is what this setter stores and the element carries.
            Me.q04A02212Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02212Specified() As Boolean
        Get
            Return Me.q04A02212FieldSpecified
        End Get
        Set
            Me.q04A02212FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0221-3")>  _
    Public Property Q04A02213() As Decimal
        Get
            Return Me.q04A02213Field
        End Get
        Set
            Me.q04A02213Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02213Specified() As Boolean
        Get
            Return Me.q04A02213FieldSpecified
        End Get
        Set
            Me.q04A02213FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0221-4")>  _
    Public Property Q04A02214() As Decimal
        Get
            Return Me.q04A02214Field
        End Get
        Set
            Me.q04A02214Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02214Specified() As Boolean
        Get
            Return Me.q04A02214FieldSpecified
        End Get
        Set
            ' Code that totals figures needs each flag as well as each amount. That way an absent
            ' element counts as missing rather than as 0, and a present 0 still counts as filled;
            ' adding the raw amounts alone treats both cases the same.
            Me.q04A02214FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0222-1")>  _
    Public Property Q04A02221() As Decimal
        Get
            Return Me.q04A02221Field
        End Get
        Set
            Me.q04A02221Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02221Specified() As Boolean
        Get
            Return Me.q04A02221FieldSpecified
        End Get
        Set
            Me.q04A02221FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0222-2")>  _
    Public Property Q04A02222() As Decimal
        Get
            Return Me.q04A02222Field
        End Get
        Set
            Me.q04A02222Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02222Specified() As Boolean
        Get
            Return Me.q04A02222FieldSpecified
        End Get
        Set
            Me.q04A02222FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0222-3")>  _
    Public Property Q04A02223() As Decimal
        Get
            Return Me.q04A02223Field
        End Get
        Set
            ' The written text never has grouping separators: 1234567.89D goes out as
            ' "1234567.89", and the reader does not accept grouping separators either.
            Me.q04A02223Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02223Specified() As Boolean
        Get
            Return Me.q04A02223FieldSpecified
        End Get
        Set
            Me.q04A02223FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0222-4")>  _
    Public Property Q04A02224() As Decimal
        Get
            Return Me.q04A02224Field
        End Get
        Set
            Me.q04A02224Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02224Specified() As Boolean
        Get
            Return Me.q04A02224FieldSpecified
        End Get
        Set
            Me.q04A02224FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0223-1")>  _
    Public Property Q04A02231() As Decimal
        Get
            Return Me.q04A02231Field
        End Get
        Set
            Me.q04A02231Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02231Specified() As Boolean
        Get
            Return Me.q04A02231FieldSpecified
        End Get
        Set
            ' The first XmlSerializer built for AnexoAType generates reader and writer code
            ' covering every pair of members in the class, so that construction is slower than
            ' later ones. The XmlSerializer(Type) constructor reuses the generated code for later
            ' instances in the same process.
            Me.q04A02231FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0223-2")>  _
    Public Property Q04A02232() As Decimal
        Get
            Return Me.q04A02232Field
        End Get
        Set
            Me.q04A02232Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02232Specified() As Boolean
        Get
            Return Me.q04A02232FieldSpecified
        End Get
        Set
            Me.q04A02232FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0223-3")>  _
    Public Property Q04A02233() As Decimal
        Get
            Return Me.q04A02233Field
        End Get
        Set
            Me.q04A02233Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02233Specified() As Boolean
        Get
            Return Me.q04A02233FieldSpecified
        End Get
        Set
            Me.q04A02233FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0223-4")>  _
    Public Property Q04A02234() As Decimal
        Get
            Return Me.q04A02234Field
        End Get
        Set
            ' Any logic added to this setter also runs during deserialization, once for each
            ' Q04-A0223-2 element read, before the serializer sets the matching flag.
            Me.q04A02234Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02234Specified() As Boolean
        Get
            Return Me.q04A02234FieldSpecified
        End Get
        Set
            Me.q04A02234FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0224-1")>  _
    Public Property Q04A02241() As Decimal
        Get
            Return Me.q04A02241Field
        End Get
        Set
            Me.q04A02241Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02241Specified() As Boolean
        Get
            Return Me.q04A02241FieldSpecified
        End Get
        Set
            Me.q04A02241FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0224-2")>  _
    Public Property Q04A02242() As Decimal
        Get
            Return Me.q04A02242Field
        End Get
        Set
            Me.q04A02242Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02242Specified() As Boolean
        Get
            Return Me.q04A02242FieldSpecified
        End Get
        Set
            ' Serialize reports an exception raised inside one of these getters as an
            ' InvalidOperationException whose InnerException holds the original. Logic added to a
            ' getter fails the whole document, not just its own element.
            Me.q04A02242FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0224-3")>  _
    Public Property Q04A02243() As Decimal
        Get
            Return Me.q04A02243Field
        End Get
        Set
            Me.q04A02243Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02243Specified() As Boolean
        Get
            Return Me.q04A02243FieldSpecified
        End Get
        Set
            Me.q04A02243FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0224-4")>  _
    Public Property Q04A02244() As Decimal
        Get
            Return Me.q04A02244Field
        End Get
        Set
            Me.q04A02244Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02244Specified() As Boolean
        Get
            Return Me.q04A02244FieldSpecified
        End Get
        Set
            Me.q04A02244FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0225-1")>  _
    Public Property Q04A02251() As Decimal
        Get
            Return Me.q04A02251Field
        End Get
        Set
            ' A parse failure on Q04-A0225-1 surfaces from Deserialize as an
            ' InvalidOperationException giving the line and position in the document, with the
            ' FormatException or OverflowException as its InnerException.
            Me.q04A02251Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02251Specified() As Boolean
        Get
            Return Me.q04A02251FieldSpecified
        End Get
        Set
            Me.q04A02251FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0225-3")>  _
    Public Property Q04A02253() As Decimal
        Get
            Return Me.q04A02253Field
        End Get
        Set
            ' A literal such as 12.5 is a Double in Visual Basic, and Double to Decimal is a
            ' narrowing conversion. A caller with Option Strict On must therefore write 12.5D or
            ' use CDec to assign it here.
            Me.q04A02253Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02253Specified() As Boolean
        Get
            Return Me.q04A02253FieldSpecified
        End Get
        Set
            Me.q04A02253FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0225-4")>  _
    Public Property Q04A02254() As Decimal
        Get
            Return Me.q04A02254Field
        End Get
        Set
            Me.q04A02254Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02254Specified() As Boolean
        Get
            Return Me.q04A02254FieldSpecified
        End Get
        Set
            Me.q04A02254FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0226-1")>  _
    Public Property Q04A02261() As Decimal
        Get
            Return Me.q04A02261Field
        End Get
        Set
            Me.q04A02261Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02261Specified() As Boolean
        Get
            Return Me.q04A02261FieldSpecified
        End Get
        Set
            Me.q04A02261FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0226-3")>  _
    Public Property Q04A02263() As Decimal
        Get
            Return Me.q04A02263Field
        End Get
        Set
            ' Assigning Nothing here stores 0D, the Decimal default. It neither clears the flag
            ' nor marks the figure as absent.
            Me.q04A02263Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02263Specified() As Boolean
        Get
            Return Me.q04A02263FieldSpecified
        End Get
        Set
            Me.q04A02263FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0226-4")>  _
    Public Property Q04A02264() As Decimal
        Get
            Return Me.q04A02264Field
        End Get
        Set
            Me.q04A02264Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02264Specified() As Boolean
        Get
            Return Me.q04A02264FieldSpecified
        End Get
        Set
            Me.q04A02264FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0227-1-soma")>  _
    Public Property Q04A02271soma() As Decimal
        Get
            Return Me.q04A02271somaField
        End Get
        Set
            ' As with Q04A02181soma, no total is computed here; the stored value is serialized as
            ' given.
            Me.q04A02271somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02271somaSpecified() As Boolean
        Get
            Return Me.q04A02271somaFieldSpecified
        End Get
        Set
            Me.q04A02271somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0227-2-soma")>  _
    Public Property Q04A02272soma() As Decimal
        Get
            ' A caller holding a Decimal? has to check HasValue first, because converting a
            ' Decimal? without a value into this property throws InvalidOperationException.
            ' HasValue fits the flag and Value fits the amount.
            Return Me.q04A02272somaField
        End Get
        Set
            Me.q04A02272somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02272somaSpecified() As Boolean
        Get
            Return Me.q04A02272somaFieldSpecified
        End Get
        Set
            Me.q04A02272somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0227-3-soma")>  _
    Public Property Q04A02273soma() As Decimal
        Get
            Return Me.q04A02273somaField
        End Get
        Set
            Me.q04A02273somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02273somaSpecified() As Boolean
        Get
            Return Me.q04A02273somaFieldSpecified
        End Get
        Set
            ' Passing this property to a ByRef parameter makes Visual Basic read it, pass a
            ' temporary, and call the setter with the result once the call returns. That
            ' write-back leaves the flag untouched.
            Me.q04A02273somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0227-4-soma")>  _
    Public Property Q04A02274soma() As Decimal
        Get
            Return Me.q04A02274somaField
        End Get
        Set
            Me.q04A02274somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02274somaSpecified() As Boolean
        Get
            Return Me.q04A02274somaFieldSpecified
        End Get
        Set
            Me.q04A02274somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0228-1")>  _
    Public Property Q04A02281() As Decimal
        Get
            Return Me.q04A02281Field
        End Get
        Set
            ' Rounding does not pad: Decimal.Round(7.5D, 2) stays 7.5 and is written as "7.5".
            ' Adding 0.00D, as in 7.5D + 0.00D, gives 7.50D and the text "7.50".
            Me.q04A02281Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02281Specified() As Boolean
        Get
            Return Me.q04A02281FieldSpecified
        End Get
        Set
            Me.q04A02281FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0228-2")>  _
    Public Property Q04A02282() As Decimal
        Get
            Return Me.q04A02282Field
        End Get
        Set
            Me.q04A02282Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02282Specified() As Boolean
        Get
            Return Me.q04A02282FieldSpecified
        End Get
        Set
            Me.q04A02282FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0228-3")>  _
    Public Property Q04A02283() As Decimal
        Get
            Return Me.q04A02283Field
        End Get
        Set
            Me.q04A02283Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02283Specified() As Boolean
        Get
            Return Me.q04A02283FieldSpecified
        End Get
        Set
            ' A document holding only Q04-A0228-1 and Q04-A0228-3 yields an instance where those
            ' two flags are True. The -2 and -4 pairs keep the values the new instance started
            ' with, flags and amounts alike.
            Me.q04A02283FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0228-4")>  _
    Public Property Q04A02284() As Decimal
        Get
            Return Me.q04A02284Field
        End Get
        Set
            Me.q04A02284Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02284Specified() As Boolean
        Get
            Return Me.q04A02284FieldSpecified
        End Get
        Set
            Me.q04A02284FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0229-1")>  _
    Public Property Q04A02291() As Decimal
        Get
            Return Me.q04A02291Field
        End Get
        Set
            Me.q04A02291Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02291Specified() As Boolean
        Get
            Return Me.q04A02291FieldSpecified
        End Get
        Set
            Me.q04A02291FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0229-2")>  _
    Public Property Q04A02292() As Decimal
        Get
            Return Me.q04A02292Field
        End Get
        Set
            ' The pairs are separate named properties, so code that treats them uniformly has to
            ' use reflection. It must pair each Decimal property with the Boolean named after it
            ' plus "Specified", the same rule the serializer follows.
            Me.q04A02292Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02292Specified() As Boolean
        Get
            Return Me.q04A02292FieldSpecified
        End Get
        Set
            Me.q04A02292FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0229-3")>  _
    Public Property Q04A02293() As Decimal
        Get
            Return Me.q04A02293Field
        End Get
        Set
            Me.q04A02293Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02293Specified() As Boolean
        Get
            Return Me.q04A02293FieldSpecified
        End Get
        Set
            Me.q04A02293FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0229-4")>  _
    Public Property Q04A02294() As Decimal
        Get
            Return Me.q04A02294Field
        End Get
        Set
            Me.q04A02294Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02294Specified() As Boolean
        Get
            Return Me.q04A02294FieldSpecified
        End Get
        Set
            Me.q04A02294FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0230-1")>  _
    Public Property Q04A02301() As Decimal
        Get
            Return Me.q04A02301Field
        End Get
        Set
            Me.q04A02301Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02301Specified() As Boolean
        Get
            Return Me.q04A02301FieldSpecified
        End Get
        Set
            Me.q04A02301FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0230-2")>  _
    Public Property Q04A02302() As Decimal
        Get
            Return Me.q04A02302Field
        End Get
        Set
            Me.q04A02302Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02302Specified() As Boolean
        Get
            Return Me.q04A02302FieldSpecified
        End Get
        Set
            Me.q04A02302FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0230-3")>  _
    Public Property Q04A02303() As Decimal
        Get
            Return Me.q04A02303Field
        End Get
        Set
            ' Summing one group's figures is ordinary Decimal addition: 10.10D + 20.2D + 30D +
            ' 0.005D gives 60.305D, taking the largest scale among the terms. That is the text
            ' written if the result is assigned to a switched-on amount.
            Me.q04A02303Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02303Specified() As Boolean
        Get
            Return Me.q04A02303FieldSpecified
        End Get
        Set
            Me.q04A02303FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0230-4")>  _
    Public Property Q04A02304() As Decimal
        Get
            Return Me.q04A02304Field
        End Get
        Set
            Me.q04A02304Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04A02304Specified() As Boolean
        Get
            Return Me.q04A02304FieldSpecified
        End Get
        Set
            Me.q04A02304FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q04-A0231-1")>  _
    Public Property Q04A02311() As Decimal
        Get
            ' The serializer pairs Q04-A0231-1 with a public Q04A02311Specified member if
            ' AnexoAType has one, and then gates the element on it as with the other amounts.
            ' Absent such a member, the element is written on every serialization, 0 included.
            Return Me.q04A02311Field
        End Get
        Set
            Me.q04A02311Field = value
        End Set
    End Property
    
End Class
