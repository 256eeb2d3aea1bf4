' Maps a block of XML elements onto public properties so that XmlSerializer can read and write
' them, each element name given by an attribute because the hyphenated names are not valid VB
' identifiers. Most Decimal and Boolean values come with an XmlIgnore'd companion flag named after
' the value property plus "Specified". The serializer sets that flag to True when it reads the
' element and checks it before writing the element. The value and its flag sit in separate backing
' fields and nothing here keeps them in step. Code that fills an instance for output must
' therefore set both the value and its flag, or the element is left out.
Partial Public Class AnexoASNCType

    ''' <summary>
    ''' Presence flag for the Q05A-05141A-A5762 element, found by the serializer through the value
    ''' property's name plus "Specified". XmlIgnore keeps the flag from becoming an element of its
    ''' own. After a load it is True only if that element was in the input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05141AA5762Specified() As Boolean
        Get
            ' Returns the stored flag as is and never looks at the numeric value. A nonzero value
            ' with this flag False is still left out of the written XML.
            Return Me.q05A05141AA5762FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The public setter is what lets the serializer mark the element as present while
            ' reading. Setting False from code drops the element from output but keeps the stored
            ' number, which comes back if the flag is set True again.
            Me.q05A05141AA5762FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer matches on this attribute string, not on the property name. Renaming the
    ''' property leaves the XML unchanged, but editing the string changes which element is read and
    ''' written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05141A-A5763")>
    Public Property Q05A05141AA5763() As Decimal
        Get
            ' A Decimal cannot be Nothing, so an instance whose element was absent returns 0 here.
            ' Check Q05A05141AA5763Specified to tell a missing value from a real zero.
            Return Me.q05A05141AA5763Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value only and leaves the companion flag untouched. A caller that sets
            ' 150.25 and leaves Q05A05141AA5763Specified False produces XML without this element.
            Me.q05A05141AA5763Field = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with Q05A05141AA5763 purely by name. If either property is renamed without the other,
    ''' the serializer no longer links them and the value is written whenever the instance is
    ''' serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05141AA5763Specified() As Boolean
        Get
            Return Me.q05A05141AA5763FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05141AA5763FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer writes Decimal values in invariant form whatever the current culture, so
    ''' 1234.5 becomes the text 1234.5. It parses them back the same way, and text that is not a
    ''' valid decimal makes the whole deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05141A-A5764")>
    Public Property Q05A05141AA5764() As Decimal
        Get
            ' Decimal keeps its scale, so a value read from the text 10.50 comes back here as
            ' 10.50 and is written out again with the trailing zero.
            Return Me.q05A05141AA5764Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05141AA5764Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A05141AA5764, independent of its neighbours. Setting one flag never turns
    ''' another element on or off.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05141AA5764Specified() As Boolean
        Get
            Return Me.q05A05141AA5764FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05141AA5764FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal holds about 28 to 29 significant digits. Element text beyond that range cannot be
    ''' loaded into this property and fails deserialization instead of being clipped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05141A-A5765")>
    Public Property Q05A05141AA5765() As Decimal
        Get
            Return Me.q05A05141AA5765Field
        End Get
        Set(ByVal value As Decimal)
            ' No range or sign check happens on assignment, so negative values and zero are stored
            ' and, with the flag set, written like any other.
            Me.q05A05141AA5765Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag starts False on a new instance, so a freshly built object writes none of these
    ''' elements until each flag is set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05141AA5765Specified() As Boolean
        Get
            Return Me.q05A05141AA5765FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05141AA5765FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same value and flag pattern as the previous elements, bound to Q05A-05141A-A5766.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05141A-A5766")>
    Public Property Q05A05141AA5766() As Decimal
        Get
            Return Me.q05A05141AA5766Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning the value a second time overwrites the first with no record of the earlier
            ' value, and the flag keeps whatever state it had.
            Me.q05A05141AA5766Field = value
        End Set
    End Property

    ''' <summary>
    ''' When an instance is reused for a second load, the serializer creates a new object rather
    ''' than clearing this one. Flags on an object filled by hand therefore stay as the caller left
    ''' them.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05141AA5766Specified() As Boolean
        Get
            Return Me.q05A05141AA5766FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05141AA5766FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-05141A-A5767. Reading an empty element such as &lt;Q05A-05141A-A5767/&gt; is
    ''' not a valid decimal and fails rather than yielding 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05141A-A5767")>
    Public Property Q05A05141AA5767() As Decimal
        Get
            Return Me.q05A05141AA5767Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05141AA5767Field = value
        End Set
    End Property

    ''' <summary>
    ''' Presence flag for Q05A05141AA5767. Leaving it True while the value is 0 writes an explicit
    ''' 0, which differs in the output from leaving the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05141AA5767Specified() As Boolean
        Get
            Return Me.q05A05141AA5767FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05141AA5767FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-05141A-A5768.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05141A-A5768")>
    Public Property Q05A05141AA5768() As Decimal
        Get
            Return Me.q05A05141AA5768Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05141AA5768Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A05141AA5768. Like the others, it must be set after or alongside the value for
    ''' the value to reach the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05141AA5768Specified() As Boolean
        Get
            Return Me.q05A05141AA5768FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05141AA5768FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-05141A-A5769, with the usual default of 0 when the element is absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05141A-A5769")>
    Public Property Q05A05141AA5769() As Decimal
        Get
            Return Me.q05A05141AA5769Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05141AA5769Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A05141AA5769.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05141AA5769Specified() As Boolean
        Get
            Return Me.q05A05141AA5769FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05141AA5769FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-05141A-A5770, the last plain value before the -soma element of the same group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05141A-A5770")>
    Public Property Q05A05141AA5770() As Decimal
        Get
            Return Me.q05A05141AA5770Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05141AA5770Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A05141AA5770.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05141AA5770Specified() As Boolean
        Get
            Return Me.q05A05141AA5770FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05141AA5770FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The -soma suffix is only part of the element name. The value is stored as given, and nothing
    ''' in this class derives it from the neighbouring A5763 to A5770 properties or checks it
    ''' against them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05141A-A5771-soma")>
    Public Property Q05A05141AA5771soma() As Decimal
        Get
            Return Me.q05A05141AA5771somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05141AA5771somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A05141AA5771soma. The property name drops the hyphen before soma, while the
    ''' element keeps it, as written in the attribute above the value property.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05141AA5771somaSpecified() As Boolean
        Get
            Return Me.q05A05141AA5771somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05141AA5771somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Starts the Q05A-05142A elements with the same value and flag layout as the Q05A-05141A ones
    ''' above.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05142A-A5772")>
    Public Property Q05A05142AA5772() As Decimal
        Get
            Return Me.q05A05142AA5772Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05142AA5772Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A05142AA5772.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05142AA5772Specified() As Boolean
        Get
            Return Me.q05A05142AA5772FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05142AA5772FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-05142A-A5773.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05142A-A5773")>
    Public Property Q05A05142AA5773() As Decimal
        Get
            Return Me.q05A05142AA5773Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05142AA5773Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A05142AA5773.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05142AA5773Specified() As Boolean
        Get
            Return Me.q05A05142AA5773FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05142AA5773FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given like its neighbours, with no link in this class to the A5772 and A5773
    ''' values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05142A-A5774-soma")>
    Public Property Q05A05142AA5774soma() As Decimal
        Get
            Return Me.q05A05142AA5774somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05142AA5774somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A05142AA5774soma.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05142AA5774somaSpecified() As Boolean
        Get
            Return Me.q05A05142AA5774somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05142AA5774somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' String element. A Nothing value is not written as an element, and an element absent from the
    ''' input leaves the property Nothing after a load.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0514A-divulgacao")>
    Public Property Q05A0514Adivulgacao() As String
        Get
            Return Me.q05A0514AdivulgacaoField
        End Get
        Set(ByVal value As String)
            ' The text is stored exactly as supplied, with no trimming, length check or character
            ' filtering. Any limits on it must be enforced by the caller.
            Me.q05A0514AdivulgacaoField = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean element written as true or false. On reading, the XML Schema forms true, false, 1
    ''' and 0 are accepted, and other text fails the load.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0515A-indicador")>
    Public Property Q05A0515Aindicador() As Boolean
        Get
            ' Returns False both when the input said false and when the element was absent.
            ' Q05A0515AindicadorSpecified is what separates the two cases.
            Return Me.q05A0515AindicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0515AindicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' Presence flag for the Boolean above, so that a False indicator can be written explicitly or
    ''' omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0515AindicadorSpecified() As Boolean
        Get
            Return Me.q05A0515AindicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0515AindicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Nests the rows in a Q05A-05151A-lista wrapper with one Q05A-05151A-linha element per row.
    ''' IsNullable:=False means a Nothing entry is not written as a nil element. When the property
    ''' itself is Nothing, no wrapper is written.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q05A-05151A-lista"),
     System.Xml.Serialization.XmlArrayItemAttribute("Q05A-05151A-linha", IsNullable:=False)>
    Public Property Q05A05151Alista() As AnexoASNCTypeQ05A05151Alinha()
        Get
            ' Returns the stored array reference, not a copy. Changing a row through it changes
            ' this instance. Arrays have a fixed length, so adding rows means assigning a new
            ' array.
            Return Me.q05A05151AlistaField
        End Get
        Set(ByVal value As AnexoASNCTypeQ05A05151Alinha())
            ' Replaces the whole list. During a load the serializer assigns an array built from
            ' the linha elements it found, in document order.
            Me.q05A05151AlistaField = value
        End Set
    End Property

    ''' <summary>
    ''' Starts the Q05A-05152A values, following the list above and using the same value and flag
    ''' layout as the earlier groups.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05152A-A5783")>
    Public Property Q05A05152AA5783() As Decimal
        Get
            Return Me.q05A05152AA5783Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05152AA5783Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A05152AA5783.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05152AA5783Specified() As Boolean
        Get
            Return Me.q05A05152AA5783FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05152AA5783FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-05152A-A5784.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05152A-A5784")>
    Public Property Q05A05152AA5784() As Decimal
        Get
            Return Me.q05A05152AA5784Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05152AA5784Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A05152AA5784.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05152AA5784Specified() As Boolean
        Get
            Return Me.q05A05152AA5784FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05152AA5784FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given, with no relation to the rows of Q05A05151Alista enforced anywhere in this
    ''' class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05152A-A5785-soma")>
    Public Property Q05A05152AA5785soma() As Decimal
        Get
            Return Me.q05A05152AA5785somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05152AA5785somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A05152AA5785soma.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05152AA5785somaSpecified() As Boolean
        Get
            Return Me.q05A05152AA5785somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05152AA5785somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second -soma element in a row, independent of the first. Each has its own value field and
    ''' flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05152A-A5786-soma")>
    Public Property Q05A05152AA5786soma() As Decimal
        Get
            Return Me.q05A05152AA5786somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05152AA5786somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A05152AA5786soma.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05152AA5786somaSpecified() As Boolean
        Get
            Return Me.q05A05152AA5786somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05152AA5786somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-05152A-A5787.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05152A-A5787")>
    Public Property Q05A05152AA5787() As Decimal
        Get
            Return Me.q05A05152AA5787Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05152AA5787Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A05152AA5787.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05152AA5787Specified() As Boolean
        Get
            Return Me.q05A05152AA5787FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05152AA5787FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-05152A-A5788.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05152A-A5788")>
    Public Property Q05A05152AA5788() As Decimal
        Get
            Return Me.q05A05152AA5788Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05152AA5788Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A05152AA5788.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05152AA5788Specified() As Boolean
        Get
            Return Me.q05A05152AA5788FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05152AA5788FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-05152A-A5789.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05152A-A5789")>
    Public Property Q05A05152AA5789() As Decimal
        Get
            Return Me.q05A05152AA5789Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05152AA5789Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A05152AA5789.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05152AA5789Specified() As Boolean
        Get
            Return Me.q05A05152AA5789FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05152AA5789FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-05152A-A5790.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05152A-A5790")>
    Public Property Q05A05152AA5790() As Decimal
        Get
            Return Me.q05A05152AA5790Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05152AA5790Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A05152AA5790.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05152AA5790Specified() As Boolean
        Get
            Return Me.q05A05152AA5790FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05152AA5790FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-05152A-A5791.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05152A-A5791")>
    Public Property Q05A05152AA5791() As Decimal
        Get
            Return Me.q05A05152AA5791Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05152AA5791Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A05152AA5791.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05152AA5791Specified() As Boolean
        Get
            Return Me.q05A05152AA5791FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05152AA5791FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-05152A-A5792.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05152A-A5792")>
    Public Property Q05A05152AA5792() As Decimal
        Get
            Return Me.q05A05152AA5792Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05152AA5792Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A05152AA5792.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05152AA5792Specified() As Boolean
        Get
            Return Me.q05A05152AA5792FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05152AA5792FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-05152A-A5793.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05152A-A5793")>
    Public Property Q05A05152AA5793() As Decimal
        Get
            Return Me.q05A05152AA5793Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05152AA5793Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A05152AA5793.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05152AA5793Specified() As Boolean
        Get
            Return Me.q05A05152AA5793FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05152AA5793FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given like the other -soma elements, with no computation from A5787 to A5793 in
    ''' this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05152A-A5794-soma")>
    Public Property Q05A05152AA5794soma() As Decimal
        Get
            Return Me.q05A05152AA5794somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05152AA5794somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A05152AA5794soma.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05152AA5794somaSpecified() As Boolean
        Get
            Return Me.q05A05152AA5794somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05152AA5794somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second free-text element, handled like Q05A0514Adivulgacao: Nothing is not written, and it
    ''' stays Nothing when the element is absent from the input.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0515A-divulgacao")>
    Public Property Q05A0515Adivulgacao() As String
        Get
            Return Me.q05A0515AdivulgacaoField
        End Get
        Set(ByVal value As String)
            Me.q05A0515AdivulgacaoField = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean indicator for the Q05A-0516A elements that follow. Nothing in this class makes those
    ''' values depend on it, so a False indicator does not stop them from being written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-indicador")>
    Public Property Q05A0516Aindicador() As Boolean
        Get
            Return Me.q05A0516AindicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AindicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the Boolean above. A True indicator with this flag False is left out of the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AindicadorSpecified() As Boolean
        Get
            Return Me.q05A0516AindicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AindicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element names with a trailing digit map to property names by dropping the hyphens. For
    ''' example, Q05A-0516A-A5795-1 becomes Q05A0516AA57951. The attribute string is the only
    ''' reliable source of the element name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5795-1")>
    Public Property Q05A0516AA57951() As Decimal
        Get
            Return Me.q05A0516AA57951Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA57951Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA57951.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA57951Specified() As Boolean
        Get
            Return Me.q05A0516AA57951FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA57951FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5795-2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5795-2")>
    Public Property Q05A0516AA57952() As Decimal
        Get
            Return Me.q05A0516AA57952Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA57952Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA57952.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA57952Specified() As Boolean
        Get
            Return Me.q05A0516AA57952FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA57952FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5795-3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5795-3")>
    Public Property Q05A0516AA57953() As Decimal
        Get
            Return Me.q05A0516AA57953Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA57953Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA57953.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA57953Specified() As Boolean
        Get
            Return Me.q05A0516AA57953FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA57953FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5795-6. The property name ends in 57956, so it reads as one number
    ''' although the element has separate 5795 and 6 parts.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5795-6")>
    Public Property Q05A0516AA57956() As Decimal
        Get
            Return Me.q05A0516AA57956Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA57956Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA57956.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA57956Specified() As Boolean
        Get
            Return Me.q05A0516AA57956FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA57956FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5795-7-soma and stored as given. The -7-soma suffix becomes 7soma in
    ''' the property name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5795-7-soma")>
    Public Property Q05A0516AA57957soma() As Decimal
        Get
            Return Me.q05A0516AA57957somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA57957somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA57957soma.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA57957somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA57957somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA57957somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Starts the A5796 row with the same -1, -2, -3 and -7-soma endings as the A5795 row above. It
    ''' has no -6 element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5796-1")>
    Public Property Q05A0516AA57961() As Decimal
        Get
            Return Me.q05A0516AA57961Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA57961Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA57961.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA57961Specified() As Boolean
        Get
            Return Me.q05A0516AA57961FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA57961FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5796-2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5796-2")>
    Public Property Q05A0516AA57962() As Decimal
        Get
            Return Me.q05A0516AA57962Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA57962Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA57962.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA57962Specified() As Boolean
        Get
            Return Me.q05A0516AA57962FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA57962FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5796-3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5796-3")>
    Public Property Q05A0516AA57963() As Decimal
        Get
            Return Me.q05A0516AA57963Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA57963Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA57963.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA57963Specified() As Boolean
        Get
            Return Me.q05A0516AA57963FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA57963FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given, with no addition of the A5796 -1 to -3 values in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5796-7-soma")>
    Public Property Q05A0516AA57967soma() As Decimal
        Get
            Return Me.q05A0516AA57967somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA57967somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA57967soma.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA57967somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA57967somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA57967somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Starts the A5797 row, laid out like the A5796 row.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5797-1")>
    Public Property Q05A0516AA57971() As Decimal
        Get
            Return Me.q05A0516AA57971Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA57971Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA57971.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA57971Specified() As Boolean
        Get
            Return Me.q05A0516AA57971FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA57971FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5797-2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5797-2")>
    Public Property Q05A0516AA57972() As Decimal
        Get
            Return Me.q05A0516AA57972Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA57972Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA57972.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA57972Specified() As Boolean
        Get
            Return Me.q05A0516AA57972FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA57972FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5797-3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5797-3")>
    Public Property Q05A0516AA57973() As Decimal
        Get
            Return Me.q05A0516AA57973Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA57973Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA57973.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA57973Specified() As Boolean
        Get
            Return Me.q05A0516AA57973FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA57973FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5797-7-soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5797-7-soma")>
    Public Property Q05A0516AA57977soma() As Decimal
        Get
            Return Me.q05A0516AA57977somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA57977somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA57977soma.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA57977somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA57977somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA57977somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Starts the A5798 row, laid out like the A5796 and A5797 rows.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5798-1")>
    Public Property Q05A0516AA57981() As Decimal
        Get
            Return Me.q05A0516AA57981Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA57981Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA57981.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA57981Specified() As Boolean
        Get
            Return Me.q05A0516AA57981FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA57981FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5798-2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5798-2")>
    Public Property Q05A0516AA57982() As Decimal
        Get
            Return Me.q05A0516AA57982Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA57982Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA57982.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA57982Specified() As Boolean
        Get
            Return Me.q05A0516AA57982FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA57982FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5798-3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5798-3")>
    Public Property Q05A0516AA57983() As Decimal
        Get
            Return Me.q05A0516AA57983Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA57983Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA57983.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA57983Specified() As Boolean
        Get
            Return Me.q05A0516AA57983FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA57983FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5798-7-soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5798-7-soma")>
    Public Property Q05A0516AA57987soma() As Decimal
        Get
            Return Me.q05A0516AA57987somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA57987somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA57987soma.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA57987somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA57987somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA57987somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' In the A5799 row, every element, including the -1, -2, -3 and -6 ones, carries the -soma
    ''' suffix. The properties are still plain stored values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5799-1-soma")>
    Public Property Q05A0516AA57991soma() As Decimal
        Get
            Return Me.q05A0516AA57991somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA57991somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA57991soma.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA57991somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA57991somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA57991somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5799-2-soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5799-2-soma")>
    Public Property Q05A0516AA57992soma() As Decimal
        Get
            Return Me.q05A0516AA57992somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA57992somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA57992soma.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA57992somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA57992somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA57992somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5799-3-soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5799-3-soma")>
    Public Property Q05A0516AA57993soma() As Decimal
        Get
            Return Me.q05A0516AA57993somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA57993somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA57993soma.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA57993somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA57993somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA57993somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5799-6-soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5799-6-soma")>
    Public Property Q05A0516AA57996soma() As Decimal
        Get
            Return Me.q05A0516AA57996somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA57996somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA57996soma.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA57996somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA57996somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA57996somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5799-7-soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5799-7-soma")>
    Public Property Q05A0516AA57997soma() As Decimal
        Get
            Return Me.q05A0516AA57997somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA57997somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA57997soma.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA57997somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA57997somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA57997somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A5800 row repeats the all--soma layout of A5799. No value here is computed from the rows
    ''' above it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5800-1-soma")>
    Public Property Q05A0516AA58001soma() As Decimal
        Get
            Return Me.q05A0516AA58001somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58001somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA58001soma.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58001somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA58001somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58001somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5800-2-soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5800-2-soma")>
    Public Property Q05A0516AA58002soma() As Decimal
        Get
            Return Me.q05A0516AA58002somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58002somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA58002soma.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58002somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA58002somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58002somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5800-3-soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5800-3-soma")>
    Public Property Q05A0516AA58003soma() As Decimal
        Get
            Return Me.q05A0516AA58003somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58003somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA58003soma.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58003somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA58003somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58003somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5800-6-soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5800-6-soma")>
    Public Property Q05A0516AA58006soma() As Decimal
        Get
            Return Me.q05A0516AA58006somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58006somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA58006soma.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58006somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA58006somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58006somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5800-7-soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5800-7-soma")>
    Public Property Q05A0516AA58007soma() As Decimal
        Get
            Return Me.q05A0516AA58007somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58007somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA58007soma.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58007somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA58007somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58007somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A5801 row returns to plain -1, -2, -3 and -6 elements with a single -7-soma at the end.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5801-1")>
    Public Property Q05A0516AA58011() As Decimal
        Get
            Return Me.q05A0516AA58011Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58011Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA58011.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58011Specified() As Boolean
        Get
            Return Me.q05A0516AA58011FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58011FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5801-2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5801-2")>
    Public Property Q05A0516AA58012() As Decimal
        Get
            Return Me.q05A0516AA58012Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58012Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA58012.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58012Specified() As Boolean
        Get
            Return Me.q05A0516AA58012FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58012FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5801-3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5801-3")>
    Public Property Q05A0516AA58013() As Decimal
        Get
            Return Me.q05A0516AA58013Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58013Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA58013.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58013Specified() As Boolean
        Get
            Return Me.q05A0516AA58013FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58013FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5801-6.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5801-6")>
    Public Property Q05A0516AA58016() As Decimal
        Get
            Return Me.q05A0516AA58016Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58016Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA58016.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58016Specified() As Boolean
        Get
            Return Me.q05A0516AA58016FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58016FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5801-7-soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5801-7-soma")>
    Public Property Q05A0516AA58017soma() As Decimal
        Get
            Return Me.q05A0516AA58017somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58017somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA58017soma.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58017somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA58017somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58017somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Starts the A5802 row, laid out like the A5801 row.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5802-1")>
    Public Property Q05A0516AA58021() As Decimal
        Get
            Return Me.q05A0516AA58021Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58021Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA58021.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58021Specified() As Boolean
        Get
            Return Me.q05A0516AA58021FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58021FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5802-2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5802-2")>
    Public Property Q05A0516AA58022() As Decimal
        Get
            Return Me.q05A0516AA58022Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58022Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA58022.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58022Specified() As Boolean
        Get
            Return Me.q05A0516AA58022FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58022FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5802-3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5802-3")>
    Public Property Q05A0516AA58023() As Decimal
        Get
            Return Me.q05A0516AA58023Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58023Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q05A0516AA58023.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58023Specified() As Boolean
        Get
            Return Me.q05A0516AA58023FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58023FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Bound to Q05A-0516A-A5802-6. Like the other Decimal values, it reads 0 when the element was
    ''' absent and stores whatever is assigned, without checks.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5802-6")>
    Public Property Q05A0516AA58026() As Decimal
        Get
            Return Me.q05A0516AA58026Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58026Field = value
        End Set
    End Property

End Class
