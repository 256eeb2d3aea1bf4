' Maps part of the AnexoAType form to XML elements for XmlSerializer: each property names one
' element in its attribute and reads or writes one backing field, with no checks, conversions or
' side effects. Value-typed elements (Boolean, Date, Decimal, SByte) pair with an XmlIgnore
' Boolean whose name ends in Specified. XmlSerializer finds that partner by name, writes the
' element only when the partner is True, and sets it True when it reads the element. No setter
' touches its partner flag, so a caller must set value and flag together. Reference-typed members
' (the PDF bytes, two strings, two line arrays) are left out when Nothing.
Partial Public Class AnexoAType

    '''<comentário>
    '''Flag para saber se foi definido o quadro 7.11
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0711Specified() As Boolean
        Get
            ' XmlSerializer calls this getter while writing and emits the element of the property
            ' named Q0711 only when it returns True, so a value set without also setting this flag
            ' never reaches the XML.
            Return Me.q0711FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' When reading, XmlSerializer sets this to True only if the element is present. An
            ' absent element leaves the flag at its default of False, which is how a caller tells
            ' a blank answer from a filled-in one.
            Me.q0711FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The property is named Q07121 but the XML tag is Q07-12. Only the attribute string fixes the
    ''' tag, while the Specified partner is found by property name, so renaming Q07121 without
    ''' renaming Q07121Specified breaks the pairing and the element is then written every time.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q07-12")> _
    Public Property Q07121() As Boolean
        Get
            ' Returns the stored Boolean as is. Before any set, or after reading XML that lacks
            ' the element, this is the Boolean default False.
            Return Me.q07121Field
        End Get
        Set(ByVal value As Boolean)
            Me.q07121Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 7.12
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07121Specified() As Boolean
        Get
            ' Read by XmlSerializer during writing. With it False, the Q07-12 element is left out
            ' whatever Q07121 holds.
            Return Me.q07121FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07121FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A Boolean element is written as the text true or false, and on reading XmlSerializer also
    ''' accepts 1 and 0. Because False is both the default and a legal answer, Q0713Specified is the
    ''' only way to tell an explicit False from an element that was never there.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q07-13")> _
    Public Property Q0713() As Boolean
        Get
            Return Me.q0713Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0713Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 7.13
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0713Specified() As Boolean
        Get
            Return Me.q0713FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The flag is kept apart from the value. Setting it to False hides Q0713 on output but
            ' keeps the value in memory, so setting it back to True writes the earlier value
            ' again.
            Me.q0713FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' DataType date makes the serializer write only the calendar part, in year-month-day form. Any
    ''' time of day held in the Date is dropped on output and comes back as midnight after a round
    ''' trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q07-14", DataType:="date")> _
    Public Property Q0714() As Date
        Get
            ' Returns the stored Date unchanged, time of day included. Trimming to a day happens
            ' only when serializing.
            Return Me.q0714Field
        End Get
        Set(ByVal value As Date)
            Me.q0714Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 7.14
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0714Specified() As Boolean
        Get
            ' A default Date is still written if this flag is True, so a caller with no date to
            ' report must leave this False rather than rely on the value.
            Return Me.q0714FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0714FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each value property stands alone: no getter or setter in this class reads another member, so
    ''' the caller must keep related quadro answers consistent with one another.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q07-15")> _
    Public Property Q0715() As Boolean
        Get
            Return Me.q0715Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0715Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 7.15
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0715Specified() As Boolean
        Get
            ' As with every flag here, it is independent of Q0715's value. A True answer with this
            ' flag False produces no element at all.
            Return Me.q0715FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0715FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q0716 and Q0716pdf are set separately. Nothing here ties this Boolean to whether PDF bytes
    ''' are present, so the caller decides whether they must agree.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q07-16")> _
    Public Property Q0716() As Boolean
        Get
            Return Me.q0716Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0716Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 7.16
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0716Specified() As Boolean
        Get
            Return Me.q0716FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0716FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The bytes are written as base64 text, for example the three bytes 1, 2, 3 become AQID. With
    ''' no Specified partner, only Nothing omits the element; an empty array still writes an empty
    ''' Q07-16-pdf element.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q07-16-pdf", DataType:="base64Binary")> _
    Public Property Q0716pdf() As Byte()
        Get
            ' Returns the very array held in the field, not a copy, so a caller that changes its
            ' bytes changes what the next serialization writes.
            Return Me.q0716pdfField
        End Get
        Set(ByVal value As Byte())
            ' Keeps the caller's array reference, so later changes the caller makes to that array
            ' show up here as well. On reading, XmlSerializer passes in a new array decoded from
            ' the base64 text.
            Me.q0716pdfField = value
        End Set
    End Property

    ''' <summary>
    ''' Uses the same date-only format as Q07-14. The element text carries no time or offset, so two
    ''' Date values that differ only in time of day serialize identically.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q07-17", DataType:="date")> _
    Public Property Q0717() As Date
        Get
            Return Me.q0717Field
        End Get
        Set(ByVal value As Date)
            Me.q0717Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 7.17
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0717Specified() As Boolean
        Get
            Return Me.q0717FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Must be set to True alongside Q0717 for the date to be written. Deserialization sets
            ' it for the caller whenever the element was present.
            Me.q0717FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal values are written with the invariant culture, a dot as separator and no digit
    ''' grouping. They keep the scale they carry, so 1234.50 is written as 1234.50, not 1234.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q07-A0801")> _
    Public Property Q07A0801() As Decimal
        Get
            ' Returns the field unchanged. No rounding to currency precision happens here, so a
            ' value like 0.125 is written with all three decimals.
            Return Me.q07A0801Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0801Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 7.A0801
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0801Specified() As Boolean
        Get
            ' Zero is an ordinary value. With this flag True a Decimal of 0 is written as 0; with
            ' it False nothing is written, so the flag and not the number marks a blank field.
            Return Me.q07A0801FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0801FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Stored in its own field like Q07-A0801. Nothing in this class checks or derives one of these
    ''' amounts from another.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q07-A0802")> _
    Public Property Q07A0802() As Decimal
        Get
            Return Me.q07A0802Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0802Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 7.A0802
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0802Specified() As Boolean
        Get
            Return Me.q07A0802FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0802FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element codes jump here from A0802 to A0815 and return to A0803 further down. No member
    ''' refers to another, so the gap has no effect inside this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q07-A0815")> _
    Public Property Q07A0815() As Decimal
        Get
            Return Me.q07A0815Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0815Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 7.A0815
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0815Specified() As Boolean
        Get
            Return Me.q07A0815FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0815FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElement("Q07-A0816")> _
    Public Property Q07A0816() As Decimal
        Get
            Return Me.q07A0816Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0816Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 7.A0816
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0816Specified() As Boolean
        Get
            Return Me.q07A0816FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0816FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Follows the same value-plus-flag pattern. Forgetting Q07A0817Specified is the usual reason
    ''' an assigned amount is missing from the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q07-A0817")> _
    Public Property Q07A0817() As Decimal
        Get
            Return Me.q07A0817Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0817Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 7.A0817
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0817Specified() As Boolean
        Get
            Return Me.q07A0817FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0817FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElement("Q07-A0818")> _
    Public Property Q07A0818() As Decimal
        Get
            Return Me.q07A0818Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0818Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 7.A0818
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0818Specified() As Boolean
        Get
            Return Me.q07A0818FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0818FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A negative Decimal, say -250.00, is written with a leading minus and its scale intact.
    ''' Nothing here restricts the sign.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q07-A0819")> _
    Public Property Q07A0819() As Decimal
        Get
            Return Me.q07A0819Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0819Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 7.A0819
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0819Specified() As Boolean
        Get
            Return Me.q07A0819FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0819FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElement("Q07-A0820")> _
    Public Property Q07A0820() As Decimal
        Get
            Return Me.q07A0820Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0820Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 7.A0820
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0820Specified() As Boolean
        Get
            Return Me.q07A0820FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0820FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Stores and returns the value untouched. Reading XML that lacks Q07-A0821 leaves both this
    ''' value at 0 and its flag at False.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q07-A0821")> _
    Public Property Q07A0821() As Decimal
        Get
            Return Me.q07A0821Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0821Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 7.A0821
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0821Specified() As Boolean
        Get
            Return Me.q07A0821FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0821FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElement("Q07-A0822")> _
    Public Property Q07A0822() As Decimal
        Get
            Return Me.q07A0822Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0822Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 7.A0822
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0822Specified() As Boolean
        Get
            Return Me.q07A0822FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0822FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q07-A0803 resumes the lower codes after A0822. The declared sequence here is not numeric,
    ''' but each property is read and written on its own.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q07-A0803")> _
    Public Property Q07A0803() As Decimal
        Get
            Return Me.q07A0803Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0803Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 7.A0803
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0803Specified() As Boolean
        Get
            Return Me.q07A0803FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0803FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElement("Q07-A0804")> _
    Public Property Q07A0804() As Decimal
        Get
            Return Me.q07A0804Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0804Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 7.A0804
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0804Specified() As Boolean
        Get
            Return Me.q07A0804FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0804FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same pattern: the Decimal is kept exactly as assigned, and Q07A0805Specified alone decides
    ''' whether it appears in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q07-A0805")> _
    Public Property Q07A0805() As Decimal
        Get
            Return Me.q07A0805Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0805Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 7.A0805
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0805Specified() As Boolean
        Get
            Return Me.q07A0805FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0805FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElement("Q07-A0806")> _
    Public Property Q07A0806() As Decimal
        Get
            Return Me.q07A0806Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0806Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 7.A0806
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0806Specified() As Boolean
        Get
            Return Me.q07A0806FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0806FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An element text that is not a valid number, such as one with a comma separator, makes
    ''' XmlSerializer fail when reading. It does not yield 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q07-A0807")> _
    Public Property Q07A0807() As Decimal
        Get
            Return Me.q07A0807Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0807Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 7.A0807
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0807Specified() As Boolean
        Get
            Return Me.q07A0807FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0807FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last single amount before the A0809 list. Like the others it has no link to the rows of that
    ''' list.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q07-A0808")> _
    Public Property Q07A0808() As Decimal
        Get
            Return Me.q07A0808Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0808Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 7.A0808
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q07A0808Specified() As Boolean
        Get
            Return Me.q07A0808FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0808FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Serialized as a wrapper element Q07-A0809-lista holding one Q07-A0809-linha element per
    ''' array entry. Nothing omits the wrapper, while an empty array writes an empty wrapper.
    ''' IsNullable False means an entry that is Nothing is skipped rather than written as a nil
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q07-A0809-lista")> _
    <System.Xml.Serialization.XmlArrayItemAttribute("Q07-A0809-linha", IsNullable:=False)> _
    Public Property Q07A0809lista() As AnexoATypeQ07A0809linha()
        Get
            ' Returns the array itself. Nothing and an empty array both mean no rows to a caller,
            ' but they serialize differently: no wrapper versus an empty wrapper.
            Return Me.q07A0809listaField
        End Get
        Set(ByVal value As AnexoATypeQ07A0809linha())
            ' On reading, XmlSerializer builds the whole array and hands it to this setter,
            ' because an array cannot grow in place. Without a setter the list would stay unfilled
            ' after deserialization.
            Me.q07A0809listaField = value
        End Set
    End Property

    ''' <summary>
    ''' As with every Q08 element, the tag keeps hyphens that the property name drops: Q0812 is
    ''' written as Q08-1-2. Searching the XML for the property name will not find it.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q08-1-2")> _
    Public Property Q0812() As Boolean
        Get
            Return Me.q0812Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0812Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 8.1.2
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0812Specified() As Boolean
        Get
            Return Me.q0812FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set by XmlSerializer when Q08-1-2 is read. A caller building the form by hand must
            ' set it after assigning Q0812.
            Me.q0812FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElement("Q08-3-4")> _
    Public Property Q0834() As Boolean
        Get
            Return Me.q0834Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0834Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 8.3.4
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0834Specified() As Boolean
        Get
            Return Me.q0834FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0834FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same Boolean-plus-flag pattern as Q08-3-4. The two answers are stored separately and nothing
    ''' here enforces any rule between them.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q08-5-6")> _
    Public Property Q0856() As Boolean
        Get
            Return Me.q0856Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0856Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 8.5.6
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0856Specified() As Boolean
        Get
            Return Me.q0856FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0856FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElement("Q08-7-8")> _
    Public Property Q0878() As Boolean
        Get
            Return Me.q0878Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0878Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 8.7.8
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0878Specified() As Boolean
        Get
            Return Me.q0878FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0878FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The name Q08910 cannot be split back into its tag on its own; the attribute string Q08-9-10
    ''' is what fixes the element name.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q08-9-10")> _
    Public Property Q08910() As Boolean
        Get
            Return Me.q08910Field
        End Get
        Set(ByVal value As Boolean)
            Me.q08910Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 8.9.10
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08910Specified() As Boolean
        Get
            Return Me.q08910FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q08910FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElement("Q08-11")> _
    Public Property Q0811() As Boolean
        Get
            Return Me.q0811Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0811Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 8.11
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0811Specified() As Boolean
        Get
            Return Me.q0811FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0811FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The trailing 1 in Q08121 has no counterpart in the tag Q08-12. As with Q07121, the flag
    ''' pairing depends on Q08121Specified matching this name exactly.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q08-12")> _
    Public Property Q08121() As Boolean
        Get
            Return Me.q08121Field
        End Get
        Set(ByVal value As Boolean)
            Me.q08121Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 8.12
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q08121Specified() As Boolean
        Get
            Return Me.q08121FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q08121FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The tag Q08-13-14 covers two numbers in one Boolean element. The property holds a single
    ''' True or False for both.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q08-13-14")> _
    Public Property Q081314() As Boolean
        Get
            Return Me.q081314Field
        End Get
        Set(ByVal value As Boolean)
            Me.q081314Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 8.13.14
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q081314Specified() As Boolean
        Get
            Return Me.q081314FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q081314FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElement("Q08-15-16")> _
    Public Property Q081516() As Boolean
        Get
            Return Me.q081516Field
        End Get
        Set(ByVal value As Boolean)
            Me.q081516Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 8.15.16
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q081516Specified() As Boolean
        Get
            Return Me.q081516FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q081516FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Written only when Q081718Specified is True. Otherwise the element is absent even if the
    ''' value is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q08-17-18")> _
    Public Property Q081718() As Boolean
        Get
            Return Me.q081718Field
        End Get
        Set(ByVal value As Boolean)
            Me.q081718Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 8.17.18
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q081718Specified() As Boolean
        Get
            Return Me.q081718FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q081718FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Held as a String, so it has no Specified partner: Nothing omits the element. This property
    ''' does no numeric check of its own; whatever text is assigned, say 12, is kept and written as
    ''' that text.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q08-19", DataType:="positiveInteger")> _
    Public Property Q0819() As String
        Get
            Return Me.q0819Field
        End Get
        Set(ByVal value As String)
            Me.q0819Field = value
        End Set
    End Property

    ''' <summary>
    ''' A Boolean again after the String Q08-19. Unlike Q0819, it needs its flag to appear in the
    ''' XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q08-20")> _
    Public Property Q0820() As Boolean
        Get
            Return Me.q0820Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0820Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 8.20
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0820Specified() As Boolean
        Get
            Return Me.q0820FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0820FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The tag Q08-21-22 joins two numbers; a single True or False is stored for both.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q08-21-22")> _
    Public Property Q082122() As Boolean
        Get
            Return Me.q082122Field
        End Get
        Set(ByVal value As Boolean)
            Me.q082122Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 8.21.22
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q082122Specified() As Boolean
        Get
            Return Me.q082122FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q082122FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Follows the same pattern as the other Q08 Booleans. On reading, an element of 1 or true both
    ''' set this to True.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q08-23")> _
    Public Property Q0823() As Boolean
        Get
            Return Me.q0823Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0823Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 8.23
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0823Specified() As Boolean
        Get
            Return Me.q0823FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0823FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElement("Q08-24")> _
    Public Property Q0824() As Boolean
        Get
            Return Me.q0824Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0824Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 8.24
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0824Specified() As Boolean
        Get
            Return Me.q0824FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0824FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Independent of its neighbours Q08-24 and Q08-26. No member of this class reads another.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q08-25")> _
    Public Property Q0825() As Boolean
        Get
            Return Me.q0825Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0825Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 8.25
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0825Specified() As Boolean
        Get
            Return Me.q0825FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0825FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Written as true or false only when Q0826Specified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q08-26")> _
    Public Property Q0826() As Boolean
        Get
            Return Me.q0826Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0826Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 8.26
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0826Specified() As Boolean
        Get
            Return Me.q0826FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0826FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElement("Q08-27")> _
    Public Property Q0827() As Boolean
        Get
            Return Me.q0827Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0827Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 8.27
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0827Specified() As Boolean
        Get
            Return Me.q0827FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0827FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same flag pairing. Clearing Q0828Specified removes the element without changing the stored
    ''' answer.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q08-28")> _
    Public Property Q0828() As Boolean
        Get
            Return Me.q0828Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0828Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 8.28
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0828Specified() As Boolean
        Get
            Return Me.q0828FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0828FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A String with no Specified partner. Nothing omits the element, and the text is stored and
    ''' written without trimming or other change.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q08-A0850")> _
    Public Property Q08A0850() As String
        Get
            Return Me.q08A0850Field
        End Get
        Set(ByVal value As String)
            Me.q08A0850Field = value
        End Set
    End Property

    ''' <summary>
    ''' The last Q08 Boolean. Its flag alone decides whether Q08-29-30 appears.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q08-29-30")> _
    Public Property Q082930() As Boolean
        Get
            Return Me.q082930Field
        End Get
        Set(ByVal value As Boolean)
            Me.q082930Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 8.29.30
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q082930Specified() As Boolean
        Get
            Return Me.q082930FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q082930FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The Q09 amounts start here. Each is a Decimal with its own Specified flag and no link to the
    ''' other Q09 members.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q09-A0901")> _
    Public Property Q09A0901() As Decimal
        Get
            Return Me.q09A0901Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0901Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 9.A0901
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0901Specified() As Boolean
        Get
            Return Me.q09A0901FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0901FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A0925 sits between A0901 and A0909 in this class. Because no member reads another, that
    ''' placement changes nothing in how the value is stored.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q09-A0925")> _
    Public Property Q09A0925() As Decimal
        Get
            Return Me.q09A0925Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0925Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 9.A0925
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0925Specified() As Boolean
        Get
            Return Me.q09A0925FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0925FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Kept exactly as assigned, with its scale. 10.00 is written as 10.00.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q09-A0909")> _
    Public Property Q09A0909() As Decimal
        Get
            Return Me.q09A0909Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0909Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 9.A0909
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0909Specified() As Boolean
        Get
            Return Me.q09A0909FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0909FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElement("Q09-A0910")> _
    Public Property Q09A0910() As Decimal
        Get
            Return Me.q09A0910Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0910Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 9.A0910
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0910Specified() As Boolean
        Get
            Return Me.q09A0910FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0910FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElement("Q09-A0911")> _
    Public Property Q09A0911() As Decimal
        Get
            Return Me.q09A0911Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0911Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 9.A0911
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0911Specified() As Boolean
        Get
            Return Me.q09A0911FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0911FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same pattern. A value of 0 is written only if Q09A0902Specified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q09-A0902")> _
    Public Property Q09A0902() As Decimal
        Get
            Return Me.q09A0902Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0902Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 9.A0902
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0902Specified() As Boolean
        Get
            Return Me.q09A0902FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0902FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The tag ends in soma, yet nothing in this class adds up the other Q09 amounts. Whatever the
    ''' caller stores is written as is, so keeping it equal to any total is the caller's job.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q09-A0912-soma")> _
    Public Property Q09A0912soma() As Decimal
        Get
            Return Me.q09A0912somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0912somaField = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 9.A0912
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0912somaSpecified() As Boolean
        Get
            Return Me.q09A0912somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0912somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Set and read like the other Q09 amounts, independent of Q09-A0912-soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q09-A0913")> _
    Public Property Q09A0913() As Decimal
        Get
            Return Me.q09A0913Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0913Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 9.A0913
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0913Specified() As Boolean
        Get
            Return Me.q09A0913FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0913FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A0926 appears between A0913 and A0914; each property stays self-contained.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q09-A0926")> _
    Public Property Q09A0926() As Decimal
        Get
            Return Me.q09A0926Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0926Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 9.A0926
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0926Specified() As Boolean
        Get
            Return Me.q09A0926FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0926FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElement("Q09-A0914")> _
    Public Property Q09A0914() As Decimal
        Get
            Return Me.q09A0914Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0914Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 9.A0914
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0914Specified() As Boolean
        Get
            Return Me.q09A0914FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0914FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElement("Q09-A0915")> _
    Public Property Q09A0915() As Decimal
        Get
            Return Me.q09A0915Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0915Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 9.A0915
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0915Specified() As Boolean
        Get
            Return Me.q09A0915FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0915FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElement("Q09-A0916")> _
    Public Property Q09A0916() As Decimal
        Get
            Return Me.q09A0916Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0916Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 9.A0916
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0916Specified() As Boolean
        Get
            Return Me.q09A0916FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0916FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same value-plus-flag pattern. Reading XML without Q09-A0917 leaves this at 0 and its flag at
    ''' False.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q09-A0917")> _
    Public Property Q09A0917() As Decimal
        Get
            Return Me.q09A0917Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0917Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 9.A0917
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0917Specified() As Boolean
        Get
            Return Me.q09A0917FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0917FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElement("Q09-A0927")> _
    Public Property Q09A0927() As Decimal
        Get
            Return Me.q09A0927Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0927Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 9.A0927
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0927Specified() As Boolean
        Get
            Return Me.q09A0927FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0927FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElement("Q09-A0918")> _
    Public Property Q09A0918() As Decimal
        Get
            Return Me.q09A0918Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0918Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 9.A0918
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0918Specified() As Boolean
        Get
            Return Me.q09A0918FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0918FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElement("Q09-A0919")> _
    Public Property Q09A0919() As Decimal
        Get
            Return Me.q09A0919Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0919Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 9.A0919
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0919Specified() As Boolean
        Get
            Return Me.q09A0919FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0919FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElement("Q09-A0920")> _
    Public Property Q09A0920() As Decimal
        Get
            Return Me.q09A0920Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0920Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 9.A0920
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0920Specified() As Boolean
        Get
            Return Me.q09A0920FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0920FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A0907 follows A0920 in this class. Order of declaration does not change what each property
    ''' holds.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q09-A0907")> _
    Public Property Q09A0907() As Decimal
        Get
            Return Me.q09A0907Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0907Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 9.A0907
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0907Specified() As Boolean
        Get
            Return Me.q09A0907FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0907FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Stored without rounding. An amount such as 1.005 keeps all three decimals on output.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q09-A0928")> _
    Public Property Q09A0928() As Decimal
        Get
            Return Me.q09A0928Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0928Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 9.A0928
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0928Specified() As Boolean
        Get
            Return Me.q09A0928FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0928FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElement("Q09-A0921")> _
    Public Property Q09A0921() As Decimal
        Get
            Return Me.q09A0921Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0921Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 9.A0921
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0921Specified() As Boolean
        Get
            Return Me.q09A0921FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0921FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElement("Q09-A0922")> _
    Public Property Q09A0922() As Decimal
        Get
            Return Me.q09A0922Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0922Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 9.A0922
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0922Specified() As Boolean
        Get
            Return Me.q09A0922FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0922FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElement("Q09-A0923")> _
    Public Property Q09A0923() As Decimal
        Get
            Return Me.q09A0923Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0923Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 9.A0923
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0923Specified() As Boolean
        Get
            Return Me.q09A0923FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0923FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as the other Q09 amounts; only Q09A0908Specified decides whether it is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q09-A0908")> _
    Public Property Q09A0908() As Decimal
        Get
            Return Me.q09A0908Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0908Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 9.A0908
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0908Specified() As Boolean
        Get
            Return Me.q09A0908FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0908FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like Q09-A0912-soma, this is not computed here. The stored number is written unchanged, and
    ''' no member checks it against the amounts above.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q09-A0924-soma")> _
    Public Property Q09A0924soma() As Decimal
        Get
            Return Me.q09A0924somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q09A0924somaField = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 9.A0924
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09A0924somaSpecified() As Boolean
        Get
            Return Me.q09A0924somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09A0924somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Attribute order does not matter; the effect matches Q07A0809lista. A wrapper
    ''' Q10-A2001-2-lista holds one Q10-A2001-2-linha per entry, Nothing omits the wrapper, and
    ''' entries that are Nothing are skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Q10-A2001-2-linha", IsNullable:=False)> _
    <System.Xml.Serialization.XmlArrayAttribute("Q10-A2001-2-lista")> _
    Public Property Q10A20012lista() As AnexoATypeQ10A20012linha()
        Get
            ' Returns the array held in the field, so changing an entry through it changes what is
            ' serialized.
            Return Me.q10A20012listaField
        End Get
        Set(ByVal value As AnexoATypeQ10A20012linha())
            ' XmlSerializer assigns the whole array here when reading, which needs this setter to
            ' exist.
            Me.q10A20012listaField = value
        End Set
    End Property

    ''' <summary>
    ''' Written as a signed byte. SByte holds -128 to 127, so reading an element with a number
    ''' outside that range, say 200, makes deserialization fail rather than wrap.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q10-1-2-3-opcao")> _
    Public Property Q10123opcao() As SByte
        Get
            Return Me.q10123opcaoField
        End Get
        Set(ByVal value As SByte)
            Me.q10123opcaoField = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 10.1.2.3-opcao
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q10123opcaoSpecified() As Boolean
        Get
            Return Me.q10123opcaoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' With this flag False, the default 0 is not written. A 0 in the XML therefore means
            ' the flag was set and 0 was chosen.
            Me.q10123opcaoFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The only Boolean in the Q11 group. It pairs with Q1112Specified like the others.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q11-1-2")> _
    Public Property Q1112() As Boolean
        Get
            Return Me.q1112Field
        End Get
        Set(ByVal value As Boolean)
            Me.q1112Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 11.1.2
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q1112Specified() As Boolean
        Get
            Return Me.q1112FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q1112FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal with its own flag. Nothing ties it to Q11-1-2 or Q11-A2102.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q11-A2101")> _
    Public Property Q11A2101() As Decimal
        Get
            Return Me.q11A2101Field
        End Get
        Set(ByVal value As Decimal)
            Me.q11A2101Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 11.A2101
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q11A2101Specified() As Boolean
        Get
            Return Me.q11A2101FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q11A2101FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last element of the class. Same pattern: assign the value and set Q11A2102Specified for it
    ''' to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("Q11-A2102")> _
    Public Property Q11A2102() As Decimal
        Get
            Return Me.q11A2102Field
        End Get
        Set(ByVal value As Decimal)
            Me.q11A2102Field = value
        End Set
    End Property

    '''<comentário>
    '''Flag para saber se foi definido o quadro 11.A2102
    '''</comentário>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q11A2102Specified() As Boolean
        Get
            Return Me.q11A2102FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Affects output only. The stored Q11A2102 value is kept whatever this flag holds.
            Me.q11A2102FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' One row of currency data whose two members are both strings, so neither needs a Specified flag:
