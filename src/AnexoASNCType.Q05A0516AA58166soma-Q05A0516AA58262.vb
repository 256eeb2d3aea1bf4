' Maps a grid of decimal cells, grouped into rows by the code after "A58", onto XML elements for
' XmlSerializer. Each cell is a value property bound by its attribute to a hyphenated element
' name, paired with a Boolean property of the same name plus "Specified". On Serialize the
' serializer reads the flag first and writes the value only when the flag is True. On Deserialize
' it fills the value from the element text and raises the flag, so presence and amount travel
' through two separate fields. Rows differ in which numbered columns they carry before their
' "-7-soma" element.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType

    ''' <summary>
    ''' XmlSerializer pairs this flag with the property of the same name without "Specified",
    ''' matching by name only. Renaming either side alone breaks the pairing, and the element is
    ''' then always written. XmlIgnore keeps the flag itself out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58166somaSpecified As Boolean
        Get
            ' When this returns False, the serializer leaves the whole element out of the output,
            ' whatever value the paired property holds.
            Return Me.q05A0516AA58166somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer sets this to True for each element it reads. After a load, False
            ' means the element was absent from the document.
            Me.q05A0516AA58166somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5816-7-soma")>
    Public Property Q05A0516AA58167soma As Decimal
        Get
            ' A Decimal cannot be Nothing, so an absent element reads back here as 0. Only
            ' Q05A0516AA58167somaSpecified tells an absent element from an entered zero.
            Return Me.q05A0516AA58167somaField
        End Get
        Set(ByVal value As Decimal)
            ' Assigning a value here leaves the presence flag unchanged. For example, setting
            ' 150.25 while Q05A0516AA58167somaSpecified is False writes no element at all.
            Me.q05A0516AA58167somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58167somaSpecified As Boolean
        Get
            ' The soma elements are stored exactly as assigned. Nothing in this class derives them
            ' from the other columns of their row or checks that they agree.
            Return Me.q05A0516AA58167somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' If this is set to True and no value was ever assigned, the element is written as 0,
            ' and a reader cannot tell that from an entered zero.
            Me.q05A0516AA58167somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5817-1")>
    Public Property Q05A0516AA58171 As Decimal
        Get
            ' The XML name comes from the attribute, not from the property. Renaming the property
            ' leaves the output unchanged, but editing the string changes the element name in the
            ' document. The property name is the element name with the hyphens dropped:
            ' "Q05A-0516A-A5817-1" becomes Q05A0516AA58171.
            Return Me.q05A0516AA58171Field
        End Get
        Set(ByVal value As Decimal)
            ' The serializer writes the value with a period as the decimal separator and no digit
            ' grouping, whatever the machine's culture. The digits after the point follow the
            ' Decimal's own scale, so 1234.50D is written as "1234.50" and 1234.5D as "1234.5".
            Me.q05A0516AA58171Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58171Specified As Boolean
        Get
            ' A caller that fills in only values and never sets the flags produces a document with
            ' none of these elements.
            Return Me.q05A0516AA58171FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' To drop an element from the output, set its flag to False. Setting the value to 0
            ' still writes the element when the flag is True.
            Me.q05A0516AA58171FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5817-2")>
    Public Property Q05A0516AA58172 As Decimal
        Get
            ' Elements are written in the order the properties are declared, so moving a
            ' value/flag pair moves its element in the document.
            Return Me.q05A0516AA58172Field
        End Get
        Set(ByVal value As Decimal)
            ' The value and its flag are separate fields. Clearing Q05A0516AA58172Specified keeps
            ' the stored amount, so setting the flag back to True later writes that old amount
            ' again, not 0.
            Me.q05A0516AA58172Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58172Specified As Boolean
        Get
            ' The getter only reads the field. Checking it from caller code has no side effect on
            ' what the serializer writes later.
            Return Me.q05A0516AA58172FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' When Deserialize reads a document that lacks this element, it never calls this
            ' setter. The read then leaves the flag untouched.
            Me.q05A0516AA58172FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5817-3")>
    Public Property Q05A0516AA58173 As Decimal
        Get
            ' Worked example: with Q05A0516AA58173 set to -40.5 and its flag True, the output
            ' holds an element named Q05A-0516A-A5817-3 with text -40.5. With the flag False, the
            ' same stored value produces no element at all.
            Return Me.q05A0516AA58173Field
        End Get
        Set(ByVal value As Decimal)
            ' The setters accept any Decimal, including negative amounts and any number of decimal
            ' places. No range check or rounding is applied before writing.
            Me.q05A0516AA58173Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58173Specified As Boolean
        Get
            ' The serializer consults only this flag, so two objects with identical values can
            ' produce different documents. For example, one lists A5817-3 as 0 and the other omits
            ' it.
            Return Me.q05A0516AA58173FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Nothing ties this flag to the value setter. Code that copies one object into another
            ' must copy each value together with its flag, or the copy writes a different set of
            ' elements.
            Me.q05A0516AA58173FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5817-4")>
    Public Property Q05A0516AA58174 As Decimal
        Get
            ' On read, whitespace around the number in the element text is accepted, but exponent
            ' forms such as 1E3 are not. They fail the same way as other text that is not a plain
            ' decimal.
            Return Me.q05A0516AA58174Field
        End Get
        Set(ByVal value As Decimal)
            ' An element whose text is not a valid decimal makes Deserialize throw
            ' InvalidOperationException instead of leaving this at 0. Examples are an empty
            ' element or "12,5" with a comma.
            Me.q05A0516AA58174Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58174Specified As Boolean
        Get
            ' The flag is raised as the element is read. If a later element in the same document
            ' throws, Deserialize returns no object, so no partly filled instance reaches the
            ' caller.
            Return Me.q05A0516AA58174FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The setter raises no event and runs no check. Assigning the same value twice changes
            ' nothing, and other code learns of a change only by reading the property again.
            Me.q05A0516AA58174FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5817-5")>
    Public Property Q05A0516AA58175 As Decimal
        Get
            ' The getter returns the Decimal with its scale intact. A value read from the text
            ' 3.10 comes back as 3.10D, which equals 3.1D in comparisons but prints with two
            ' decimals.
            Return Me.q05A0516AA58175Field
        End Get
        Set(ByVal value As Decimal)
            ' Decimal carries 28 to 29 significant digits. Element text whose magnitude exceeds
            ' the Decimal range, about 7.9E28, makes Deserialize throw, while a value computed in
            ' Double is converted in the caller before it reaches this setter.
            Me.q05A0516AA58175Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58175Specified As Boolean
        Get
            ' Row A5817 has numbered columns 1 to 6 followed by "-7-soma", seven value/flag pairs
            ' in all. Each of the seven is written or left out according to its own flag.
            Return Me.q05A0516AA58175FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Raising this flag does not bring the neighbouring columns into the output. A row may
            ' be written with any subset of its columns, including none, and the class accepts
            ' every such mix.
            Me.q05A0516AA58175FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5817-6")>
    Public Property Q05A0516AA58176 As Decimal
        Get
            ' Among the rows whose numbered columns have no "-soma" suffix, column 6 appears only
            ' in A5817, A5820, A5823 and A5824. A5818, A5819 and A5825 stop at column 5, and A5826
            ' stops at column 2.
            Return Me.q05A0516AA58176Field
        End Get
        Set(ByVal value As Decimal)
            ' An input element named Q05A-0516A-A5817-6 lands here. The same text under a name
            ' such as Q05A-0516A-A5818-6, for a row with no column 6, matches no property and is
            ' stored nowhere in this object.
            Me.q05A0516AA58176Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58176Specified As Boolean
        Get
            ' To know whether A5817 column 6 was present in the input document, test this property
            ' rather than comparing the value with 0.
            Return Me.q05A0516AA58176FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Round trip: loading a document where A5817-6 holds 0 sets this flag to True and the
            ' value to 0. Saving again writes the element with text 0, which keeps it distinct
            ' from a cell that was absent.
            Me.q05A0516AA58176FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5817-7-soma")>
    Public Property Q05A0516AA58177soma As Decimal
        Get
            ' In each row here the "-7-soma" element comes after the row's numbered columns, so a
            ' new column for a row belongs before that element.
            Return Me.q05A0516AA58177somaField
        End Get
        Set(ByVal value As Decimal)
            ' Code that fills this element from the row's columns must do so after those columns
            ' are final. A later change to any column leaves this element holding the older
            ' amount.
            Me.q05A0516AA58177somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58177somaSpecified As Boolean
        Get
            ' The "-7-soma" element has its own flag like any column. A row can therefore be
            ' written with its numbered cells and no "-7-soma" element, or with the "-7-soma"
            ' element alone.
            Return Me.q05A0516AA58177somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Deserialize raises this flag only when the "-7-soma" element itself is present. The
            ' flags of the row's numbered columns have no effect on it.
            Me.q05A0516AA58177somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5818-1")>
    Public Property Q05A0516AA58181 As Decimal
        Get
            ' Element names are compared exactly on read, including case and hyphens. Input that
            ' names the element q05a-0516a-a5818-1, or uses the property name Q05A0516AA58181,
            ' does not fill this property.
            Return Me.q05A0516AA58181Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58181Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58181Specified As Boolean
        Get
            ' To keep a whole row out of the output, every flag of that row must be False. For
            ' A5818 that is six flags: columns 1 to 5 and "-7-soma".
            Return Me.q05A0516AA58181FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58181FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5818-2")>
    Public Property Q05A0516AA58182 As Decimal
        Get
            ' The attribute gives no Namespace argument, so this element is read and written in
            ' the namespace the serializer uses for the enclosing type. An input element with the
            ' same local name in another namespace is not matched.
            Return Me.q05A0516AA58182Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58182Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58182Specified As Boolean
        Get
            Return Me.q05A0516AA58182FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58182FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5818-3")>
    Public Property Q05A0516AA58183 As Decimal
        Get
            Return Me.q05A0516AA58183Field
        End Get
        Set(ByVal value As Decimal)
            ' A new column needs both a value property with its XmlElement name and a matching
            ' Specified property marked XmlIgnore. Without the flag property, the serializer
            ' writes the element on every save, as 0 when nothing was assigned.
            Me.q05A0516AA58183Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58183Specified As Boolean
        Get
            Return Me.q05A0516AA58183FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58183FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5818-4")>
    Public Property Q05A0516AA58184 As Decimal
        Get
            Return Me.q05A0516AA58184Field
        End Get
        Set(ByVal value As Decimal)
            ' Code that finds a cell by building the property name from row and column must add
            ' "soma" for each "-7-soma" column. The same holds for every column of A5821 and
            ' A5822, and for the A5816 flag, whose name also ends in "soma".
            Me.q05A0516AA58184Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58184Specified As Boolean
        Get
            Return Me.q05A0516AA58184FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58184FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5818-5")>
    Public Property Q05A0516AA58185 As Decimal
        Get
            Return Me.q05A0516AA58185Field
        End Get
        Set(ByVal value As Decimal)
            ' The getter returns the Decimal by value. Changing a number read from here in caller
            ' code does not change the cell until it is assigned back through this setter.
            Me.q05A0516AA58185Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58185Specified As Boolean
        Get
            Return Me.q05A0516AA58185FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58185FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5818-7-soma")>
    Public Property Q05A0516AA58187soma As Decimal
        Get
            ' Row A5818 goes from column 5 straight to the "-7-soma" element, and there is no
            ' column 6. Code that walks columns 1 to 7 must skip 6 for this row.
            Return Me.q05A0516AA58187somaField
        End Get
        Set(ByVal value As Decimal)
            ' With every flag True, the output runs from A5818-5 directly to A5818-7-soma and then
            ' to A5819-1. This follows the declaration order and the missing column 6 of this row.
            Me.q05A0516AA58187somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58187somaSpecified As Boolean
        Get
            Return Me.q05A0516AA58187somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58187somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5819-1")>
    Public Property Q05A0516AA58191 As Decimal
        Get
            ' Row A5819 has the same layout as A5818: columns 1 to 5 and then "-7-soma", six
            ' value/flag pairs.
            Return Me.q05A0516AA58191Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58191Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58191Specified As Boolean
        Get
            Return Me.q05A0516AA58191FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58191FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5819-2")>
    Public Property Q05A0516AA58192 As Decimal
        Get
            Return Me.q05A0516AA58192Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58192Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58192Specified As Boolean
        Get
            ' The serializer sets this flag through the public setter while reading. Making the
            ' setter private or removing it would stop a loaded document from recording that this
            ' cell was present.
            Return Me.q05A0516AA58192FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58192FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5819-3")>
    Public Property Q05A0516AA58193 As Decimal
        Get
            Return Me.q05A0516AA58193Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58193Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58193Specified As Boolean
        Get
            Return Me.q05A0516AA58193FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58193FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5819-4")>
    Public Property Q05A0516AA58194 As Decimal
        Get
            Return Me.q05A0516AA58194Field
        End Get
        Set(ByVal value As Decimal)
            ' Worked example: assigning 12.345 here with the flag True writes the text 12.345.
            ' Assigning 12.3450 writes 12.3450, because the setter stores the scale it is given
            ' and never rounds.
            Me.q05A0516AA58194Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58194Specified As Boolean
        Get
            Return Me.q05A0516AA58194FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58194FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5819-5")>
    Public Property Q05A0516AA58195 As Decimal
        Get
            Return Me.q05A0516AA58195Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58195Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58195Specified As Boolean
        Get
            ' Each Specified flag here covers exactly one element. No flag switches a group of
            ' cells or a whole row.
            Return Me.q05A0516AA58195FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58195FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5819-7-soma")>
    Public Property Q05A0516AA58197soma As Decimal
        Get
            ' Row A5819 also has no column 6 element, only 1 to 5 and then "-7-soma".
            Return Me.q05A0516AA58197somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58197somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58197somaSpecified As Boolean
        Get
            Return Me.q05A0516AA58197somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' After a load, this flag and the A5819 column flags together show which cells of the
            ' row the input supplied. A flag left False means only that the matching element was
            ' absent.
            Me.q05A0516AA58197somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5820-1")>
    Public Property Q05A0516AA58201 As Decimal
        Get
            ' Row A5820 has the full layout of A5817: columns 1 to 6 and then "-7-soma". Code that
            ' walks columns 1 to 6 can therefore treat these two rows the same.
            Return Me.q05A0516AA58201Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58201Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58201Specified As Boolean
        Get
            Return Me.q05A0516AA58201FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58201FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5820-2")>
    Public Property Q05A0516AA58202 As Decimal
        Get
            Return Me.q05A0516AA58202Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58202Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58202Specified As Boolean
        Get
            Return Me.q05A0516AA58202FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58202FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5820-3")>
    Public Property Q05A0516AA58203 As Decimal
        Get
            Return Me.q05A0516AA58203Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58203Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58203Specified As Boolean
        Get
            Return Me.q05A0516AA58203FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58203FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5820-4")>
    Public Property Q05A0516AA58204 As Decimal
        Get
            Return Me.q05A0516AA58204Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58204Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58204Specified As Boolean
        Get
            Return Me.q05A0516AA58204FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58204FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5820-5")>
    Public Property Q05A0516AA58205 As Decimal
        Get
            Return Me.q05A0516AA58205Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58205Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58205Specified As Boolean
        Get
            Return Me.q05A0516AA58205FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58205FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5820-6")>
    Public Property Q05A0516AA58206 As Decimal
        Get
            Return Me.q05A0516AA58206Field
        End Get
        Set(ByVal value As Decimal)
            ' A5820-6 is the last numbered column of its row. In the output it is followed
            ' directly by A5820-7-soma, ahead of any A5821 element.
            Me.q05A0516AA58206Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58206Specified As Boolean
        Get
            Return Me.q05A0516AA58206FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58206FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5820-7-soma")>
    Public Property Q05A0516AA58207soma As Decimal
        Get
            Return Me.q05A0516AA58207somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58207somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58207somaSpecified As Boolean
        Get
            Return Me.q05A0516AA58207somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting this flag False removes only the "-7-soma" element of A5820. The row's
            ' numbered cells are still written according to their own flags.
            Me.q05A0516AA58207somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5821-1-soma")>
    Public Property Q05A0516AA58211soma As Decimal
        Get
            ' In rows A5821 and A5822 every column from 1 to 7 is a "-soma" element, unlike the
            ' rows around them. Every property name in those rows therefore ends in "soma".
            Return Me.q05A0516AA58211somaField
        End Get
        Set(ByVal value As Decimal)
            ' For the "-soma" columns of A5821, the setter stores and the serializer writes the
            ' value exactly as for other columns. The suffix changes only the element and property
            ' names.
            Me.q05A0516AA58211somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58211somaSpecified As Boolean
        Get
            ' A5821 and A5822 hold fourteen "-soma" cells, seven in each row, and each has its own
            ' flag. Raising the column 7 flag does not bring columns 1 to 6 into the output.
            Return Me.q05A0516AA58211somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58211somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5821-2-soma")>
    Public Property Q05A0516AA58212soma As Decimal
        Get
            Return Me.q05A0516AA58212somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58212somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58212somaSpecified As Boolean
        Get
            Return Me.q05A0516AA58212somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58212somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5821-3-soma")>
    Public Property Q05A0516AA58213soma As Decimal
        Get
            Return Me.q05A0516AA58213somaField
        End Get
        Set(ByVal value As Decimal)
            ' The element names in this row differ only in the column digit before "-soma". For
            ' this column that gives "Q05A-0516A-A5821-3-soma" in XML and Q05A0516AA58213soma in
            ' code.
            Me.q05A0516AA58213somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58213somaSpecified As Boolean
        Get
            Return Me.q05A0516AA58213somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58213somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5821-4-soma")>
    Public Property Q05A0516AA58214soma As Decimal
        Get
            Return Me.q05A0516AA58214somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58214somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58214somaSpecified As Boolean
        Get
            Return Me.q05A0516AA58214somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58214somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5821-5-soma")>
    Public Property Q05A0516AA58215soma As Decimal
        Get
            Return Me.q05A0516AA58215somaField
        End Get
        Set(ByVal value As Decimal)
            ' Worked example: with only A5821-5-soma flagged True and set to 8.5, row A5821
            ' appears in the output as that single element with text 8.5. The other six cells of
            ' the row are omitted.
            Me.q05A0516AA58215somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58215somaSpecified As Boolean
        Get
            Return Me.q05A0516AA58215somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58215somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5821-6-soma")>
    Public Property Q05A0516AA58216soma As Decimal
        Get
            Return Me.q05A0516AA58216somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58216somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58216somaSpecified As Boolean
        Get
            Return Me.q05A0516AA58216somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58216somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5821-7-soma")>
    Public Property Q05A0516AA58217soma As Decimal
        Get
            ' A5821 also ends with a "-7-soma" element, so code that treats each row's "-7-soma"
            ' element as its last still holds for this row.
            Return Me.q05A0516AA58217somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58217somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58217somaSpecified As Boolean
        Get
            Return Me.q05A0516AA58217somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58217somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5822-1-soma")>
    Public Property Q05A0516AA58221soma As Decimal
        Get
            ' Row A5822 repeats the layout of A5821 under its own row code. A5821 and A5822 are
            ' the rows here in which columns 1 to 5 carry the "-soma" suffix.
            Return Me.q05A0516AA58221somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58221somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58221somaSpecified As Boolean
        Get
            Return Me.q05A0516AA58221somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58221somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5822-2-soma")>
    Public Property Q05A0516AA58222soma As Decimal
        Get
            Return Me.q05A0516AA58222somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58222somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58222somaSpecified As Boolean
        Get
            Return Me.q05A0516AA58222somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58222somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5822-3-soma")>
    Public Property Q05A0516AA58223soma As Decimal
        Get
            Return Me.q05A0516AA58223somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58223somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58223somaSpecified As Boolean
        Get
            Return Me.q05A0516AA58223somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Deserialize raises this flag for A5822-3-soma independently of A5821-3-soma. The two
            ' rows share column numbers but no state.
            Me.q05A0516AA58223somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5822-4-soma")>
    Public Property Q05A0516AA58224soma As Decimal
        Get
            Return Me.q05A0516AA58224somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58224somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58224somaSpecified As Boolean
        Get
            Return Me.q05A0516AA58224somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58224somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5822-5-soma")>
    Public Property Q05A0516AA58225soma As Decimal
        Get
            Return Me.q05A0516AA58225somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58225somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58225somaSpecified As Boolean
        Get
            Return Me.q05A0516AA58225somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58225somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5822-6-soma")>
    Public Property Q05A0516AA58226soma As Decimal
        Get
            Return Me.q05A0516AA58226somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58226somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58226somaSpecified As Boolean
        Get
            Return Me.q05A0516AA58226somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58226somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5822-7-soma")>
    Public Property Q05A0516AA58227soma As Decimal
        Get
            Return Me.q05A0516AA58227somaField
        End Get
        Set(ByVal value As Decimal)
            ' A5822-7-soma is written after A5822-6-soma and before A5823-1. Moving this pair
            ' elsewhere in the class moves the element in the document.
            Me.q05A0516AA58227somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58227somaSpecified As Boolean
        Get
            Return Me.q05A0516AA58227somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58227somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5823-1")>
    Public Property Q05A0516AA58231 As Decimal
        Get
            ' Row A5823 has the layout of A5817 and A5820: columns 1 to 6 and then "-7-soma".
            Return Me.q05A0516AA58231Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58231Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58231Specified As Boolean
        Get
            Return Me.q05A0516AA58231FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58231FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5823-2")>
    Public Property Q05A0516AA58232 As Decimal
        Get
            Return Me.q05A0516AA58232Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58232Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58232Specified As Boolean
        Get
            Return Me.q05A0516AA58232FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58232FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5823-3")>
    Public Property Q05A0516AA58233 As Decimal
        Get
            Return Me.q05A0516AA58233Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58233Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58233Specified As Boolean
        Get
            Return Me.q05A0516AA58233FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58233FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5823-4")>
    Public Property Q05A0516AA58234 As Decimal
        Get
            Return Me.q05A0516AA58234Field
        End Get
        Set(ByVal value As Decimal)
            ' Input text such as -0.00 is accepted and stored with its sign and scale. Whether it
            ' is written back as -0.00 or 0.00 depends on Decimal's own formatting, not on this
            ' setter.
            Me.q05A0516AA58234Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58234Specified As Boolean
        Get
            Return Me.q05A0516AA58234FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58234FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5823-5")>
    Public Property Q05A0516AA58235 As Decimal
        Get
            Return Me.q05A0516AA58235Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58235Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58235Specified As Boolean
        Get
            Return Me.q05A0516AA58235FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58235FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5823-6")>
    Public Property Q05A0516AA58236 As Decimal
        Get
            Return Me.q05A0516AA58236Field
        End Get
        Set(ByVal value As Decimal)
            ' A5823-6 exists, unlike column 6 of A5818, A5819 and A5825. Code that loops over
            ' columns must check the row before it reads this property.
            Me.q05A0516AA58236Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58236Specified As Boolean
        Get
            Return Me.q05A0516AA58236FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58236FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5823-7-soma")>
    Public Property Q05A0516AA58237soma As Decimal
        Get
            Return Me.q05A0516AA58237somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58237somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58237somaSpecified As Boolean
        Get
            Return Me.q05A0516AA58237somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' A5823 keeps its own "-7-soma" value and flag, apart from the row's other cells.
            ' Neither is set for it when the numbered cells change.
            Me.q05A0516AA58237somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5824-1")>
    Public Property Q05A0516AA58241 As Decimal
        Get
            ' Row A5824 follows the same layout as A5823: columns 1 to 6 and then "-7-soma".
            Return Me.q05A0516AA58241Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58241Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58241Specified As Boolean
        Get
            Return Me.q05A0516AA58241FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58241FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5824-2")>
    Public Property Q05A0516AA58242 As Decimal
        Get
            Return Me.q05A0516AA58242Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58242Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58242Specified As Boolean
        Get
            Return Me.q05A0516AA58242FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58242FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5824-3")>
    Public Property Q05A0516AA58243 As Decimal
        Get
            Return Me.q05A0516AA58243Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58243Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58243Specified As Boolean
        Get
            Return Me.q05A0516AA58243FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58243FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5824-4")>
    Public Property Q05A0516AA58244 As Decimal
        Get
            Return Me.q05A0516AA58244Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58244Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58244Specified As Boolean
        Get
            Return Me.q05A0516AA58244FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58244FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5824-5")>
    Public Property Q05A0516AA58245 As Decimal
        Get
            Return Me.q05A0516AA58245Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58245Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58245Specified As Boolean
        Get
            Return Me.q05A0516AA58245FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58245FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5824-6")>
    Public Property Q05A0516AA58246 As Decimal
        Get
            Return Me.q05A0516AA58246Field
        End Get
        Set(ByVal value As Decimal)
            ' Worked example: to write A5824 columns 1 and 6 only, with values 100 and 2.5, assign
            ' both values and set exactly those two flags to True. The output then holds A5824-1
            ' and then A5824-6, in that order.
            Me.q05A0516AA58246Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58246Specified As Boolean
        Get
            Return Me.q05A0516AA58246FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58246FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5824-7-soma")>
    Public Property Q05A0516AA58247soma As Decimal
        Get
            Return Me.q05A0516AA58247somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58247somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58247somaSpecified As Boolean
        Get
            Return Me.q05A0516AA58247somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58247somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5825-1")>
    Public Property Q05A0516AA58251 As Decimal
        Get
            ' Row A5825 has the shorter layout: columns 1 to 5 and then "-7-soma", like A5818 and
            ' A5819.
            Return Me.q05A0516AA58251Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58251Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58251Specified As Boolean
        Get
            Return Me.q05A0516AA58251FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58251FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5825-2")>
    Public Property Q05A0516AA58252 As Decimal
        Get
            Return Me.q05A0516AA58252Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58252Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58252Specified As Boolean
        Get
            Return Me.q05A0516AA58252FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58252FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5825-3")>
    Public Property Q05A0516AA58253 As Decimal
        Get
            Return Me.q05A0516AA58253Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58253Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58253Specified As Boolean
        Get
            Return Me.q05A0516AA58253FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58253FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5825-4")>
    Public Property Q05A0516AA58254 As Decimal
        Get
            Return Me.q05A0516AA58254Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58254Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58254Specified As Boolean
        Get
            Return Me.q05A0516AA58254FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58254FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5825-5")>
    Public Property Q05A0516AA58255 As Decimal
        Get
            Return Me.q05A0516AA58255Field
        End Get
        Set(ByVal value As Decimal)
            ' A5825-5 is the last numbered column of its row. With all flags True, it is followed
            ' directly by A5825-7-soma in the output.
            Me.q05A0516AA58255Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58255Specified As Boolean
        Get
            Return Me.q05A0516AA58255FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58255FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5825-7-soma")>
    Public Property Q05A0516AA58257soma As Decimal
        Get
            ' Row A5825 also has no column 6 element, only 1 to 5 and then "-7-soma".
            Return Me.q05A0516AA58257somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58257somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58257somaSpecified As Boolean
        Get
            Return Me.q05A0516AA58257somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58257somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5826-1")>
    Public Property Q05A0516AA58261 As Decimal
        Get
            ' Row A5826 starts here and holds two value/flag pairs, columns 1 and 2.
            Return Me.q05A0516AA58261Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A0516AA58261Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58261Specified As Boolean
        Get
            Return Me.q05A0516AA58261FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A0516AA58261FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5826-2")>
    Public Property Q05A0516AA58262 As Decimal
        Get
            ' Row A5826 holds only columns 1 and 2, and no "-7-soma" element follows them.
            Return Me.q05A0516AA58262Field
        End Get
        Set(ByVal value As Decimal)
            ' A5826-2 is the last element declared in the class. Any pair added after it is
            ' written after A5826-2.
            Me.q05A0516AA58262Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0516AA58262Specified As Boolean
        Get
            Return Me.q05A0516AA58262FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Like every flag here, this one is the only thing that decides whether A5826-2
            ' appears. A value of 0 with the flag True is still written, as the text 0.
            Me.q05A0516AA58262FieldSpecified = value
        End Set
    End Property

End Class
