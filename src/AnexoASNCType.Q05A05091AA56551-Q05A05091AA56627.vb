' Holds the decimal amounts of one run of form boxes and maps them to XML elements for
' XmlSerializer, with most amounts paired with a Boolean flag that decides whether the element is
' written. When saving, the serializer walks the properties in declared order. It emits an
' amount's element, named by its XmlElement attribute, only when the paired flag is True. When
' loading, it parses each element's text as xs:decimal into the matching amount and sets the
' paired flag to True, so boxes absent from the file keep their flag unset. Amounts and flags are
' plain stored values with no validation or links between them, so callers must set both and
' enforce any relation between amounts themselves.
Partial Public Class AnexoASNCType

    ''' <summary>
    ''' The serializer pairs this flag with Q05A05091AA56551 only by name (property name plus
    ''' "Specified"). Renaming one side without the other breaks the link, and the element is then
    ''' always written. XmlIgnore keeps the flag itself out of the XML; the serializer still finds
    ''' it by its name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56551Specified() As Boolean
        Get
            ' Returns the stored flag only; nothing here derives it from an amount. After loading,
            ' it therefore reports whether the paired element was present in the file, whatever
            ' number that element held.
            Return Me.q05A05091AA56551FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' False drops the element from the output even when the amount is non-zero. True
            ' writes the amount even when it is 0, so 0 and "not filled in" stay distinct in the
            ' file.
            Me.q05A05091AA56551FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element names contain hyphens, which a VB identifier cannot hold, so the real name lives
    ''' only in this attribute. Q05A-05091A-A5655-2 becomes Q05A05091AA56552 by dropping the
    ''' hyphens, and that step cannot be reversed because the hyphen positions are lost. To change
    ''' the XML, change this string, not the property name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5655-2")> _
    Public Property Q05A05091AA56552() As Decimal
        Get
            ' Decimal is a value type, so this never returns Nothing. When the element is absent
            ' from a file being read, the field keeps whatever it held and the paired flag stays
            ' False.
            Return Me.q05A05091AA56552Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter does not touch Q05A05091AA56552Specified. Code that fills in an amount
            ' must also set that flag to True, or the amount is left out of the file with no
            ' error.
            Me.q05A05091AA56552Field = value
        End Set
    End Property

    ''' <summary>
    ''' On deserialization the serializer sets this flag to True whenever Q05A-05091A-A5655-2 is
    ''' present. After a file is loaded, the flags show which boxes the file actually contained.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56552Specified() As Boolean
        Get
            ' While writing, the serializer consults this getter for A5655-2 before the amount. A
            ' False result means Q05A05091AA56552 is never read for output, whatever it holds.
            Return Me.q05A05091AA56552FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Loading calls this with True right after A5655-2 is parsed. When the file has no
            ' such element the setter is never called, so the flag keeps whatever the newly
            ' created object started with.
            Me.q05A05091AA56552FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal is written with the invariant culture, so 1234.5 goes out as 1234.5 with a point.
    ''' The same holds on a Windows install whose regional settings use a comma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5655-3")> _
    Public Property Q05A05091AA56553() As Decimal
        Get
            ' Consulted only when Q05A05091AA56553Specified is True. For example, an amount of
            ' 980.25 with the flag False produces no A5655-3 element at all, not an empty one.
            Return Me.q05A05091AA56553Field
        End Get
        Set(ByVal value As Decimal)
            ' A Decimal carries its scale: 100.50 and 100.5 compare equal but may be written with
            ' a different number of decimal places. Round before assigning if the output needs a
            ' fixed number of places.
            Me.q05A05091AA56553Field = value
        End Set
    End Property

    ''' <summary>
    ''' Paired with Q05A05091AA56553. A loaded file holding A5655-3 with text 0 yields amount 0 and
    ''' flag True, while a file without A5655-3 yields flag False. Test the flag, not the amount, to
    ''' learn whether the box was filled.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56553Specified() As Boolean
        Get
            ' Code that copies data from one instance to another must copy this flag along with
            ' the amount. Copying Q05A05091AA56553 alone leaves the box out of the copy's XML.
            Return Me.q05A05091AA56553FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Each flag is independent of every other. Setting or clearing one has no effect on
            ' the rest, so clearing a whole section means setting each flag to False in turn.
            Me.q05A05091AA56553FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning 1200.5 here and setting Q05A05091AA56554Specified to True writes
    ''' &lt;Q05A-05091A-A5655-4&gt;1200.5&lt;/Q05A-05091A-A5655-4&gt;. It lands after A5655-3 and
    ''' before A5655-5 because that is where the property is declared.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5655-4")> _
    Public Property Q05A05091AA56554() As Decimal
        Get
            ' Returns the field as stored, with no rounding or formatting; the text in the XML
            ' comes from the serializer's own decimal conversion.
            Return Me.q05A05091AA56554Field
        End Get
        Set(ByVal value As Decimal)
            ' Both accessors must stay public. XmlSerializer skips a property it cannot both read
            ' and write, and the element would then vanish from output and input alike.
            Me.q05A05091AA56554Field = value
        End Set
    End Property

    ''' <summary>
    ''' Reading a file without A5655-4 leaves this False, and saving the same object again omits
    ''' A5655-4. A load-then-save round trip therefore keeps an empty box empty rather than turning
    ''' it into 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56554Specified() As Boolean
        Get
            Return Me.q05A05091AA56554FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Assigning False to a box that was loaded drops A5655-4 from the next save, yet the
            ' old amount stays in Q05A05091AA56554. The value is hidden from output, not erased.
            Me.q05A05091AA56554FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Input text must use a point as the decimal separator. A file whose A5655-5 holds 1,5 fails
    ''' to parse, and the load as a whole fails with it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5655-5")> _
    Public Property Q05A05091AA56555() As Decimal
        Get
            Return Me.q05A05091AA56555Field
        End Get
        Set(ByVal value As Decimal)
            ' No range or scale check is made. An amount such as 0.0000001 keeps its seven decimal
            ' places and is written that way; Decimal allows up to 28 places.
            Me.q05A05091AA56555Field = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning a new value to Q05A05091AA56555 does not reset this flag. Once the flag is True,
    ''' every later amount is written on the next save.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56555Specified() As Boolean
        Get
            Return Me.q05A05091AA56555FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56555FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' With 100 in A5655-5, 250 in A5655-6 and both flags True, the XML lists A5655-5 then A5655-6.
    ''' Clearing only the A5655-6 flag drops that one element and leaves A5655-5 in place.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5655-6")> _
    Public Property Q05A05091AA56556() As Decimal
        Get
            Return Me.q05A05091AA56556Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter has no side effects: no change notification, no validation and no link to
            ' other properties. Assigning the same value twice is therefore harmless.
            Me.q05A05091AA56556Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56556Specified() As Boolean
        Get
            Return Me.q05A05091AA56556FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56556FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XML names are case-sensitive. An input element spelled with lowercase letters does not match
    ''' this attribute string, and the box is treated as absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5655-7")> _
    Public Property Q05A05091AA56557() As Decimal
        Get
            Return Me.q05A05091AA56557Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56557Field = value
        End Set
    End Property

    ''' <summary>
    ''' A flag read as True after loading shows only that A5655-7 was present and parsed. It says
    ''' nothing about whether the value is zero, negative or large.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56557Specified() As Boolean
        Get
            Return Me.q05A05091AA56557FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56557FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The "-soma" suffix is part of the element name and must stay in the attribute string. The
    ''' property drops only the hyphens, giving Q05A05091AA56558soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5655-8-soma")> _
    Public Property Q05A05091AA56558soma() As Decimal
        Get
            ' Returns the value exactly as last assigned or loaded. Nothing recalculates it when
            ' the A5655-2 to A5655-7 amounts change.
            Return Me.q05A05091AA56558somaField
        End Get
        Set(ByVal value As Decimal)
            ' Nothing here checks this value against the other amounts; whatever is assigned is
            ' written as given. Any relation between amounts has to be enforced by the caller
            ' before assignment.
            Me.q05A05091AA56558somaField = value
        End Set
    End Property

    ''' <summary>
    ''' The flag, not the value, decides whether Q05A-05091A-A5655-8-soma is emitted. A computed
    ''' value left with the flag False is dropped from the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56558somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56558somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56558somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No XmlElement attribute sets an Order, so the elements come out in the order the properties
    ''' are declared. Moving a property block moves its element in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5655-9")> _
    Public Property Q05A05091AA56559() As Decimal
        Get
            ' A document read with <Q05A-05091A-A5655-9>-15.00</Q05A-05091A-A5655-9> leaves -15.00
            ' in the field and the flag True. The next save writes -15.00 again because the
            ' two-place scale is kept.
            Return Me.q05A05091AA56559Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56559Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for A5655-9, the last box before the names step into the A5656 group. A False value
    ''' here drops A5655-9 without affecting any of the A5656 elements that follow.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56559Specified() As Boolean
        Get
            Return Me.q05A05091AA56559FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56559FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element names step from A5655-9 to A5656-1 here, and the properties follow the same
    ''' sequence. That sequence is also the order in which the XML is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5656-1")> _
    Public Property Q05A05091AA56561() As Decimal
        Get
            ' Amount for A5656-1, first in its group. Its position in the XML comes from being
            ' declared after A5655-9's flag block, not from the number in its name.
            Return Me.q05A05091AA56561Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56561Field = value
        End Set
    End Property

    ''' <summary>
    ''' Each A5656 flag is checked on its own. Leaving one True while the rest are False writes just
    ''' that element of the group.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56561Specified() As Boolean
        Get
            Return Me.q05A05091AA56561FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56561FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal keeps exact base-ten values. For example, 0.1 plus 0.2 computed in Decimal and
    ''' stored here is exactly 0.3 and is written as 0.3, unlike a Double result.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5656-2")> _
    Public Property Q05A05091AA56562() As Decimal
        Get
            Return Me.q05A05091AA56562Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56562Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56562Specified() As Boolean
        Get
            Return Me.q05A05091AA56562FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56562FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Renaming this property is safe for the XML as long as the attribute string stays and
    ''' Q05A05091AA56563Specified is renamed in the same step. Code that uses the old name stops
    ''' compiling rather than failing silently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5656-3")> _
    Public Property Q05A05091AA56563() As Decimal
        Get
            Return Me.q05A05091AA56563Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56563Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56563Specified() As Boolean
        Get
            Return Me.q05A05091AA56563FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56563FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading a file that carries an element this class does not know, such as a misspelled
    ''' A5656-4, does not fail. The serializer skips that element, leaves this amount untouched and
    ''' does not set its flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5656-4")> _
    Public Property Q05A05091AA56564() As Decimal
        Get
            Return Me.q05A05091AA56564Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56564Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56564Specified() As Boolean
        Get
            Return Me.q05A05091AA56564FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' No amount setter clears a flag. An instance reused to build a second document still
            ' writes every box whose flag was left True from the first.
            Me.q05A05091AA56564FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Arithmetic that exceeds the Decimal range throws OverflowException in the calling code
    ''' before any value reaches this setter, so the field cannot receive an overflowed amount.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5656-5")> _
    Public Property Q05A05091AA56565() As Decimal
        Get
            Return Me.q05A05091AA56565Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56565Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56565Specified() As Boolean
        Get
            Return Me.q05A05091AA56565FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56565FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5656-6 sits between A5656-5 and A5656-7 in the output. Inserting a new property block
    ''' between them changes the element order without changing any element name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5656-6")> _
    Public Property Q05A05091AA56566() As Decimal
        Get
            Return Me.q05A05091AA56566Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56566Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56566Specified() As Boolean
        Get
            Return Me.q05A05091AA56566FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56566FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Amounts 10, 20 and 30.5 in A5656-5 to A5656-7 with flags True are written as 10, 20 and
    ''' 30.5. The following A5656-8-soma element gets whatever its own property holds; no value
    ''' flows from these boxes into it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5656-7")> _
    Public Property Q05A05091AA56567() As Decimal
        Get
            Return Me.q05A05091AA56567Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56567Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56567Specified() As Boolean
        Get
            Return Me.q05A05091AA56567FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56567FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Both the attribute and the property keep the soma marker: in the XML as the last hyphen
    ''' segment, and in the name as a trailing word after the digits 56568.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5656-8-soma")> _
    Public Property Q05A05091AA56568soma() As Decimal
        Get
            Return Me.q05A05091AA56568somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56568somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56568somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56568somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' When this amount is filled from other amounts, set the flag in the same code path. A
            ' path that assigns the amount but returns before reaching the flag line leaves
            ' A5656-8-soma out of the file.
            Me.q05A05091AA56568somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5656-9 returns to the plain naming, so its flag is Q05A05091AA56569Specified without the
    ''' soma word. Mixing up the two patterns in calling code gives a compile error, not an XML
    ''' error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5656-9")> _
    Public Property Q05A05091AA56569() As Decimal
        Get
            Return Me.q05A05091AA56569Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56569Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56569Specified() As Boolean
        Get
            Return Me.q05A05091AA56569FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56569FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group A5657 starts here with the same layout as A5656: plain boxes 1 to 7, then 8-soma, then
    ''' 9.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5657-1")> _
    Public Property Q05A05091AA56571() As Decimal
        Get
            Return Me.q05A05091AA56571Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56571Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56571Specified() As Boolean
        Get
            Return Me.q05A05091AA56571FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56571FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Property name and element name differ only by the hyphens here. A search for
    ''' Q05A-05091A-A5657-2 in the XML and for Q05A05091AA56572 in code finds the same box.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5657-2")> _
    Public Property Q05A05091AA56572() As Decimal
        Get
            Return Me.q05A05091AA56572Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56572Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56572Specified() As Boolean
        Get
            Return Me.q05A05091AA56572FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56572FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A value written as 45.678 is read back as 45.678 with the same three places. The xs:decimal
    ''' text is parsed straight into Decimal without passing through binary floating point.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5657-3")> _
    Public Property Q05A05091AA56573() As Decimal
        Get
            Return Me.q05A05091AA56573Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56573Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56573Specified() As Boolean
        Get
            Return Me.q05A05091AA56573FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56573FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Compare two objects box by box by checking flag and amount together. Q05A05091AA56574 equal
    ''' to 0 with the flag False describes a different file from 0 with the flag True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5657-4")> _
    Public Property Q05A05091AA56574() As Decimal
        Get
            Return Me.q05A05091AA56574Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56574Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56574Specified() As Boolean
        Get
            Return Me.q05A05091AA56574FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56574FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' These accessors use plain field access with no locking. If several threads fill one
    ''' instance, one can see an amount updated while its flag is not yet set, so build the object
    ''' on one thread before serializing it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5657-5")> _
    Public Property Q05A05091AA56575() As Decimal
        Get
            Return Me.q05A05091AA56575Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56575Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56575Specified() As Boolean
        Get
            Return Me.q05A05091AA56575FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56575FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' On reading, whitespace around the number, as in &lt;Q05A-05091A-A5657-6&gt; 75.2
    ''' &lt;/Q05A-05091A-A5657-6&gt;, is accepted and the amount becomes 75.2. A thousands
    ''' separator, as in 1,075.2, is not accepted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5657-6")> _
    Public Property Q05A05091AA56576() As Decimal
        Get
            Return Me.q05A05091AA56576Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56576Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56576Specified() As Boolean
        Get
            Return Me.q05A05091AA56576FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56576FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A leading plus sign in input, as in +5, is valid xs:decimal and loads as 5. On output the
    ''' serializer writes 5 with no sign.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5657-7")> _
    Public Property Q05A05091AA56577() As Decimal
        Get
            Return Me.q05A05091AA56577Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56577Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56577Specified() As Boolean
        Get
            Return Me.q05A05091AA56577FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56577FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5657-8-soma")> _
    Public Property Q05A05091AA56578soma() As Decimal
        Get
            Return Me.q05A05091AA56578somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56578somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56578somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56578somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56578somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' After A5657-9 the run of -soma elements begins, so this is the last plain amount until
    ''' A5661-7.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5657-9")> _
    Public Property Q05A05091AA56579() As Decimal
        Get
            Return Me.q05A05091AA56579Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56579Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56579Specified() As Boolean
        Get
            Return Me.q05A05091AA56579FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56579FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' From A5658-1 onward every element in this run carries "-soma". The Specified pattern is
    ''' unchanged, so each one still needs its flag set to True to appear.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5658-1-soma")> _
    Public Property Q05A05091AA56581soma() As Decimal
        Get
            Return Me.q05A05091AA56581somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56581somaField = value
        End Set
    End Property

    ''' <summary>
    ''' In this run the flag name ends in somaSpecified: the amount name Q05A05091AA56581soma plus
    ''' Specified, which the serializer must match letter for letter.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56581somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56581somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56581somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' To write A5658-2-soma as 3400, assign 3400 here and set Q05A05091AA56582somaSpecified to
    ''' True. The output is &lt;Q05A-05091A-A5658-2-soma&gt;3400&lt;/Q05A-05091A-A5658-2-soma&gt;.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5658-2-soma")> _
    Public Property Q05A05091AA56582soma() As Decimal
        Get
            Return Me.q05A05091AA56582somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56582somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56582somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56582somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56582somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A file using Q05A-05091A-A5658-3 without -soma does not match this attribute. That element
    ''' is skipped on reading and this box stays unset.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5658-3-soma")> _
    Public Property Q05A05091AA56583soma() As Decimal
        Get
            Return Me.q05A05091AA56583somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56583somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56583somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56583somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56583somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5658-4-soma")> _
    Public Property Q05A05091AA56584soma() As Decimal
        Get
            Return Me.q05A05091AA56584somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56584somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56584somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56584somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56584somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The property is a plain Decimal, not a Nullable, so code cannot store "no value" in the
    ''' amount itself. Q05A05091AA56585somaSpecified is the only place that absence is recorded.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5658-5-soma")> _
    Public Property Q05A05091AA56585soma() As Decimal
        Get
            Return Me.q05A05091AA56585somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56585somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56585somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56585somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56585somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5658-6-soma")> _
    Public Property Q05A05091AA56586soma() As Decimal
        Get
            Return Me.q05A05091AA56586somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56586somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56586somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56586somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56586somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element name ends in -7-soma, while the property ends in 7soma, because the hyphen
    ''' before soma is dropped too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5658-7-soma")> _
    Public Property Q05A05091AA56587soma() As Decimal
        Get
            Return Me.q05A05091AA56587somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56587somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56587somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56587somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56587somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5658-8-soma")> _
    Public Property Q05A05091AA56588soma() As Decimal
        Get
            Return Me.q05A05091AA56588somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56588somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56588somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56588somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56588somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last box of group A5658. The next declaration starts A5659 with the same -soma pattern for
    ''' rows 1 to 9.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5658-9-soma")> _
    Public Property Q05A05091AA56589soma() As Decimal
        Get
            Return Me.q05A05091AA56589somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56589somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56589somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56589somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56589somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal division in the caller is not cut to two places: 10 divided by 3 gives
    ''' 3.3333333333333333333333333333. That full value is written unless the caller rounds it
    ''' before assigning it here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5659-1-soma")> _
    Public Property Q05A05091AA56591soma() As Decimal
        Get
            Return Me.q05A05091AA56591somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56591somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56591somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56591somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56591somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5659-2-soma")> _
    Public Property Q05A05091AA56592soma() As Decimal
        Get
            Return Me.q05A05091AA56592somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56592somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56592somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56592somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56592somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Amounts in this run can be assigned in any order. The serializer writes them in declaration
    ''' order regardless of the order of assignment.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5659-3-soma")> _
    Public Property Q05A05091AA56593soma() As Decimal
        Get
            Return Me.q05A05091AA56593somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56593somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56593somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56593somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56593somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5659-4-soma")> _
    Public Property Q05A05091AA56594soma() As Decimal
        Get
            Return Me.q05A05091AA56594somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56594somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56594somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56594somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56594somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Math.Round on a Decimal uses banker's rounding by default, so rounding 2.345 to two places
    ''' stores 2.34. Passing MidpointRounding.AwayFromZero gives 2.35.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5659-5-soma")> _
    Public Property Q05A05091AA56595soma() As Decimal
        Get
            Return Me.q05A05091AA56595somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56595somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56595somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56595somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56595somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5659-6-soma")> _
    Public Property Q05A05091AA56596soma() As Decimal
        Get
            Return Me.q05A05091AA56596somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56596somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56596somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56596somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56596somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5659-7-soma")> _
    Public Property Q05A05091AA56597soma() As Decimal
        Get
            Return Me.q05A05091AA56597somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56597somaField = value
        End Set
    End Property

    ''' <summary>
    ''' To withdraw a box from a saved file, clear this flag. Leaving it True and setting the amount
    ''' back to 0 still writes a 0 element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56597somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56597somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56597somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5659-8-soma")> _
    Public Property Q05A05091AA56598soma() As Decimal
        Get
            Return Me.q05A05091AA56598somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56598somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56598somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56598somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56598somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5659-9-soma")> _
    Public Property Q05A05091AA56599soma() As Decimal
        Get
            Return Me.q05A05091AA56599somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56599somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56599somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56599somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56599somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' "A5660-1-soma" maps to Q05A05091AA56601soma. With the hyphens gone, the group digits and the
    ''' row digit run together, so match box numbers against the attribute string, not the property
    ''' name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5660-1-soma")> _
    Public Property Q05A05091AA56601soma() As Decimal
        Get
            Return Me.q05A05091AA56601somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56601somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56601somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56601somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56601somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5660-2-soma")> _
    Public Property Q05A05091AA56602soma() As Decimal
        Get
            Return Me.q05A05091AA56602somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56602somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56602somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56602somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56602somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning Decimal.Zero with the flag True writes 0 for this box, not an empty element, so
    ''' the written file can be read back.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5660-3-soma")> _
    Public Property Q05A05091AA56603soma() As Decimal
        Get
            Return Me.q05A05091AA56603somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56603somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56603somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56603somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56603somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5660-4-soma")> _
    Public Property Q05A05091AA56604soma() As Decimal
        Get
            Return Me.q05A05091AA56604somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56604somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56604somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56604somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56604somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5660-5-soma")> _
    Public Property Q05A05091AA56605soma() As Decimal
        Get
            Return Me.q05A05091AA56605somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56605somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56605somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56605somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56605somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5660-6-soma")> _
    Public Property Q05A05091AA56606soma() As Decimal
        Get
            Return Me.q05A05091AA56606somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56606somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56606somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56606somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56606somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5660-7-soma")> _
    Public Property Q05A05091AA56607soma() As Decimal
        Get
            Return Me.q05A05091AA56607somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56607somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56607somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56607somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56607somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5660-8-soma")> _
    Public Property Q05A05091AA56608soma() As Decimal
        Get
            Return Me.q05A05091AA56608somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56608somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56608somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56608somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56608somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5660-9-soma is the last of the -soma run. After it the names return to the plain form with
    ''' A5661-7.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5660-9-soma")> _
    Public Property Q05A05091AA56609soma() As Decimal
        Get
            Return Me.q05A05091AA56609somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56609somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56609somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56609somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56609somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element names continue here without the "-soma" suffix. The property and flag names
    ''' follow the same hyphen-dropping rule as before.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5661-7")> _
    Public Property Q05A05091AA56617() As Decimal
        Get
            Return Me.q05A05091AA56617Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56617Field = value
        End Set
    End Property

    ''' <summary>
    ''' A5661-7 and A5661-8-soma are adjacent but use different name patterns, so their flags are
    ''' Q05A05091AA56617Specified and Q05A05091AA56618somaSpecified. Copying one block as a template
    ''' for the other means changing both the attribute and every name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56617Specified() As Boolean
        Get
            Return Me.q05A05091AA56617FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56617FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An amount of 0.5 with the flag True writes
    ''' &lt;Q05A-05091A-A5661-8-soma&gt;0.5&lt;/Q05A-05091A-A5661-8-soma&gt;. The serializer does
    ''' not pad it to 0.50.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5661-8-soma")> _
    Public Property Q05A05091AA56618soma() As Decimal
        Get
            Return Me.q05A05091AA56618somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56618somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56618somaSpecified() As Boolean
        Get
            Return Me.q05A05091AA56618somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56618somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Deserialize throws an InvalidOperationException, with the parse error as its inner
    ''' exception, when this element holds text that is not a valid xs:decimal. The same happens for
    ''' an empty element or a number outside the Decimal range. The whole load fails, not just this
    ''' box.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5661-9")> _
    Public Property Q05A05091AA56619() As Decimal
        Get
            Return Me.q05A05091AA56619Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56619Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56619Specified() As Boolean
        Get
            ' A document whose A5661-9 text is invalid fails to load whatever this flag holds. The
            ' flag affects only writing; on reading, the element's presence alone decides.
            Return Me.q05A05091AA56619FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56619FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal allows negative amounts, and they are written with a leading minus sign, for example
    ''' -250.75. This property makes no sign check.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5662-1")> _
    Public Property Q05A05091AA56621() As Decimal
        Get
            Return Me.q05A05091AA56621Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56621Field = value
        End Set
    End Property

    ''' <summary>
    ''' Setting a flag to True on an amount that was never assigned writes whatever value that field
    ''' currently holds. Assign the amount first, or in the same step.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56621Specified() As Boolean
        Get
            Return Me.q05A05091AA56621FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56621FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5662-2 is written after A5662-1 only because its block is declared next. It follows the
    ''' same flag rules as the other plain boxes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5662-2")> _
    Public Property Q05A05091AA56622() As Decimal
        Get
            Return Me.q05A05091AA56622Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56622Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56622Specified() As Boolean
        Get
            Return Me.q05A05091AA56622FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56622FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' With amounts 5, 0 and 8 in A5662-1 to A5662-3 and flags True, False and True, the output
    ''' contains only A5662-1 and A5662-3. The 0 in A5662-2 is dropped because of its flag, not its
    ''' value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5662-3")> _
    Public Property Q05A05091AA56623() As Decimal
        Get
            Return Me.q05A05091AA56623Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56623Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56623Specified() As Boolean
        Get
            Return Me.q05A05091AA56623FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56623FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5662-4")> _
    Public Property Q05A05091AA56624() As Decimal
        Get
            Return Me.q05A05091AA56624Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56624Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56624Specified() As Boolean
        Get
            Return Me.q05A05091AA56624FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56624FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A caller that loads a file, adds 10 to Q05A05091AA56625 and saves again writes the new total
    ''' only if A5662-5 was present before or the caller sets the flag now.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5662-5")> _
    Public Property Q05A05091AA56625() As Decimal
        Get
            Return Me.q05A05091AA56625Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56625Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56625Specified() As Boolean
        Get
            Return Me.q05A05091AA56625FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56625FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5662-6")> _
    Public Property Q05A05091AA56626() As Decimal
        Get
            Return Me.q05A05091AA56626Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56626Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05A05091AA56626Specified() As Boolean
        Get
            Return Me.q05A05091AA56626FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05091AA56626FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last declared amount, so A5662-7 is the final element these properties produce in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05091A-A5662-7")> _
    Public Property Q05A05091AA56627() As Decimal
        Get
            Return Me.q05A05091AA56627Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05091AA56627Field = value
        End Set
    End Property

End Class