''' each element is written when non-Nothing. AnonymousType True puts no named schema type in the
''' XML, and the namespace comes from the XmlType attribute. DebuggerStepThrough makes the debugger
''' step over its members.
''' </summary>
<System.Serializable()> _
<System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1")> _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")> _
<System.ComponentModel.DesignerCategory("code")> _
<DebuggerStepThrough()> _
Public Class AnexoATypeQ050504Nota4linha

    ''' <summary>
    ''' XmlSerializer needs a public parameterless constructor like this one to create rows on read.
    ''' It calls only the base constructor, so both fields start as Nothing and both elements are
    ''' omitted until set.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    '''<comentário>
    '''Moeda 
    '''Pénznem
    '''</comentário>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0504-moeda")> _
    Public Property Q050504moeda() As String
        Get
            ' Returns the stored text unchanged; no currency code check is made here.
            Return Me.q050504moedaField
        End Get
        Set(ByVal value As String)
            ' Stores any text, Nothing included. Nothing makes the serializer leave Q05-0504-moeda
            ' out of the row.
            Me.q050504moedaField = value
        End Set
    End Property

    '''<comentário>
    '''Cotação da moeda
    '''Pénznem árfolyama
    '''</comentário>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0504-cotacao")> _
    Public Property Q050504cotacao() As String
        Get
            ' The quote is held as text, not a number. Whatever separator or digits the caller
            ' used are written back as given, with no parsing.
            Return Me.q050504cotacaoField
        End Get
        Set(ByVal value As String)
            ' Stores the text without conversion. Nothing omits Q05-0504-cotacao from the row.
            Me.q050504cotacaoField = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for Q050504moeda. It stays Nothing until assigned or read from XML.
    ''' </summary>
    Private q050504moedaField As String

    ''' <summary>
    ''' Backing field for Q050504cotacao, written and read only through its property.
    ''' </summary>
    Private q050504cotacaoField As String
End Class
