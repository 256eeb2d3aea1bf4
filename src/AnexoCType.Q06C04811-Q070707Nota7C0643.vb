' Maps a block of numbered XML elements onto properties of the partial class AnexoCType so that
' System.Xml.Serialization.XmlSerializer can read and write them. Each attribute gives the element
' name outright, because hyphenated names such as Q06-C0481-1 are not legal identifiers and the
' serializer would otherwise use the property names. Value-type members come with a Boolean
' partner marked XmlIgnore whose name ends in Specified. The serializer writes the element only
' while that partner is True, and it sets the partner to True when it reads the element back. Each
' property only reads or writes its backing field, so a caller sets a value and its flag as two
' separate steps.
Imports System.Xml.Serialization

Partial Public Class AnexoCType

    ''' <summary>
    ''' Section Q06 runs from code C0481 through C0507, which is 27 codes, and each code has a -1
    ''' and a -2 element, giving 54 Decimal properties of this exact shape. A Decimal cannot be
    ''' Nothing, so an unset property simply reads 0. Without the paired Specified flag there would
    ''' be no way to tell a missing element from an explicit zero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0481-1")>
    Public Property Q06C04811() As Decimal
        Get
            ' The stored Decimal is returned unchanged, and it keeps its scale. As a result,
            ' 150.50D is written as 150.50 and not as 150.5. The text uses invariant formatting
            ' with a dot as the decimal separator, whatever culture the calling thread has.
            Return Me.q06C04811Field
        End Get
        Set
            ' The setter keeps any Decimal as given, negative or very large, with no range check,
            ' and it does not touch Q06C04811Specified. Assigning 150.25 alone therefore writes no
            ' Q06-C0481-1 element. The flag must also be set to True before the figure appears in
            ' the output.
            Me.q06C04811Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps this Boolean itself out of the XML. The serializer links it to Q06C04811
    ''' only through the naming pattern of property name plus Specified. Renaming either member of
    ''' the pair without the other silently breaks that link, and the serializer then stops treating
    ''' this Boolean as the value's switch.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04811Specified() As Boolean
        Get
            ' When Q06-C0481-1 is present in the input, the serializer assigns True here during
            ' deserialization. When the element is absent the flag is not touched, so whatever the
            ' object held before reading stays in place, and the Decimal keeps its earlier value
            ' as well.
            Return Me.q06C04811FieldSpecified
        End Get
        Set
            ' Worked example: setting True while the value is still 0 writes
            ' <Q06-C0481-1>0</Q06-C0481-1>. Setting False hides the element but leaves the stored
            ' Decimal in its field, so switching the flag back on later brings back the old figure
            ' unchanged.
            Me.q06C04811FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The -2 element of a code has its own value and its own flag, separate from the -1 element.
    ''' The two halves of one code can therefore be present or absent independently. For example,
    ''' C0481-1 can be written while C0481-2 is left out, and no code here keeps the two in step.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0481-2")>
    Public Property Q06C04812() As Decimal
        Get
            Return Me.q06C04812Field
        End Get
        Set
            Me.q06C04812Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04812Specified() As Boolean
        Get
            Return Me.q06C04812FieldSpecified
        End Get
        Set
            Me.q06C04812FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' On reading, element text is parsed with XML number rules, not the user's culture. So 1234.56
    ''' is accepted, but 1.234,56 is rejected. A rejected value makes the serializer throw
    ''' InvalidOperationException, which wraps the format error, and the read of the whole document
    ''' stops, not just this one element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0482-1")>
    Public Property Q06C04821() As Decimal
        Get
            Return Me.q06C04821Field
        End Get
        Set
            Me.q06C04821Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04821Specified() As Boolean
        Get
            Return Me.q06C04821FieldSpecified
        End Get
        Set
            Me.q06C04821FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0482-2")>
    Public Property Q06C04822() As Decimal
        Get
            Return Me.q06C04822Field
        End Get
        Set
            Me.q06C04822Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04822Specified() As Boolean
        Get
            Return Me.q06C04822FieldSpecified
        End Get
        Set
            Me.q06C04822FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No Order is given in these attributes. The sequence of elements in the output therefore
    ''' follows the order in which the serializer finds the members. Moving a declaration, even
    ''' within this file, can move where its element appears among its neighbours.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0483-1")>
    Public Property Q06C04831() As Decimal
        Get
            Return Me.q06C04831Field
        End Get
        Set
            Me.q06C04831Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04831Specified() As Boolean
        Get
            Return Me.q06C04831FieldSpecified
        End Get
        Set
            Me.q06C04831FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0483-2")>
    Public Property Q06C04832() As Decimal
        Get
            Return Me.q06C04832Field
        End Get
        Set
            Me.q06C04832Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04832Specified() As Boolean
        Get
            Return Me.q06C04832FieldSpecified
        End Get
        Set
            Me.q06C04832FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0484-1")>
    Public Property Q06C04841() As Decimal
        Get
            Return Me.q06C04841Field
        End Get
        Set
            Me.q06C04841Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04841Specified() As Boolean
        Get
            Return Me.q06C04841FieldSpecified
        End Get
        Set
            Me.q06C04841FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0484-2")>
    Public Property Q06C04842() As Decimal
        Get
            Return Me.q06C04842Field
        End Get
        Set
            Me.q06C04842Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04842Specified() As Boolean
        Get
            Return Me.q06C04842FieldSpecified
        End Get
        Set
            Me.q06C04842FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element names are matched exactly, including case. An input element spelled q06-c0485-1 does
    ''' not bind to this property; the serializer treats it as an unknown node and by default skips
    ''' it. Q06C04851 then keeps its previous value, and its Specified flag is not set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0485-1")>
    Public Property Q06C04851() As Decimal
        Get
            Return Me.q06C04851Field
        End Get
        Set
            Me.q06C04851Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04851Specified() As Boolean
        Get
            Return Me.q06C04851FieldSpecified
        End Get
        Set
            Me.q06C04851FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0485-2")>
    Public Property Q06C04852() As Decimal
        Get
            Return Me.q06C04852Field
        End Get
        Set
            Me.q06C04852Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04852Specified() As Boolean
        Get
            Return Me.q06C04852FieldSpecified
        End Get
        Set
            Me.q06C04852FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0486-1")>
    Public Property Q06C04861() As Decimal
        Get
            Return Me.q06C04861Field
        End Get
        Set
            Me.q06C04861Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04861Specified() As Boolean
        Get
            Return Me.q06C04861FieldSpecified
        End Get
        Set
            Me.q06C04861FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0486-2")>
    Public Property Q06C04862() As Decimal
        Get
            Return Me.q06C04862Field
        End Get
        Set
            Me.q06C04862Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04862Specified() As Boolean
        Get
            Return Me.q06C04862FieldSpecified
        End Get
        Set
            Me.q06C04862FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0487-1")>
    Public Property Q06C04871() As Decimal
        Get
            Return Me.q06C04871Field
        End Get
        Set
            Me.q06C04871Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04871Specified() As Boolean
        Get
            Return Me.q06C04871FieldSpecified
        End Get
        Set
            Me.q06C04871FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0487-2")>
    Public Property Q06C04872() As Decimal
        Get
            Return Me.q06C04872Field
        End Get
        Set
            Me.q06C04872Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04872Specified() As Boolean
        Get
            Return Me.q06C04872FieldSpecified
        End Get
        Set
            Me.q06C04872FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The parser accepts an optional leading sign and a decimal point, but not exponent notation.
    ''' So -12.5 reads as minus twelve and a half, while 1E3 is rejected and aborts the read. Text
    ''' with more digits or a larger size than a Decimal can hold is rejected in the same way.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0488-1")>
    Public Property Q06C04881() As Decimal
        Get
            Return Me.q06C04881Field
        End Get
        Set
            Me.q06C04881Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04881Specified() As Boolean
        Get
            Return Me.q06C04881FieldSpecified
        End Get
        Set
            Me.q06C04881FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0488-2")>
    Public Property Q06C04882() As Decimal
        Get
            Return Me.q06C04882Field
        End Get
        Set
            Me.q06C04882Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04882Specified() As Boolean
        Get
            Return Me.q06C04882FieldSpecified
        End Get
        Set
            Me.q06C04882FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0489-1")>
    Public Property Q06C04891() As Decimal
        Get
            Return Me.q06C04891Field
        End Get
        Set
            Me.q06C04891Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04891Specified() As Boolean
        Get
            Return Me.q06C04891FieldSpecified
        End Get
        Set
            Me.q06C04891FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0489-2")>
    Public Property Q06C04892() As Decimal
        Get
            Return Me.q06C04892Field
        End Get
        Set
            Me.q06C04892Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04892Specified() As Boolean
        Get
            Return Me.q06C04892FieldSpecified
        End Get
        Set
            Me.q06C04892FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0490-1")>
    Public Property Q06C04901() As Decimal
        Get
            Return Me.q06C04901Field
        End Get
        Set
            Me.q06C04901Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04901Specified() As Boolean
        Get
            Return Me.q06C04901FieldSpecified
        End Get
        Set
            Me.q06C04901FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0490-2")>
    Public Property Q06C04902() As Decimal
        Get
            Return Me.q06C04902Field
        End Get
        Set
            Me.q06C04902Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04902Specified() As Boolean
        Get
            Return Me.q06C04902FieldSpecified
        End Get
        Set
            Me.q06C04902FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' To copy one figure from one AnexoCType to another, copy both the value and its Specified
    ''' flag. Copying only the value leaves the target's flag as it was. The figure may then be
    ''' missing from the target's output, or the target may write a value that was never meant to be
    ''' shown.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0491-1")>
    Public Property Q06C04911() As Decimal
        Get
            Return Me.q06C04911Field
        End Get
        Set
            Me.q06C04911Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04911Specified() As Boolean
        Get
            Return Me.q06C04911FieldSpecified
        End Get
        Set
            Me.q06C04911FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0491-2")>
    Public Property Q06C04912() As Decimal
        Get
            Return Me.q06C04912Field
        End Get
        Set
            Me.q06C04912Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04912Specified() As Boolean
        Get
            Return Me.q06C04912FieldSpecified
        End Get
        Set
            Me.q06C04912FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0492-1")>
    Public Property Q06C04921() As Decimal
        Get
            Return Me.q06C04921Field
        End Get
        Set
            Me.q06C04921Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04921Specified() As Boolean
        Get
            Return Me.q06C04921FieldSpecified
        End Get
        Set
            Me.q06C04921FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0492-2")>
    Public Property Q06C04922() As Decimal
        Get
            Return Me.q06C04922Field
        End Get
        Set
            Me.q06C04922Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04922Specified() As Boolean
        Get
            Return Me.q06C04922FieldSpecified
        End Get
        Set
            Me.q06C04922FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0493-1")>
    Public Property Q06C04931() As Decimal
        Get
            Return Me.q06C04931Field
        End Get
        Set
            Me.q06C04931Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04931Specified() As Boolean
        Get
            Return Me.q06C04931FieldSpecified
        End Get
        Set
            Me.q06C04931FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0493-2")>
    Public Property Q06C04932() As Decimal
        Get
            Return Me.q06C04932Field
        End Get
        Set
            Me.q06C04932Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04932Specified() As Boolean
        Get
            Return Me.q06C04932FieldSpecified
        End Get
        Set
            Me.q06C04932FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Clearing a figure means setting its flag to False. Writing 0 into the value does not remove
    ''' the element; it only changes the text to 0. The old Decimal stays in the field after the
    ''' flag is cleared until something overwrites it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0494-1")>
    Public Property Q06C04941() As Decimal
        Get
            Return Me.q06C04941Field
        End Get
        Set
            Me.q06C04941Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04941Specified() As Boolean
        Get
            Return Me.q06C04941FieldSpecified
        End Get
        Set
            Me.q06C04941FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0494-2")>
    Public Property Q06C04942() As Decimal
        Get
            Return Me.q06C04942Field
        End Get
        Set
            Me.q06C04942Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04942Specified() As Boolean
        Get
            Return Me.q06C04942FieldSpecified
        End Get
        Set
            Me.q06C04942FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0495-1")>
    Public Property Q06C04951() As Decimal
        Get
            Return Me.q06C04951Field
        End Get
        Set
            Me.q06C04951Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04951Specified() As Boolean
        Get
            Return Me.q06C04951FieldSpecified
        End Get
        Set
            Me.q06C04951FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0495-2")>
    Public Property Q06C04952() As Decimal
        Get
            Return Me.q06C04952Field
        End Get
        Set
            Me.q06C04952Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04952Specified() As Boolean
        Get
            Return Me.q06C04952FieldSpecified
        End Get
        Set
            Me.q06C04952FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0496-1")>
    Public Property Q06C04961() As Decimal
        Get
            Return Me.q06C04961Field
        End Get
        Set
            Me.q06C04961Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04961Specified() As Boolean
        Get
            Return Me.q06C04961FieldSpecified
        End Get
        Set
            Me.q06C04961FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0496-2")>
    Public Property Q06C04962() As Decimal
        Get
            Return Me.q06C04962Field
        End Get
        Set
            Me.q06C04962Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04962Specified() As Boolean
        Get
            Return Me.q06C04962FieldSpecified
        End Get
        Set
            Me.q06C04962FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' These accessors use plain field reads and writes with no locking. A Decimal takes sixteen
    ''' bytes and is not read or written atomically. If one thread sets a value and its flag while
    ''' another thread serializes, the reader can see a torn Decimal, or a value and flag left from
    ''' different updates.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0497-1")>
    Public Property Q06C04971() As Decimal
        Get
            Return Me.q06C04971Field
        End Get
        Set
            Me.q06C04971Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04971Specified() As Boolean
        Get
            Return Me.q06C04971FieldSpecified
        End Get
        Set
            Me.q06C04971FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0497-2")>
    Public Property Q06C04972() As Decimal
        Get
            Return Me.q06C04972Field
        End Get
        Set
            Me.q06C04972Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04972Specified() As Boolean
        Get
            Return Me.q06C04972FieldSpecified
        End Get
        Set
            Me.q06C04972FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0498-1")>
    Public Property Q06C04981() As Decimal
        Get
            Return Me.q06C04981Field
        End Get
        Set
            Me.q06C04981Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04981Specified() As Boolean
        Get
            Return Me.q06C04981FieldSpecified
        End Get
        Set
            Me.q06C04981FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0498-2")>
    Public Property Q06C04982() As Decimal
        Get
            Return Me.q06C04982Field
        End Get
        Set
            Me.q06C04982Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04982Specified() As Boolean
        Get
            Return Me.q06C04982FieldSpecified
        End Get
        Set
            Me.q06C04982FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0499-1")>
    Public Property Q06C04991() As Decimal
        Get
            Return Me.q06C04991Field
        End Get
        Set
            Me.q06C04991Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04991Specified() As Boolean
        Get
            Return Me.q06C04991FieldSpecified
        End Get
        Set
            Me.q06C04991FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0499-2")>
    Public Property Q06C04992() As Decimal
        Get
            Return Me.q06C04992Field
        End Get
        Set
            Me.q06C04992Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C04992Specified() As Boolean
        Get
            Return Me.q06C04992FieldSpecified
        End Get
        Set
            Me.q06C04992FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Only the string in the attribute decides the element name in the XML. The property pair can
    ''' be renamed freely as long as the value and its Specified partner change together. Editing
    ''' the string, however, changes which element is read and written, and older documents will no
    ''' longer bind to this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0500-1")>
    Public Property Q06C05001() As Decimal
        Get
            Return Me.q06C05001Field
        End Get
        Set
            Me.q06C05001Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C05001Specified() As Boolean
        Get
            Return Me.q06C05001FieldSpecified
        End Get
        Set
            Me.q06C05001FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0500-2")>
    Public Property Q06C05002() As Decimal
        Get
            Return Me.q06C05002Field
        End Get
        Set
            Me.q06C05002Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C05002Specified() As Boolean
        Get
            Return Me.q06C05002FieldSpecified
        End Get
        Set
            Me.q06C05002FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0501-1")>
    Public Property Q06C05011() As Decimal
        Get
            Return Me.q06C05011Field
        End Get
        Set
            Me.q06C05011Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C05011Specified() As Boolean
        Get
            Return Me.q06C05011FieldSpecified
        End Get
        Set
            Me.q06C05011FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0501-2")>
    Public Property Q06C05012() As Decimal
        Get
            Return Me.q06C05012Field
        End Get
        Set
            Me.q06C05012Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C05012Specified() As Boolean
        Get
            Return Me.q06C05012FieldSpecified
        End Get
        Set
            Me.q06C05012FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0502-1")>
    Public Property Q06C05021() As Decimal
        Get
            Return Me.q06C05021Field
        End Get
        Set
            Me.q06C05021Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C05021Specified() As Boolean
        Get
            Return Me.q06C05021FieldSpecified
        End Get
        Set
            Me.q06C05021FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0502-2")>
    Public Property Q06C05022() As Decimal
        Get
            Return Me.q06C05022Field
        End Get
        Set
            Me.q06C05022Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C05022Specified() As Boolean
        Get
            Return Me.q06C05022FieldSpecified
        End Get
        Set
            Me.q06C05022FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading 100.00 gives a Decimal with scale 2. It compares equal to 100, yet it is written
    ''' back as 100.00. A read followed by a write therefore keeps the trailing zeros of the input
    ''' text instead of normalising them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0503-1")>
    Public Property Q06C05031() As Decimal
        Get
            Return Me.q06C05031Field
        End Get
        Set
            Me.q06C05031Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C05031Specified() As Boolean
        Get
            Return Me.q06C05031FieldSpecified
        End Get
        Set
            Me.q06C05031FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0503-2")>
    Public Property Q06C05032() As Decimal
        Get
            Return Me.q06C05032Field
        End Get
        Set
            Me.q06C05032Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C05032Specified() As Boolean
        Get
            Return Me.q06C05032FieldSpecified
        End Get
        Set
            Me.q06C05032FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0504-1")>
    Public Property Q06C05041() As Decimal
        Get
            Return Me.q06C05041Field
        End Get
        Set
            Me.q06C05041Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C05041Specified() As Boolean
        Get
            Return Me.q06C05041FieldSpecified
        End Get
        Set
            Me.q06C05041FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0504-2")>
    Public Property Q06C05042() As Decimal
        Get
            Return Me.q06C05042Field
        End Get
        Set
            Me.q06C05042Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C05042Specified() As Boolean
        Get
            Return Me.q06C05042FieldSpecified
        End Get
        Set
            Me.q06C05042FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0505-1")>
    Public Property Q06C05051() As Decimal
        Get
            Return Me.q06C05051Field
        End Get
        Set
            Me.q06C05051Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C05051Specified() As Boolean
        Get
            Return Me.q06C05051FieldSpecified
        End Get
        Set
            Me.q06C05051FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0505-2")>
    Public Property Q06C05052() As Decimal
        Get
            Return Me.q06C05052Field
        End Get
        Set
            Me.q06C05052Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C05052Specified() As Boolean
        Get
            Return Me.q06C05052FieldSpecified
        End Get
        Set
            Me.q06C05052FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The Decimal elements of Q06 are plain, independent storage slots. Nothing in these accessors
    ''' adds up a code, checks a -2 value against its -1 partner, or rounds to a fixed number of
    ''' places, so any such rule has to be applied before values are assigned here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0506-1")>
    Public Property Q06C05061() As Decimal
        Get
            Return Me.q06C05061Field
        End Get
        Set
            Me.q06C05061Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C05061Specified() As Boolean
        Get
            Return Me.q06C05061FieldSpecified
        End Get
        Set
            Me.q06C05061FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0506-2")>
    Public Property Q06C05062() As Decimal
        Get
            Return Me.q06C05062Field
        End Get
        Set
            Me.q06C05062Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C05062Specified() As Boolean
        Get
            Return Me.q06C05062FieldSpecified
        End Get
        Set
            Me.q06C05062FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06-C0507-1")>
    Public Property Q06C05071() As Decimal
        Get
            Return Me.q06C05071Field
        End Get
        Set
            Me.q06C05071Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C05071Specified() As Boolean
        Get
            Return Me.q06C05071FieldSpecified
        End Get
        Set
            Me.q06C05071FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C0507-2 is the last Decimal pair of Q06. It behaves exactly like C0481-1: an explicit
    ''' element name, a value that defaults to 0, and an ignored Specified flag that alone decides
    ''' whether the element is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0507-2")>
    Public Property Q06C05072() As Decimal
        Get
            Return Me.q06C05072Field
        End Get
        Set
            Me.q06C05072Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag for Q06-C0507-2 works on the same terms as the others. True writes the element
    ''' whatever the value, and False leaves it out. The serializer sets it to True only when it
    ''' actually reads that element from the input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06C05072Specified() As Boolean
        Get
            Return Me.q06C05072FieldSpecified
        End Get
        Set
            Me.q06C05072FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each Q07 note starts with a Boolean indicator. On output it is written as true or false. On
    ''' input the text true, false, 1 or 0 is accepted, while a word such as yes is rejected and
    ''' stops the read. False is also the default value, so this property too needs a Specified
    ''' partner.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0701-Nota1-indicador")>
    Public Property Q070701Nota1indicador() As Boolean
        Get
            Return Me.q070701Nota1indicadorField
        End Get
        Set
            Me.q070701Nota1indicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' Leaving the indicator out and writing false are two different results. For example,
    ''' Q070701Nota1indicador set to False with this flag True produces
    ''' &lt;Q07-0701-Nota1-indicador&gt;false&lt;/Q07-0701-Nota1-indicador&gt;, while the flag set
    ''' to False produces no indicator element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070701Nota1indicadorSpecified() As Boolean
        Get
            Return Me.q070701Nota1indicadorFieldSpecified
        End Get
        Set
            Me.q070701Nota1indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A String is a reference type, so this comment element needs no Specified partner. Nothing
    ''' leaves the element out, while an empty string writes an empty element, and reading that
    ''' empty element back gives an empty string, not Nothing. Characters such as &amp; and &lt; are
    ''' escaped on output, so callers must not escape them first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0701-Nota1-comentario")>
    Public Property Q070701Nota1comentario() As String
        Get
            Return Me.q070701Nota1comentarioField
        End Get
        Set
            Me.q070701Nota1comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' The indicator and comment of a note are independent in this class. A comment can be written
    ''' while the indicator is absent or False, and the reverse is also possible. Any rule tying the
    ''' text of a note to its indicator has to live outside these accessors.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0702-Nota2-indicador")>
    Public Property Q070702Nota2indicador() As Boolean
        Get
            Return Me.q070702Nota2indicadorField
        End Get
        Set
            Me.q070702Nota2indicadorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070702Nota2indicadorSpecified() As Boolean
        Get
            Return Me.q070702Nota2indicadorFieldSpecified
        End Get
        Set
            Me.q070702Nota2indicadorFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0702-Nota2-comentario")>
    Public Property Q070702Nota2comentario() As String
        Get
            Return Me.q070702Nota2comentarioField
        End Get
        Set
            Me.q070702Nota2comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Note 3 has the same three-member layout as notes 1 and 2: an indicator, its Specified flag,
    ''' and a free-text comment. No maximum length is enforced here, so a comment of any size is
    ''' written out in full.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0703-Nota3-indicador")>
    Public Property Q070703Nota3indicador() As Boolean
        Get
            Return Me.q070703Nota3indicadorField
        End Get
        Set
            Me.q070703Nota3indicadorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070703Nota3indicadorSpecified() As Boolean
        Get
            Return Me.q070703Nota3indicadorFieldSpecified
        End Get
        Set
            Me.q070703Nota3indicadorFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0703-Nota3-comentario")>
    Public Property Q070703Nota3comentario() As String
        Get
            Return Me.q070703Nota3comentarioField
        End Get
        Set
            Me.q070703Nota3comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Note 4 keeps the indicator and comment of the earlier notes, but adds a list of lines
    ''' between them. In this way its data can hold repeated structured rows as well as a single
    ''' flag and text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0704-Nota4-indicador")>
    Public Property Q070704Nota4indicador() As Boolean
        Get
            Return Me.q070704Nota4indicadorField
        End Get
        Set
            Me.q070704Nota4indicadorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070704Nota4indicadorSpecified() As Boolean
        Get
            Return Me.q070704Nota4indicadorFieldSpecified
        End Get
        Set
            Me.q070704Nota4indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlArray names the wrapper element and XmlArrayItem names each child, so the output looks
    ''' like &lt;Q07-0704-Nota4-lista&gt; holding one &lt;Q07-0704-Nota4-linha&gt; per entry.
    ''' Because IsNullable is False, an entry that is Nothing is not written as a nil element; it is
    ''' simply left out.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Q07-0704-Nota4-linha", IsNullable:=False), System.Xml.Serialization.XmlArrayAttribute("Q07-0704-Nota4-lista")>
    Public Property Q070704Nota4lista() As AnexoCTypeQ070704Nota4linha()
        Get
            ' The getter hands back the same array object that is stored in the field. Changing an
            ' entry through the returned array changes this AnexoCType directly, with no need to
            ' assign the array back.
            Return Me.q070704Nota4listaField
        End Get
        Set
            ' The setter stores the array reference as given. Nothing leaves out the whole lista
            ' wrapper, while a zero-length array writes an empty wrapper. Arrays have a fixed
            ' length, so adding a line means building a longer array: three lines plus one gives a
            ' length-4 array, which is then assigned here.
            Me.q070704Nota4listaField = value
        End Set
    End Property

    ''' <summary>
    ''' The Note 4 comment follows the list. Whether it is written depends only on whether it is
    ''' Nothing, not on the indicator flag or on how many lines the list holds.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0704-Nota4-comentario")>
    Public Property Q070704Nota4comentario() As String
        Get
            Return Me.q070704Nota4comentarioField
        End Get
        Set
            Me.q070704Nota4comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Note 5 returns to the simple shape of an indicator with its Specified partner and a comment,
    ''' with no list.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0705-Nota5-indicador")>
    Public Property Q070705Nota5indicador() As Boolean
        Get
            Return Me.q070705Nota5indicadorField
        End Get
        Set
            Me.q070705Nota5indicadorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070705Nota5indicadorSpecified() As Boolean
        Get
            Return Me.q070705Nota5indicadorFieldSpecified
        End Get
        Set
            Me.q070705Nota5indicadorFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0705-Nota5-comentario")>
    Public Property Q070705Nota5comentario() As String
        Get
            Return Me.q070705Nota5comentarioField
        End Get
        Set
            Me.q070705Nota5comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Note 6 follows the Note 4 layout of indicator, list and comment. Its lines use their own
    ''' type, AnexoCTypeQ070706Nota6linha. An array of Note 4 lines cannot be assigned to it without
    ''' a compile error, even if the two line types happen to hold similar data.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0706-Nota6-indicador")>
    Public Property Q070706Nota6indicador() As Boolean
        Get
            Return Me.q070706Nota6indicadorField
        End Get
        Set
            Me.q070706Nota6indicadorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070706Nota6indicadorSpecified() As Boolean
        Get
            Return Me.q070706Nota6indicadorFieldSpecified
        End Get
        Set
            Me.q070706Nota6indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The wrapper and item names here carry the Nota6 prefix. Input that uses Nota4 element names
    ''' inside this list therefore does not bind to it; those lines are skipped as unknown elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Q07-0706-Nota6-linha", IsNullable:=False), System.Xml.Serialization.XmlArrayAttribute("Q07-0706-Nota6-lista")>
    Public Property Q070706Nota6lista() As AnexoCTypeQ070706Nota6linha()
        Get
            Return Me.q070706Nota6listaField
        End Get
        Set
            Me.q070706Nota6listaField = value
        End Set
    End Property

    ''' <summary>
    ''' A comment of Nothing leaves the Note 6 comment element out, even when the list above it has
    ''' entries.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0706-Nota6-comentario")>
    Public Property Q070706Nota6comentario() As String
        Get
            Return Me.q070706Nota6comentarioField
        End Get
        Set
            Me.q070706Nota6comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Note 7 pairs its indicator with a run of whole-number codes, C0637 to C0643, in place of a
    ''' comment. That run is seven Long properties, each mapped to its own element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0707-Nota7-indicador")>
    Public Property Q070707Nota7indicador() As Boolean
        Get
            Return Me.q070707Nota7indicadorField
        End Get
        Set
            Me.q070707Nota7indicadorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070707Nota7indicadorSpecified() As Boolean
        Get
            Return Me.q070707Nota7indicadorFieldSpecified
        End Get
        Set
            Me.q070707Nota7indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' These codes are Long, so the element text must be a whole number within the 64-bit signed
    ''' range. For example, 1500 reads as 1500, while 1500.5 or 1,500 is rejected and stops the
    ''' read, because no fraction or group separator is allowed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0707-Nota7-C0637")>
    Public Property Q070707Nota7C0637() As Long
        Get
            Return Me.q070707Nota7C0637Field
        End Get
        Set
            Me.q070707Nota7C0637Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag works as in Q06: True writes Q07-0707-Nota7-C0637 even when the value is 0. The
    ''' serializer sets it to True only when it reads that element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070707Nota7C0637Specified() As Boolean
        Get
            Return Me.q070707Nota7C0637FieldSpecified
        End Get
        Set
            Me.q070707Nota7C0637FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each Note 7 code has its own value and its own presence flag. Nothing here adds them up,
    ''' orders them or compares them, so C0638 can be present while C0637 is absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0707-Nota7-C0638")>
    Public Property Q070707Nota7C0638() As Long
        Get
            Return Me.q070707Nota7C0638Field
        End Get
        Set
            Me.q070707Nota7C0638Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070707Nota7C0638Specified() As Boolean
        Get
            Return Me.q070707Nota7C0638FieldSpecified
        End Get
        Set
            Me.q070707Nota7C0638FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0707-Nota7-C0639")>
    Public Property Q070707Nota7C0639() As Long
        Get
            Return Me.q070707Nota7C0639Field
        End Get
        Set
            Me.q070707Nota7C0639Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070707Nota7C0639Specified() As Boolean
        Get
            Return Me.q070707Nota7C0639FieldSpecified
        End Get
        Set
            Me.q070707Nota7C0639FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Negative numbers are accepted for these Longs both when assigned and when read. For example,
    ''' -40 is stored and written back as -40, with no sign check here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0707-Nota7-C0640")>
    Public Property Q070707Nota7C0640() As Long
        Get
            Return Me.q070707Nota7C0640Field
        End Get
        Set
            Me.q070707Nota7C0640Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070707Nota7C0640Specified() As Boolean
        Get
            Return Me.q070707Nota7C0640FieldSpecified
        End Get
        Set
            Me.q070707Nota7C0640FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0707-Nota7-C0641")>
    Public Property Q070707Nota7C0641() As Long
        Get
            Return Me.q070707Nota7C0641Field
        End Get
        Set
            Me.q070707Nota7C0641Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070707Nota7C0641Specified() As Boolean
        Get
            Return Me.q070707Nota7C0641FieldSpecified
        End Get
        Set
            Me.q070707Nota7C0641FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C0642 is written in full digits with no grouping or decimal point. 1234567 therefore appears
    ''' as 1234567, whatever number format the calling thread uses.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0707-Nota7-C0642")>
    Public Property Q070707Nota7C0642() As Long
        Get
            Return Me.q070707Nota7C0642Field
        End Get
        Set
            Me.q070707Nota7C0642Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070707Nota7C0642Specified() As Boolean
        Get
            Return Me.q070707Nota7C0642FieldSpecified
        End Get
        Set
            Me.q070707Nota7C0642FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C0643 is the last Note 7 code and maps to Q07-0707-Nota7-C0643. On input, text past the Long
    ''' range, such as 9223372036854775808, cannot be stored and causes the read to fail instead of
    ''' wrapping around.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0707-Nota7-C0643")>
    Public Property Q070707Nota7C0643() As Long
        Get
            Return Me.q070707Nota7C0643Field
        End Get
        Set
            ' The setter stores any Long as given, including 0 and negative values, with no bounds
            ' or range check.
            Me.q070707Nota7C0643Field = value
        End Set
    End Property

End Class
