' Maps a large set of question fields onto XML elements for XmlSerializer, covering Q08 through
' Q11 of AnexoCPCES2008Type. Every getter returns its own backing field and every setter assigns
' it, so the class only holds state and does no computing or checking; a value named soma is
' stored exactly as assigned. Each value-type element has a companion Specified flag marked
' XmlIgnore. XmlSerializer reads that flag to decide whether to write the element, and sets it to
' True when it reads one. Repeating groups are arrays written as a lista wrapper holding linha
' items, and String and array members are left out when they are Nothing.
Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type

    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML. Because of its name, XmlSerializer pairs it with
    ''' the Q080871C6077soma member: that element is written only while the flag is True, and the
    ''' flag is set to True when the element is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q080871C6077somaSpecified() As Boolean
        Get
            Return Me.q080871C6077somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Changing the flag alone never changes the stored value, so switching it back to True
            ' later writes whatever value was last assigned.
            Me.q080871C6077somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element name has hyphens, which a VB identifier cannot contain, so the attribute gives
    ''' the exact XML name. Renaming the property leaves documents unaffected, but editing this
    ''' string stops existing documents from binding to it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0872-C6078-1-2")> _
    Public Property Q080872C607812() As Boolean
        Get
            ' A Boolean starts as False, which looks the same as an explicit False; only the
            ' Specified companion records whether a value was actually supplied.
            Return Me.q080872C607812Field
        End Get
        Set(ByVal value As Boolean)
            Me.q080872C607812Field = value
        End Set
    End Property

    ''' <summary>
    ''' Set this to True along with the value for the element to appear. For example, assigning
    ''' Q080872C607812 = True while this flag stays False produces a document with no
    ''' Q08-0872-C6078-1-2 element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q080872C607812Specified() As Boolean
        Get
            Return Me.q080872C607812FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q080872C607812FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Serialized as a Q08-0873-lista wrapper with one Q08-0873-linha child per array entry, in
    ''' array order. A Nothing array leaves out the wrapper, while an empty array writes the wrapper
    ''' with no linha children.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q08-0873-lista"), _
     System.Xml.Serialization.XmlArrayItemAttribute("Q08-0873-linha", IsNullable:=False)> _
    Public Property Q080873lista() As AnexoCPCES2008TypeQ080873linha()
        Get
            ' Returns the stored array reference itself, not a copy, so a caller that changes an
            ' entry changes this object's content too.
            Return Me.q080873listaField
        End Get
        Set(ByVal value As AnexoCPCES2008TypeQ080873linha())
            ' Keeps the caller's array reference without copying it. Later edits made through that
            ' reference show up the next time the object is serialized.
            Me.q080873listaField = value
        End Set
    End Property

    ''' <summary>
    ''' IsNullable:=False on the item attribute means linha entries are never written in the xsi:nil
    ''' form. The child elements of each Q08-0874-linha come from the AnexoCPCES2008TypeQ080874linha
    ''' class, not from this one.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q08-0874-lista"), _
     System.Xml.Serialization.XmlArrayItemAttribute("Q08-0874-linha", IsNullable:=False)> _
    Public Property Q080874lista() As AnexoCPCES2008TypeQ080874linha()
        Get
            Return Me.q080874listaField
        End Get
        Set(ByVal value As AnexoCPCES2008TypeQ080874linha())
            Me.q080874listaField = value
        End Set
    End Property

    ''' <summary>
    ''' This Boolean follows the same omitted, true or false pattern as the other flags: the
    ''' element's presence depends on Q080875C608312Specified, and its text on this value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0875-C6083-1-2")> _
    Public Property Q080875C608312() As Boolean
        Get
            Return Me.q080875C608312Field
        End Get
        Set(ByVal value As Boolean)
            Me.q080875C608312Field = value
        End Set
    End Property

    ''' <summary>
    ''' Deserialization sets this to True only when Q08-0875-C6085-1-2's sibling element
    ''' Q08-0875-C6083-1-2 is present. A document without that element leaves both the flag and the
    ''' value at False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q080875C608312Specified() As Boolean
        Get
            Return Me.q080875C608312FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q080875C608312FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' String members have no Specified flag. Nothing leaves the element out, while an empty string
    ''' still writes an empty Q08-0875-C6084-1 element, so assign Nothing when the element should
    ''' disappear.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0875-C6084-1")> _
    Public Property Q080875C60841() As String
        Get
            Return Me.q080875C60841Field
        End Get
        Set(ByVal value As String)
            Me.q080875C60841Field = value
        End Set
    End Property

    ''' <summary>
    ''' The text is written as stored, without trimming or length checks; any limits the receiving
    ''' schema places on it are not applied here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0875-C6084-2")> _
    Public Property Q080875C60842() As String
        Get
            Return Me.q080875C60842Field
        End Get
        Set(ByVal value As String)
            Me.q080875C60842Field = value
        End Set
    End Property

    ''' <summary>
    ''' Works like the neighbouring C6084 strings: a non-Nothing value is always emitted, whatever
    ''' its content.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0875-C6084-3")> _
    Public Property Q080875C60843() As String
        Get
            Return Me.q080875C60843Field
        End Get
        Set(ByVal value As String)
            Me.q080875C60843Field = value
        End Set
    End Property

    ''' <summary>
    ''' Reading a document that lacks this element leaves the property at Nothing rather than an
    ''' empty string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0875-C6084-4")> _
    Public Property Q080875C60844() As String
        Get
            Return Me.q080875C60844Field
        End Get
        Set(ByVal value As String)
            Me.q080875C60844Field = value
        End Set
    End Property

    ''' <summary>
    ''' DataType positiveInteger marks the schema type, but the value stays a String in memory, so
    ''' text such as "12" is stored as given. Nothing in this class checks that it is a whole number
    ''' above zero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0875-C6084-5", DataType:="positiveInteger")> _
    Public Property Q080875C60845() As String
        Get
            ' Returns the raw text, so code that needs the number must parse it, for example
            ' Integer.Parse("3") gives 3, and must handle Nothing when the element was absent.
            Return Me.q080875C60845Field
        End Get
        Set(ByVal value As String)
            Me.q080875C60845Field = value
        End Set
    End Property

    ''' <summary>
    ''' No DataType is given here, so this string carries plain xs:string content, unlike the
    ''' positiveInteger sibling above it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0875-C6084-6")> _
    Public Property Q080875C60846() As String
        Get
            Return Me.q080875C60846Field
        End Get
        Set(ByVal value As String)
            Me.q080875C60846Field = value
        End Set
    End Property

    ''' <summary>
    ''' The XML text is written as true or false in lower case via XmlConvert. On reading, 1 and 0
    ''' are accepted as well.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0875-C6085-1-2")> _
    Public Property Q080875C608512() As Boolean
        Get
            Return Me.q080875C608512Field
        End Get
        Set(ByVal value As Boolean)
            Me.q080875C608512Field = value
        End Set
    End Property

    ''' <summary>
    ''' Setting Q080875C608512 = False with this flag True writes the element containing false,
    ''' while leaving the flag False omits the element altogether. The two cases differ in the
    ''' output document.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q080875C608512Specified() As Boolean
        Get
            Return Me.q080875C608512FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q080875C608512FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Another optional Boolean; it shares nothing with C6085 apart from the same omit-or-write
    ''' rule.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0875-C6086-1-2")> _
    Public Property Q080875C608612() As Boolean
        Get
            Return Me.q080875C608612Field
        End Get
        Set(ByVal value As Boolean)
            Me.q080875C608612Field = value
        End Set
    End Property

    ''' <summary>
    ''' Clearing this flag is the only way to remove Q08-0875-C6086-1-2 from the output, since a
    ''' Boolean cannot be Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q080875C608612Specified() As Boolean
        Get
            Return Me.q080875C608612FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q080875C608612FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Items are AnexoCPCES2008TypeQ080876linha objects written inside a Q08-0876-lista wrapper.
    ''' Assign Nothing to omit the whole list rather than an array of zero length.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q08-0876-lista"), _
     System.Xml.Serialization.XmlArrayItemAttribute("Q08-0876-linha", IsNullable:=False)> _
    Public Property Q080876lista() As AnexoCPCES2008TypeQ080876linha()
        Get
            ' Can return Nothing when no list was assigned or read, so callers iterating it should
            ' test for Nothing first.
            Return Me.q080876listaField
        End Get
        Set(ByVal value As AnexoCPCES2008TypeQ080876linha())
            Me.q080876listaField = value
        End Set
    End Property

    ''' <summary>
    ''' Same wrapper-and-item layout as the other lista members, with its own linha type, so rows
    ''' from different lists cannot be placed in this array.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q08-0877-lista"), _
     System.Xml.Serialization.XmlArrayItemAttribute("Q08-0877-linha", IsNullable:=False)> _
    Public Property Q080877lista() As AnexoCPCES2008TypeQ080877linha()
        Get
            Return Me.q080877listaField
        End Get
        Set(ByVal value As AnexoCPCES2008TypeQ080877linha())
            Me.q080877listaField = value
        End Set
    End Property

    ''' <summary>
    ''' The array order is the document order of the Q08-0878-linha elements, both when writing and
    ''' when reading back.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q08-0878-lista"), _
     System.Xml.Serialization.XmlArrayItemAttribute("Q08-0878-linha", IsNullable:=False)> _
    Public Property Q080878lista() As AnexoCPCES2008TypeQ080878linha()
        Get
            Return Me.q080878listaField
        End Get
        Set(ByVal value As AnexoCPCES2008TypeQ080878linha())
            Me.q080878listaField = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike a String, an array here is never written as an empty element when Nothing; the
    ''' wrapper appears only for a non-Nothing array.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q08-0879-lista"), _
     System.Xml.Serialization.XmlArrayItemAttribute("Q08-0879-linha", IsNullable:=False)> _
    Public Property Q080879lista() As AnexoCPCES2008TypeQ080879linha()
        Get
            Return Me.q080879listaField
        End Get
        Set(ByVal value As AnexoCPCES2008TypeQ080879linha())
            Me.q080879listaField = value
        End Set
    End Property

    ''' <summary>
    ''' This member is an Integer, unlike its Decimal neighbours, so the element text must be a
    ''' whole number within Int32 range when read. Text such as 2.5 makes deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-08710-C6095")> _
    Public Property Q0808710C6095() As Integer
        Get
            ' Zero is both the default and a legitimate value; only Q0808710C6095Specified tells
            ' them apart.
            Return Me.q0808710C6095Field
        End Get
        Set(ByVal value As Integer)
            Me.q0808710C6095Field = value
        End Set
    End Property

    ''' <summary>
    ''' Deserialization turns this on when Q08-08710-C6095 is present, so code that reads files
    ''' should test it before trusting a 0 from the value property.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0808710C6095Specified() As Boolean
        Get
            Return Me.q0808710C6095FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0808710C6095FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal holds the value in base ten, so an amount such as 0.1 survives the XML round trip
    ''' exactly instead of as a binary approximation. Negative values are written with a leading
    ''' minus and are not rejected.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-08710-C6096")> _
    Public Property Q0808710C6096() As Decimal
        Get
            Return Me.q0808710C6096Field
        End Get
        Set(ByVal value As Decimal)
            Me.q0808710C6096Field = value
        End Set
    End Property

    ''' <summary>
    ''' Must be True for Q08-08710-C6096 to be written; assigning 150.25 alone leaves the element
    ''' out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0808710C6096Specified() As Boolean
        Get
            Return Me.q0808710C6096FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0808710C6096FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as assigned, with no rounding to a fixed number of decimal places before writing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-08710-C6097")> _
    Public Property Q0808710C6097() As Decimal
        Get
            Return Me.q0808710C6097Field
        End Get
        Set(ByVal value As Decimal)
            Me.q0808710C6097Field = value
        End Set
    End Property

    ''' <summary>
    ''' Together with the value this gives three states: omitted (flag False), zero (flag True,
    ''' value 0) or any other amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0808710C6097Specified() As Boolean
        Get
            Return Me.q0808710C6097FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0808710C6097FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The four C6098 to C6101 strings below have no Specified companions; each is written whenever
    ''' it is not Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-08710-C6098")> _
    Public Property Q0808710C6098() As String
        Get
            Return Me.q0808710C6098Field
        End Get
        Set(ByVal value As String)
            Me.q0808710C6098Field = value
        End Set
    End Property

    ''' <summary>
    ''' An empty string here produces an empty Q08-08710-C6099 element instead of no element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-08710-C6099")> _
    Public Property Q0808710C6099() As String
        Get
            Return Me.q0808710C6099Field
        End Get
        Set(ByVal value As String)
            Me.q0808710C6099Field = value
        End Set
    End Property

    ''' <summary>
    ''' Not linked to the Decimal or Integer members above in code; any consistency between them
    ''' must be kept by the caller.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-08710-C6100")> _
    Public Property Q0808710C6100() As String
        Get
            Return Me.q0808710C6100Field
        End Get
        Set(ByVal value As String)
            Me.q0808710C6100Field = value
        End Set
    End Property

    ''' <summary>
    ''' Last member of the Q08 group. The Q09 members that follow use the same attribute patterns.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-08710-C6101")> _
    Public Property Q0808710C6101() As String
        Get
            Return Me.q0808710C6101Field
        End Get
        Set(ByVal value As String)
            Me.q0808710C6101Field = value
        End Set
    End Property

    ''' <summary>
    ''' The element name Q09-1-2 is given explicitly, because the property name Q0912 cannot carry
    ''' the hyphens.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-1-2")> _
    Public Property Q0912() As Boolean
        Get
            Return Me.q0912Field
        End Get
        Set(ByVal value As Boolean)
            ' Assigning the value does not touch Q0912Specified; both must be set for the answer
            ' to reach the document.
            Me.q0912Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0912Specified() As Boolean
        Get
            Return Me.q0912FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0912FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' DataType date writes only the calendar day in yyyy-MM-dd form, so any time of day on the
    ''' value is dropped on write and reads back as midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-3", DataType:="date")> _
    Public Property Q093() As Date
        Get
            ' Until assigned, the field holds the default Date value, which would be written as a
            ' real date if Q093Specified were True.
            Return Me.q093Field
        End Get
        Set(ByVal value As Date)
            Me.q093Field = value
        End Set
    End Property

    ''' <summary>
    ''' Leave this False when no date applies; XmlSerializer then omits Q09-3 and the default Date
    ''' never appears in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q093Specified() As Boolean
        Get
            Return Me.q093FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q093FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Another optional Boolean, serialized only while Q0945Specified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-4-5")> _
    Public Property Q0945() As Boolean
        Get
            Return Me.q0945Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0945Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0945Specified() As Boolean
        Get
            Return Me.q0945FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0945FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A Decimal read from Q09-6 uses invariant XML number format, so a comma as decimal separator
    ''' in the document makes deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-6")> _
    Public Property Q096() As Decimal
        Get
            Return Me.q096Field
        End Get
        Set(ByVal value As Decimal)
            Me.q096Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore hides this flag from the document; its name alone links it to Q096.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q096Specified() As Boolean
        Get
            Return Me.q096FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q096FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The Boolean and its flag below are independent fields, so code that copies answers between
    ''' objects must copy both.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-7-8")> _
    Public Property Q0978() As Boolean
        Get
            Return Me.q0978Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0978Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0978Specified() As Boolean
        Get
            Return Me.q0978FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0978FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Single-number element name Q09-9, bound to this Boolean as the attribute states.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-9")> _
    Public Property Q099() As Boolean
        Get
            Return Me.q099Field
        End Get
        Set(ByVal value As Boolean)
            Me.q099Field = value
        End Set
    End Property

    ''' <summary>
    ''' Deserialization sets this flag only when Q09-9 is present, even if its text is false.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q099Specified() As Boolean
        Get
            Return Me.q099FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q099FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same optional Boolean pattern as Q099; the value is ignored on write while the flag is
    ''' False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-10")> _
    Public Property Q0910() As Boolean
        Get
            Return Me.q0910Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0910Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0910Specified() As Boolean
        Get
            Return Me.q0910FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0910FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A missing Q09-11 element on read leaves both this value and Q0911Specified at False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-11")> _
    Public Property Q0911() As Boolean
        Get
            Return Me.q0911Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0911Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0911Specified() As Boolean
        Get
            Return Me.q0911FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0911FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The XML element is Q09-12. The property's different spelling has no effect on the document;
    ''' only the attribute string does.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-12")> _
    Public Property Q09121() As Boolean
        Get
            Return Me.q09121Field
        End Get
        Set(ByVal value As Boolean)
            Me.q09121Field = value
        End Set
    End Property

    ''' <summary>
    ''' Must be kept in step with Q09121; an accidental True here with an unset value writes false
    ''' into Q09-12.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09121Specified() As Boolean
        Get
            Return Me.q09121FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09121FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-13")> _
    Public Property Q0913() As Boolean
        Get
            Return Me.q0913Field
        End Get
        Set(ByVal value As Boolean)
            Me.q0913Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0913Specified() As Boolean
        Get
            Return Me.q0913FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0913FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Another date-only element; time components are discarded when writing Q09-14.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-14", DataType:="date")> _
    Public Property Q0914() As Date
        Get
            Return Me.q0914Field
        End Get
        Set(ByVal value As Date)
            Me.q0914Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag, not a comparison with the default date, is what decides whether Q09-14 is emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0914Specified() As Boolean
        Get
            Return Me.q0914FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0914FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same DataType date rule as Q09-14. The two date members are not compared with each other
    ''' anywhere in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-15", DataType:="date")> _
    Public Property Q0915() As Date
        Get
            Return Me.q0915Field
        End Get
        Set(ByVal value As Date)
            Me.q0915Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q0915Specified() As Boolean
        Get
            Return Me.q0915FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q0915FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Decimal written as plain XML decimal text, for example 1250.5, when
    ''' Q09C0901Specified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0901")> _
    Public Property Q09C0901() As Decimal
        Get
            Return Me.q09C0901Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09C0901Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09C0901Specified() As Boolean
        Get
            Return Me.q09C0901FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09C0901FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A soma value is never computed here from other members or list rows; it is stored and
    ''' written exactly as set, so the caller keeps it consistent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0902-soma")> _
    Public Property Q09C0902soma() As Decimal
        Get
            Return Me.q09C0902somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q09C0902somaField = value
        End Set
    End Property

    ''' <summary>
    ''' With this flag False, Q09-C0902-soma is omitted even when Q09C0902soma holds a non-zero
    ''' total.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09C0902somaSpecified() As Boolean
        Get
            Return Me.q09C0902somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09C0902somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other soma member, it is plain storage with no summing logic.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0915-soma")> _
    Public Property Q09C0915soma() As Decimal
        Get
            Return Me.q09C0915somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q09C0915somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09C0915somaSpecified() As Boolean
        Get
            Return Me.q09C0915somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09C0915somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The C0916 to C0922 Decimals each follow the value-plus-Specified pattern, with no relation
    ''' between them enforced in code.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0916")> _
    Public Property Q09C0916() As Decimal
        Get
            Return Me.q09C0916Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09C0916Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09C0916Specified() As Boolean
        Get
            Return Me.q09C0916FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09C0916FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A negative amount is accepted and written with a minus sign; no range check exists.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0917")> _
    Public Property Q09C0917() As Decimal
        Get
            Return Me.q09C0917Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09C0917Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09C0917Specified() As Boolean
        Get
            Return Me.q09C0917FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09C0917FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading leaves this at 0 when Q09-C0918 is absent, so test Q09C0918Specified before using
    ''' it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0918")> _
    Public Property Q09C0918() As Decimal
        Get
            Return Me.q09C0918Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09C0918Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09C0918Specified() As Boolean
        Get
            Return Me.q09C0918FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09C0918FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-C0919")> _
    Public Property Q09C0919() As Decimal
        Get
            Return Me.q09C0919Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09C0919Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09C0919Specified() As Boolean
        Get
            Return Me.q09C0919FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09C0919FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning a value does not set Q09C0920Specified; forgetting that flag is the usual reason
    ''' an amount is missing from the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0920")> _
    Public Property Q09C0920() As Decimal
        Get
            Return Me.q09C0920Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09C0920Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09C0920Specified() As Boolean
        Get
            Return Me.q09C0920FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09C0920FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-C0921")> _
    Public Property Q09C0921() As Decimal
        Get
            Return Me.q09C0921Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09C0921Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09C0921Specified() As Boolean
        Get
            Return Me.q09C0921FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09C0921FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Precision is whatever Decimal holds; for example 10.125 is written as 10.125, not rounded to
    ''' cents.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0922")> _
    Public Property Q09C0922() As Decimal
        Get
            Return Me.q09C0922Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09C0922Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09C0922Specified() As Boolean
        Get
            Return Me.q09C0922FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09C0922FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C0903 follows C0922 in declaration order. Reordering properties can change the order in
    ''' which XmlSerializer writes these elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0903")> _
    Public Property Q09C0903() As Decimal
        Get
            Return Me.q09C0903Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09C0903Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09C0903Specified() As Boolean
        Get
            Return Me.q09C0903FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09C0903FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Plain Decimal storage; the element Q09-C0904 appears only with Q09C0904Specified set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0904")> _
    Public Property Q09C0904() As Decimal
        Get
            Return Me.q09C0904Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09C0904Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09C0904Specified() As Boolean
        Get
            Return Me.q09C0904FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09C0904FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-C0905")> _
    Public Property Q09C0905() As Decimal
        Get
            Return Me.q09C0905Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09C0905Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09C0905Specified() As Boolean
        Get
            Return Me.q09C0905FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09C0905FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q09-C0906 has the same three states as its neighbours: absent, zero, or another amount.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0906")> _
    Public Property Q09C0906() As Decimal
        Get
            Return Me.q09C0906Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09C0906Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09C0906Specified() As Boolean
        Get
            Return Me.q09C0906FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09C0906FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q09-C0907")> _
    Public Property Q09C0907() As Decimal
        Get
            Return Me.q09C0907Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09C0907Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09C0907Specified() As Boolean
        Get
            Return Me.q09C0907FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09C0907FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last scalar Decimal in Q09 before the Q09-C0909 rows.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0908")> _
    Public Property Q09C0908() As Decimal
        Get
            Return Me.q09C0908Field
        End Get
        Set(ByVal value As Decimal)
            Me.q09C0908Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q09C0908Specified() As Boolean
        Get
            Return Me.q09C0908FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q09C0908FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Rows go inside a Q09-C0909-lista wrapper as Q09-C0909-linha items. The soma members above
    ''' are not recomputed when this array changes.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q09-C0909-lista"), _
     System.Xml.Serialization.XmlArrayItemAttribute("Q09-C0909-linha", IsNullable:=False)> _
    Public Property Q09C0909lista() As AnexoCPCES2008TypeQ09C0909linha()
        Get
            Return Me.q09C0909listaField
        End Get
        Set(ByVal value As AnexoCPCES2008TypeQ09C0909linha())
            Me.q09C0909listaField = value
        End Set
    End Property

    ''' <summary>
    ''' Q10 opens a run of optional Booleans, each with a Specified flag that must be True for its
    ''' element to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-1-2")> _
    Public Property Q1012() As Boolean
        Get
            Return Me.q1012Field
        End Get
        Set(ByVal value As Boolean)
            Me.q1012Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag and Q1012 together express not answered, true or false.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q1012Specified() As Boolean
        Get
            Return Me.q1012FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q1012FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q10-3-4")> _
    Public Property Q1034() As Boolean
        Get
            Return Me.q1034Field
        End Get
        Set(ByVal value As Boolean)
            Me.q1034Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q1034Specified() As Boolean
        Get
            Return Me.q1034FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q1034FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Deserialization accepts true, false, 1 or 0 as the text of Q10-5-6; any other text makes the
    ''' read fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-6")> _
    Public Property Q1056() As Boolean
        Get
            Return Me.q1056Field
        End Get
        Set(ByVal value As Boolean)
            Me.q1056Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q1056Specified() As Boolean
        Get
            Return Me.q1056FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q1056FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q10-7-8")> _
    Public Property Q1078() As Boolean
        Get
            Return Me.q1078Field
        End Get
        Set(ByVal value As Boolean)
            Me.q1078Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q1078Specified() As Boolean
        Get
            Return Me.q1078FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q1078FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q10-9-10")> _
    Public Property Q10910() As Boolean
        Get
            Return Me.q10910Field
        End Get
        Set(ByVal value As Boolean)
            Me.q10910Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q10910Specified() As Boolean
        Get
            Return Me.q10910FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q10910FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element Q10-11 is bound by the attribute string, not derived from the property name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-11")> _
    Public Property Q1011() As Boolean
        Get
            Return Me.q1011Field
        End Get
        Set(ByVal value As Boolean)
            Me.q1011Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q1011Specified() As Boolean
        Get
            Return Me.q1011FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q1011FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The property name Q10121 differs from the element name Q10-12; only the attribute decides
    ''' what appears in XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-12")> _
    Public Property Q10121() As Boolean
        Get
            Return Me.q10121Field
        End Get
        Set(ByVal value As Boolean)
            Me.q10121Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q10121Specified() As Boolean
        Get
            Return Me.q10121FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q10121FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q10-13-14")> _
    Public Property Q101314() As Boolean
        Get
            Return Me.q101314Field
        End Get
        Set(ByVal value As Boolean)
            Me.q101314Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q101314Specified() As Boolean
        Get
            Return Me.q101314FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q101314FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q10-15-16")> _
    Public Property Q101516() As Boolean
        Get
            Return Me.q101516Field
        End Get
        Set(ByVal value As Boolean)
            Me.q101516Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q101516Specified() As Boolean
        Get
            Return Me.q101516FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q101516FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q10-17-18")> _
    Public Property Q101718() As Boolean
        Get
            Return Me.q101718Field
        End Get
        Set(ByVal value As Boolean)
            Me.q101718Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q101718Specified() As Boolean
        Get
            Return Me.q101718FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q101718FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q10-19 is a positiveInteger string with no Specified flag: Nothing omits it, and any
    ''' non-Nothing text is written as stored without a numeric check.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-19", DataType:="positiveInteger")> _
    Public Property Q1019() As String
        Get
            ' Callers must parse the returned text themselves and handle Nothing for an absent
            ' element.
            Return Me.q1019Field
        End Get
        Set(ByVal value As String)
            Me.q1019Field = value
        End Set
    End Property

    ''' <summary>
    ''' Q1020 resumes the optional Boolean pattern after the string member above.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-20")> _
    Public Property Q1020() As Boolean
        Get
            Return Me.q1020Field
        End Get
        Set(ByVal value As Boolean)
            Me.q1020Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q1020Specified() As Boolean
        Get
            Return Me.q1020FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q1020FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q10-21-22")> _
    Public Property Q102122() As Boolean
        Get
            Return Me.q102122Field
        End Get
        Set(ByVal value As Boolean)
            Me.q102122Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q102122Specified() As Boolean
        Get
            Return Me.q102122FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q102122FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The Q10-23 to Q10-28 Booleans are separate elements, each omitted unless its own Specified
    ''' flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-23")> _
    Public Property Q1023() As Boolean
        Get
            Return Me.q1023Field
        End Get
        Set(ByVal value As Boolean)
            Me.q1023Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q1023Specified() As Boolean
        Get
            Return Me.q1023FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q1023FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q10-24")> _
    Public Property Q1024() As Boolean
        Get
            Return Me.q1024Field
        End Get
        Set(ByVal value As Boolean)
            Me.q1024Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q1024Specified() As Boolean
        Get
            Return Me.q1024FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q1024FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q10-25")> _
    Public Property Q1025() As Boolean
        Get
            Return Me.q1025Field
        End Get
        Set(ByVal value As Boolean)
            Me.q1025Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q1025Specified() As Boolean
        Get
            Return Me.q1025FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q1025FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q10-26")> _
    Public Property Q1026() As Boolean
        Get
            Return Me.q1026Field
        End Get
        Set(ByVal value As Boolean)
            Me.q1026Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q1026Specified() As Boolean
        Get
            Return Me.q1026FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q1026FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q10-27")> _
    Public Property Q1027() As Boolean
        Get
            Return Me.q1027Field
        End Get
        Set(ByVal value As Boolean)
            Me.q1027Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q1027Specified() As Boolean
        Get
            Return Me.q1027FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q1027FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q10-28")> _
    Public Property Q1028() As Boolean
        Get
            Return Me.q1028Field
        End Get
        Set(ByVal value As Boolean)
            Me.q1028Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q1028Specified() As Boolean
        Get
            Return Me.q1028FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q1028FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A string between the Booleans: Nothing omits Q10-C0950, and an empty string writes it empty.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-C0950")> _
    Public Property Q10C0950() As String
        Get
            Return Me.q10C0950Field
        End Get
        Set(ByVal value As String)
            Me.q10C0950Field = value
        End Set
    End Property

    ''' <summary>
    ''' Last Q10 Boolean; Q102930Specified controls whether Q10-29-30 is emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-29-30")> _
    Public Property Q102930() As Boolean
        Get
            Return Me.q102930Field
        End Get
        Set(ByVal value As Boolean)
            Me.q102930Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q102930Specified() As Boolean
        Get
            Return Me.q102930FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q102930FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q11 switches back to optional Decimals; as elsewhere, setting the amount alone does not emit
    ''' the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2001")> _
    Public Property Q11C2001() As Decimal
        Get
            Return Me.q11C2001Field
        End Get
        Set(ByVal value As Decimal)
            Me.q11C2001Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q11C2001Specified() As Boolean
        Get
            Return Me.q11C2001FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q11C2001FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element C2021 sits between C2001 and C2009 in declaration order, which can be the order of
    ''' writing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2021")> _
    Public Property Q11C2021() As Decimal
        Get
            Return Me.q11C2021Field
        End Get
        Set(ByVal value As Decimal)
            Me.q11C2021Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q11C2021Specified() As Boolean
        Get
            Return Me.q11C2021FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q11C2021FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q11-C2009")> _
    Public Property Q11C2009() As Decimal
        Get
            Return Me.q11C2009Field
        End Get
        Set(ByVal value As Decimal)
            Me.q11C2009Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q11C2009Specified() As Boolean
        Get
            Return Me.q11C2009FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q11C2009FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q11-C2010")> _
    Public Property Q11C2010() As Decimal
        Get
            Return Me.q11C2010Field
        End Get
        Set(ByVal value As Decimal)
            Me.q11C2010Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q11C2010Specified() As Boolean
        Get
            Return Me.q11C2010FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q11C2010FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q11-C2002")> _
    Public Property Q11C2002() As Decimal
        Get
            Return Me.q11C2002Field
        End Get
        Set(ByVal value As Decimal)
            Me.q11C2002Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q11C2002Specified() As Boolean
        Get
            Return Me.q11C2002FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q11C2002FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The Q11 soma total is stored as assigned; nothing sums the other Q11 amounts into it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2011-soma")> _
    Public Property Q11C2011soma() As Decimal
        Get
            Return Me.q11C2011somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q11C2011somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Leave this False to omit Q11-C2011-soma, for example when no total applies.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q11C2011somaSpecified() As Boolean
        Get
            Return Me.q11C2011somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q11C2011somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q11-C2012")> _
    Public Property Q11C2012() As Decimal
        Get
            Return Me.q11C2012Field
        End Get
        Set(ByVal value As Decimal)
            Me.q11C2012Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q11C2012Specified() As Boolean
        Get
            Return Me.q11C2012FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q11C2012FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Another optional Decimal, C2022, declared among the C2012 to C2015 run.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2022")> _
    Public Property Q11C2022() As Decimal
        Get
            Return Me.q11C2022Field
        End Get
        Set(ByVal value As Decimal)
            Me.q11C2022Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q11C2022Specified() As Boolean
        Get
            Return Me.q11C2022FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q11C2022FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q11-C2013")> _
    Public Property Q11C2013() As Decimal
        Get
            Return Me.q11C2013Field
        End Get
        Set(ByVal value As Decimal)
            Me.q11C2013Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q11C2013Specified() As Boolean
        Get
            Return Me.q11C2013FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q11C2013FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q11-C2014")> _
    Public Property Q11C2014() As Decimal
        Get
            Return Me.q11C2014Field
        End Get
        Set(ByVal value As Decimal)
            Me.q11C2014Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q11C2014Specified() As Boolean
        Get
            Return Me.q11C2014FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q11C2014FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q11-C2015")> _
    Public Property Q11C2015() As Decimal
        Get
            Return Me.q11C2015Field
        End Get
        Set(ByVal value As Decimal)
            Me.q11C2015Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q11C2015Specified() As Boolean
        Get
            Return Me.q11C2015FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q11C2015FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last element of the Q11 group, written only when Q11C2023Specified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2023")> _
    Public Property Q11C2023() As Decimal
        Get
            Return Me.q11C2023Field
        End Get
        Set(ByVal value As Decimal)
            Me.q11C2023Field = value
        End Set
    End Property

    ''' <summary>
    ''' Deserialization turns this on when Q11-C2023 is read, which lets code tell a real 0 from an
    ''' absent amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q11C2023Specified() As Boolean
        Get
            Return Me.q11C2023FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q11C2023FieldSpecified = value
        End Set
    End Property


End Class
