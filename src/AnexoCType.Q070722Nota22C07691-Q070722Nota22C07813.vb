' Holds a block of numeric form answers as property pairs that XmlSerializer reads and writes.
' Each value property maps, through its XmlElementAttribute, to a hyphenated element name that
' differs from the property name. Its companion Specified flag tells the serializer whether that
' element is present. Where the element name ends in -1 the value is a Long, and endings -2 to -5
' are Decimal. On writing, an element is emitted only when its flag is True, and on reading the
' serializer sets the flag when the element appears, so callers must set a value and its flag
' together.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Partial Public Class AnexoCType

    ''' <summary>
    ''' XmlIgnoreAttribute keeps this flag from becoming an element of its own. XmlSerializer still
    ''' matches it by its Specified suffix to Q070722Nota22C07691 and writes that element only while
    ''' the flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07691Specified() As Boolean
        Get
            ' Reads the flag straight from its backing field, so a fresh instance returns False
            ' and nothing is written for this column until a caller or a deserialization sets it.
            Return Me.q070722Nota22C07691FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting the flag does not touch the value, so True with a value never assigned
            ' writes the element with text 0.
            Me.q070722Nota22C07691FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element name carries hyphens that the property name cannot. Renaming the property leaves
    ''' the XML unchanged, but editing this string changes which element is read and written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0769-2")>
    Public Property Q070722Nota22C07692() As Decimal
        Get
            ' Returns the stored Decimal as it is. If the element was absent on reading this stays
            ' 0, and only the Specified flag shows that it was missing.
            Return Me.q070722Nota22C07692Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning a value leaves Q070722Nota22C07692Specified as it was, so a caller who
            ' sets only this property still gets no element in the output.
            Me.q070722Nota22C07692Field = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer pairs this flag with Q070722Nota22C07692 by name alone. If either is renamed
    ''' without the other, the link is lost and the element is written every time.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07692Specified() As Boolean
        Get
            Return Me.q070722Nota22C07692FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' When reading, the serializer calls this setter with True as soon as it meets the
            ' element, so True afterwards means the element was present even if its text was 0.
            Me.q070722Nota22C07692FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Text in this element is parsed as xs:decimal, so a value such as 12.5 is stored exactly,
    ''' without the binary rounding a Double would add.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0769-3")>
    Public Property Q070722Nota22C07693() As Decimal
        Get
            Return Me.q070722Nota22C07693Field
        End Get
        Set(ByVal value As Decimal)
            ' No range check or rounding happens here; negative values and zero are stored and
            ' written just like any other Decimal.
            Me.q070722Nota22C07693Field = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: Q070722Nota22C07693 set to 0 with this flag True writes the element with text
    ''' 0, while the same value with the flag False omits the element entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07693Specified() As Boolean
        Get
            Return Me.q070722Nota22C07693FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07693FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth Decimal column of the C0769 group, mapped to element suffix -4. Decimal holds up to
    ''' 28 or 29 significant digits, and element text beyond that range fails to parse on reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0769-4")>
    Public Property Q070722Nota22C07694() As Decimal
        Get
            Return Me.q070722Nota22C07694Field
        End Get
        Set(ByVal value As Decimal)
            ' The stored value survives a later change of the flag. Setting
            ' Q070722Nota22C07694Specified back to True writes this same number again.
            Me.q070722Nota22C07694Field = value
        End Set
    End Property

    ''' <summary>
    ''' Turning this flag False hides Q070722Nota22C07694 from the output without clearing it, which
    ''' is the only way to drop the element while keeping the number in memory.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07694Specified() As Boolean
        Get
            Return Me.q070722Nota22C07694FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07694FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last Decimal column of the C0769 group. The next element name starts group C0770, whose
    ''' first column is integral.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0769-5")>
    Public Property Q070722Nota22C07695() As Decimal
        Get
            Return Me.q070722Nota22C07695Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07695Field = value
        End Set
    End Property

    ''' <summary>
    ''' Controls whether Q070722Nota22C07695 is written. XmlIgnore stops this Boolean from showing
    ''' up as an element named after the property.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07695Specified() As Boolean
        Get
            Return Me.q070722Nota22C07695FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Copying answers between instances needs this flag copied as well; copying only the
            ' value leaves the target writing nothing for this column.
            Me.q070722Nota22C07695FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each -1 column is typed Long, so the serializer writes it as xs:long and rejects fractional
    ''' text. Reading 1.5 or 3.0 into this element makes XmlSerializer throw an
    ''' InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0770-1")>
    Public Property Q070722Nota22C07701() As Long
        Get
            ' Returns 0 for a new instance or an absent element. Long covers about plus or minus
            ' 9.2 × 10^18, and larger text cannot be read into it.
            Return Me.q070722Nota22C07701Field
        End Get
        Set(ByVal value As Long)
            ' A caller compiled with Option Strict Off may pass a Double or Decimal here. The
            ' implicit conversion rounds ties to even, so 2.5 is stored as 2 and 3.5 as 4.
            Me.q070722Nota22C07701Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the integral column of group C0770. It starts False, like every flag here, so this
    ''' element is omitted until the flag is set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07701Specified() As Boolean
        Get
            Return Me.q070722Nota22C07701FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer reaches this setter by reflection, so it must stay public and
            ' writable for the element's presence to be recorded on reading.
            Me.q070722Nota22C07701FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element names are the group number, a hyphen, then the column. For example, C0770-2 maps to
    ''' property Q070722Nota22C07702 with the hyphens dropped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0770-2")>
    Public Property Q070722Nota22C07702() As Decimal
        Get
            Return Me.q070722Nota22C07702Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07702Field = value
        End Set
    End Property

    ''' <summary>
    ''' Paired by name with Q070722Nota22C07702. True writes the element and False omits it,
    ''' whatever the stored Decimal is.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07702Specified() As Boolean
        Get
            Return Me.q070722Nota22C07702FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07702FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third Decimal column of C0770. Both the getter and the setter must stay public, because
    ''' XmlSerializer skips a property it cannot both read and write.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0770-3")>
    Public Property Q070722Nota22C07703() As Decimal
        Get
            Return Me.q070722Nota22C07703Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07703Field = value
        End Set
    End Property

    ''' <summary>
    ''' After a document is read, this flag is True only if element C0770-3 appeared in it. A value
    ''' of 0 with the flag False therefore means the element was absent, not that it was zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07703Specified() As Boolean
        Get
            Return Me.q070722Nota22C07703FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07703FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth Decimal column of C0770. It shares the pattern of the other Decimal columns: exact
    ''' decimal storage, no validation, and output controlled by its flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0770-4")>
    Public Property Q070722Nota22C07704() As Decimal
        Get
            Return Me.q070722Nota22C07704Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07704Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07704Specified() As Boolean
        Get
            Return Me.q070722Nota22C07704FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Writes the flag field only. The value Q070722Nota22C07704 is neither reset nor
            ' checked when the flag changes.
            Me.q070722Nota22C07704FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes group C0770. Its element suffix -5 is the highest column used by any group here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0770-5")>
    Public Property Q070722Nota22C07705() As Decimal
        Get
            Return Me.q070722Nota22C07705Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07705Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q070722Nota22C07705. Leaving it False while assigning a value is a silent way to
    ''' lose that value from the written XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07705Specified() As Boolean
        Get
            Return Me.q070722Nota22C07705FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07705FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Integral column of group C0771, element C0771-1. Because the type is Long, a Decimal answer
    ''' such as 7.25 cannot be held here without rounding.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0771-1")>
    Public Property Q070722Nota22C07711() As Long
        Get
            ' Hands back the Long unchanged. The serializer uses this getter only when the
            ' matching Specified flag is True.
            Return Me.q070722Nota22C07711Field
        End Get
        Set(ByVal value As Long)
            Me.q070722Nota22C07711Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for C0771-1. XmlIgnore is needed, or the serializer would also try to emit this Boolean
    ''' as an element of its own.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07711Specified() As Boolean
        Get
            Return Me.q070722Nota22C07711FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07711FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second column of C0771. As with every Decimal column, its element text is parsed as an
    ''' invariant-culture decimal, so 1.5 is read correctly and 1,5 is rejected.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0771-2")>
    Public Property Q070722Nota22C07712() As Decimal
        Get
            Return Me.q070722Nota22C07712Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07712Field = value
        End Set
    End Property

    ''' <summary>
    ''' Starts False. A caller building a document from scratch must set it True alongside
    ''' Q070722Nota22C07712 for element C0771-2 to appear.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07712Specified() As Boolean
        Get
            Return Me.q070722Nota22C07712FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07712FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0771-3")>
    Public Property Q070722Nota22C07713() As Decimal
        Get
            Return Me.q070722Nota22C07713Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the Decimal with no conversion, keeping every digit the caller passed in.
            Me.q070722Nota22C07713Field = value
        End Set
    End Property

    ''' <summary>
    ''' Deserializing a document that lacks C0771-3 leaves this flag False and Q070722Nota22C07713
    ''' at 0, so code reading the result should test the flag before trusting the number.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07713Specified() As Boolean
        Get
            Return Me.q070722Nota22C07713FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07713FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth column of C0771. Changing this element name string breaks round trips with any XML
    ''' already written under the old name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0771-4")>
    Public Property Q070722Nota22C07714() As Decimal
        Get
            Return Me.q070722Nota22C07714Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07714Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07714Specified() As Boolean
        Get
            Return Me.q070722Nota22C07714FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07714FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last column of C0771. Its Decimal type matches the other -2 to -5 columns, unlike the Long
    ''' in the -1 column.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0771-5")>
    Public Property Q070722Nota22C07715() As Decimal
        Get
            Return Me.q070722Nota22C07715Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07715Field = value
        End Set
    End Property

    ''' <summary>
    ''' Presence switch for element C0771-5, set by the serializer on reading and consulted by it on
    ''' writing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07715Specified() As Boolean
        Get
            Return Me.q070722Nota22C07715FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07715FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Integral column of group C0772. Reading text like 12 works, but 12.0 fails, because Long
    ''' parsing accepts no decimal point.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0772-1")>
    Public Property Q070722Nota22C07721() As Long
        Get
            Return Me.q070722Nota22C07721Field
        End Get
        Set(ByVal value As Long)
            ' There is no guard against negative numbers; -4 is stored and written as -4 once the
            ' flag is True.
            Me.q070722Nota22C07721Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for C0772-1. Together with Q070722Nota22C07721, it is the only state involved in
    ''' writing this element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07721Specified() As Boolean
        Get
            Return Me.q070722Nota22C07721FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07721FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second column of C0772, element suffix -2, a Decimal like the other non-first columns.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0772-2")>
    Public Property Q070722Nota22C07722() As Decimal
        Get
            Return Me.q070722Nota22C07722Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07722Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07722Specified() As Boolean
        Get
            Return Me.q070722Nota22C07722FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07722FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third column of C0772. Setting it has no effect on the other columns of the group, because
    ''' each pair stands alone.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0772-3")>
    Public Property Q070722Nota22C07723() As Decimal
        Get
            Return Me.q070722Nota22C07723Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07723Field = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this True while Q070722Nota22C07723 is still at its default writes element C0772-3
    ''' with text 0, which a consumer cannot tell apart from a real zero answer.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07723Specified() As Boolean
        Get
            Return Me.q070722Nota22C07723FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07723FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0772-4")>
    Public Property Q070722Nota22C07724() As Decimal
        Get
            Return Me.q070722Nota22C07724Field
        End Get
        Set(ByVal value As Decimal)
            ' Assignment only. A caller who needs the element to appear must also set
            ' Q070722Nota22C07724Specified.
            Me.q070722Nota22C07724Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07724Specified() As Boolean
        Get
            Return Me.q070722Nota22C07724FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07724FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes group C0772. The next element name opens group C0773 with its integral column.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0772-5")>
    Public Property Q070722Nota22C07725() As Decimal
        Get
            Return Me.q070722Nota22C07725Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07725Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07725Specified() As Boolean
        Get
            Return Me.q070722Nota22C07725FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07725FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Integral column of C0773. Under Option Strict Off, a caller assigning 9.6 gets 10 stored,
    ''' rounded before it reaches the field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0773-1")>
    Public Property Q070722Nota22C07731() As Long
        Get
            Return Me.q070722Nota22C07731Field
        End Get
        Set(ByVal value As Long)
            Me.q070722Nota22C07731Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for C0773-1. It starts False, and a read sets it True only when element C0773-1 is
    ''' present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07731Specified() As Boolean
        Get
            Return Me.q070722Nota22C07731FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07731FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second column of C0773, parsed and written as xs:decimal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0773-2")>
    Public Property Q070722Nota22C07732() As Decimal
        Get
            Return Me.q070722Nota22C07732Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07732Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07732Specified() As Boolean
        Get
            Return Me.q070722Nota22C07732FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07732FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third column of C0773. The property name drops the hyphens of C0773-3, and this attribute
    ''' string is what ties the two together.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0773-3")>
    Public Property Q070722Nota22C07733() As Decimal
        Get
            Return Me.q070722Nota22C07733Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07733Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07733Specified() As Boolean
        Get
            Return Me.q070722Nota22C07733FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07733FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth column of C0773. Decimal here means 0.1 plus 0.2 summed elsewhere stays exactly 0.3
    ''' when it is written out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0773-4")>
    Public Property Q070722Nota22C07734() As Decimal
        Get
            Return Me.q070722Nota22C07734Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07734Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07734Specified() As Boolean
        Get
            Return Me.q070722Nota22C07734FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07734FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0773-5")>
    Public Property Q070722Nota22C07735() As Decimal
        Get
            Return Me.q070722Nota22C07735Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07735Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the last column of C0773. False keeps element C0773-5 out of the output even when
    ''' Q070722Nota22C07735 holds a nonzero amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07735Specified() As Boolean
        Get
            Return Me.q070722Nota22C07735FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07735FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Integral column of group C0774, element C0774-1. Long text outside about plus or minus 9.2 ×
    ''' 10^18 makes reading fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0774-1")>
    Public Property Q070722Nota22C07741() As Long
        Get
            Return Me.q070722Nota22C07741Field
        End Get
        Set(ByVal value As Long)
            Me.q070722Nota22C07741Field = value
        End Set
    End Property

    ''' <summary>
    ''' Paired with Q070722Nota22C07741 through the Specified suffix that XmlSerializer looks for.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07741Specified() As Boolean
        Get
            Return Me.q070722Nota22C07741FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07741FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0774-2")>
    Public Property Q070722Nota22C07742() As Decimal
        Get
            Return Me.q070722Nota22C07742Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the caller's Decimal as is. Trailing zeros in the input, such as 4.50, keep
            ' their scale in the Decimal value.
            Me.q070722Nota22C07742Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07742Specified() As Boolean
        Get
            Return Me.q070722Nota22C07742FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07742FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third column of C0774. As with all Decimal columns here, an empty element body cannot be
    ''' parsed and makes reading throw.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0774-3")>
    Public Property Q070722Nota22C07743() As Decimal
        Get
            Return Me.q070722Nota22C07743Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07743Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07743Specified() As Boolean
        Get
            Return Me.q070722Nota22C07743FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07743FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0774-4")>
    Public Property Q070722Nota22C07744() As Decimal
        Get
            Return Me.q070722Nota22C07744Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07744Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07744Specified() As Boolean
        Get
            Return Me.q070722Nota22C07744FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07744FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last column of C0774, a Decimal written only when Q070722Nota22C07745Specified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0774-5")>
    Public Property Q070722Nota22C07745() As Decimal
        Get
            Return Me.q070722Nota22C07745Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07745Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07745Specified() As Boolean
        Get
            Return Me.q070722Nota22C07745FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07745FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Integral column of group C0775. An integer answer belongs here, while fractional answers go
    ''' in columns -2 to -5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0775-1")>
    Public Property Q070722Nota22C07751() As Long
        Get
            Return Me.q070722Nota22C07751Field
        End Get
        Set(ByVal value As Long)
            Me.q070722Nota22C07751Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07751Specified() As Boolean
        Get
            ' Returns the flag field. The serializer calls this getter before deciding whether to
            ' emit element C0775-1.
            Return Me.q070722Nota22C07751FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07751FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second column of C0775, element suffix -2, stored as Decimal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0775-2")>
    Public Property Q070722Nota22C07752() As Decimal
        Get
            Return Me.q070722Nota22C07752Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07752Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07752Specified() As Boolean
        Get
            Return Me.q070722Nota22C07752FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07752FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0775-3")>
    Public Property Q070722Nota22C07753() As Decimal
        Get
            Return Me.q070722Nota22C07753Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07753Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07753Specified() As Boolean
        Get
            Return Me.q070722Nota22C07753FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07753FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth column of C0775. No setter side effects exist, so assigning the same value twice
    ''' changes nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0775-4")>
    Public Property Q070722Nota22C07754() As Decimal
        Get
            Return Me.q070722Nota22C07754Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07754Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07754Specified() As Boolean
        Get
            Return Me.q070722Nota22C07754FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07754FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0775-5")>
    Public Property Q070722Nota22C07755() As Decimal
        Get
            Return Me.q070722Nota22C07755Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07755Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for C0775-5. Clearing it is enough to drop the element, with no need to reset
    ''' Q070722Nota22C07755.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07755Specified() As Boolean
        Get
            Return Me.q070722Nota22C07755FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07755FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Integral column of group C0776. The Long type makes xs:long the serialized form, and the
    ''' text carries no decimal point.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0776-1")>
    Public Property Q070722Nota22C07761() As Long
        Get
            Return Me.q070722Nota22C07761Field
        End Get
        Set(ByVal value As Long)
            ' Stores the Long unchecked. Zero is a legal stored value, but it is written only when
            ' its flag is True.
            Me.q070722Nota22C07761Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07761Specified() As Boolean
        Get
            Return Me.q070722Nota22C07761FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07761FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second column of C0776. Renaming this property is harmless for the XML, because the element
    ''' name comes from this attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0776-2")>
    Public Property Q070722Nota22C07762() As Decimal
        Get
            Return Me.q070722Nota22C07762Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07762Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07762Specified() As Boolean
        Get
            Return Me.q070722Nota22C07762FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07762FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0776-3")>
    Public Property Q070722Nota22C07763() As Decimal
        Get
            Return Me.q070722Nota22C07763Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07763Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for C0776-3. After a read, False with a 0 value means the element was missing, not that
    ''' it held 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07763Specified() As Boolean
        Get
            Return Me.q070722Nota22C07763FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07763FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0776-4")>
    Public Property Q070722Nota22C07764() As Decimal
        Get
            Return Me.q070722Nota22C07764Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07764Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07764Specified() As Boolean
        Get
            Return Me.q070722Nota22C07764FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07764FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last column of C0776. The Decimal range reaches about plus or minus 7.9 × 10^28, far beyond
    ''' the Long columns.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0776-5")>
    Public Property Q070722Nota22C07765() As Decimal
        Get
            Return Me.q070722Nota22C07765Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07765Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07765Specified() As Boolean
        Get
            Return Me.q070722Nota22C07765FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07765FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Integral column of group C0777. Like each -1 column here, it is a Long rather than a
    ''' Decimal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0777-1")>
    Public Property Q070722Nota22C07771() As Long
        Get
            Return Me.q070722Nota22C07771Field
        End Get
        Set(ByVal value As Long)
            Me.q070722Nota22C07771Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for C0777-1, consulted on writing and set on reading as with every pair in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07771Specified() As Boolean
        Get
            Return Me.q070722Nota22C07771FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07771FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0777-2")>
    Public Property Q070722Nota22C07772() As Decimal
        Get
            Return Me.q070722Nota22C07772Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07772Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07772Specified() As Boolean
        Get
            Return Me.q070722Nota22C07772FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07772FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third column of C0777, a Decimal mapped to element suffix -3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0777-3")>
    Public Property Q070722Nota22C07773() As Decimal
        Get
            Return Me.q070722Nota22C07773Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07773Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07773Specified() As Boolean
        Get
            Return Me.q070722Nota22C07773FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07773FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0777-4")>
    Public Property Q070722Nota22C07774() As Decimal
        Get
            Return Me.q070722Nota22C07774Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07774Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07774Specified() As Boolean
        Get
            Return Me.q070722Nota22C07774FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07774FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes group C0777. Its element C0777-5 appears only when Q070722Nota22C07775Specified is
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0777-5")>
    Public Property Q070722Nota22C07775() As Decimal
        Get
            Return Me.q070722Nota22C07775Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07775Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07775Specified() As Boolean
        Get
            Return Me.q070722Nota22C07775FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07775FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Integral column of group C0778. Decimal input assigned by a caller under Option Strict Off
    ''' is rounded to the nearest even integer on ties, so 0.5 becomes 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0778-1")>
    Public Property Q070722Nota22C07781() As Long
        Get
            Return Me.q070722Nota22C07781Field
        End Get
        Set(ByVal value As Long)
            Me.q070722Nota22C07781Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07781Specified() As Boolean
        Get
            Return Me.q070722Nota22C07781FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Storing True here is what makes element C0778-1 appear in the next serialization.
            Me.q070722Nota22C07781FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0778-2")>
    Public Property Q070722Nota22C07782() As Decimal
        Get
            Return Me.q070722Nota22C07782Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07782Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07782Specified() As Boolean
        Get
            Return Me.q070722Nota22C07782FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07782FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0778-3")>
    Public Property Q070722Nota22C07783() As Decimal
        Get
            Return Me.q070722Nota22C07783Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07783Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07783Specified() As Boolean
        Get
            Return Me.q070722Nota22C07783FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07783FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth column of C0778. It is independent of the other columns, so no total or cross-check
    ''' ties it to them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0778-4")>
    Public Property Q070722Nota22C07784() As Decimal
        Get
            Return Me.q070722Nota22C07784Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07784Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07784Specified() As Boolean
        Get
            Return Me.q070722Nota22C07784FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07784FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0778-5")>
    Public Property Q070722Nota22C07785() As Decimal
        Get
            Return Me.q070722Nota22C07785Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07785Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07785Specified() As Boolean
        Get
            Return Me.q070722Nota22C07785FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07785FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Integral column of group C0779. Text such as 1e3 is rejected for this Long element, because
    ''' only plain integer digits with an optional sign parse.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0779-1")>
    Public Property Q070722Nota22C07791() As Long
        Get
            ' Returns 0 until a value is assigned or read, the same default as every Long and
            ' Decimal field here.
            Return Me.q070722Nota22C07791Field
        End Get
        Set(ByVal value As Long)
            Me.q070722Nota22C07791Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07791Specified() As Boolean
        Get
            Return Me.q070722Nota22C07791FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07791FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second column of C0779, stored as Decimal and written under element suffix -2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0779-2")>
    Public Property Q070722Nota22C07792() As Decimal
        Get
            Return Me.q070722Nota22C07792Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07792Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07792Specified() As Boolean
        Get
            Return Me.q070722Nota22C07792FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07792FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0779-3")>
    Public Property Q070722Nota22C07793() As Decimal
        Get
            Return Me.q070722Nota22C07793Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07793Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07793Specified() As Boolean
        Get
            Return Me.q070722Nota22C07793FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07793FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0779-4")>
    Public Property Q070722Nota22C07794() As Decimal
        Get
            Return Me.q070722Nota22C07794Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07794Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the fourth column of C0779. Forgetting to copy it along with its value is the usual
    ''' way this element goes missing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07794Specified() As Boolean
        Get
            Return Me.q070722Nota22C07794FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07794FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0779-5")>
    Public Property Q070722Nota22C07795() As Decimal
        Get
            Return Me.q070722Nota22C07795Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07795Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07795Specified() As Boolean
        Get
            Return Me.q070722Nota22C07795FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07795FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Integral column of group C0780. The same pattern applies: a Long value plus a flag that
    ''' decides whether the element exists.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0780-1")>
    Public Property Q070722Nota22C07801() As Long
        Get
            Return Me.q070722Nota22C07801Field
        End Get
        Set(ByVal value As Long)
            Me.q070722Nota22C07801Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for C0780-1. It is XmlIgnore, so it never appears in the XML, yet it governs the
    ''' element that does.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07801Specified() As Boolean
        Get
            Return Me.q070722Nota22C07801FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07801FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0780-2")>
    Public Property Q070722Nota22C07802() As Decimal
        Get
            Return Me.q070722Nota22C07802Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07802Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07802Specified() As Boolean
        Get
            Return Me.q070722Nota22C07802FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07802FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third column of C0780. Decimal values keep their exact digits through a write and read round
    ''' trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0780-3")>
    Public Property Q070722Nota22C07803() As Decimal
        Get
            Return Me.q070722Nota22C07803Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07803Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07803Specified() As Boolean
        Get
            Return Me.q070722Nota22C07803FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07803FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0780-4")>
    Public Property Q070722Nota22C07804() As Decimal
        Get
            Return Me.q070722Nota22C07804Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07804Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07804Specified() As Boolean
        Get
            Return Me.q070722Nota22C07804FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07804FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last column of C0780. The next element starts group C0781, whose columns end at -3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0780-5")>
    Public Property Q070722Nota22C07805() As Decimal
        Get
            Return Me.q070722Nota22C07805Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07805Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07805Specified() As Boolean
        Get
            Return Me.q070722Nota22C07805FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07805FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Integral column of group C0781. Fractional element text cannot be read into this Long.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0781-1")>
    Public Property Q070722Nota22C07811() As Long
        Get
            Return Me.q070722Nota22C07811Field
        End Get
        Set(ByVal value As Long)
            ' Stores the caller's Long with no validation. The matching flag must be set
            ' separately.
            Me.q070722Nota22C07811Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for C0781-1. After reading, True means the element was present in the document.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07811Specified() As Boolean
        Get
            Return Me.q070722Nota22C07811FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07811FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second column of C0781, a Decimal mapped to element suffix -2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0781-2")>
    Public Property Q070722Nota22C07812() As Decimal
        Get
            Return Me.q070722Nota22C07812Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07812Field = value
        End Set
    End Property

    ''' <summary>
    ''' Presence switch for C0781-2. False omits the element whatever Q070722Nota22C07812 holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07812Specified() As Boolean
        Get
            Return Me.q070722Nota22C07812FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070722Nota22C07812FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third and last column of C0781 here, a Decimal under element name C0781-3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0781-3")>
    Public Property Q070722Nota22C07813() As Decimal
        Get
            ' Returns the stored Decimal, which is 0 until a value is assigned or read from
            ' element C0781-3.
            Return Me.q070722Nota22C07813Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070722Nota22C07813Field = value
        End Set
    End Property

    ''' <summary>
    ''' Last flag in this class. Like the others, XmlSerializer recognizes it only because its name
    ''' is the value property name plus Specified.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070722Nota22C07813Specified() As Boolean
        Get
            ' The serializer reads this getter when writing. False causes element C0781-3 to be
            ' skipped.
            Return Me.q070722Nota22C07813FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer sets this to True on reading element C0781-3, and callers set it when
            ' supplying Q070722Nota22C07813 themselves.
            Me.q070722Nota22C07813FieldSpecified = value
        End Set
    End Property
End Class
