' Maps one annex to XML through XmlSerializer. Each public property becomes a hyphenated element
' such as Q07-B1701, the id property becomes an attribute of the annex element, and three array
' properties become wrapper elements that hold repeated line elements. Most Boolean, Date, Decimal
' and SByte values come in pairs: the value property holds the data, and a Specified property
' hidden by XmlIgnore tells the serializer whether to write it and, after a read, whether the
' element was there. The String and array properties have no flag, so a Nothing reference is what
' leaves them out. Every accessor only reads or writes its backing field, with no validation,
' totals or cross-checks, so a caller must set each value and its flag, in either order, before
' writing. Elements are written in property order rather than in the order of their numbers.
Partial Public Class AnexoBType


    ''' <summary>
    ''' XmlSerializer pairs a flag with its value purely by name: the value property name plus
    ''' Specified. Renaming only one of the two breaks the pairing, and the element is then
    ''' always written.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0778Specified() As Boolean
        Get
            ' Returns the stored flag and has no side effects, so reading it from code or from the
            ' serializer changes nothing.
            Return Me.q0778FieldSpecified
        End Get
        Set
            ' The setter must stay public and writable, because XmlSerializer uses it during a
            ' read to record that the paired element was present. Without a setter the flag would
            ' stay False after reading, even when the element was in the document.
            Me.q0778FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The element name comes from this attribute, not from the property name. Boolean is
    ''' written as "true" or "false".
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q07-9")>
    Public Property Q079() As Boolean
        Get
            ' On reading, the text 1 and 0 are also accepted as true and false, so a document
            ' holding 1 comes back out as true after a round trip.
            Return Me.q079Field
        End Get
        Set
            ' Assigning True here leaves Q079Specified untouched. The stored value has no effect
            ' on the output until the flag is raised as well.
            Me.q079Field = Value
        End Set
    End Property

    ''' <summary>
    ''' After reading, False with this flag True means the element held an explicit false. False
    ''' with the flag False means the element was absent.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q079Specified() As Boolean
        Get
            Return Me.q079FieldSpecified
        End Get
        Set
            ' Clearing the flag after a read drops Q07-9 from the next write but keeps Q079 in
            ' memory, so the stored Boolean can outlive its element.
            Me.q079FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q07-10")>
    Public Property Q0710() As Boolean
        Get
            ' Returns the stored Boolean whatever the flag says. A caller that must tell an absent
            ' element from an explicit false has to check Q0710Specified too.
            Return Me.q0710Field
        End Get
        Set
            Me.q0710Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0710Specified() As Boolean
        Get
            ' The flag is stored apart from the value, so a True flag with an untouched Q0710
            ' writes whatever Boolean is currently stored, even one the caller never assigned.
            Return Me.q0710FieldSpecified
        End Get
        Set
            Me.q0710FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q07-11")>
    Public Property Q0711() As Boolean
        Get
            ' When flags are set for Q07-10, Q07-11 and Q07-12, they are written in that order,
            ' which follows the order of the properties here.
            Return Me.q0711Field
        End Get
        Set
            Me.q0711Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0711Specified() As Boolean
        Get
            Return Me.q0711FieldSpecified
        End Get
        Set
            ' Setting this before or after Q0711 gives the same output, since the serializer reads
            ' both only at the moment of writing.
            Me.q0711FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The property name and the element name differ in form here. The attribute alone decides
    ''' that Q07-12 is written, so renaming the property keeps the XML, provided Q07121Specified
    ''' is renamed with it.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q07-12")>
    Public Property Q07121() As Boolean
        Get
            ' During a read, the Q07-12 element fills this property through the attribute mapping.
            ' The property name is never looked up in the XML.
            Return Me.q07121Field
        End Get
        Set
            Me.q07121Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07121Specified() As Boolean
        Get
            Return Me.q07121FieldSpecified
        End Get
        Set
            Me.q07121FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q07-13")>
    Public Property Q0713() As Boolean
        Get
            Return Me.q0713Field
        End Get
        Set
            Me.q0713Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0713Specified() As Boolean
        Get
            ' The flag is read only at write time, so switching it between two writes of the same
            ' instance changes only whether Q07-13 appears.
            Return Me.q0713FieldSpecified
        End Get
        Set
            Me.q0713FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' DataType date writes only the calendar part, as yyyy-MM-dd. Any time of day on the value
    ''' is dropped when written and comes back as midnight when read.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q07-14", DataType:="date")>
    Public Property Q0714() As Date
        Get
            ' Returns the Date as held in memory, with the time of day included. A value compared
            ' before a write and after a read back can therefore differ even though the calendar
            ' day matches.
            Return Me.q0714Field
        End Get
        Set
            Me.q0714Field = Value
        End Set
    End Property

    ''' <summary>
    ''' While this flag is False, Q07-14 is left out even if a date has been assigned.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0714Specified() As Boolean
        Get
            Return Me.q0714FieldSpecified
        End Get
        Set
            Me.q0714FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Q07-14 and Q07-15 are independent elements, and nothing in this class checks how the two
    ''' dates relate.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q07-15", DataType:="date")>
    Public Property Q0715() As Date
        Get
            Return Me.q0715Field
        End Get
        Set
            Me.q0715Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0715Specified() As Boolean
        Get
            ' Q0715Specified and Q0714Specified are separate switches, so flagging one date does
            ' not write the other.
            Return Me.q0715FieldSpecified
        End Get
        Set
            Me.q0715FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Decimal is written in invariant form, with a dot as separator and no grouping. For
    ''' example, 1234,5 entered under a Portuguese culture is still written as 1234.5.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q07-B1701")>
    Public Property Q07B1701() As Decimal
        Get
            ' Decimal keeps its scale, so 1234.50 assigned here is written as 1234.50, not 1234.5,
            ' and reading 1234.50 back restores the two decimal places.
            Return Me.q07B1701Field
        End Get
        Set
            ' Negative values pass unchecked and are written with a leading minus sign, for
            ' example -12.30.
            Me.q07B1701Field = Value
        End Set
    End Property

    ''' <summary>
    ''' Assigning Q07B1701 does not raise this flag. A value set without the flag is kept in
    ''' memory but not written.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07B1701Specified() As Boolean
        Get
            Return Me.q07B1701FieldSpecified
        End Get
        Set
            ' A read sets this to True for any Q07-B1701 present in the document, including one
            ' whose text is 0, so a written 0 survives a round trip together with its flag.
            Me.q07B1701FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q07-B1702")>
    Public Property Q07B1702() As Decimal
        Get
            ' Reading text such as 1.5E2 or 1,5 into this Decimal fails, because XML decimal text
            ' allows neither an exponent nor a comma. The whole read then stops with an error
            ' instead of skipping the element.
            Return Me.q07B1702Field
        End Get
        Set
            Me.q07B1702Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07B1702Specified() As Boolean
        Get
            ' After a read, this flag is True only if Q07-B1702 was in the document. It does not
            ' depend on whether neighbouring decimals were present.
            Return Me.q07B1702FieldSpecified
        End Get
        Set
            Me.q07B1702FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' Element numbers are not in numeric order here, since B1723 follows B1702. No Order is
    ''' given, so the place of each element follows the order in which the serializer finds the
    ''' properties. Moving a property can put its element out of the sequence the schema
    ''' expects.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q07-B1723")>
    Public Property Q07B1723() As Decimal
        Get
            Return Me.q07B1723Field
        End Get
        Set
            Me.q07B1723Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07B1723Specified() As Boolean
        Get
            Return Me.q07B1723FieldSpecified
        End Get
        Set
            Me.q07B1723FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q07-B1703")>
    Public Property Q07B1703() As Decimal
        Get
            ' With flags set for B1702, B1723 and B1703, the output runs Q07-B1702, Q07-B1723,
            ' Q07-B1703, matching the declarations above rather than the numbers.
            Return Me.q07B1703Field
        End Get
        Set
            Me.q07B1703Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07B1703Specified() As Boolean
        Get
            Return Me.q07B1703FieldSpecified
        End Get
        Set
            Me.q07B1703FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q07-B1704")>
    Public Property Q07B1704() As Decimal
        Get
            Return Me.q07B1704Field
        End Get
        Set
            ' Decimal holds base-10 values exactly, so an amount such as 0.1 is stored and written
            ' without binary rounding error.
            Me.q07B1704Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07B1704Specified() As Boolean
        Get
            Return Me.q07B1704FieldSpecified
        End Get
        Set
            Me.q07B1704FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q07-B1724")>
    Public Property Q07B1724() As Decimal
        Get
            ' A flagged-off element is skipped without leaving a gap. With only B1704 and B1725
            ' flagged, those two are written next to each other.
            Return Me.q07B1724Field
        End Get
        Set
            Me.q07B1724Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07B1724Specified() As Boolean
        Get
            Return Me.q07B1724FieldSpecified
        End Get
        Set
            Me.q07B1724FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q07-B1725")>
    Public Property Q07B1725() As Decimal
        Get
            Return Me.q07B1725Field
        End Get
        Set
            Me.q07B1725Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07B1725Specified() As Boolean
        Get
            Return Me.q07B1725FieldSpecified
        End Get
        Set
            Me.q07B1725FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q07-B1726")>
    Public Property Q07B1726() As Decimal
        Get
            Return Me.q07B1726Field
        End Get
        Set
            Me.q07B1726Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07B1726Specified() As Boolean
        Get
            Return Me.q07B1726FieldSpecified
        End Get
        Set
            Me.q07B1726FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q07-B1727")>
    Public Property Q07B1727() As Decimal
        Get
            ' Decimal arithmetic beyond about 7.9E28 throws before a result can reach this setter,
            ' so the property never holds an overflowed amount.
            Return Me.q07B1727Field
        End Get
        Set
            Me.q07B1727Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07B1727Specified() As Boolean
        Get
            Return Me.q07B1727FieldSpecified
        End Get
        Set
            Me.q07B1727FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q07-B1705")>
    Public Property Q07B1705() As Decimal
        Get
            ' Q07-B1705 is written after Q07-B1727, so a consumer reading in numeric order finds
            ' it after the 1723 to 1727 group.
            Return Me.q07B1705Field
        End Get
        Set
            Me.q07B1705Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07B1705Specified() As Boolean
        Get
            Return Me.q07B1705FieldSpecified
        End Get
        Set
            Me.q07B1705FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q07-B1707")>
    Public Property Q07B1707() As Decimal
        Get
            Return Me.q07B1707Field
        End Get
        Set
            Me.q07B1707Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07B1707Specified() As Boolean
        Get
            Return Me.q07B1707FieldSpecified
        End Get
        Set
            Me.q07B1707FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q07-B1708")>
    Public Property Q07B1708() As Decimal
        Get
            Return Me.q07B1708Field
        End Get
        Set
            Me.q07B1708Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07B1708Specified() As Boolean
        Get
            Return Me.q07B1708FieldSpecified
        End Get
        Set
            Me.q07B1708FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q07-B1709")>
    Public Property Q07B1709() As Decimal
        Get
            ' Large amounts keep all their digits. For example, 123456789.01 is written exactly as
            ' 123456789.01, with no grouping or rounding.
            Return Me.q07B1709Field
        End Get
        Set
            Me.q07B1709Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07B1709Specified() As Boolean
        Get
            Return Me.q07B1709FieldSpecified
        End Get
        Set
            Me.q07B1709FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q07-B1710")>
    Public Property Q07B1710() As Decimal
        Get
            ' Each of these Q07 decimals stands alone: raising one flag writes only that element,
            ' and no total across them is kept in this class.
            Return Me.q07B1710Field
        End Get
        Set
            Me.q07B1710Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07B1710Specified() As Boolean
        Get
            Return Me.q07B1710FieldSpecified
        End Get
        Set
            Me.q07B1710FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q07-B1711")>
    Public Property Q07B1711() As Decimal
        Get
            Return Me.q07B1711Field
        End Get
        Set
            Me.q07B1711Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07B1711Specified() As Boolean
        Get
            Return Me.q07B1711FieldSpecified
        End Get
        Set
            Me.q07B1711FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q07-B1712")>
    Public Property Q07B1712() As Decimal
        Get
            ' Q07-B1712 is written just before the Q07-B1717-lista wrapper, because the list
            ' property is declared next.
            Return Me.q07B1712Field
        End Get
        Set
            Me.q07B1712Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07B1712Specified() As Boolean
        Get
            Return Me.q07B1712FieldSpecified
        End Get
        Set
            Me.q07B1712FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' If the array is Nothing, the whole Q07-B1717-lista element is omitted. An empty array
    ''' writes the wrapper with no lines. Because IsNullable is False, an item that is Nothing
    ''' is not written as an xsi:nil line.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlArray("Q07-B1717-lista"), Global.System.Xml.Serialization.XmlArrayItem("Q07-B1717-linha", IsNullable:=False)>
    Public Property Q07B1717lista() As AnexoBTypeQ07B1717linha()
        Get
            ' The stored array itself is returned, so items changed through this reference
            ' change what is written.
            Return Me.q07B1717listaField
        End Get
        Set
            ' The assigned array reference is kept, not copied. Later changes the caller makes to
            ' that array, including replacing its items, show up in the next write.
            Me.q07B1717listaField = Value
        End Set
    End Property

    ''' <summary>
    ''' Each Q08 Boolean uses the same pair rule: it is written only while its flag is True. A
    ''' document read back sets the flag only for the elements it contains.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q08-1-2")>
    Public Property Q0812() As Boolean
        Get
            Return Me.q0812Field
        End Get
        Set
            ' Q08 flags are set one by one. Raising Q0812Specified does not write Q08-3-4 or any
            ' other Q08 element.
            Me.q0812Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0812Specified() As Boolean
        Get
            ' Returns only this element's flag. To drop several Q08 elements, code must clear each
            ' of their flags separately.
            Return Me.q0812FieldSpecified
        End Get
        Set
            Me.q0812FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q08-3-4")>
    Public Property Q0834() As Boolean
        Get
            Return Me.q0834Field
        End Get
        Set
            Me.q0834Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0834Specified() As Boolean
        Get
            Return Me.q0834FieldSpecified
        End Get
        Set
            Me.q0834FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q08-5-6")>
    Public Property Q0856() As Boolean
        Get
            Return Me.q0856Field
        End Get
        Set
            Me.q0856Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0856Specified() As Boolean
        Get
            Return Me.q0856FieldSpecified
        End Get
        Set
            Me.q0856FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q08-7-8")>
    Public Property Q0878() As Boolean
        Get
            Return Me.q0878Field
        End Get
        Set
            Me.q0878Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0878Specified() As Boolean
        Get
            Return Me.q0878FieldSpecified
        End Get
        Set
            Me.q0878FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q08-9-10")>
    Public Property Q08910() As Boolean
        Get
            ' The element is named Q08-9-10 while the property drops the hyphens, so searching the
            ' code by element name has to match the attribute text.
            Return Me.q08910Field
        End Get
        Set
            Me.q08910Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08910Specified() As Boolean
        Get
            Return Me.q08910FieldSpecified
        End Get
        Set
            Me.q08910FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q08-11")>
    Public Property Q0811() As Boolean
        Get
            Return Me.q0811Field
        End Get
        Set
            Me.q0811Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0811Specified() As Boolean
        Get
            Return Me.q0811FieldSpecified
        End Get
        Set
            Me.q0811FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q08-12")>
    Public Property Q08121() As Boolean
        Get
            Return Me.q08121Field
        End Get
        Set
            Me.q08121Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08121Specified() As Boolean
        Get
            Return Me.q08121FieldSpecified
        End Get
        Set
            Me.q08121FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q08-13-14")>
    Public Property Q081314() As Boolean
        Get
            ' A read of a document that holds Q08-13-14 sets both this value and Q081314Specified.
            ' If code later sets the value to False, false is still written unless the flag is
            ' also cleared.
            Return Me.q081314Field
        End Get
        Set
            Me.q081314Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q081314Specified() As Boolean
        Get
            Return Me.q081314FieldSpecified
        End Get
        Set
            Me.q081314FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q08-15-16")>
    Public Property Q081516() As Boolean
        Get
            Return Me.q081516Field
        End Get
        Set
            Me.q081516Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q081516Specified() As Boolean
        Get
            Return Me.q081516FieldSpecified
        End Get
        Set
            Me.q081516FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q08-17-18")>
    Public Property Q081718() As Boolean
        Get
            Return Me.q081718Field
        End Get
        Set
            Me.q081718Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q081718Specified() As Boolean
        Get
            Return Me.q081718FieldSpecified
        End Get
        Set
            Me.q081718FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' This is kept as a String and has no flag. Nothing omits Q08-19, and the text is written
    ''' as given rather than formatted from a number.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q08-19", DataType:="positiveInteger")>
    Public Property Q0819() As String
        Get
            ' Returns the text as stored, with no conversion to a number. Callers that need the
            ' number must parse it themselves and handle text that is not a whole number.
            Return Me.q0819Field
        End Get
        Set
            ' Assigning Nothing leaves Q08-19 out on write, which is how XmlSerializer handles a
            ' null string element. An empty or non-numeric string is stored as given.
            Me.q0819Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q08-20")>
    Public Property Q0820() As Boolean
        Get
            ' Q08-20 follows the Q08-19 string. Unlike that string, it is left out through its
            ' flag, not through Nothing.
            Return Me.q0820Field
        End Get
        Set
            Me.q0820Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0820Specified() As Boolean
        Get
            Return Me.q0820FieldSpecified
        End Get
        Set
            Me.q0820FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q08-21-22")>
    Public Property Q082122() As Boolean
        Get
            Return Me.q082122Field
        End Get
        Set
            Me.q082122Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q082122Specified() As Boolean
        Get
            Return Me.q082122FieldSpecified
        End Get
        Set
            Me.q082122FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q08-23")>
    Public Property Q0823() As Boolean
        Get
            Return Me.q0823Field
        End Get
        Set
            Me.q0823Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0823Specified() As Boolean
        Get
            Return Me.q0823FieldSpecified
        End Get
        Set
            Me.q0823FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q08-24")>
    Public Property Q0824() As Boolean
        Get
            ' Q08-24 to Q08-28 each carry one Boolean and one flag, and no accessor among them
            ' reads Q0820 or any earlier Q08 value.
            Return Me.q0824Field
        End Get
        Set
            Me.q0824Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0824Specified() As Boolean
        Get
            Return Me.q0824FieldSpecified
        End Get
        Set
            Me.q0824FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q08-25")>
    Public Property Q0825() As Boolean
        Get
            Return Me.q0825Field
        End Get
        Set
            Me.q0825Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0825Specified() As Boolean
        Get
            Return Me.q0825FieldSpecified
        End Get
        Set
            Me.q0825FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q08-26")>
    Public Property Q0826() As Boolean
        Get
            Return Me.q0826Field
        End Get
        Set
            Me.q0826Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0826Specified() As Boolean
        Get
            Return Me.q0826FieldSpecified
        End Get
        Set
            Me.q0826FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q08-27")>
    Public Property Q0827() As Boolean
        Get
            Return Me.q0827Field
        End Get
        Set
            Me.q0827Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0827Specified() As Boolean
        Get
            Return Me.q0827FieldSpecified
        End Get
        Set
            Me.q0827FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q08-28")>
    Public Property Q0828() As Boolean
        Get
            Return Me.q0828Field
        End Get
        Set
            Me.q0828Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q0828Specified() As Boolean
        Get
            Return Me.q0828FieldSpecified
        End Get
        Set
            Me.q0828FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' This is a plain String with no DataType and no flag. Nothing omits Q08-B1750, but an
    ''' empty string writes an empty element.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q08-B1750")>
    Public Property Q08B1750() As String
        Get
            Return Me.q08B1750Field
        End Get
        Set
            ' The text is stored without trimming or a length check. Characters such as ampersand
            ' and less-than are escaped by the writer, so they come back unchanged on reading.
            Me.q08B1750Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q08-29-30")>
    Public Property Q082930() As Boolean
        Get
            ' Q08-29-30 is the last Q08 element and is written after Q08-B1750 when its flag is
            ' set.
            Return Me.q082930Field
        End Get
        Set
            Me.q082930Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q082930Specified() As Boolean
        Get
            Return Me.q082930FieldSpecified
        End Get
        Set
            Me.q082930FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The Q09 decimals follow the same pair rule, so a 0 that must appear in the XML needs its
    ''' flag set to True.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q09-B1801")>
    Public Property Q09B1801() As Decimal
        Get
            Return Me.q09B1801Field
        End Get
        Set
            ' Scale is kept, so assigning 0.00 with the flag True writes 0.00 rather than 0.
            Me.q09B1801Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09B1801Specified() As Boolean
        Get
            Return Me.q09B1801FieldSpecified
        End Get
        Set
            Me.q09B1801FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' B1821 sits between B1801 and B1809, and this declared position, not the number, decides
    ''' where it is written.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q09-B1821")>
    Public Property Q09B1821() As Decimal
        Get
            Return Me.q09B1821Field
        End Get
        Set
            Me.q09B1821Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09B1821Specified() As Boolean
        Get
            Return Me.q09B1821FieldSpecified
        End Get
        Set
            Me.q09B1821FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q09-B1809")>
    Public Property Q09B1809() As Decimal
        Get
            ' Q09-B1809 is written after Q09-B1821. When B1801, B1821 and this element are all
            ' flagged, it comes third among them.
            Return Me.q09B1809Field
        End Get
        Set
            Me.q09B1809Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09B1809Specified() As Boolean
        Get
            Return Me.q09B1809FieldSpecified
        End Get
        Set
            Me.q09B1809FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q09-B1810")>
    Public Property Q09B1810() As Decimal
        Get
            Return Me.q09B1810Field
        End Get
        Set
            Me.q09B1810Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09B1810Specified() As Boolean
        Get
            Return Me.q09B1810FieldSpecified
        End Get
        Set
            Me.q09B1810FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q09-B1802")>
    Public Property Q09B1802() As Decimal
        Get
            Return Me.q09B1802Field
        End Get
        Set
            ' Q09-B1802 follows Q09-B1810, another place where declaration order, not the element
            ' number, sets the position in the output.
            Me.q09B1802Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09B1802Specified() As Boolean
        Get
            Return Me.q09B1802FieldSpecified
        End Get
        Set
            Me.q09B1802FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The value is stored as assigned. Nothing in this class derives it from the other Q09
    ''' properties.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q09-B1811-soma")>
    Public Property Q09B1811soma() As Decimal
        Get
            Return Me.q09B1811somaField
        End Get
        Set
            ' The setter accepts any amount. For example, 10 stored here is written as 10 even if
            ' the other Q09 amounts add up to 7.
            Me.q09B1811somaField = Value
        End Set
    End Property

    ''' <summary>
    ''' If this flag is left False, Q09-B1811-soma is omitted even when the other Q09 values are
    ''' written.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09B1811somaSpecified() As Boolean
        Get
            Return Me.q09B1811somaFieldSpecified
        End Get
        Set
            Me.q09B1811somaFieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q09-B1812")>
    Public Property Q09B1812() As Decimal
        Get
            Return Me.q09B1812Field
        End Get
        Set
            Me.q09B1812Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09B1812Specified() As Boolean
        Get
            Return Me.q09B1812FieldSpecified
        End Get
        Set
            Me.q09B1812FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q09-B1822")>
    Public Property Q09B1822() As Decimal
        Get
            Return Me.q09B1822Field
        End Get
        Set
            Me.q09B1822Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09B1822Specified() As Boolean
        Get
            Return Me.q09B1822FieldSpecified
        End Get
        Set
            Me.q09B1822FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q09-B1813")>
    Public Property Q09B1813() As Decimal
        Get
            Return Me.q09B1813Field
        End Get
        Set
            Me.q09B1813Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09B1813Specified() As Boolean
        Get
            Return Me.q09B1813FieldSpecified
        End Get
        Set
            Me.q09B1813FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q09-B1814")>
    Public Property Q09B1814() As Decimal
        Get
            ' Each Q09 setter stores its own amount only. None of them updates Q09-B1811-soma or
            ' Q09-B1820-soma.
            Return Me.q09B1814Field
        End Get
        Set
            Me.q09B1814Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09B1814Specified() As Boolean
        Get
            Return Me.q09B1814FieldSpecified
        End Get
        Set
            Me.q09B1814FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q09-B1815")>
    Public Property Q09B1815() As Decimal
        Get
            Return Me.q09B1815Field
        End Get
        Set
            Me.q09B1815Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09B1815Specified() As Boolean
        Get
            Return Me.q09B1815FieldSpecified
        End Get
        Set
            Me.q09B1815FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q09-B1823")>
    Public Property Q09B1823() As Decimal
        Get
            ' Q09-B1823 comes between B1815 and B1816 in property order, so moving this pair of
            ' properties changes where the element is written.
            Return Me.q09B1823Field
        End Get
        Set
            Me.q09B1823Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09B1823Specified() As Boolean
        Get
            Return Me.q09B1823FieldSpecified
        End Get
        Set
            Me.q09B1823FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q09-B1816")>
    Public Property Q09B1816() As Decimal
        Get
            Return Me.q09B1816Field
        End Get
        Set
            Me.q09B1816Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09B1816Specified() As Boolean
        Get
            Return Me.q09B1816FieldSpecified
        End Get
        Set
            Me.q09B1816FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q09-B1817")>
    Public Property Q09B1817() As Decimal
        Get
            Return Me.q09B1817Field
        End Get
        Set
            Me.q09B1817Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09B1817Specified() As Boolean
        Get
            Return Me.q09B1817FieldSpecified
        End Get
        Set
            Me.q09B1817FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q09-B1807")>
    Public Property Q09B1807() As Decimal
        Get
            Return Me.q09B1807Field
        End Get
        Set
            Me.q09B1807Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09B1807Specified() As Boolean
        Get
            Return Me.q09B1807FieldSpecified
        End Get
        Set
            Me.q09B1807FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q09-B1824")>
    Public Property Q09B1824() As Decimal
        Get
            Return Me.q09B1824Field
        End Get
        Set
            Me.q09B1824Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09B1824Specified() As Boolean
        Get
            Return Me.q09B1824FieldSpecified
        End Get
        Set
            Me.q09B1824FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q09-B1818")>
    Public Property Q09B1818() As Decimal
        Get
            Return Me.q09B1818Field
        End Get
        Set
            Me.q09B1818Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09B1818Specified() As Boolean
        Get
            Return Me.q09B1818FieldSpecified
        End Get
        Set
            Me.q09B1818FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q09-B1819")>
    Public Property Q09B1819() As Decimal
        Get
            Return Me.q09B1819Field
        End Get
        Set
            Me.q09B1819Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09B1819Specified() As Boolean
        Get
            Return Me.q09B1819FieldSpecified
        End Get
        Set
            Me.q09B1819FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q09-B1808")>
    Public Property Q09B1808() As Decimal
        Get
            ' Q09-B1808 is the last amount before Q09-B1820-soma in property order.
            Return Me.q09B1808Field
        End Get
        Set
            Me.q09B1808Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09B1808Specified() As Boolean
        Get
            Return Me.q09B1808FieldSpecified
        End Get
        Set
            Me.q09B1808FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' As with Q09-B1811-soma, the value is stored as assigned and is not computed from other
    ''' properties here.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q09-B1820-soma")>
    Public Property Q09B1820soma() As Decimal
        Get
            Return Me.q09B1820somaField
        End Get
        Set
            Me.q09B1820somaField = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q09B1820somaSpecified() As Boolean
        Get
            ' This flag is independent of the others, so Q09-B1820-soma can be written while
            ' Q09-B1811-soma is left out, or the other way round.
            Return Me.q09B1820somaFieldSpecified
        End Get
        Set
            Me.q09B1820somaFieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' This follows the same array rules as Q07-B1717-lista. Nothing omits the wrapper, an
    ''' empty array writes it empty, and items that are Nothing are not written as nil lines.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlArray("Q10-B1901-2-lista"), Global.System.Xml.Serialization.XmlArrayItem("Q10-B1901-2-linha", IsNullable:=False)>
    Public Property Q10B19012lista() As AnexoBTypeQ10B19012linha()
        Get
            ' The Q10-B1901-2-lista wrapper is written after Q09-B1820-soma and before
            ' Q10-1-2-3-opcao, following property order.
            Return Me.q10B19012listaField
        End Get
        Set
            ' Assigning Nothing after a read removes the whole wrapper from the next write, even
            ' if the document that was read had lines.
            Me.q10B19012listaField = Value
        End Set
    End Property

    ''' <summary>
    ''' SByte holds -128 to 127. This setter does no other range check, so any value in that
    ''' range is written while the flag is True.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q10-1-2-3-opcao")>
    Public Property Q10123opcao() As SByte
        Get
            Return Me.q10123opcaoField
        End Get
        Set
            ' Text outside -128 to 127 in a document makes the read fail rather than clamp,
            ' because the value must convert to SByte.
            Me.q10123opcaoField = Value
        End Set
    End Property

    ''' <summary>
    ''' The default 0 with this flag False leaves Q10-1-2-3-opcao out. A 0 is written only when
    ''' the flag is True.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q10123opcaoSpecified() As Boolean
        Get
            Return Me.q10123opcaoFieldSpecified
        End Get
        Set
            Me.q10123opcaoFieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q11-1-2")>
    Public Property Q1112() As Boolean
        Get
            Return Me.q1112Field
        End Get
        Set
            Me.q1112Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q1112Specified() As Boolean
        Get
            Return Me.q1112FieldSpecified
        End Get
        Set
            Me.q1112FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' The Q11 decimals each need their own flag. Setting Q1112Specified does not cause them to
    ''' be written.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("Q11-B1950")>
    Public Property Q11B1950() As Decimal
        Get
            Return Me.q11B1950Field
        End Get
        Set
            Me.q11B1950Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q11B1950Specified() As Boolean
        Get
            Return Me.q11B1950FieldSpecified
        End Get
        Set
            Me.q11B1950FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q11-B1951")>
    Public Property Q11B1951() As Decimal
        Get
            Return Me.q11B1951Field
        End Get
        Set
            ' Q11-B1951 is written only under Q11B1951Specified; the flag of Q11B1950 has no
            ' effect on it.
            Me.q11B1951Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q11B1951Specified() As Boolean
        Get
            Return Me.q11B1951FieldSpecified
        End Get
        Set
            Me.q11B1951FieldSpecified = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlElementAttribute("Q12-1-2")>
    Public Property Q1212() As Boolean
        Get
            Return Me.q1212Field
        End Get
        Set
            Me.q1212Field = Value
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q1212Specified() As Boolean
        Get
            ' Clearing this flag leaves Q12-B1970-lista untouched. The list is still written as
            ' long as its array is not Nothing.
            Return Me.q1212FieldSpecified
        End Get
        Set
            Me.q1212FieldSpecified = Value
        End Set
    End Property

    ''' <summary>
    ''' If this is Nothing, Q12-B1970-lista is omitted. The returned array is the stored one, so
    ''' edits to its items reach the output.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlArray("Q12-B1970-lista"), Global.System.Xml.Serialization.XmlArrayItem("Q12-B1970-linha", IsNullable:=False)>
    Public Property Q12B1970lista() As AnexoBTypeQ12B1970linha()
        Get
            Return Me.q12B1970listaField
        End Get
        Set
            ' An array that holds only Nothing items writes the Q12-B1970-lista wrapper with no
            ' lines, since IsNullable False skips those items.
            Me.q12B1970listaField = Value
        End Set
    End Property

    ''' <summary>
    ''' This is written as an attribute of the annex element, not as a child. It has no
    ''' Specified flag, so Nothing leaves the attribute out, and an empty string writes id="".
    ''' </summary>
    <Global.System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property id() As String
        Get
            ' Returns the attribute text as read or assigned. No format or uniqueness check is
            ' made here.
            Return Me.idField
        End Get
        Set
            ' Setting id changes no element. It affects only the attribute on the annex element
            ' itself, which the writer emits before any child element.
            Me.idField = Value
        End Set
    End Property


End Class
