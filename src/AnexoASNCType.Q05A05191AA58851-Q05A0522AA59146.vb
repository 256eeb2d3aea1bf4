' Maps a block of XML elements onto properties so that XmlSerializer can read and write them. Each
' property wraps one backing field and names, in its attribute, the hyphenated element it stands
' for; renaming a property leaves the XML unchanged, while editing the attribute string changes
' the element name. Numeric and Boolean members come in pairs with an XmlIgnore'd "Specified"
' flag: the serializer writes a value only while its flag is True, and sets the flag to True when
' it reads the element, so code that fills the object must set both halves. String members have no
' flag and use Nothing to mean absent, and one array member holds repeated row objects inside a
' list element. No member validates, converts or computes anything; every getter returns its field
' and every setter overwrites it.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05191AA58851Specified() As Boolean
        Get
            ' XmlSerializer links any property named "<member>Specified" to that member by name.
            ' While this returns False, the matching value element is left out of the output
            ' entirely. XmlIgnore keeps the flag itself from appearing as an element.
            Return Me.q05A05191AA58851FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The setter has to stay public because Deserialize assigns True here whenever the
            ' element appears in the input. Flags for elements missing from the input keep the
            ' Boolean default of False, so after a load this flag records presence, not value.
            Me.q05A05191AA58851FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5885-2")>
    Public Property Q05A05191AA58852() As Decimal
        Get
            ' A Decimal can never be Nothing, so an instance that was never loaded or assigned
            ' returns 0 here. Only the companion flag can tell a real 0 from an element that was
            ' never supplied.
            Return Me.q05A05191AA58852Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning a value leaves the flag alone. For example, setting 1250.5 without also
            ' setting the flag to True writes nothing. With the flag True, the output holds the
            ' "Q05A-05191A-A5885-2" element with the text 1250.5, formatted with the invariant
            ' culture so the separator is a dot whatever the thread culture.
            Me.q05A05191AA58852Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05191AA58852Specified() As Boolean
        Get
            ' Flags are independent of one another. This pair can be True while the "-1" and
            ' "-3-soma" pairs next to it are False, so a partly filled triple serializes only the
            ' parts that are flagged.
            Return Me.q05A05191AA58852FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The link is made by property name alone. If either this property or its value
            ' partner is renamed, the link breaks silently, and the serializer then treats the
            ' value as always present and writes it even when it is 0.
            Me.q05A05191AA58852FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5885-3-soma")>
    Public Property Q05A05191AA58853soma() As Decimal
        Get
            ' Closes the A5885 triple. Like every "-soma" member in this class, it stores and
            ' returns whatever it is given; nothing here derives it from the "-1" and "-2"
            ' siblings, so keeping the three consistent is up to the code that fills the object.
            Return Me.q05A05191AA58853somaField
        End Get
        Set(ByVal value As Decimal)
            ' On reading, input that holds this element with the text 0 yields 0 with the flag
            ' True, while input without it yields 0 with the flag False. Consumers therefore have
            ' to check the flag before treating a zero as data.
            Me.q05A05191AA58853somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05191AA58853somaSpecified() As Boolean
        Get
            ' With the flag False, the sum is skipped even when the backing field holds a nonzero
            ' amount: storing 300 without setting the flag produces no element for it.
            Return Me.q05A05191AA58853somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05191AA58853somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5886-1")>
    Public Property Q05A05191AA58861() As Decimal
        Get
            ' Opens the A5886 triple, which has the A5885 layout: two plain parts followed by a
            ' "-soma" element. Each of the three has its own flag, so any subset of them can
            ' appear in the output.
            Return Me.q05A05191AA58861Field
        End Get
        Set(ByVal value As Decimal)
            ' Decimal keeps its scale, so 10.50 and 10.5 compare as equal but serialize as
            ' different text ("10.50" versus "10.5"). Round before assigning if a fixed number of
            ' decimal places is wanted in the XML.
            Me.q05A05191AA58861Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05191AA58861Specified() As Boolean
        Get
            Return Me.q05A05191AA58861FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05191AA58861FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5886-2")>
    Public Property Q05A05191AA58862() As Decimal
        Get
            ' No range or sign check is made, so negative amounts pass straight through; assigning
            ' -42.7 with the flag True writes "-42.7".
            Return Me.q05A05191AA58862Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05191AA58862Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05191AA58862Specified() As Boolean
        Get
            ' Reading this flag has no side effect. It is only ever changed by an explicit
            ' assignment or by the deserializer finding the element.
            Return Me.q05A05191AA58862FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05191AA58862FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5886-3-soma")>
    Public Property Q05A05191AA58863soma() As Decimal
        Get
            ' On input, text that cannot be parsed as a decimal, including an empty element, makes
            ' Deserialize throw an InvalidOperationException that wraps the parse error. The value
            ' is not left quietly at 0 in that case.
            Return Me.q05A05191AA58863somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05191AA58863somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05191AA58863somaSpecified() As Boolean
        Get
            ' A sum that is flagged True while its parts are flagged False is still written on its
            ' own; the class enforces no rule across the members of a triple.
            Return Me.q05A05191AA58863somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05191AA58863somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5887-1")>
    Public Property Q05A05191AA58871() As Decimal
        Get
            ' The A5887 triple is the last one here whose element names carry the "Q05A-05191A"
            ' prefix. From A5888 onward the names switch to "Q05A-05192A", and the rows grow to
            ' four members.
            Return Me.q05A05191AA58871Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05191AA58871Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05191AA58871Specified() As Boolean
        Get
            ' The XML decimal parser accepts an optional leading sign, digits, a decimal point and
            ' surrounding white space, but no exponent. Input such as "1E3" therefore fails to
            ' load, and so does a number beyond the range of Decimal.
            Return Me.q05A05191AA58871FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05191AA58871FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5887-2")>
    Public Property Q05A05191AA58872() As Decimal
        Get
            Return Me.q05A05191AA58872Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05191AA58872Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05191AA58872Specified() As Boolean
        Get
            Return Me.q05A05191AA58872FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05191AA58872FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5887-3-soma")>
    Public Property Q05A05191AA58873soma() As Decimal
        Get
            ' This sum is written or skipped by its own flag alone, independent of the A5887 "-1"
            ' and "-2" flags.
            Return Me.q05A05191AA58873somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05191AA58873somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05191AA58873somaSpecified() As Boolean
        Get
            Return Me.q05A05191AA58873somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05191AA58873somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5888-1")>
    Public Property Q05A05192AA58881() As Decimal
        Get
            ' From A5888 onward, each "Q05A-05192A" row has three plain parts followed by a
            ' "-4-soma" element. For example, with only "-1" and "-4-soma" flagged True, the row
            ' serializes two elements and skips the other two, even if their fields hold values.
            Return Me.q05A05192AA58881Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58881Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58881Specified() As Boolean
        Get
            Return Me.q05A05192AA58881FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' A flag set to True with its value never assigned writes the element with the text 0.
            ' Clear the flag rather than zeroing the value when an element should disappear from
            ' the output.
            Me.q05A05192AA58881FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5888-2")>
    Public Property Q05A05192AA58882() As Decimal
        Get
            Return Me.q05A05192AA58882Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58882Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58882Specified() As Boolean
        Get
            Return Me.q05A05192AA58882FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58882FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5888-3")>
    Public Property Q05A05192AA58883() As Decimal
        Get
            ' The "-3" part exists only in the four-member rows. In the A5885 to A5887 rows above,
            ' position 3 is taken by the "-soma" element instead.
            Return Me.q05A05192AA58883Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58883Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58883Specified() As Boolean
        Get
            Return Me.q05A05192AA58883FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58883FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5888-4-soma")>
    Public Property Q05A05192AA58884soma() As Decimal
        Get
            ' Closes the A5888 row; as with the other sums, nothing ties this figure to the three
            ' parts before it.
            Return Me.q05A05192AA58884somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58884somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58884somaSpecified() As Boolean
        Get
            Return Me.q05A05192AA58884somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58884somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5889-1")>
    Public Property Q05A05192AA58891() As Decimal
        Get
            ' A5889 repeats the four-member layout, and its four flags are separate from those of
            ' A5888, so each row can be filled independently.
            Return Me.q05A05192AA58891Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58891Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58891Specified() As Boolean
        Get
            Return Me.q05A05192AA58891FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58891FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5889-2")>
    Public Property Q05A05192AA58892() As Decimal
        Get
            ' Decimal holds up to 28 or 29 significant digits, so values read from the XML keep
            ' their exact digits with no binary rounding, unlike Double.
            Return Me.q05A05192AA58892Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58892Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58892Specified() As Boolean
        Get
            Return Me.q05A05192AA58892FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58892FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5889-3")>
    Public Property Q05A05192AA58893() As Decimal
        Get
            Return Me.q05A05192AA58893Field
        End Get
        Set(ByVal value As Decimal)
            ' A plain overwrite: assigning twice keeps only the last value, and the flag stays
            ' whatever it was before.
            Me.q05A05192AA58893Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58893Specified() As Boolean
        Get
            Return Me.q05A05192AA58893FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58893FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5889-4-soma")>
    Public Property Q05A05192AA58894soma() As Decimal
        Get
            Return Me.q05A05192AA58894somaField
        End Get
        Set(ByVal value As Decimal)
            ' Closes the A5889 row under the same store-only rule as the other "-soma" members.
            Me.q05A05192AA58894somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58894somaSpecified() As Boolean
        Get
            Return Me.q05A05192AA58894somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58894somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5890-1")>
    Public Property Q05A05192AA58901() As Decimal
        Get
            ' A5890 has the same four-member layout. Resetting a row to absent means setting its
            ' four flags to False; the stored values can stay as they are, because unflagged
            ' values are never written.
            Return Me.q05A05192AA58901Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58901Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58901Specified() As Boolean
        Get
            Return Me.q05A05192AA58901FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58901FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5890-2")>
    Public Property Q05A05192AA58902() As Decimal
        Get
            Return Me.q05A05192AA58902Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58902Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58902Specified() As Boolean
        Get
            Return Me.q05A05192AA58902FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58902FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5890-3")>
    Public Property Q05A05192AA58903() As Decimal
        Get
            Return Me.q05A05192AA58903Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58903Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58903Specified() As Boolean
        Get
            Return Me.q05A05192AA58903FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58903FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5890-4-soma")>
    Public Property Q05A05192AA58904soma() As Decimal
        Get
            ' Closes the A5890 row; only its flag decides whether it is written.
            Return Me.q05A05192AA58904somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58904somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58904somaSpecified() As Boolean
        Get
            Return Me.q05A05192AA58904somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58904somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5891-1-soma")>
    Public Property Q05A05192AA58911soma() As Decimal
        Get
            ' Unlike the rows around it, A5891 consists only of four "-soma" elements and has no
            ' plain parts. Each still pairs with its own flag.
            Return Me.q05A05192AA58911somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58911somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58911somaSpecified() As Boolean
        Get
            Return Me.q05A05192AA58911somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' As with every flag here, assigning True without a matching value writes 0 for this
            ' sum.
            Me.q05A05192AA58911somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5891-2-soma")>
    Public Property Q05A05192AA58912soma() As Decimal
        Get
            Return Me.q05A05192AA58912somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58912somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58912somaSpecified() As Boolean
        Get
            Return Me.q05A05192AA58912somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58912somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5891-3-soma")>
    Public Property Q05A05192AA58913soma() As Decimal
        Get
            Return Me.q05A05192AA58913somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58913somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58913somaSpecified() As Boolean
        Get
            Return Me.q05A05192AA58913somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58913somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5891-4-soma")>
    Public Property Q05A05192AA58914soma() As Decimal
        Get
            Return Me.q05A05192AA58914somaField
        End Get
        Set(ByVal value As Decimal)
            ' Last of the four A5891 sums. Because all four are sums, this row has no plain parts
            ' that its totals could be checked against within the class.
            Me.q05A05192AA58914somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58914somaSpecified() As Boolean
        Get
            Return Me.q05A05192AA58914somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58914somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5892-1")>
    Public Property Q05A05192AA58921() As Decimal
        Get
            ' A5892 returns to three plain parts and a "-4-soma" element, the same shape as A5888
            ' to A5890.
            Return Me.q05A05192AA58921Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58921Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58921Specified() As Boolean
        Get
            Return Me.q05A05192AA58921FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58921FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5892-2")>
    Public Property Q05A05192AA58922() As Decimal
        Get
            Return Me.q05A05192AA58922Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58922Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58922Specified() As Boolean
        Get
            Return Me.q05A05192AA58922FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58922FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5892-3")>
    Public Property Q05A05192AA58923() As Decimal
        Get
            Return Me.q05A05192AA58923Field
        End Get
        Set(ByVal value As Decimal)
            ' Setters of this kind have no side effects beyond the field write, so the value and
            ' its flag can be assigned in either order before serializing.
            Me.q05A05192AA58923Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58923Specified() As Boolean
        Get
            Return Me.q05A05192AA58923FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58923FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5892-4-soma")>
    Public Property Q05A05192AA58924soma() As Decimal
        Get
            Return Me.q05A05192AA58924somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58924somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58924somaSpecified() As Boolean
        Get
            Return Me.q05A05192AA58924somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58924somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5893-1")>
    Public Property Q05A05192AA58931() As Decimal
        Get
            ' A5893 follows the same four-member layout and the same pairing rules.
            Return Me.q05A05192AA58931Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58931Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58931Specified() As Boolean
        Get
            Return Me.q05A05192AA58931FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58931FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5893-2")>
    Public Property Q05A05192AA58932() As Decimal
        Get
            Return Me.q05A05192AA58932Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58932Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58932Specified() As Boolean
        Get
            Return Me.q05A05192AA58932FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58932FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5893-3")>
    Public Property Q05A05192AA58933() As Decimal
        Get
            Return Me.q05A05192AA58933Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58933Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58933Specified() As Boolean
        Get
            Return Me.q05A05192AA58933FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58933FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5893-4-soma")>
    Public Property Q05A05192AA58934soma() As Decimal
        Get
            Return Me.q05A05192AA58934somaField
        End Get
        Set(ByVal value As Decimal)
            ' Closes the A5893 row; it is stored as given, like the other sums.
            Me.q05A05192AA58934somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58934somaSpecified() As Boolean
        Get
            Return Me.q05A05192AA58934somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58934somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5894-1")>
    Public Property Q05A05192AA58941() As Decimal
        Get
            ' A5894 row: three parts and a sum, each governed by its own flag.
            Return Me.q05A05192AA58941Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58941Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58941Specified() As Boolean
        Get
            Return Me.q05A05192AA58941FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58941FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5894-2")>
    Public Property Q05A05192AA58942() As Decimal
        Get
            Return Me.q05A05192AA58942Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58942Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58942Specified() As Boolean
        Get
            Return Me.q05A05192AA58942FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58942FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5894-3")>
    Public Property Q05A05192AA58943() As Decimal
        Get
            Return Me.q05A05192AA58943Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58943Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58943Specified() As Boolean
        Get
            Return Me.q05A05192AA58943FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58943FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5894-4-soma")>
    Public Property Q05A05192AA58944soma() As Decimal
        Get
            Return Me.q05A05192AA58944somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58944somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58944somaSpecified() As Boolean
        Get
            Return Me.q05A05192AA58944somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58944somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5895-1")>
    Public Property Q05A05192AA58951() As Decimal
        Get
            ' A5895 row with the same layout, including its own "-4-soma" element further down.
            Return Me.q05A05192AA58951Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58951Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58951Specified() As Boolean
        Get
            Return Me.q05A05192AA58951FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58951FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5895-2")>
    Public Property Q05A05192AA58952() As Decimal
        Get
            Return Me.q05A05192AA58952Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58952Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58952Specified() As Boolean
        Get
            Return Me.q05A05192AA58952FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58952FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5895-3")>
    Public Property Q05A05192AA58953() As Decimal
        Get
            Return Me.q05A05192AA58953Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58953Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58953Specified() As Boolean
        Get
            Return Me.q05A05192AA58953FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58953FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5895-4-soma")>
    Public Property Q05A05192AA58954soma() As Decimal
        Get
            Return Me.q05A05192AA58954somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58954somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58954somaSpecified() As Boolean
        Get
            Return Me.q05A05192AA58954somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58954somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5896-1")>
    Public Property Q05A05192AA58961() As Decimal
        Get
            ' A5896 row. Its four value and flag pairs are independent both of one another and of
            ' the rows before it.
            Return Me.q05A05192AA58961Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58961Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58961Specified() As Boolean
        Get
            Return Me.q05A05192AA58961FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58961FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5896-2")>
    Public Property Q05A05192AA58962() As Decimal
        Get
            Return Me.q05A05192AA58962Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58962Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58962Specified() As Boolean
        Get
            Return Me.q05A05192AA58962FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58962FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5896-3")>
    Public Property Q05A05192AA58963() As Decimal
        Get
            Return Me.q05A05192AA58963Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58963Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58963Specified() As Boolean
        Get
            Return Me.q05A05192AA58963FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58963FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5896-4-soma")>
    Public Property Q05A05192AA58964soma() As Decimal
        Get
            Return Me.q05A05192AA58964somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58964somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58964somaSpecified() As Boolean
        Get
            Return Me.q05A05192AA58964somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58964somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5897-1")>
    Public Property Q05A05192AA58971() As Decimal
        Get
            ' A5897 is the last row in the contiguous A5888 to A5897 run; all of them share the
            ' four-member layout.
            Return Me.q05A05192AA58971Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58971Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58971Specified() As Boolean
        Get
            Return Me.q05A05192AA58971FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58971FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5897-2")>
    Public Property Q05A05192AA58972() As Decimal
        Get
            Return Me.q05A05192AA58972Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58972Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58972Specified() As Boolean
        Get
            Return Me.q05A05192AA58972FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58972FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5897-3")>
    Public Property Q05A05192AA58973() As Decimal
        Get
            Return Me.q05A05192AA58973Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA58973Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58973Specified() As Boolean
        Get
            Return Me.q05A05192AA58973FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58973FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A5897-4-soma")>
    Public Property Q05A05192AA58974soma() As Decimal
        Get
            Return Me.q05A05192AA58974somaField
        End Get
        Set(ByVal value As Decimal)
            ' Closes the A5897 row; nothing here derives it from the sibling parts.
            Me.q05A05192AA58974somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA58974somaSpecified() As Boolean
        Get
            Return Me.q05A05192AA58974somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA58974somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A6136-1")>
    Public Property Q05A05192AA61361() As Decimal
        Get
            ' A6136 uses the four-member layout of the A5888 to A5897 rows, although its number
            ' lies outside that run.
            Return Me.q05A05192AA61361Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA61361Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA61361Specified() As Boolean
        Get
            Return Me.q05A05192AA61361FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA61361FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A6136-2")>
    Public Property Q05A05192AA61362() As Decimal
        Get
            Return Me.q05A05192AA61362Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA61362Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA61362Specified() As Boolean
        Get
            Return Me.q05A05192AA61362FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA61362FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A6136-3")>
    Public Property Q05A05192AA61363() As Decimal
        Get
            Return Me.q05A05192AA61363Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05192AA61363Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA61363Specified() As Boolean
        Get
            Return Me.q05A05192AA61363FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA61363FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05192A-A6136-4-soma")>
    Public Property Q05A05192AA61364soma() As Decimal
        Get
            Return Me.q05A05192AA61364somaField
        End Get
        Set(ByVal value As Decimal)
            ' Closes the A6136 row; as with every sum here, its flag alone decides whether it is
            ' written.
            Me.q05A05192AA61364somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05192AA61364somaSpecified() As Boolean
        Get
            Return Me.q05A05192AA61364somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05192AA61364somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0519A-divulgacao")>
    Public Property Q05A0519Adivulgacao() As String
        Get
            ' A string with no Specified partner. XmlSerializer omits the element when the value
            ' is Nothing and writes an empty element for "", so the two are not interchangeable.
            ' The text is stored as given, with no trimming and no length check.
            Return Me.q05A0519AdivulgacaoField
        End Get
        Set(ByVal value As String)
            Me.q05A0519AdivulgacaoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0520A-indicador")>
    Public Property Q05A0520Aindicador() As Boolean
        Get
            ' Booleans are written as "true" or "false"; on input, "1" and "0" are accepted as
            ' well. As with the decimals, the property returns False both when the element holds
            ' false and when it is absent.
            Return Me.q05A0520AindicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0520AindicadorField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0520AindicadorSpecified() As Boolean
        Get
            Return Me.q05A0520AindicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Leaving this flag False omits the indicator element even when the stored value is
            ' True.
            Me.q05A0520AindicadorFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("Q05A-0520A-lista")>
    <System.Xml.Serialization.XmlArrayItemAttribute("Q05A-0520A-linha", IsNullable:=False)>
    Public Property Q05A0520Alista() As AnexoASNCTypeQ05A0520Alinha()
        Get
            ' Written as one "Q05A-0520A-lista" wrapper containing a "Q05A-0520A-linha" element
            ' for each array entry. A Nothing array leaves out the wrapper, and an empty array
            ' writes an empty wrapper. IsNullable False means Nothing entries are skipped instead
            ' of being written as nil elements.
            Return Me.q05A0520AlistaField
        End Get
        Set(ByVal value As AnexoASNCTypeQ05A0520Alinha())
            ' The setter keeps the caller's array reference, so changes made later to that array's
            ' entries show up in the next serialization. Arrays have a fixed length, so adding a
            ' row means assigning a new, larger array.
            Me.q05A0520AlistaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0520A-divulgacao")>
    Public Property Q05A0520Adivulgacao() As String
        Get
            ' Another flagless string: Nothing leaves out the "Q05A-0520A-divulgacao" element,
            ' while any other value, even "", writes it.
            Return Me.q05A0520AdivulgacaoField
        End Get
        Set(ByVal value As String)
            Me.q05A0520AdivulgacaoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0521A-indicador")>
    Public Property Q05A0521Aindicador() As Boolean
        Get
            Return Me.q05A0521AindicadorField
        End Get
        Set(ByVal value As Boolean)
            ' Plain overwrite of the indicator, independent of its flag.
            Me.q05A0521AindicadorField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0521AindicadorSpecified() As Boolean
        Get
            Return Me.q05A0521AindicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Public so that Deserialize can set it to True when it finds "Q05A-0521A-indicador"
            ' in the input.
            Me.q05A0521AindicadorFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0521A-divulgacao")>
    Public Property Q05A0521Adivulgacao() As String
        Get
            ' Same Nothing versus "" rule as the other "divulgacao" strings.
            Return Me.q05A0521AdivulgacaoField
        End Get
        Set(ByVal value As String)
            Me.q05A0521AdivulgacaoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-indicador")>
    Public Property Q05A0522Aindicador() As Boolean
        Get
            Return Me.q05A0522AindicadorField
        End Get
        Set(ByVal value As Boolean)
            ' The "Q05A-0522A" indicator behaves like the two before it: it is written only when
            ' its flag is True.
            Me.q05A0522AindicadorField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AindicadorSpecified() As Boolean
        Get
            Return Me.q05A0522AindicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0522AindicadorFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5914-1")>
    Public Property Q05A0522AA59141() As Decimal
        Get
            ' The A5914 row has six plain parts and no "-soma" element, unlike every row above.
            ' Each part still has its own flag.
            Return Me.q05A0522AA59141Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0522AA59141Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59141Specified() As Boolean
        Get
            Return Me.q05A0522AA59141FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0522AA59141FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5914-2")>
    Public Property Q05A0522AA59142() As Decimal
        Get
            Return Me.q05A0522AA59142Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0522AA59142Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59142Specified() As Boolean
        Get
            ' Flags in the A5914 row are independent. Flagging "-1" and "-6" only writes those two
            ' elements, even if all six fields hold values.
            Return Me.q05A0522AA59142FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0522AA59142FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5914-3")>
    Public Property Q05A0522AA59143() As Decimal
        Get
            Return Me.q05A0522AA59143Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0522AA59143Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59143Specified() As Boolean
        Get
            Return Me.q05A0522AA59143FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0522AA59143FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5914-4")>
    Public Property Q05A0522AA59144() As Decimal
        Get
            Return Me.q05A0522AA59144Field
        End Get
        Set(ByVal value As Decimal)
            ' No check ties these six values together, and none of them is derived from the
            ' others.
            Me.q05A0522AA59144Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59144Specified() As Boolean
        Get
            Return Me.q05A0522AA59144FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0522AA59144FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5914-5")>
    Public Property Q05A0522AA59145() As Decimal
        Get
            Return Me.q05A0522AA59145Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0522AA59145Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59145Specified() As Boolean
        Get
            Return Me.q05A0522AA59145FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Once loaded, this flag is True only if "Q05A-0522A-A5914-5" appeared in the input.
            Me.q05A0522AA59145FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5914-6")>
    Public Property Q05A0522AA59146() As Decimal
        Get
            Return Me.q05A0522AA59146Field
        End Get
        Set(ByVal value As Decimal)
            ' Last value in the row. Like the rest, it is serialized with the invariant culture,
            ' and on input it is rejected if it is written with an exponent.
            Me.q05A0522AA59146Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59146Specified() As Boolean
        Get
            Return Me.q05A0522AA59146FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' With every flag in the class left False and every string and array left Nothing,
            ' none of these members produces an element, so all of them are optional in output.
            Me.q05A0522AA59146FieldSpecified = value
        End Set
    End Property

End Class
