' Holds one block of reported figures for XmlSerializer, mapping each public property to the
' hyphenated element name given in its XmlElementAttribute. Nearly all figures are Decimal amounts
' with a Boolean Specified partner: a caller sets the amount and the flag, the serializer writes
' the element only while the flag is True, and on reading it stores the value and sets the flag. A
' text item and a Boolean indicator sit among the amounts, and the text relies on Nothing to be
' left out. Every getter shown returns its backing field and every setter overwrites it, so no
' member checks, rounds or links one figure to another.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType

    ''' <summary>
    ''' Every amount in this class is a pair: a Decimal value and a Boolean partner with the same
    ''' name plus the suffix Specified. A Decimal can never be Nothing, so the partner flag is the
    ''' only way to mark a figure as absent rather than zero. XmlSerializer writes this element only
    ''' while its partner flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5599-3")>
    Public Property Q05A05072AA55993() As Decimal
        Get
            ' The getter returns whatever was last stored. It returns 0 when nothing was set or
            ' when the element was missing from a file read back. Check the Specified partner
            ' before treating 0 as a reported figure.
            Return Me.q05A05072AA55993Field
        End Get
        Set(ByVal value As Decimal)
            ' Setting an amount does not touch its Specified partner. If a caller assigns a value
            ' but leaves the flag False, the element is left out of the output and no error is
            ' raised.
            Me.q05A05072AA55993Field = Value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps this flag from appearing as an element of its own. The serializer only
    ''' consults it, through the Name plus Specified naming rule, to decide whether to write
    ''' Q05A-05072A-A5599-3. If either member of the pair is renamed without the other, the pairing
    ''' is lost and the amount is then always written.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A05072AA55993Specified() As Boolean
        Get
            ' A Boolean field that nothing has assigned holds False. This therefore returns False
            ' until a caller or Deserialize sets it, and until then Q05A-05072A-A5599-3 stays out
            ' of the output.
            Return Me.q05A05072AA55993FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' When XmlSerializer reads a document, it sets this flag to True for each element it
            ' finds. After deserialising, True means the element was present in the file, even if
            ' its value was 0.
            Me.q05A05072AA55993FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The XML element name comes from the attribute string, not from the property name. The
    ''' property name is the element name with the hyphens removed, because hyphens are not allowed
    ''' in Visual Basic identifiers: "Q05A-05072A-A5599-4" becomes Q05A05072AA55994. Changing the
    ''' attribute string changes the file the portal receives, while renaming only the property does
    ''' not.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5599-4")>
    Public Property Q05A05072AA55994() As Decimal
        Get
            ' Decimal is a value type, so the caller receives a copy. Changing the returned number
            ' in calling code does not change what will be written unless the new number is
            ' assigned back through the setter.
            Return Me.q05A05072AA55994Field
        End Get
        Set(ByVal value As Decimal)
            ' An amount of 0 with its flag set to True is written as an element holding 0. That
            ' output differs from leaving the element out.
            Me.q05A05072AA55994Field = Value
        End Set
    End Property

    ''' <summary>
    ''' The bare name XmlIgnore is found through the Imports line at the top of the file. The
    ''' element attributes are fully qualified and do not depend on that line.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A05072AA55994Specified() As Boolean
        Get
            ' Code that walks these properties by reflection can pair them the way the serializer
            ' does. Append Specified to an amount's property name, so Q05A05072AA55994 gives
            ' Q05A05072AA55994Specified, and the Boolean property with that name is its flag.
            Return Me.q05A05072AA55994FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Clearing the flag does not reset the stored amount. If the flag is later set back to
            ' True, the old value is written again, so reset both when a figure is withdrawn.
            Me.q05A05072AA55994FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Decimals are written in invariant form, so the separator is always a point whatever the
    ''' Windows regional settings are. The scale of the Decimal is kept: 1234.5D is written as
    ''' 1234.5 and 1234.50D as 1234.50. Round before assigning if a fixed number of places is wanted
    ''' in the file.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5599-5")>
    Public Property Q05A05072AA55995() As Decimal
        Get
            ' The getter can return any Decimal, up to about 7.9 × 10^28 in size with 28 or 29
            ' significant digits. For example, 1D / 3D is stored and returned as
            ' 0.3333333333333333333333333333 and would be written with all 28 decimal places.
            Return Me.q05A05072AA55995Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter does no range or sign check. A negative amount is stored as given and
            ' written with a leading minus sign.
            Me.q05A05072AA55995Field = Value
        End Set
    End Property

    ''' <summary>
    ''' The trailing underscore joins this attribute to the property on the next line. The
    ''' XmlElementAttribute lines get the same result through implicit line continuation, so both
    ''' forms attach the attribute in the same way.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A05072AA55995Specified() As Boolean
        Get
            ' Whether A5599-5 appears depends only on this flag's state at the moment Serialize
            ' runs. It does not matter whether the amount or the flag was assigned first, or how
            ' often either changed before that.
            Return Me.q05A05072AA55995FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting this True without ever assigning Q05A05072AA55995 writes an element holding
            ' 0, because a Decimal field that nothing has assigned holds 0.
            Me.q05A05072AA55995FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The "-soma" suffix is part of the element name and must stay in the attribute string. In the
    ''' property name it remains as plain text after the digits, so "Q05A-05072A-A5599-6-soma"
    ''' becomes Q05A05072AA55996soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5599-6-soma")>
    Public Property Q05A05072AA55996soma() As Decimal
        Get
            ' XML names are case-sensitive, so the lower-case soma in the attribute string must be
            ' kept exactly. An incoming element named Q05A-05072A-A5599-6-Soma would not match,
            ' and reading it would leave this property at 0 and its flag False.
            Return Me.q05A05072AA55996somaField
        End Get
        Set(ByVal value As Decimal)
            ' The setter is declared with a parameter called value but uses Value. Visual Basic
            ' names are case-insensitive, so both spellings refer to the same parameter, and this
            ' holds in every setter in the class.
            Me.q05A05072AA55996somaField = Value
        End Set
    End Property

    ''' <summary>
    ''' Two element names that differ only by hyphens map to the same property name. For example,
    ''' Q05A-05072A-A5600-1-soma and a name Q05A-05072A-A56001-soma would both give
    ''' Q05A05072AA56001soma. Adding such a second element would need a different property name,
    ''' with the attribute string still carrying the exact element name.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q05A05072AA55996somaSpecified() As Boolean
        Get
            Return Me.q05A05072AA55996somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05072AA55996somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Nothing in this class computes one amount from the others. Each "-soma" element holds
    ''' exactly what the caller stored, so any relation between these figures has to be established
    ''' before assignment.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5600-1-soma")>
    Public Property Q05A05072AA56001soma() As Decimal
        Get
            ' If a caller adds several amounts to produce this figure, Decimal addition throws
            ' OverflowException once the total passes Decimal.MaxValue,
            ' 79228162514264337593543950335, instead of wrapping round. A failed sum therefore
            ' never reaches this setter.
            Return Me.q05A05072AA56001somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05072AA56001somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05072AA56001somaSpecified() As Boolean
        Get
            Return Me.q05A05072AA56001somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' An amount whose flag is False is still held and still returned by its getter; it is
            ' only left out of the XML. Code that totals figures from this object must test each
            ' flag itself if absent figures are to count as nothing.
            Me.q05A05072AA56001somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' A5599-6 and A5600-1 through A5600-6 form a run of seven -soma elements, each with its own
    ''' flag. Setting one flag True writes only that element, never its neighbours.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5600-2-soma")>
    Public Property Q05A05072AA56002soma() As Decimal
        Get
            Return Me.q05A05072AA56002somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05072AA56002somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05072AA56002somaSpecified() As Boolean
        Get
            Return Me.q05A05072AA56002somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05072AA56002somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Math.Round with a digit count rounds halves to the even neighbour by default.
    ''' Math.Round(2.345D, 2) gives 2.34 and Math.Round(2.355D, 2) gives 2.36. Pass
    ''' MidpointRounding.AwayFromZero if 2.345 must become 2.35 before it is stored here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5600-3-soma")>
    Public Property Q05A05072AA56003soma() As Decimal
        Get
            Return Me.q05A05072AA56003somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05072AA56003somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05072AA56003somaSpecified() As Boolean
        Get
            Return Me.q05A05072AA56003somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05072AA56003somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' 0.00D and 0D are equal as numbers but differ in scale. With the flag True, this element is
    ''' written as 0.00 in the first case and as 0 in the second.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5600-4-soma")>
    Public Property Q05A05072AA56004soma() As Decimal
        Get
            Return Me.q05A05072AA56004somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05072AA56004somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05072AA56004somaSpecified() As Boolean
        Get
            Return Me.q05A05072AA56004somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05072AA56004somaFieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5600-5-soma")>
    Public Property Q05A05072AA56005soma() As Decimal
        Get
            Return Me.q05A05072AA56005somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05072AA56005somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05072AA56005somaSpecified() As Boolean
        Get
            Return Me.q05A05072AA56005somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05072AA56005somaFieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5600-6-soma")>
    Public Property Q05A05072AA56006soma() As Decimal
        Get
            Return Me.q05A05072AA56006somaField
        End Get
        Set(ByVal value As Decimal)
            ' Reading the getter straight after the setter returns exactly what was stored,
            ' trailing zeros included. No normalisation happens between the two.
            Me.q05A05072AA56006somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05072AA56006somaSpecified() As Boolean
        Get
            Return Me.q05A05072AA56006somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05072AA56006somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' When reading, an element whose text is not a valid xs:decimal, or is outside the Decimal
    ''' range, makes Deserialize throw an InvalidOperationException that wraps the parse error. No
    ''' object is returned in that case.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5601-1")>
    Public Property Q05A05072AA56011() As Decimal
        Get
            ' When reading, the decimal parse accepts a leading sign and surrounding white space,
            ' so " +12.50 " loads as 12.50. It rejects a comma separator such as 12,50 and
            ' exponent forms such as 1.25E1, which end in the exception described above.
            Return Me.q05A05072AA56011Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05072AA56011Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05072AA56011Specified() As Boolean
        Get
            Return Me.q05A05072AA56011FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05072AA56011FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5601-2")>
    Public Property Q05A05072AA56012() As Decimal
        Get
            ' An element that is present but empty, such as <Q05A-05072A-A5601-2/>, is not a valid
            ' decimal either. It fails in the same way rather than loading as 0 with the flag
            ' True.
            Return Me.q05A05072AA56012Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05072AA56012Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05072AA56012Specified() As Boolean
        Get
            Return Me.q05A05072AA56012FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05072AA56012FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5601-3")>
    Public Property Q05A05072AA56013() As Decimal
        Get
            ' Deserialize creates the object through its parameterless constructor and then
            ' assigns only the elements it finds. Any element absent from the file leaves both
            ' this amount and its flag at their initial values.
            Return Me.q05A05072AA56013Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05072AA56013Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05072AA56013Specified() As Boolean
        Get
            Return Me.q05A05072AA56013FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05072AA56013FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5601-4")>
    Public Property Q05A05072AA56014() As Decimal
        Get
            ' Round trip example: set Q05A05072AA56014 to 75.5D and its flag True, serialize, then
            ' deserialize into a new object, which returns 75.5 and True. With the flag False
            ' instead, the new object returns 0 and False, and the 75.5 is lost.
            Return Me.q05A05072AA56014Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05072AA56014Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05072AA56014Specified() As Boolean
        Get
            Return Me.q05A05072AA56014FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05072AA56014FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5601-5")>
    Public Property Q05A05072AA56015() As Decimal
        Get
            Return Me.q05A05072AA56015Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05072AA56015Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05072AA56015Specified() As Boolean
        Get
            Return Me.q05A05072AA56015FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05072AA56015FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' A5601-1 through A5601-5 carry no suffix while A5601-6 does, and the property names follow
    ''' that. The pair for A5601-6 is therefore Q05A05072AA56016soma and
    ''' Q05A05072AA56016somaSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05072A-A5601-6-soma")>
    Public Property Q05A05072AA56016soma() As Decimal
        Get
            Return Me.q05A05072AA56016somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05072AA56016somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05072AA56016somaSpecified() As Boolean
        Get
            Return Me.q05A05072AA56016somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05072AA56016somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' None of the element attributes here sets an Order value. The sequence of elements in the
    ''' output therefore comes from the order the serializer sees the members, so keep each property
    ''' where it stands. Moving a property can move its element in the file.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5602-1-soma")>
    Public Property Q05A05073AA56021soma() As Decimal
        Get
            ' Flags are never written, so placing a Specified property next to its amount has no
            ' effect on element order. Only the relative position of the properties that carry an
            ' XmlElementAttribute matters.
            Return Me.q05A05073AA56021somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56021somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56021somaSpecified() As Boolean
        Get
            Return Me.q05A05073AA56021somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56021somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The prefix in the element names changes from 05072A to 05073A. Nothing in the code groups
    ''' elements by prefix; the prefix is only text inside each attribute string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5602-4-soma")>
    Public Property Q05A05073AA56024soma() As Decimal
        Get
            Return Me.q05A05073AA56024somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56024somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56024somaSpecified() As Boolean
        Get
            Return Me.q05A05073AA56024somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56024somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' This element has no "-soma" suffix, while its neighbour does. The suffix is only part of the
    ''' name, and the value and flag pairing works the same way for both.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5603-1")>
    Public Property Q05A05073AA56031() As Decimal
        Get
            ' Element numbers in this group jump in pairs such as A5603-1 and A5603-4. Nothing
            ' derives these numbers from a counter, so gaps between them carry no meaning for this
            ' code, and no property has to exist to fill them.
            Return Me.q05A05073AA56031Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56031Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56031Specified() As Boolean
        Get
            Return Me.q05A05073AA56031FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56031FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5603-4-soma")>
    Public Property Q05A05073AA56034soma() As Decimal
        Get
            Return Me.q05A05073AA56034somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56034somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56034somaSpecified() As Boolean
        Get
            Return Me.q05A05073AA56034somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56034somaFieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5604-1")>
    Public Property Q05A05073AA56041() As Decimal
        Get
            Return Me.q05A05073AA56041Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56041Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56041Specified() As Boolean
        Get
            Return Me.q05A05073AA56041FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56041FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5604-4-soma")>
    Public Property Q05A05073AA56044soma() As Decimal
        Get
            ' Assigning a second value replaces the first without trace. There is no change event
            ' or dirty flag to tell a caller that a figure was altered after it was first set.
            Return Me.q05A05073AA56044somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56044somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56044somaSpecified() As Boolean
        Get
            Return Me.q05A05073AA56044somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56044somaFieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5605-1")>
    Public Property Q05A05073AA56051() As Decimal
        Get
            Return Me.q05A05073AA56051Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56051Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56051Specified() As Boolean
        Get
            Return Me.q05A05073AA56051FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56051FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5605-4-soma")>
    Public Property Q05A05073AA56054soma() As Decimal
        Get
            Return Me.q05A05073AA56054somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56054somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56054somaSpecified() As Boolean
        Get
            Return Me.q05A05073AA56054somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56054somaFieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5606-1")>
    Public Property Q05A05073AA56061() As Decimal
        Get
            Return Me.q05A05073AA56061Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56061Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56061Specified() As Boolean
        Get
            Return Me.q05A05073AA56061FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56061FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5606-4-soma")>
    Public Property Q05A05073AA56064soma() As Decimal
        Get
            ' Decimal addition keeps the larger scale of its operands. 10.50D + 2.5D gives 13.00,
            ' which this element would hold and write as 13.00, not 13.
            Return Me.q05A05073AA56064somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56064somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56064somaSpecified() As Boolean
        Get
            Return Me.q05A05073AA56064somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56064somaFieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5607-1")>
    Public Property Q05A05073AA56071() As Decimal
        Get
            ' Decimal multiplication adds the scales of its operands. 2.50D * 4.0D gives 10.000
            ' and is written with three decimal places unless it is rounded before assignment.
            Return Me.q05A05073AA56071Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56071Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56071Specified() As Boolean
        Get
            Return Me.q05A05073AA56071FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56071FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5607-4-soma")>
    Public Property Q05A05073AA56074soma() As Decimal
        Get
            ' Division can produce long fractions that are stored in full. Decimal.Round(100D /
            ' 3D, 2) gives 33.33 when two places are wanted in the file.
            Return Me.q05A05073AA56074somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56074somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56074somaSpecified() As Boolean
        Get
            Return Me.q05A05073AA56074somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56074somaFieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5608-1-soma")>
    Public Property Q05A05073AA56081soma() As Decimal
        Get
            ' A5608-1, A5608-2 and A5608-4 are three -soma elements in a row, and each pairs with
            ' its own flag. Writing all three needs all three flags set True.
            Return Me.q05A05073AA56081somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56081somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56081somaSpecified() As Boolean
        Get
            Return Me.q05A05073AA56081somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56081somaFieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5608-2-soma")>
    Public Property Q05A05073AA56082soma() As Decimal
        Get
            Return Me.q05A05073AA56082somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56082somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56082somaSpecified() As Boolean
        Get
            Return Me.q05A05073AA56082somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56082somaFieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5608-4-soma")>
    Public Property Q05A05073AA56084soma() As Decimal
        Get
            Return Me.q05A05073AA56084somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56084somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56084somaSpecified() As Boolean
        Get
            Return Me.q05A05073AA56084somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56084somaFieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5609-1")>
    Public Property Q05A05073AA56091() As Decimal
        Get
            ' Reading a file never checks that figures agree with each other. A total carried in a
            ' -soma element is taken as written, even if it differs from the sum of other elements
            ' in the same file.
            Return Me.q05A05073AA56091Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56091Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56091Specified() As Boolean
        Get
            Return Me.q05A05073AA56091FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56091FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5609-2")>
    Public Property Q05A05073AA56092() As Decimal
        Get
            Return Me.q05A05073AA56092Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56092Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56092Specified() As Boolean
        Get
            Return Me.q05A05073AA56092FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56092FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5609-4-soma")>
    Public Property Q05A05073AA56094soma() As Decimal
        Get
            Return Me.q05A05073AA56094somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56094somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56094somaSpecified() As Boolean
        Get
            Return Me.q05A05073AA56094somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56094somaFieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5610-1")>
    Public Property Q05A05073AA56101() As Decimal
        Get
            Return Me.q05A05073AA56101Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56101Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56101Specified() As Boolean
        Get
            Return Me.q05A05073AA56101FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56101FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5610-2")>
    Public Property Q05A05073AA56102() As Decimal
        Get
            Return Me.q05A05073AA56102Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56102Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56102Specified() As Boolean
        Get
            Return Me.q05A05073AA56102FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56102FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5610-4-soma")>
    Public Property Q05A05073AA56104soma() As Decimal
        Get
            ' Decimal equality ignores scale, so 5.0D = 5D is True even though the two are written
            ' differently. Comparing a figure read back with the one written therefore succeeds
            ' whatever trailing zeros each carries.
            Return Me.q05A05073AA56104somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56104somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56104somaSpecified() As Boolean
        Get
            Return Me.q05A05073AA56104somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56104somaFieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5611-1")>
    Public Property Q05A05073AA56111() As Decimal
        Get
            Return Me.q05A05073AA56111Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56111Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56111Specified() As Boolean
        Get
            Return Me.q05A05073AA56111FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56111FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5611-2")>
    Public Property Q05A05073AA56112() As Decimal
        Get
            ' When reading, an element whose name matches no attribute string in this class is
            ' skipped by default, and no property changes. A misspelt name in an incoming file
            ' therefore looks like an absent figure rather than an error.
            Return Me.q05A05073AA56112Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56112Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56112Specified() As Boolean
        Get
            Return Me.q05A05073AA56112FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56112FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5611-4-soma")>
    Public Property Q05A05073AA56114soma() As Decimal
        Get
            ' Worked mapping: Q05A-05073A-A5611-4-soma loses all four of its hyphens, giving
            ' Q05A05073AA56114soma.
            Return Me.q05A05073AA56114somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56114somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56114somaSpecified() As Boolean
        Get
            Return Me.q05A05073AA56114somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56114somaFieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5612-1")>
    Public Property Q05A05073AA56121() As Decimal
        Get
            Return Me.q05A05073AA56121Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56121Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56121Specified() As Boolean
        Get
            Return Me.q05A05073AA56121FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56121FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5612-2")>
    Public Property Q05A05073AA56122() As Decimal
        Get
            Return Me.q05A05073AA56122Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56122Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56122Specified() As Boolean
        Get
            Return Me.q05A05073AA56122FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56122FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5612-4-soma")>
    Public Property Q05A05073AA56124soma() As Decimal
        Get
            Return Me.q05A05073AA56124somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56124somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56124somaSpecified() As Boolean
        Get
            Return Me.q05A05073AA56124somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56124somaFieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5613-1")>
    Public Property Q05A05073AA56131() As Decimal
        Get
            ' The getters only return stored fields and change nothing. Serializing the same
            ' object twice without assigning anything in between therefore produces the same
            ' elements and values both times.
            Return Me.q05A05073AA56131Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56131Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56131Specified() As Boolean
        Get
            Return Me.q05A05073AA56131FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56131FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5613-2")>
    Public Property Q05A05073AA56132() As Decimal
        Get
            Return Me.q05A05073AA56132Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56132Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56132Specified() As Boolean
        Get
            Return Me.q05A05073AA56132FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56132FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5613-4-soma")>
    Public Property Q05A05073AA56134soma() As Decimal
        Get
            Return Me.q05A05073AA56134somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56134somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56134somaSpecified() As Boolean
        Get
            Return Me.q05A05073AA56134somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56134somaFieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5614-1")>
    Public Property Q05A05073AA56141() As Decimal
        Get
            Return Me.q05A05073AA56141Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56141Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56141Specified() As Boolean
        Get
            Return Me.q05A05073AA56141FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56141FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5614-2")>
    Public Property Q05A05073AA56142() As Decimal
        Get
            Return Me.q05A05073AA56142Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56142Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56142Specified() As Boolean
        Get
            Return Me.q05A05073AA56142FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56142FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5614-4-soma")>
    Public Property Q05A05073AA56144soma() As Decimal
        Get
            Return Me.q05A05073AA56144somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56144somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56144somaSpecified() As Boolean
        Get
            Return Me.q05A05073AA56144somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56144somaFieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5615-3")>
    Public Property Q05A05073AA56153() As Decimal
        Get
            ' Negative amounts round-trip unchanged: -12.5D with its flag True is written as -12.5
            ' and read back as -12.5 with the flag True.
            Return Me.q05A05073AA56153Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56153Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56153Specified() As Boolean
        Get
            Return Me.q05A05073AA56153FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56153FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5615-4-soma")>
    Public Property Q05A05073AA56154soma() As Decimal
        Get
            Return Me.q05A05073AA56154somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56154somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56154somaSpecified() As Boolean
        Get
            Return Me.q05A05073AA56154somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56154somaFieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5616-1-soma")>
    Public Property Q05A05073AA56161soma() As Decimal
        Get
            ' A5616-1 through A5616-4 all carry -soma and each pairs with its own flag. A figure
            ' reported in only one of them means setting only that flag True, and the other three
            ' stay out of the file.
            Return Me.q05A05073AA56161somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56161somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56161somaSpecified() As Boolean
        Get
            Return Me.q05A05073AA56161somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56161somaFieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5616-2-soma")>
    Public Property Q05A05073AA56162soma() As Decimal
        Get
            Return Me.q05A05073AA56162somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56162somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56162somaSpecified() As Boolean
        Get
            Return Me.q05A05073AA56162somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56162somaFieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5616-3-soma")>
    Public Property Q05A05073AA56163soma() As Decimal
        Get
            Return Me.q05A05073AA56163somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56163somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56163somaSpecified() As Boolean
        Get
            Return Me.q05A05073AA56163somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56163somaFieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05073A-A5616-4-soma")>
    Public Property Q05A05073AA56164soma() As Decimal
        Get
            Return Me.q05A05073AA56164somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05073AA56164somaField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05073AA56164somaSpecified() As Boolean
        Get
            Return Me.q05A05073AA56164somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05073AA56164somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' This text has no Specified partner. XmlSerializer leaves the element out when the value is
    ''' Nothing, but it writes an empty string as an empty element, so use Nothing rather than "" to
    ''' omit the disclosure. Characters such as &lt; and &amp; are escaped on writing and restored
    ''' on reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0507A-divulgacao")>
    Public Property Q05A0507Adivulgacao() As String
        Get
            ' After reading, a file with no Q05A-0507A-divulgacao element leaves this as Nothing,
            ' while an empty element gives an empty string. Test with String.IsNullOrEmpty if both
            ' are to count as no disclosure.
            Return Me.q05A0507AdivulgacaoField
        End Get
        Set(ByVal value As String)
            ' The setter stores the string as given, with no trimming or length limit. Leading and
            ' trailing spaces assigned here go into the element text.
            Me.q05A0507AdivulgacaoField = Value
        End Set
    End Property

    ''' <summary>
    ''' A Boolean is written as true or false in lower case. Its default is False, so the Specified
    ''' partner is what separates an answered False from an indicator that was never set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0508A-indicador")>
    Public Property Q05A0508Aindicador() As Boolean
        Get
            ' On reading, this element accepts true, false, 1 and 0. True or TRUE with a capital
            ' letter is not a valid xs:boolean and makes Deserialize throw.
            Return Me.q05A0508AindicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0508AindicadorField = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A0508AindicadorSpecified() As Boolean
        Get
            Return Me.q05A0508AindicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' As with the amounts, the setter of Q05A0508Aindicador does not set this flag. Both
            ' must be assigned for the indicator to reach the file.
            Me.q05A0508AindicadorFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' A new group of amounts starts here under the Q05A-05081A prefix. The same value and flag
    ''' pairing, naming rule and decimal format apply.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5617-1")>
    Public Property Q05A05081AA56171() As Decimal
        Get
            ' Worked mapping for this group: Q05A-05081A-A5617-1 drops its three hyphens to give
            ' Q05A05081AA56171, so the last digit of the property name is the number after the
            ' final hyphen.
            Return Me.q05A05081AA56171Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05081AA56171Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56171Specified() As Boolean
        Get
            Return Me.q05A05081AA56171FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05081AA56171FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5617-2")>
    Public Property Q05A05081AA56172() As Decimal
        Get
            Return Me.q05A05081AA56172Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05081AA56172Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56172Specified() As Boolean
        Get
            Return Me.q05A05081AA56172FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05081AA56172FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5617-3")>
    Public Property Q05A05081AA56173() As Decimal
        Get
            Return Me.q05A05081AA56173Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05081AA56173Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56173Specified() As Boolean
        Get
            Return Me.q05A05081AA56173FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05081AA56173FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5617-4")>
    Public Property Q05A05081AA56174() As Decimal
        Get
            Return Me.q05A05081AA56174Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05081AA56174Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56174Specified() As Boolean
        Get
            Return Me.q05A05081AA56174FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05081AA56174FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5617-5")>
    Public Property Q05A05081AA56175() As Decimal
        Get
            ' Rounding to even also applies to negatives. Math.Round(-2.345D, 2) gives -2.34, so a
            ' negative figure may round differently from what a rule of halves away from zero
            ' would give.
            Return Me.q05A05081AA56175Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05081AA56175Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56175Specified() As Boolean
        Get
            Return Me.q05A05081AA56175FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05081AA56175FieldSpecified = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5617-6")>
    Public Property Q05A05081AA56176() As Decimal
        Get
            ' Decimal.Truncate and Decimal.Floor differ for negatives. For -7.5D they give -7 and
            ' -8, so choose deliberately when whole units are stored here.
            Return Me.q05A05081AA56176Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05081AA56176Field = Value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q05A05081AA56176Specified() As Boolean
        Get
            Return Me.q05A05081AA56176FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05081AA56176FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The setter stores the Decimal without rounding or range checks, like every other amount in
    ''' this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5617-7")>
    Public Property Q05A05081AA56177() As Decimal
        Get
            ' The getter hands back the last stored value, which is 0 when nothing was assigned or
            ' read. A caller copying this figure into another structure keeps its scale, so 120.00
            ' stays 120.00.
            Return Me.q05A05081AA56177Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05081AA56177Field = Value
        End Set
    End Property

End Class
