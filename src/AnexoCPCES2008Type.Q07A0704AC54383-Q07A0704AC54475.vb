' Maps a block of numbered cells to XML elements for XmlSerializer, with one public property per
' element and a Boolean companion that decides whether that element is present. Each value
' property reads and writes a private backing field directly, with no conversion or validation,
' and its XmlElement attribute gives the hyphenated element name the serializer uses for both
' writing and reading. Each companion ending in Specified is kept out of the XML by XmlIgnore; the
' serializer reads it when writing and sets it when reading. For a paired cell, a caller has to
' assign the value and also set the flag to True before serializing, or the element is left out.
Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type

    ''' <summary>
    ''' XmlIgnore keeps this flag from becoming an element of its own. XmlSerializer pairs it by
    ''' name with the member Q07A0704AC54383, writing that element when the flag is True and leaving
    ''' it out when False.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q07A0704AC54383Specified() As Boolean
        Get
            ' Returns the backing flag unchanged. On a newly constructed instance the Boolean
            ' field holds its default of False, so the paired element is not written until
            ' something sets this flag.
            Return Me.q07A0704AC54383FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' XmlSerializer sets this to True when the element appears in the input XML. Code that
            ' builds a document must set it itself, and False hides the element even when its
            ' value is nonzero.
            Me.q07A0704AC54383FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Hyphens are not allowed in VB identifiers, so the attribute carries the real element name.
    ''' For example, Q07A-0704A-C5438-4 in the XML is read into and written from Q07A0704AC54384.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5438-4")>
    Public Property Q07A0704AC54384() As Decimal
        Get
            ' Returns the stored value as is. If the element was absent from parsed XML, this is
            ' the Decimal default 0, which looks the same as an explicit 0 unless the Specified
            ' companion is checked.
            Return Me.q07A0704AC54384Field
        End Get
        Set(ByVal value As Decimal)
            ' VB is case-insensitive, so Value here is the setter parameter value. Assigning a
            ' number does not change the Specified flag, so the new value is not serialized until
            ' that flag is also True.
            Me.q07A0704AC54384Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Companion of Q07A0704AC54384. Because XmlSerializer recognizes the Specified suffix, this
    ''' flag, not the number, decides whether the C5438-4 element is emitted.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q07A0704AC54384Specified() As Boolean
        Get
            Return Me.q07A0704AC54384FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Trace: if Q07A0704AC54384 is set to 250.75 and this flag stays False, the XML has no
            ' C5438-4 element; once the flag is True, the element appears with the text 250.75.
            Me.q07A0704AC54384FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer writes Decimal values in invariant culture, so 1234.5 appears with a period as
    ''' the decimal separator whatever the current thread culture is.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5438-5")>
    Public Property Q07A0704AC54385() As Decimal
        Get
            Return Me.q07A0704AC54385Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the Decimal exactly, with no rounding or range check. Its scale is kept, so
            ' 10.50 is written back as 10.50, not 10.5.
            Me.q07A0704AC54385Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Read this together with Q07A0704AC54385. A False flag after deserialization means the
    ''' element was missing, not that its value was zero.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q07A0704AC54385Specified() As Boolean
        Get
            Return Me.q07A0704AC54385FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Changing this flag does not touch Q07A0704AC54385, so toggling it off and on again
            ' brings the earlier value back into the output.
            Me.q07A0704AC54385FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element C5438-6 follows the same naming rule as its neighbours: removing the hyphens from
    ''' the XmlElement name gives the property name.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5438-6")>
    Public Property Q07A0704AC54386() As Decimal
        Get
            ' The getter computes nothing, so any totals or cross-checks between cells are not
            ' derived here and come from whatever code reads these properties.
            Return Me.q07A0704AC54386Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54386Field = Value
        End Set
    End Property

    ''' <summary>
    ''' If this is set to True while Q07A0704AC54386 is still at its default, the element is written
    ''' with value 0, which is not the same as leaving the element out.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q07A0704AC54386Specified() As Boolean
        Get
            Return Me.q07A0704AC54386FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54386FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0704A-C5438-7")>
    Public Property Q07A0704AC54387() As Decimal
        Get
            ' Returns the field as stored. Two instances with equal values but different Specified
            ' flags still produce different XML.
            Return Me.q07A0704AC54387Field
        End Get
        Set(ByVal value As Decimal)
            ' Input text that is not a valid xs:decimal, such as 1,5 written with a comma, makes
            ' XmlSerializer.Deserialize fail with an InvalidOperationException before any value
            ' reaches this setter.
            Me.q07A0704AC54387Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54387Specified() As Boolean
        Get
            Return Me.q07A0704AC54387FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Like the other companions, the setter only stores the flag. It neither resets nor
            ' validates Q07A0704AC54387.
            Me.q07A0704AC54387FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the C5439 group. Cells 2 to 7 of the group are Decimal, but cell 1 is typed Long, so
    ''' XmlSerializer writes it as a plain integer with no fractional part.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5439-1")>
    Public Property Q07A0704AC54391() As Long
        Get
            ' Long holds whole numbers from about minus 9.2e18 to 9.2e18. Input such as 12.5, or a
            ' number outside that range, makes deserialization fail before this getter is ever
            ' used.
            Return Me.q07A0704AC54391Field
        End Get
        Set(ByVal value As Long)
            ' Stores the integer unchanged. A negative number is accepted, because the setter
            ' performs no range check.
            Me.q07A0704AC54391Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Controls whether C5439-1 is present. When the flag is False the integer element is omitted,
    ''' so a reader of the produced XML sees no entry at all rather than 0.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q07A0704AC54391Specified() As Boolean
        Get
            Return Me.q07A0704AC54391FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54391FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Cells 2 through 7 of the C5439 group are Decimal, so they can carry fractional values such
    ''' as 99.95, which the Long cell 1 cannot.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5439-2")>
    Public Property Q07A0704AC54392() As Decimal
        Get
            Return Me.q07A0704AC54392Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54392Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Every Specified property here carries XmlIgnore, so the Boolean never appears as an element,
    ''' yet XmlSerializer still reads it when writing and assigns it when reading.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q07A0704AC54392Specified() As Boolean
        Get
            Return Me.q07A0704AC54392FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54392FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0704A-C5439-3")>
    Public Property Q07A0704AC54393() As Decimal
        Get
            ' Returns the backing field directly, so a change made through the setter is visible
            ' at once to any code holding this instance.
            Return Me.q07A0704AC54393Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54393Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54393Specified() As Boolean
        Get
            ' The getter does not look at Q07A0704AC54393, so the flag can be True while the value
            ' is zero, or False while the value is nonzero.
            Return Me.q07A0704AC54393FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54393FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q07A-0704A-C5439-4 maps to Q07A0704AC54394: the separators are dropped, and the group number
    ''' 5439 and cell digit 4 are joined.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5439-4")>
    Public Property Q07A0704AC54394() As Decimal
        Get
            Return Me.q07A0704AC54394Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54394Field = Value
        End Set
    End Property

    ''' <summary>
    ''' A deserialized document that lacks C5439-4 leaves this flag False and Q07A0704AC54394 at 0.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q07A0704AC54394Specified() As Boolean
        Get
            Return Me.q07A0704AC54394FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54394FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0704A-C5439-5")>
    Public Property Q07A0704AC54395() As Decimal
        Get
            Return Me.q07A0704AC54395Field
        End Get
        Set(ByVal value As Decimal)
            ' A negative value such as -15.25 is stored and serialized as given, because this
            ' property applies no sign or range rule.
            Me.q07A0704AC54395Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54395Specified() As Boolean
        Get
            ' Returns the presence flag for C5439-5 without consulting the value, so a zero value
            ' can still be marked as present.
            Return Me.q07A0704AC54395FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54395FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0704A-C5439-6")>
    Public Property Q07A0704AC54396() As Decimal
        Get
            Return Me.q07A0704AC54396Field
        End Get
        Set(ByVal value As Decimal)
            ' Each assignment replaces the previous value outright; nothing accumulates across
            ' repeated sets.
            Me.q07A0704AC54396Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54396Specified() As Boolean
        Get
            Return Me.q07A0704AC54396FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54396FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last cell of the C5439 group. The next element starts group C5440 with another Long cell 1.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5439-7")>
    Public Property Q07A0704AC54397() As Decimal
        Get
            Return Me.q07A0704AC54397Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54397Field = Value
        End Set
    End Property

    ''' <summary>
    ''' When copying data between instances, copy both this flag and Q07A0704AC54397; otherwise the
    ''' copy would drop or add the element on output.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q07A0704AC54397Specified() As Boolean
        Get
            Return Me.q07A0704AC54397FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54397FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group C5440 repeats the C5439 layout: cell 1 is Long, cells 2 to 7 are Decimal, and each
    ''' cell has its own Specified flag.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5440-1")>
    Public Property Q07A0704AC54401() As Long
        Get
            Return Me.q07A0704AC54401Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54401Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54401Specified() As Boolean
        Get
            ' False by default, so a C5440-1 value assigned without setting this flag is not
            ' written.
            Return Me.q07A0704AC54401FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54401FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0704A-C5440-2")>
    Public Property Q07A0704AC54402() As Decimal
        Get
            Return Me.q07A0704AC54402Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning 0 here does not clear the element from the output; only the companion flag
            ' does that.
            Me.q07A0704AC54402Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54402Specified() As Boolean
        Get
            Return Me.q07A0704AC54402FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54402FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element C5440-3 goes to the Decimal field q07A0704AC54403Field, which this property wraps
    ''' one-to-one.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5440-3")>
    Public Property Q07A0704AC54403() As Decimal
        Get
            Return Me.q07A0704AC54403Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54403Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54403Specified() As Boolean
        Get
            ' Reports whether C5440-3 was present in parsed XML, or whether a caller has marked it
            ' for output.
            Return Me.q07A0704AC54403FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54403FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0704A-C5440-4")>
    Public Property Q07A0704AC54404() As Decimal
        Get
            Return Me.q07A0704AC54404Field
        End Get
        Set(ByVal value As Decimal)
            ' Values are kept at full Decimal precision of up to 28 to 29 significant digits;
            ' anything formatted for display has to be formatted outside this property.
            Me.q07A0704AC54404Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54404Specified() As Boolean
        Get
            Return Me.q07A0704AC54404FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54404FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Renaming this property needs no XML change, because the element name comes from the
    ''' attribute, but its Specified companion has to be renamed to match or the pairing is lost.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5440-5")>
    Public Property Q07A0704AC54405() As Decimal
        Get
            Return Me.q07A0704AC54405Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54405Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54405Specified() As Boolean
        Get
            ' Setting this True before assigning Q07A0704AC54405, or after, gives the same output;
            ' the order of the two assignments does not matter.
            Return Me.q07A0704AC54405FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54405FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Cell C5440-6 of the group is stored as Decimal like the other cells numbered 2 to 7.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5440-6")>
    Public Property Q07A0704AC54406() As Decimal
        Get
            Return Me.q07A0704AC54406Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54406Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54406Specified() As Boolean
        Get
            Return Me.q07A0704AC54406FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54406FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes the C5440 group. Its -7 element pairs with the flag that follows.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5440-7")>
    Public Property Q07A0704AC54407() As Decimal
        Get
            Return Me.q07A0704AC54407Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54407Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54407Specified() As Boolean
        Get
            ' Resetting this to False is how a caller removes C5440-7 from the output without
            ' discarding the stored value.
            Return Me.q07A0704AC54407FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54407FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group C5441 begins. Its first cell again uses Long, so any value written here must be a
    ''' whole number.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5441-1")>
    Public Property Q07A0704AC54411() As Long
        Get
            Return Me.q07A0704AC54411Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54411Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54411Specified() As Boolean
        Get
            ' Presence flag for C5441-1. A parsed document containing C5441-1 with text 0 sets
            ' this to True and the value to 0.
            Return Me.q07A0704AC54411FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54411FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The Decimal cells of group C5441 start here and run through C5441-7.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5441-2")>
    Public Property Q07A0704AC54412() As Decimal
        Get
            Return Me.q07A0704AC54412Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54412Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54412Specified() As Boolean
        Get
            ' Returns False for C5441-2 unless the serializer or a caller has set it.
            Return Me.q07A0704AC54412FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54412FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The XmlElement name, not the property name, is what has to match the incoming XML; a
    ''' differently spelled element is not bound to this property.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5441-3")>
    Public Property Q07A0704AC54413() As Decimal
        Get
            Return Me.q07A0704AC54413Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54413Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54413Specified() As Boolean
        Get
            Return Me.q07A0704AC54413FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54413FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Cell 4 of group C5441 is mapped in the same way as the cells before it.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5441-4")>
    Public Property Q07A0704AC54414() As Decimal
        Get
            Return Me.q07A0704AC54414Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54414Field = Value
        End Set
    End Property

    ''' <summary>
    ''' The flag and the value are independent fields, so code that clears one should decide
    ''' explicitly what to do with the other.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q07A0704AC54414Specified() As Boolean
        Get
            Return Me.q07A0704AC54414FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54414FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0704A-C5441-5")>
    Public Property Q07A0704AC54415() As Decimal
        Get
            Return Me.q07A0704AC54415Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54415Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Omitted output for C5441-5 is decided here, not by comparing Q07A0704AC54415 with zero.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q07A0704AC54415Specified() As Boolean
        Get
            Return Me.q07A0704AC54415FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54415FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0704A-C5441-6")>
    Public Property Q07A0704AC54416() As Decimal
        Get
            Return Me.q07A0704AC54416Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54416Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Presence of C5441-6 in the output follows this flag alone.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q07A0704AC54416Specified() As Boolean
        Get
            Return Me.q07A0704AC54416FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54416FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last cell of group C5441, Decimal-typed like cells 2 to 6.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5441-7")>
    Public Property Q07A0704AC54417() As Decimal
        Get
            Return Me.q07A0704AC54417Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54417Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54417Specified() As Boolean
        Get
            Return Me.q07A0704AC54417FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54417FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group C5442 keeps the seven-cell pattern, with cell 1 typed Long.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5442-1")>
    Public Property Q07A0704AC54421() As Long
        Get
            Return Me.q07A0704AC54421Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54421Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Trace: reading XML that contains C5442-1 with text 42 leaves Q07A0704AC54421 at 42 and this
    ''' flag at True.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q07A0704AC54421Specified() As Boolean
        Get
            Return Me.q07A0704AC54421FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54421FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal cells 2 to 7 of group C5442 begin here.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5442-2")>
    Public Property Q07A0704AC54422() As Decimal
        Get
            Return Me.q07A0704AC54422Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54422Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54422Specified() As Boolean
        Get
            Return Me.q07A0704AC54422FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54422FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element C5442-3 is stored without transformation in q07A0704AC54423Field.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5442-3")>
    Public Property Q07A0704AC54423() As Decimal
        Get
            Return Me.q07A0704AC54423Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54423Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54423Specified() As Boolean
        Get
            Return Me.q07A0704AC54423FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54423FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Cell 4 of group C5442.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5442-4")>
    Public Property Q07A0704AC54424() As Decimal
        Get
            Return Me.q07A0704AC54424Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54424Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54424Specified() As Boolean
        Get
            Return Me.q07A0704AC54424FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54424FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Cell 5 of group C5442.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5442-5")>
    Public Property Q07A0704AC54425() As Decimal
        Get
            Return Me.q07A0704AC54425Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54425Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Set True to emit C5442-5, even when the value is 0.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q07A0704AC54425Specified() As Boolean
        Get
            Return Me.q07A0704AC54425FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54425FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0704A-C5442-6")>
    Public Property Q07A0704AC54426() As Decimal
        Get
            Return Me.q07A0704AC54426Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54426Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54426Specified() As Boolean
        Get
            Return Me.q07A0704AC54426FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54426FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Final cell of group C5442.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5442-7")>
    Public Property Q07A0704AC54427() As Decimal
        Get
            Return Me.q07A0704AC54427Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54427Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54427Specified() As Boolean
        Get
            Return Me.q07A0704AC54427FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54427FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group C5443 starts with another Long cell, so text with a decimal point in C5443-1 is
    ''' rejected when read.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5443-1")>
    Public Property Q07A0704AC54431() As Long
        Get
            Return Me.q07A0704AC54431Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54431Field = Value
        End Set
    End Property

    ''' <summary>
    ''' The companion for the Long cell of C5443 works in the same way as those for the Decimal
    ''' cells.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q07A0704AC54431Specified() As Boolean
        Get
            Return Me.q07A0704AC54431FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54431FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group C5443 cells 2 to 7 hold Decimal values.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5443-2")>
    Public Property Q07A0704AC54432() As Decimal
        Get
            Return Me.q07A0704AC54432Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54432Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54432Specified() As Boolean
        Get
            Return Me.q07A0704AC54432FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54432FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0704A-C5443-3")>
    Public Property Q07A0704AC54433() As Decimal
        Get
            Return Me.q07A0704AC54433Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54433Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54433Specified() As Boolean
        Get
            Return Me.q07A0704AC54433FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54433FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Cell 4 of group C5443, mapped by its attribute name.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5443-4")>
    Public Property Q07A0704AC54434() As Decimal
        Get
            Return Me.q07A0704AC54434Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54434Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54434Specified() As Boolean
        Get
            Return Me.q07A0704AC54434FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54434FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0704A-C5443-5")>
    Public Property Q07A0704AC54435() As Decimal
        Get
            Return Me.q07A0704AC54435Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54435Field = Value
        End Set
    End Property

    ''' <summary>
    ''' False until set, so an assignment to Q07A0704AC54435 alone produces no C5443-5 element.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q07A0704AC54435Specified() As Boolean
        Get
            Return Me.q07A0704AC54435FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54435FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0704A-C5443-6")>
    Public Property Q07A0704AC54436() As Decimal
        Get
            Return Me.q07A0704AC54436Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54436Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54436Specified() As Boolean
        Get
            Return Me.q07A0704AC54436FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54436FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes group C5443.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5443-7")>
    Public Property Q07A0704AC54437() As Decimal
        Get
            Return Me.q07A0704AC54437Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54437Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54437Specified() As Boolean
        Get
            Return Me.q07A0704AC54437FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54437FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group C5444 opens with a Long cell 1.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5444-1")>
    Public Property Q07A0704AC54441() As Long
        Get
            Return Me.q07A0704AC54441Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54441Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54441Specified() As Boolean
        Get
            Return Me.q07A0704AC54441FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54441FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal cells of group C5444 follow, from -2 to -7.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5444-2")>
    Public Property Q07A0704AC54442() As Decimal
        Get
            Return Me.q07A0704AC54442Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54442Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54442Specified() As Boolean
        Get
            Return Me.q07A0704AC54442FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54442FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0704A-C5444-3")>
    Public Property Q07A0704AC54443() As Decimal
        Get
            Return Me.q07A0704AC54443Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54443Field = Value
        End Set
    End Property

    ''' <summary>
    ''' The paired element C5444-3 is written only while this flag is True.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q07A0704AC54443Specified() As Boolean
        Get
            Return Me.q07A0704AC54443FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54443FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0704A-C5444-4")>
    Public Property Q07A0704AC54444() As Decimal
        Get
            Return Me.q07A0704AC54444Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54444Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54444Specified() As Boolean
        Get
            Return Me.q07A0704AC54444FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54444FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Cell 5 of group C5444.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5444-5")>
    Public Property Q07A0704AC54445() As Decimal
        Get
            Return Me.q07A0704AC54445Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54445Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54445Specified() As Boolean
        Get
            Return Me.q07A0704AC54445FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54445FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0704A-C5444-6")>
    Public Property Q07A0704AC54446() As Decimal
        Get
            Return Me.q07A0704AC54446Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54446Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54446Specified() As Boolean
        Get
            Return Me.q07A0704AC54446FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54446FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last cell of group C5444.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5444-7")>
    Public Property Q07A0704AC54447() As Decimal
        Get
            Return Me.q07A0704AC54447Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54447Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54447Specified() As Boolean
        Get
            Return Me.q07A0704AC54447FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54447FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group C5445 starts here, again with a Long first cell whose text has to be an integer.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5445-1")>
    Public Property Q07A0704AC54451() As Long
        Get
            Return Me.q07A0704AC54451Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54451Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54451Specified() As Boolean
        Get
            Return Me.q07A0704AC54451FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54451FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0704A-C5445-2")>
    Public Property Q07A0704AC54452() As Decimal
        Get
            Return Me.q07A0704AC54452Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54452Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Tracks whether C5445-2 is present.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q07A0704AC54452Specified() As Boolean
        Get
            Return Me.q07A0704AC54452FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54452FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0704A-C5445-3")>
    Public Property Q07A0704AC54453() As Decimal
        Get
            Return Me.q07A0704AC54453Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54453Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54453Specified() As Boolean
        Get
            Return Me.q07A0704AC54453FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54453FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Cell 4 of group C5445.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5445-4")>
    Public Property Q07A0704AC54454() As Decimal
        Get
            Return Me.q07A0704AC54454Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54454Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54454Specified() As Boolean
        Get
            Return Me.q07A0704AC54454FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54454FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0704A-C5445-5")>
    Public Property Q07A0704AC54455() As Decimal
        Get
            Return Me.q07A0704AC54455Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54455Field = Value
        End Set
    End Property

    ''' <summary>
    ''' The serializer sets this to True on reading when C5445-5 is found, whatever the value.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q07A0704AC54455Specified() As Boolean
        Get
            Return Me.q07A0704AC54455FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54455FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0704A-C5445-6")>
    Public Property Q07A0704AC54456() As Decimal
        Get
            Return Me.q07A0704AC54456Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54456Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54456Specified() As Boolean
        Get
            Return Me.q07A0704AC54456FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54456FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes group C5445 with a Decimal cell 7.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5445-7")>
    Public Property Q07A0704AC54457() As Decimal
        Get
            Return Me.q07A0704AC54457Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54457Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54457Specified() As Boolean
        Get
            Return Me.q07A0704AC54457FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54457FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group C5446 begins with its Long cell 1.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5446-1")>
    Public Property Q07A0704AC54461() As Long
        Get
            Return Me.q07A0704AC54461Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54461Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54461Specified() As Boolean
        Get
            Return Me.q07A0704AC54461FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54461FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0704A-C5446-2")>
    Public Property Q07A0704AC54462() As Decimal
        Get
            Return Me.q07A0704AC54462Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54462Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Flag for C5446-2; when it is False, the value in Q07A0704AC54462 is ignored on output.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q07A0704AC54462Specified() As Boolean
        Get
            Return Me.q07A0704AC54462FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54462FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0704A-C5446-3")>
    Public Property Q07A0704AC54463() As Decimal
        Get
            Return Me.q07A0704AC54463Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54463Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54463Specified() As Boolean
        Get
            Return Me.q07A0704AC54463FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54463FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Cell 4 of group C5446.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5446-4")>
    Public Property Q07A0704AC54464() As Decimal
        Get
            Return Me.q07A0704AC54464Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54464Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54464Specified() As Boolean
        Get
            Return Me.q07A0704AC54464FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54464FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0704A-C5446-5")>
    Public Property Q07A0704AC54465() As Decimal
        Get
            Return Me.q07A0704AC54465Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54465Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Presence flag for C5446-5.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q07A0704AC54465Specified() As Boolean
        Get
            Return Me.q07A0704AC54465FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54465FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0704A-C5446-6")>
    Public Property Q07A0704AC54466() As Decimal
        Get
            Return Me.q07A0704AC54466Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54466Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54466Specified() As Boolean
        Get
            Return Me.q07A0704AC54466FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54466FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last cell of group C5446.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5446-7")>
    Public Property Q07A0704AC54467() As Decimal
        Get
            Return Me.q07A0704AC54467Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54467Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54467Specified() As Boolean
        Get
            Return Me.q07A0704AC54467FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54467FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group C5447 starts with the same Long cell 1, and the Decimal cells that follow go up to
    ''' cell 5.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5447-1")>
    Public Property Q07A0704AC54471() As Long
        Get
            Return Me.q07A0704AC54471Field
        End Get
        Set(ByVal value As Long)
            Me.q07A0704AC54471Field = Value
        End Set
    End Property

    ''' <summary>
    ''' The serializer emits C5447-1 while this is True and leaves it out while it is False.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q07A0704AC54471Specified() As Boolean
        Get
            Return Me.q07A0704AC54471FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54471FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0704A-C5447-2")>
    Public Property Q07A0704AC54472() As Decimal
        Get
            Return Me.q07A0704AC54472Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54472Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54472Specified() As Boolean
        Get
            Return Me.q07A0704AC54472FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54472FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Cell 3 of group C5447, Decimal as in the earlier groups.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5447-3")>
    Public Property Q07A0704AC54473() As Decimal
        Get
            Return Me.q07A0704AC54473Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54473Field = Value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q07A0704AC54473Specified() As Boolean
        Get
            Return Me.q07A0704AC54473FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54473FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0704A-C5447-4")>
    Public Property Q07A0704AC54474() As Decimal
        Get
            Return Me.q07A0704AC54474Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0704AC54474Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Presence flag for C5447-4; it follows the same write and read rules as every companion here.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q07A0704AC54474Specified() As Boolean
        Get
            Return Me.q07A0704AC54474FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0704AC54474FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps Q07A-0704A-C5447-5 to a Decimal backing field, the last element this class binds.
    ''' </summary>
    <XmlElement("Q07A-0704A-C5447-5")>
    Public Property Q07A0704AC54475() As Decimal
        Get
            Return Me.q07A0704AC54475Field
        End Get
        Set(ByVal value As Decimal)
            ' Value with a capital V resolves to the parameter value here, as it does in every
            ' setter above, because VB ignores case in identifiers.
            Me.q07A0704AC54475Field = Value
        End Set
    End Property

End Class
