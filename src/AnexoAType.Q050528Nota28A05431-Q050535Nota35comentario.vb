' Carries a group of AnexoAType values for XmlSerializer, with each property mapped to the
' hyphenated element name given in its XmlElementAttribute. Every Decimal and Boolean property has
' a companion Boolean flag whose name ends in Specified and which is marked XmlIgnore.
' XmlSerializer reads that flag to decide whether to write the element, and sets it when it reads
' one, so callers must keep each value and its flag in step. String properties have no flag and
' are left out of the XML when they are Nothing. Each getter and setter only reads or writes its
' own backing field, so totals or rules across fields must be kept by the code that fills the
' object.
Imports System.Xml.Serialization

Partial Public Class AnexoAType

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0528-Nota28-A0543-1")>
    Public Property Q050528Nota28A05431() As Decimal
        Get
            ' Returns the stored amount whether or not Q050528Nota28A05431Specified is True. With
            ' the flag False, this is the last assigned number, or 0D if none was assigned, and it
            ' will not appear in the XML, so callers must check the flag before treating the
            ' amount as present.
            Return Me.q050528Nota28A05431Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning here does not change Q050528Nota28A05431Specified. Setting 1234.5D alone
            ' writes nothing. Setting the flag True as well produces the element
            ' Q05-0528-Nota28-A0543-1 with text 1234.5, formatted in the invariant culture so the
            ' separator is a dot whatever the thread culture.
            Me.q050528Nota28A05431Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050528Nota28A05431Specified() As Boolean
        Get
            ' XmlSerializer pairs this flag with Q050528Nota28A05431 only because its name is that
            ' property's name plus Specified and it is a public read/write Boolean. If either side
            ' is renamed, the pairing breaks and the amount is written every time, even as 0.
            Return Me.q050528Nota28A05431FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' XmlSerializer calls this setter with True when it reads the element and does not set
            ' it when the element is absent, which leaves the default False. That is how a missing
            ' amount is told apart from an explicit 0.
            Me.q050528Nota28A05431FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0528-Nota28-A0543-2")>
    Public Property Q050528Nota28A05432() As Decimal
        Get
            ' Decimal keeps the scale it was given, so 10.50D is returned as 10.50 and written as
            ' 10.50 rather than 10.5. Any rounding to a fixed number of places must happen before
            ' the value is assigned.
            Return Me.q050528Nota28A05432Field
        End Get
        Set(ByVal value As Decimal)
            ' No range or sign check is done here. Negative numbers and zero are stored as given,
            ' and 0D with the flag True is written as an element containing 0.
            Me.q050528Nota28A05432Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050528Nota28A05432Specified() As Boolean
        Get
            ' The -1 and -2 elements of each Nota28 row have independent flags, so a document may
            ' carry one column without the other. Nothing here requires both to be present.
            Return Me.q050528Nota28A05432FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting False after a document was read leaves out the element on the next write but
            ' does not clear the amount. The getter keeps returning the old number until it is
            ' overwritten.
            Me.q050528Nota28A05432FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0528-Nota28-A0544-1")>
    Public Property Q050528Nota28A05441() As Decimal
        Get
            ' Property names drop the hyphens of the element names, so Q050528Nota28A05441 maps to
            ' Q05-0528-Nota28-A0544-1. The mapping comes only from the XmlElementAttribute string,
            ' and editing that string changes the XML contract without any compile error.
            Return Me.q050528Nota28A05441Field
        End Get
        Set(ByVal value As Decimal)
            ' If an incoming document holds text that is not a valid decimal, or a number outside
            ' the Decimal range, XmlSerializer.Deserialize fails with an InvalidOperationException
            ' before this setter receives a value.
            Me.q050528Nota28A05441Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050528Nota28A05441Specified() As Boolean
        Get
            Return Me.q050528Nota28A05441FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050528Nota28A05441FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0528-Nota28-A0544-2")>
    Public Property Q050528Nota28A05442() As Decimal
        Get
            ' An element whose name does not match exactly, for example one with different
            ' hyphens, is skipped as unknown by XmlSerializer by default. The amount then stays 0D
            ' and its flag stays False, and no error is raised.
            Return Me.q050528Nota28A05442Field
        End Get
        Set(ByVal value As Decimal)
            ' Both accessors must stay public. XmlSerializer maps only public properties that have
            ' a getter and a setter, so removing this setter would drop Q05-0528-Nota28-A0544-2
            ' from both reading and writing.
            Me.q050528Nota28A05442Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050528Nota28A05442Specified() As Boolean
        Get
            Return Me.q050528Nota28A05442FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050528Nota28A05442FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0528-Nota28-A0545-1")>
    Public Property Q050528Nota28A05451() As Decimal
        Get
            ' Decimal holds up to 28 or 29 significant digits exactly, so a value such as 0.1D is
            ' kept without the binary rounding a Double would add and comes back from the XML
            ' unchanged.
            Return Me.q050528Nota28A05451Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050528Nota28A05451Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050528Nota28A05451Specified() As Boolean
        Get
            Return Me.q050528Nota28A05451FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Code that copies one instance into another field by field must copy this flag too.
            ' Copying only Q050528Nota28A05451 gives an object that writes nothing for that
            ' element.
            Me.q050528Nota28A05451FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0528-Nota28-A0545-2")>
    Public Property Q050528Nota28A05452() As Decimal
        Get
            ' Reading and writing here affect no other member. Changing A0545-2 does not update
            ' either -soma element or any other amount.
            Return Me.q050528Nota28A05452Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050528Nota28A05452Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050528Nota28A05452Specified() As Boolean
        Get
            Return Me.q050528Nota28A05452FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050528Nota28A05452FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0528-Nota28-A0546-1")>
    Public Property Q050528Nota28A05461() As Decimal
        Get
            ' A freshly built object reports 0D here and False for the matching flag until
            ' something is assigned or read from XML, because those are the defaults of Decimal
            ' and Boolean fields.
            Return Me.q050528Nota28A05461Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050528Nota28A05461Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050528Nota28A05461Specified() As Boolean
        Get
            Return Me.q050528Nota28A05461FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' To remove an element that was read from a document, set this flag to False.
            ' Assigning 0D to the value instead would still write an element holding 0.
            Me.q050528Nota28A05461FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0528-Nota28-A0546-2")>
    Public Property Q050528Nota28A05462() As Decimal
        Get
            Return Me.q050528Nota28A05462Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050528Nota28A05462Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050528Nota28A05462Specified() As Boolean
        Get
            Return Me.q050528Nota28A05462FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050528Nota28A05462FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0528-Nota28-A0547-1")>
    Public Property Q050528Nota28A05471() As Decimal
        Get
            ' Values read from XML keep the scale of the source text. An element containing 2.500
            ' comes back as 2.500D and is written back the same way on the next save.
            Return Me.q050528Nota28A05471Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050528Nota28A05471Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050528Nota28A05471Specified() As Boolean
        Get
            Return Me.q050528Nota28A05471FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' When building an object by hand, set this to True together with Q050528Nota28A05471.
            ' The order of the two assignments does not matter, only that both happen before
            ' serialization.
            Me.q050528Nota28A05471FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0528-Nota28-A0547-2")>
    Public Property Q050528Nota28A05472() As Decimal
        Get
            ' Nothing checks how A0547-2 relates to A0547-1. Any comparison between the two
            ' columns belongs to the code that fills or reads this object.
            Return Me.q050528Nota28A05472Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050528Nota28A05472Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050528Nota28A05472Specified() As Boolean
        Get
            Return Me.q050528Nota28A05472FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050528Nota28A05472FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0528-Nota28-A0548-1")>
    Public Property Q050528Nota28A05481() As Decimal
        Get
            ' A0548-1 and its flag start as 0D and False. A round trip of a document that lacks
            ' this element writes a document that still lacks it, so absence is preserved.
            Return Me.q050528Nota28A05481Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050528Nota28A05481Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050528Nota28A05481Specified() As Boolean
        Get
            Return Me.q050528Nota28A05481FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050528Nota28A05481FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0528-Nota28-A0548-2")>
    Public Property Q050528Nota28A05482() As Decimal
        Get
            Return Me.q050528Nota28A05482Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050528Nota28A05482Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050528Nota28A05482Specified() As Boolean
        Get
            Return Me.q050528Nota28A05482FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Deserialization sets this to True even when the element holds 0, so a round trip
            ' keeps an explicit zero as an element.
            Me.q050528Nota28A05482FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0528-Nota28-A0549-1")>
    Public Property Q050528Nota28A05491() As Decimal
        Get
            ' Like every Decimal here, A0549-1 is a value type and cannot be Nothing. The
            ' companion flag is the only way this class records that the element is missing.
            Return Me.q050528Nota28A05491Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050528Nota28A05491Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050528Nota28A05491Specified() As Boolean
        Get
            Return Me.q050528Nota28A05491FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050528Nota28A05491FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0528-Nota28-A0549-2")>
    Public Property Q050528Nota28A05492() As Decimal
        Get
            Return Me.q050528Nota28A05492Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050528Nota28A05492Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050528Nota28A05492Specified() As Boolean
        Get
            Return Me.q050528Nota28A05492FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050528Nota28A05492FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0528-Nota28-A0550-1")>
    Public Property Q050528Nota28A05501() As Decimal
        Get
            ' Assignments are stored exactly as given, with no rounding or scaling, so 1234.567D
            ' is written with all three decimal places.
            Return Me.q050528Nota28A05501Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050528Nota28A05501Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050528Nota28A05501Specified() As Boolean
        Get
            Return Me.q050528Nota28A05501FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050528Nota28A05501FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0528-Nota28-A0550-2")>
    Public Property Q050528Nota28A05502() As Decimal
        Get
            ' The getter reads the same field its setter writes, with no caching, so the last
            ' assignment wins, whether it came from a caller or from XmlSerializer.
            Return Me.q050528Nota28A05502Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050528Nota28A05502Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050528Nota28A05502Specified() As Boolean
        Get
            Return Me.q050528Nota28A05502FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050528Nota28A05502FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0528-Nota28-A0551-1")>
    Public Property Q050528Nota28A05511() As Decimal
        Get
            ' A0551-1 maps to the element Q05-0528-Nota28-A0551-1 even though the property name
            ' reads A05511. When matching XML to code, search by the attribute string, not the
            ' property name.
            Return Me.q050528Nota28A05511Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050528Nota28A05511Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050528Nota28A05511Specified() As Boolean
        Get
            Return Me.q050528Nota28A05511FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050528Nota28A05511FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0528-Nota28-A0551-2")>
    Public Property Q050528Nota28A05512() As Decimal
        Get
            Return Me.q050528Nota28A05512Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050528Nota28A05512Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050528Nota28A05512Specified() As Boolean
        Get
            Return Me.q050528Nota28A05512FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Clearing this flag drops A0551-2 from the output while keeping the stored amount,
            ' which the getter still returns.
            Me.q050528Nota28A05512FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0528-Nota28-A0552-1-soma")>
    Public Property Q050528Nota28A05521soma() As Decimal
        Get
            ' The -soma elements are ordinary stored values. The getter returns what was assigned
            ' or read and computes nothing from the A0543 to A0551 amounts.
            Return Me.q050528Nota28A05521somaField
        End Get
        Set(ByVal value As Decimal)
            ' Nothing here recalculates this value when other Nota28 amounts change. Whatever is
            ' stored at write time is what appears in the element.
            Me.q050528Nota28A05521somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050528Nota28A05521somaSpecified() As Boolean
        Get
            ' As with the other amounts, a False flag hides the -soma element even when a non-zero
            ' figure is stored, so set the flag True whenever the figure should appear.
            Return Me.q050528Nota28A05521somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050528Nota28A05521somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0528-Nota28-A0552-2-soma")>
    Public Property Q050528Nota28A05522soma() As Decimal
        Get
            Return Me.q050528Nota28A05522somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q050528Nota28A05522somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050528Nota28A05522somaSpecified() As Boolean
        Get
            Return Me.q050528Nota28A05522somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The second -soma flag is independent of the first. One may be written while the
            ' other is left out.
            Me.q050528Nota28A05522somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0528-Nota28-comentario")>
    Public Property Q050528Nota28comentario() As String
        Get
            ' String properties have no Specified flag. A Nothing value is left out of the XML,
            ' and any other text is written as the element content, with XML escaping applied by
            ' the serializer.
            Return Me.q050528Nota28comentarioField
        End Get
        Set(ByVal value As String)
            ' No trimming or length limit is applied. The text is stored exactly as given, and
            ' characters such as < and & are escaped only when XmlSerializer writes the element.
            Me.q050528Nota28comentarioField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0529-Nota29-indicador")>
    Public Property Q050529Nota29indicador() As Boolean
        Get
            ' Boolean has no Nothing state, so without the flag an unset indicator and an explicit
            ' False would look the same. The getter returns False in both cases.
            Return Me.q050529Nota29indicadorField
        End Get
        Set(ByVal value As Boolean)
            ' On write, XmlSerializer emits true or false. On read, it accepts true, false, 1 or 0
            ' as defined for xsd:boolean, and any other text makes Deserialize throw.
            Me.q050529Nota29indicadorField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050529Nota29indicadorSpecified() As Boolean
        Get
            ' Set this True whenever Q050529Nota29indicador is assigned, including when assigning
            ' False. Otherwise a deliberate False is dropped from the output.
            Return Me.q050529Nota29indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' XmlSerializer sets this to True when it meets Q05-0529-Nota29-indicador, whatever
            ' the indicator's value, so a False read from a document is written back.
            Me.q050529Nota29indicadorFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0529-Nota29-comentario")>
    Public Property Q050529Nota29comentario() As String
        Get
            ' The comment text does not depend on the indicator. Nothing here requires it or
            ' clears it based on Q050529Nota29indicador.
            Return Me.q050529Nota29comentarioField
        End Get
        Set(ByVal value As String)
            Me.q050529Nota29comentarioField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0530-Nota30-indicador")>
    Public Property Q050530Nota30indicador() As Boolean
        Get
            ' Nota30 repeats the indicator pair and comment. Reading the indicator while its flag
            ' is False gives False, which says nothing about the document.
            Return Me.q050530Nota30indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q050530Nota30indicadorField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050530Nota30indicadorSpecified() As Boolean
        Get
            Return Me.q050530Nota30indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050530Nota30indicadorFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0530-Nota30-comentario")>
    Public Property Q050530Nota30comentario() As String
        Get
            ' A Nothing comment writes no element, while assigned text is written even if the
            ' Nota30 indicator flag is False.
            Return Me.q050530Nota30comentarioField
        End Get
        Set(ByVal value As String)
            Me.q050530Nota30comentarioField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0531-Nota31-indicador")>
    Public Property Q050531Nota31indicador() As Boolean
        Get
            ' Nota31 combines an indicator with three amounts, A0553 to A0555. Each of the four
            ' has its own flag, and this code ties none of them to the indicator's value.
            Return Me.q050531Nota31indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q050531Nota31indicadorField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050531Nota31indicadorSpecified() As Boolean
        Get
            Return Me.q050531Nota31indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050531Nota31indicadorFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0531-Nota31-A0553")>
    Public Property Q050531Nota31A0553() As Decimal
        Get
            ' A0553 is written only while Q050531Nota31A0553Specified is True, whether
            ' Q050531Nota31indicador is True or False.
            Return Me.q050531Nota31A0553Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050531Nota31A0553Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050531Nota31A0553Specified() As Boolean
        Get
            ' Setting this False on an object read from XML keeps the stored A0553 amount but
            ' leaves it out of the next write.
            Return Me.q050531Nota31A0553FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050531Nota31A0553FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0531-Nota31-A0554")>
    Public Property Q050531Nota31A0554() As Decimal
        Get
            Return Me.q050531Nota31A0554Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050531Nota31A0554Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050531Nota31A0554Specified() As Boolean
        Get
            Return Me.q050531Nota31A0554FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050531Nota31A0554FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0531-Nota31-A0555")>
    Public Property Q050531Nota31A0555() As Decimal
        Get
            ' A0555 stores any Decimal without a range check. Numbers beyond the Decimal limits
            ' cannot reach it from XML, because they fail while the document is parsed.
            Return Me.q050531Nota31A0555Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050531Nota31A0555Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050531Nota31A0555Specified() As Boolean
        Get
            Return Me.q050531Nota31A0555FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050531Nota31A0555FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0531-Nota31-comentario")>
    Public Property Q050531Nota31comentario() As String
        Get
            ' The Nota31 comment, like the others, has no flag. Assign Nothing rather than text to
            ' keep the element out of the output.
            Return Me.q050531Nota31comentarioField
        End Get
        Set(ByVal value As String)
            Me.q050531Nota31comentarioField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0532-Nota32-indicador")>
    Public Property Q050532Nota32indicador() As Boolean
        Get
            ' Nota32 carries only an indicator and a comment. The indicator reaches the XML only
            ' when its flag is True.
            Return Me.q050532Nota32indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q050532Nota32indicadorField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050532Nota32indicadorSpecified() As Boolean
        Get
            Return Me.q050532Nota32indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The flag and the indicator are separate fields, so setting the flag True without
            ' assigning the indicator writes false, the Boolean default.
            Me.q050532Nota32indicadorFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0532-Nota32-comentario")>
    Public Property Q050532Nota32comentario() As String
        Get
            Return Me.q050532Nota32comentarioField
        End Get
        Set(ByVal value As String)
            Me.q050532Nota32comentarioField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0533-Nota33-indicador")>
    Public Property Q050533Nota33indicador() As Boolean
        Get
            ' Nota33 follows the same indicator-plus-comment pattern. On a new object the
            ' indicator is False and its flag is unset.
            Return Me.q050533Nota33indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q050533Nota33indicadorField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050533Nota33indicadorSpecified() As Boolean
        Get
            Return Me.q050533Nota33indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050533Nota33indicadorFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0533-Nota33-comentario")>
    Public Property Q050533Nota33comentario() As String
        Get
            Return Me.q050533Nota33comentarioField
        End Get
        Set(ByVal value As String)
            Me.q050533Nota33comentarioField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-indicador")>
    Public Property Q050534Nota34indicador() As Boolean
        Get
            ' The Nota34 indicator comes before a grid of amounts A0556 to A0561, each with
            ' suffixes -1 to -4, followed by four -soma elements. No member here links the
            ' indicator to any of them.
            Return Me.q050534Nota34indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34indicadorField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34indicadorSpecified() As Boolean
        Get
            Return Me.q050534Nota34indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34indicadorFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0556-1")>
    Public Property Q050534Nota34A05561() As Decimal
        Get
            ' A0556-1 through A0556-4 are four separate Decimal fields with four separate flags,
            ' so a row may appear in the XML with any subset of its columns.
            Return Me.q050534Nota34A05561Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05561Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05561Specified() As Boolean
        Get
            Return Me.q050534Nota34A05561FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05561FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0556-2")>
    Public Property Q050534Nota34A05562() As Decimal
        Get
            Return Me.q050534Nota34A05562Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05562Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05562Specified() As Boolean
        Get
            Return Me.q050534Nota34A05562FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05562FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0556-3")>
    Public Property Q050534Nota34A05563() As Decimal
        Get
            Return Me.q050534Nota34A05563Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05563Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05563Specified() As Boolean
        Get
            Return Me.q050534Nota34A05563FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05563FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0556-4")>
    Public Property Q050534Nota34A05564() As Decimal
        Get
            ' The -4 column, like the others, defaults to 0D, and that default is never written
            ' unless Q050534Nota34A05564Specified is set True.
            Return Me.q050534Nota34A05564Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05564Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05564Specified() As Boolean
        Get
            Return Me.q050534Nota34A05564FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05564FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0557-1")>
    Public Property Q050534Nota34A05571() As Decimal
        Get
            ' A0557 starts the next row. Its element name, Q05-0534-Nota34-A0557-1, maps to the
            ' property Q050534Nota34A05571, again with the hyphens removed.
            Return Me.q050534Nota34A05571Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05571Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05571Specified() As Boolean
        Get
            Return Me.q050534Nota34A05571FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05571FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0557-2")>
    Public Property Q050534Nota34A05572() As Decimal
        Get
            Return Me.q050534Nota34A05572Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05572Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05572Specified() As Boolean
        Get
            Return Me.q050534Nota34A05572FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05572FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0557-3")>
    Public Property Q050534Nota34A05573() As Decimal
        Get
            Return Me.q050534Nota34A05573Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05573Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05573Specified() As Boolean
        Get
            Return Me.q050534Nota34A05573FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05573FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0557-4")>
    Public Property Q050534Nota34A05574() As Decimal
        Get
            ' Negative amounts are accepted and written with a leading minus sign; for example,
            ' -250.75D becomes -250.75 in the element.
            Return Me.q050534Nota34A05574Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05574Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05574Specified() As Boolean
        Get
            Return Me.q050534Nota34A05574FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05574FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0558-1")>
    Public Property Q050534Nota34A05581() As Decimal
        Get
            ' Whitespace around the number in an incoming element is tolerated when XmlSerializer
            ' parses it, and the stored Decimal keeps no trace of it.
            Return Me.q050534Nota34A05581Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05581Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05581Specified() As Boolean
        Get
            Return Me.q050534Nota34A05581FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05581FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0558-2")>
    Public Property Q050534Nota34A05582() As Decimal
        Get
            Return Me.q050534Nota34A05582Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05582Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05582Specified() As Boolean
        Get
            Return Me.q050534Nota34A05582FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05582FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0558-3")>
    Public Property Q050534Nota34A05583() As Decimal
        Get
            ' A0558-3 is independent of A0558-1 and A0558-2. No member recalculates anything when
            ' one of the row's columns changes.
            Return Me.q050534Nota34A05583Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05583Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05583Specified() As Boolean
        Get
            Return Me.q050534Nota34A05583FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05583FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0558-4")>
    Public Property Q050534Nota34A05584() As Decimal
        Get
            Return Me.q050534Nota34A05584Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05584Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05584Specified() As Boolean
        Get
            Return Me.q050534Nota34A05584FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05584FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0559-1")>
    Public Property Q050534Nota34A05591() As Decimal
        Get
            ' At write time XmlSerializer checks each column's flag separately, so toggling one
            ' flag in the A0559 row does not affect its neighbours.
            Return Me.q050534Nota34A05591Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05591Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05591Specified() As Boolean
        Get
            Return Me.q050534Nota34A05591FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05591FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0559-2")>
    Public Property Q050534Nota34A05592() As Decimal
        Get
            Return Me.q050534Nota34A05592Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05592Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05592Specified() As Boolean
        Get
            Return Me.q050534Nota34A05592FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05592FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0559-3")>
    Public Property Q050534Nota34A05593() As Decimal
        Get
            Return Me.q050534Nota34A05593Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05593Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05593Specified() As Boolean
        Get
            Return Me.q050534Nota34A05593FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05593FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0559-4")>
    Public Property Q050534Nota34A05594() As Decimal
        Get
            ' A0559-4 uses the same defaults as the other -4 columns, so an object on which
            ' nothing was assigned writes none of them.
            Return Me.q050534Nota34A05594Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05594Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05594Specified() As Boolean
        Get
            Return Me.q050534Nota34A05594FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05594FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0560-1")>
    Public Property Q050534Nota34A05601() As Decimal
        Get
            ' A0560-1 starts the last row but one. Its value reaches the XML only while its flag
            ' is True.
            Return Me.q050534Nota34A05601Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05601Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05601Specified() As Boolean
        Get
            Return Me.q050534Nota34A05601FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05601FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0560-2")>
    Public Property Q050534Nota34A05602() As Decimal
        Get
            Return Me.q050534Nota34A05602Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05602Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05602Specified() As Boolean
        Get
            Return Me.q050534Nota34A05602FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05602FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0560-3")>
    Public Property Q050534Nota34A05603() As Decimal
        Get
            Return Me.q050534Nota34A05603Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05603Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05603Specified() As Boolean
        Get
            Return Me.q050534Nota34A05603FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05603FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0560-4")>
    Public Property Q050534Nota34A05604() As Decimal
        Get
            Return Me.q050534Nota34A05604Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05604Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05604Specified() As Boolean
        Get
            Return Me.q050534Nota34A05604FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05604FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0561-1")>
    Public Property Q050534Nota34A05611() As Decimal
        Get
            ' A0561 is the last row of Nota34 amounts. Its four columns use the same independent
            ' value-and-flag pairs as the rows above.
            Return Me.q050534Nota34A05611Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05611Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05611Specified() As Boolean
        Get
            Return Me.q050534Nota34A05611FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05611FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0561-2")>
    Public Property Q050534Nota34A05612() As Decimal
        Get
            Return Me.q050534Nota34A05612Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05612Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05612Specified() As Boolean
        Get
            Return Me.q050534Nota34A05612FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05612FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0561-3")>
    Public Property Q050534Nota34A05613() As Decimal
        Get
            Return Me.q050534Nota34A05613Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05613Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05613Specified() As Boolean
        Get
            Return Me.q050534Nota34A05613FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05613FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0561-4")>
    Public Property Q050534Nota34A05614() As Decimal
        Get
            Return Me.q050534Nota34A05614Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05614Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05614Specified() As Boolean
        Get
            Return Me.q050534Nota34A05614FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05614FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0562-1-soma")>
    Public Property Q050534Nota34A05621soma() As Decimal
        Get
            ' The four Nota34 -soma elements hold stored numbers only, and none is derived here
            ' from the A0556 to A0561 rows. A caller that changes those rows must also assign
            ' these if they are meant to match.
            Return Me.q050534Nota34A05621somaField
        End Get
        Set(ByVal value As Decimal)
            ' Assigning a figure here does not change any row amount and does not set
            ' Q050534Nota34A05621somaSpecified.
            Me.q050534Nota34A05621somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05621somaSpecified() As Boolean
        Get
            ' Leaving this False leaves out the -soma element entirely, even when the row amounts
            ' themselves are written.
            Return Me.q050534Nota34A05621somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05621somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0562-2-soma")>
    Public Property Q050534Nota34A05622soma() As Decimal
        Get
            Return Me.q050534Nota34A05622somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05622somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05622somaSpecified() As Boolean
        Get
            Return Me.q050534Nota34A05622somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05622somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0562-3-soma")>
    Public Property Q050534Nota34A05623soma() As Decimal
        Get
            ' The -3 -soma element behaves like the others: it is 0D by default and written only
            ' when its flag is True.
            Return Me.q050534Nota34A05623somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05623somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05623somaSpecified() As Boolean
        Get
            Return Me.q050534Nota34A05623somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05623somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-A0562-4-soma")>
    Public Property Q050534Nota34A05624soma() As Decimal
        Get
            Return Me.q050534Nota34A05624somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q050534Nota34A05624somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050534Nota34A05624somaSpecified() As Boolean
        Get
            Return Me.q050534Nota34A05624somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050534Nota34A05624somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0534-Nota34-comentario")>
    Public Property Q050534Nota34comentario() As String
        Get
            ' The Nota34 comment is written whenever it is not Nothing, regardless of the
            ' indicator or any amount in the grid.
            Return Me.q050534Nota34comentarioField
        End Get
        Set(ByVal value As String)
            Me.q050534Nota34comentarioField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0535-Nota35-indicador")>
    Public Property Q050535Nota35indicador() As Boolean
        Get
            ' Nota35 ends this group with the indicator-plus-comment pattern. Its flag must be
            ' True for a False to be written.
            Return Me.q050535Nota35indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q050535Nota35indicadorField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050535Nota35indicadorSpecified() As Boolean
        Get
            ' Deserialization sets this True on meeting Q05-0535-Nota35-indicador, so a round trip
            ' preserves whether the indicator was present.
            Return Me.q050535Nota35indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050535Nota35indicadorFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0535-Nota35-comentario")>
    Public Property Q050535Nota35comentario() As String
        Get
            Return Me.q050535Nota35comentarioField
        End Get
        Set(ByVal value As String)
            ' Setting this comment to Nothing removes its element on the next write. Reading a
            ' document without the element leaves the property Nothing.
            Me.q050535Nota35comentarioField = value
        End Set
    End Property
End Class
