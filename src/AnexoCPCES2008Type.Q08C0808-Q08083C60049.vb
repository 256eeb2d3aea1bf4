' Maps one block of numeric cells and a nested row list to and from XML through
' System.Xml.Serialization, taking each element name from an XmlElement or XmlArray attribute.
' Most members come in pairs: a Decimal property that holds a cell's value, and a Boolean property
' with a Specified suffix, marked XmlIgnore, that the serializer reads to decide whether the
' element is written and sets when the element is read. Every accessor only passes a value to or
' from its own backing field. No member computes, checks or links values, so each rule rests on
' the serializer's naming convention and on whoever fills the object. The pairs fall into single
' Q08-C08xx cells, the Q08-082 row list, and four numbered runs, Q08-083-C6001 to C6004.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0808Specified() As Boolean
        Get
            ' The serializer pairs this flag with the member named Q08C0808 through the Specified
            ' suffix. While it returns False, the Q08-C0808 element is left out of the output,
            ' whatever value is stored.
            Return Me.q08C0808FieldSpecified
        End Get
        Set
            ' Assigning a value never sets this flag, because no setter in this class touches any
            ' field but its own. Callers must set it True themselves, or the value is dropped on
            ' write. On read, the serializer sets it True when the element appears.
            Me.q08C0808FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0809")>  _
    Public Property Q08C0809() As Decimal
        Get
            ' Returns the stored Decimal unchanged. An instance that was never given a value, or
            ' that was read from XML without Q08-C0809, reports 0 here, so the paired flag must be
            ' checked before a zero is taken as real.
            Return Me.q08C0809Field
        End Get
        Set
            ' Decimal keeps the scale it is given. Assigning 125.50D with Q08C0809Specified True
            ' serializes as 125.50 inside Q08-C0809, while 125.5D serializes as 125.5; both read
            ' back as equal values.
            Me.q08C0809Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0809Specified() As Boolean
        Get
            ' This flag is the only way to tell a missing element from an explicit zero. A
            ' document holding Q08-C0809 with text 0 gives value 0 and flag True. A document
            ' without that element gives value 0 and flag False.
            Return Me.q08C0809FieldSpecified
        End Get
        Set
            ' Clearing the flag after a value was set hides the value from the next serialization
            ' but leaves it in the field. Setting the flag True again later writes the old number
            ' once more.
            Me.q08C0809FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0810")>  _
    Public Property Q08C0810() As Decimal
        Get
            ' On read, the element text is parsed with XmlConvert under invariant formatting:
            ' 1234.5 is accepted and 1234,5 is not. A rejected value makes Deserialize fail for
            ' the whole document with an InvalidOperationException.
            Return Me.q08C0810Field
        End Get
        Set
            ' No range or sign check happens here, so any Decimal reaches the XML, including
            ' negatives such as -3.2. Limits imposed by the receiving format are not enforced by
            ' this class.
            Me.q08C0810Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0810Specified() As Boolean
        Get
            ' Each flag stands alone, so setting Q08C0810Specified has no effect on neighbouring
            ' cells. A partly filled block therefore produces output that holds only the flagged
            ' elements.
            Return Me.q08C0810FieldSpecified
        End Get
        Set
            ' Because the property carries XmlIgnore, the flag itself never appears as an element
            ' or attribute. Its only role is to steer whether Q08-C0810 is written.
            Me.q08C0810FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0811")>  _
    Public Property Q08C0811() As Decimal
        Get
            ' Decimal holds 28 to 29 significant digits and magnitudes up to about 7.9E28. Element
            ' text whose magnitude exceeds that range cannot be stored, and deserialization fails
            ' instead.
            Return Me.q08C0811Field
        End Get
        Set
            Me.q08C0811Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0811Specified() As Boolean
        Get
            ' The field behind this flag starts False, so a newly created instance writes none of
            ' these cells until each flag is set alongside its value.
            Return Me.q08C0811FieldSpecified
        End Get
        Set
            Me.q08C0811FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0812")>  _
    Public Property Q08C0812() As Decimal
        Get
            ' Decimal is a value type, so the getter returns a copy. Changing a number obtained
            ' here does not alter the object until it is assigned back through the setter.
            Return Me.q08C0812Field
        End Get
        Set
            Me.q08C0812Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0812Specified() As Boolean
        Get
            ' An instance reused for a second document keeps the values and flags left from the
            ' first. Nothing in this class clears them in bulk, so each flag must be reset one by
            ' one.
            Return Me.q08C0812FieldSpecified
        End Get
        Set
            Me.q08C0812FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0813")>  _
    Public Property Q08C0813() As Decimal
        Get
            ' XmlConvert accepts an optional sign, digits, a decimal point and surrounding white
            ' space, but not an exponent or group separators. Text such as 1E3 or 1,000 in
            ' Q08-C0813 is therefore rejected when read.
            Return Me.q08C0813Field
        End Get
        Set
            Me.q08C0813Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0813Specified() As Boolean
        Get
            ' An empty element for this cell still counts as present, but its empty text is not a
            ' valid Decimal. Reading it fails rather than giving 0 with the flag set.
            Return Me.q08C0813FieldSpecified
        End Get
        Set
            Me.q08C0813FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0814")>  _
    Public Property Q08C0814() As Decimal
        Get
            ' The cells from Q08-C0809 to Q08-C0826 share one shape and differ only in element
            ' name and backing fields. A change to one pair's mapping keeps output consistent only
            ' if its siblings change the same way.
            Return Me.q08C0814Field
        End Get
        Set
            Me.q08C0814Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0814Specified() As Boolean
        Get
            ' Setting this flag True while the value is still at its default writes Q08-C0814 with
            ' text 0. That is an explicit zero rather than an omitted cell.
            Return Me.q08C0814FieldSpecified
        End Get
        Set
            Me.q08C0814FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0815")>  _
    Public Property Q08C0815() As Decimal
        Get
            ' The XML shows the string in XmlElementAttribute, not the property name. Renaming
            ' this property leaves documents unchanged, but editing "Q08-C0815" would make
            ' existing documents' elements be skipped as unknown on read.
            Return Me.q08C0815Field
        End Get
        Set
            Me.q08C0815Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0815Specified() As Boolean
        Get
            ' The serializer ignores unknown elements by default, so a misspelt cell in incoming
            ' XML leaves this flag False instead of raising an error.
            Return Me.q08C0815FieldSpecified
        End Get
        Set
            Me.q08C0815FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0816")>  _
    Public Property Q08C0816() As Decimal
        Get
            ' XmlSerializer maps only public properties that can be both read and written. Both
            ' accessors must stay public for Q08-C0816 to take part in reading and writing.
            Return Me.q08C0816Field
        End Get
        Set
            Me.q08C0816Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0816Specified() As Boolean
        Get
            ' The flag is read once per serialization, at the moment this cell's turn comes in
            ' declaration order. Its value at that point alone decides whether the element is
            ' written.
            Return Me.q08C0816FieldSpecified
        End Get
        Set
            Me.q08C0816FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0817")>  _
    Public Property Q08C0817() As Decimal
        Get
            ' The attribute gives no Namespace, so Q08-C0817 takes the namespace in effect for the
            ' class, like every other element here.
            Return Me.q08C0817Field
        End Get
        Set
            Me.q08C0817Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0817Specified() As Boolean
        Get
            ' Leading and trailing white space around the number in Q08-C0817 is accepted on read,
            ' so a number with surrounding spaces still sets this flag True.
            Return Me.q08C0817FieldSpecified
        End Get
        Set
            Me.q08C0817FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0818")>  _
    Public Property Q08C0818() As Decimal
        Get
            ' Both 1.0D and 1.00D compare equal here, but they serialize with different text. Any
            ' comparison of produced XML against expected text depends on the scale assigned.
            Return Me.q08C0818Field
        End Get
        Set
            Me.q08C0818Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0818Specified() As Boolean
        Get
            Return Me.q08C0818FieldSpecified
        End Get
        Set
            Me.q08C0818FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0819")>  _
    Public Property Q08C0819() As Decimal
        Get
            ' A leading plus sign is allowed on read, so +7 in Q08-C0819 stores 7. On write, the
            ' number is produced without the plus sign.
            Return Me.q08C0819Field
        End Get
        Set
            Me.q08C0819Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0819Specified() As Boolean
        Get
            Return Me.q08C0819FieldSpecified
        End Get
        Set
            Me.q08C0819FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0820")>  _
    Public Property Q08C0820() As Decimal
        Get
            ' The accessors do no rounding. Whatever scale the caller assigns, for example
            ' 10.123456D, is written in full.
            Return Me.q08C0820Field
        End Get
        Set
            Me.q08C0820Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0820Specified() As Boolean
        Get
            Return Me.q08C0820FieldSpecified
        End Get
        Set
            Me.q08C0820FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0821")>  _
    Public Property Q08C0821() As Decimal
        Get
            ' Reading a document replaces only the cells it contains. The others keep the values
            ' the instance held before deserialization, which on a new instance means 0.
            Return Me.q08C0821Field
        End Get
        Set
            Me.q08C0821Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0821Specified() As Boolean
        Get
            Return Me.q08C0821FieldSpecified
        End Get
        Set
            Me.q08C0821FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0822")>  _
    Public Property Q08C0822() As Decimal
        Get
            ' Values assigned here are kept exactly, because Decimal is a base-ten type. For
            ' example, 0.1D plus 0.2D gives 0.3 in the output.
            Return Me.q08C0822Field
        End Get
        Set
            Me.q08C0822Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0822Specified() As Boolean
        Get
            Return Me.q08C0822FieldSpecified
        End Get
        Set
            Me.q08C0822FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0823")>  _
    Public Property Q08C0823() As Decimal
        Get
            ' No other member reads this field. Any total or cross-cell relation among the
            ' Q08-C08xx cells has to be produced by the caller.
            Return Me.q08C0823Field
        End Get
        Set
            Me.q08C0823Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0823Specified() As Boolean
        Get
            Return Me.q08C0823FieldSpecified
        End Get
        Set
            Me.q08C0823FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0824")>  _
    Public Property Q08C0824() As Decimal
        Get
            ' Parsing on read does not depend on the thread's current culture, so the same
            ' document gives the same value on machines with different regional settings.
            Return Me.q08C0824Field
        End Get
        Set
            Me.q08C0824Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0824Specified() As Boolean
        Get
            Return Me.q08C0824FieldSpecified
        End Get
        Set
            Me.q08C0824FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0825")>  _
    Public Property Q08C0825() As Decimal
        Get
            ' No event is raised and no other state changes when this value is set. The setter's
            ' single assignment is the whole effect.
            Return Me.q08C0825Field
        End Get
        Set
            Me.q08C0825Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0825Specified() As Boolean
        Get
            Return Me.q08C0825FieldSpecified
        End Get
        Set
            Me.q08C0825FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0826")>  _
    Public Property Q08C0826() As Decimal
        Get
            ' Q08-C0826 is the last cell in the contiguous numeric run from Q08-C0809. The pair
            ' declared next breaks that order.
            Return Me.q08C0826Field
        End Get
        Set
            Me.q08C0826Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0826Specified() As Boolean
        Get
            Return Me.q08C0826FieldSpecified
        End Get
        Set
            Me.q08C0826FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0833")>  _
    Public Property Q08C0833() As Decimal
        Get
            ' This pair is declared between Q08-C0826 and Q08-C0827, not in numeric order. The
            ' serializer writes elements in declaration order, so Q08-C0833 comes straight after
            ' Q08-C0826 in output, and moving this pair changes its position.
            Return Me.q08C0833Field
        End Get
        Set
            Me.q08C0833Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0833Specified() As Boolean
        Get
            Return Me.q08C0833FieldSpecified
        End Get
        Set
            Me.q08C0833FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0827")>  _
    Public Property Q08C0827() As Decimal
        Get
            ' Coming after Q08-C0833 in declaration order, Q08-C0827 and the Q08-C0828 to
            ' Q08-C0831 cells that follow are written after that cell.
            Return Me.q08C0827Field
        End Get
        Set
            Me.q08C0827Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0827Specified() As Boolean
        Get
            Return Me.q08C0827FieldSpecified
        End Get
        Set
            Me.q08C0827FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0828")>  _
    Public Property Q08C0828() As Decimal
        Get
            Return Me.q08C0828Field
        End Get
        Set
            Me.q08C0828Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0828Specified() As Boolean
        Get
            Return Me.q08C0828FieldSpecified
        End Get
        Set
            Me.q08C0828FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0829")>  _
    Public Property Q08C0829() As Decimal
        Get
            Return Me.q08C0829Field
        End Get
        Set
            Me.q08C0829Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0829Specified() As Boolean
        Get
            Return Me.q08C0829FieldSpecified
        End Get
        Set
            Me.q08C0829FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0830")>  _
    Public Property Q08C0830() As Decimal
        Get
            Return Me.q08C0830Field
        End Get
        Set
            Me.q08C0830Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0830Specified() As Boolean
        Get
            Return Me.q08C0830FieldSpecified
        End Get
        Set
            Me.q08C0830FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0831")>  _
    Public Property Q08C0831() As Decimal
        Get
            Return Me.q08C0831Field
        End Get
        Set
            Me.q08C0831Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0831Specified() As Boolean
        Get
            Return Me.q08C0831FieldSpecified
        End Get
        Set
            Me.q08C0831FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Q08-082-linha", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("Q08-082-lista")>  _
    Public Property Q08082lista() As AnexoCPCES2008TypeQ08082linha()
        Get
            ' The getter hands back the array held in the field itself. Changing an entry of the
            ' returned array changes this object's data without going through the setter.
            Return Me.q08082listaField
        End Get
        Set
            ' An array set to Nothing writes no Q08-082-lista wrapper, while an empty array writes
            ' an empty wrapper. Each entry becomes a Q08-082-linha child, and IsNullable False
            ' means items carry no xsi:nil marker. On read, a present wrapper makes the serializer
            ' build a new array from the rows it finds.
            Me.q08082listaField = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-C0834")>  _
    Public Property Q08C0834() As Decimal
        Get
            ' Declared after the list, Q08-C0834 follows the Q08-082-lista wrapper in output. It
            ' is the last single cell before the Q08-083 runs.
            Return Me.q08C0834Field
        End Get
        Set
            Me.q08C0834Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08C0834Specified() As Boolean
        Get
            ' The row list has no Specified flag, so whether it is written depends only on whether
            ' the array is Nothing. This flag, by contrast, governs Q08-C0834 alone.
            Return Me.q08C0834FieldSpecified
        End Get
        Set
            Me.q08C0834FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6001-1")>  _
    Public Property Q08083C60011() As Decimal
        Get
            ' Q08-083-C6001-1 opens the first of four runs. The first three runs hold thirteen
            ' cells each, numbered 1 to 13 in the element names, and the property names drop every
            ' hyphen, so C6001-1 becomes Q08083C60011.
            Return Me.q08083C60011Field
        End Get
        Set
            Me.q08083C60011Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60011Specified() As Boolean
        Get
            ' The flags in the runs work exactly like those of the single cells. Each one controls
            ' only the element named in its own paired attribute.
            Return Me.q08083C60011FieldSpecified
        End Get
        Set
            Me.q08083C60011FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6001-2")>  _
    Public Property Q08083C60012() As Decimal
        Get
            ' Within a run, the cells are declared in numeric order, so output lists C6001-1,
            ' C6001-2 and onward, with -9 before -10.
            Return Me.q08083C60012Field
        End Get
        Set
            Me.q08083C60012Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60012Specified() As Boolean
        Get
            Return Me.q08083C60012FieldSpecified
        End Get
        Set
            Me.q08083C60012FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6001-3")>  _
    Public Property Q08083C60013() As Decimal
        Get
            Return Me.q08083C60013Field
        End Get
        Set
            Me.q08083C60013Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60013Specified() As Boolean
        Get
            Return Me.q08083C60013FieldSpecified
        End Get
        Set
            Me.q08083C60013FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6001-4")>  _
    Public Property Q08083C60014() As Decimal
        Get
            ' The run position shows only in the attribute string and in the digits that end the
            ' property name. No index or array links the thirteen cells, so each must be read or
            ' set by name.
            Return Me.q08083C60014Field
        End Get
        Set
            Me.q08083C60014Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60014Specified() As Boolean
        Get
            Return Me.q08083C60014FieldSpecified
        End Get
        Set
            Me.q08083C60014FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6001-5")>  _
    Public Property Q08083C60015() As Decimal
        Get
            Return Me.q08083C60015Field
        End Get
        Set
            Me.q08083C60015Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60015Specified() As Boolean
        Get
            Return Me.q08083C60015FieldSpecified
        End Get
        Set
            Me.q08083C60015FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6001-6")>  _
    Public Property Q08083C60016() As Decimal
        Get
            ' With no shared storage, filling C6001-6 leaves every other cell in the run at its
            ' own value and flag.
            Return Me.q08083C60016Field
        End Get
        Set
            Me.q08083C60016Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60016Specified() As Boolean
        Get
            Return Me.q08083C60016FieldSpecified
        End Get
        Set
            Me.q08083C60016FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6001-7")>  _
    Public Property Q08083C60017() As Decimal
        Get
            Return Me.q08083C60017Field
        End Get
        Set
            Me.q08083C60017Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60017Specified() As Boolean
        Get
            Return Me.q08083C60017FieldSpecified
        End Get
        Set
            Me.q08083C60017FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6001-8")>  _
    Public Property Q08083C60018() As Decimal
        Get
            ' An instance that sets only some cells of a run writes a run with gaps. The
            ' serializer does not fill the skipped positions with zeros.
            Return Me.q08083C60018Field
        End Get
        Set
            Me.q08083C60018Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60018Specified() As Boolean
        Get
            Return Me.q08083C60018FieldSpecified
        End Get
        Set
            Me.q08083C60018FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6001-9")>  _
    Public Property Q08083C60019() As Decimal
        Get
            Return Me.q08083C60019Field
        End Get
        Set
            Me.q08083C60019Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60019Specified() As Boolean
        Get
            Return Me.q08083C60019FieldSpecified
        End Get
        Set
            Me.q08083C60019FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6001-10")>  _
    Public Property Q08083C600110() As Decimal
        Get
            ' Because the hyphens are removed, the tenth cell's property is Q08083C600110, whose
            ' digits could also read as C6001-1 followed by 0. The string "Q08-083-C6001-10" is
            ' what actually fixes the mapping.
            Return Me.q08083C600110Field
        End Get
        Set
            Me.q08083C600110Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C600110Specified() As Boolean
        Get
            Return Me.q08083C600110FieldSpecified
        End Get
        Set
            Me.q08083C600110FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6001-11")>  _
    Public Property Q08083C600111() As Decimal
        Get
            Return Me.q08083C600111Field
        End Get
        Set
            Me.q08083C600111Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C600111Specified() As Boolean
        Get
            Return Me.q08083C600111FieldSpecified
        End Get
        Set
            Me.q08083C600111FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6001-12")>  _
    Public Property Q08083C600112() As Decimal
        Get
            ' The two-digit positions 11 to 12 follow the same naming as position 10.
            ' Q08083C600112 maps to "Q08-083-C6001-12".
            Return Me.q08083C600112Field
        End Get
        Set
            Me.q08083C600112Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C600112Specified() As Boolean
        Get
            Return Me.q08083C600112FieldSpecified
        End Get
        Set
            Me.q08083C600112FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6001-13")>  _
    Public Property Q08083C600113() As Decimal
        Get
            ' Q08-083-C6001-13 closes the first run. The next declared cell starts the C6002 run,
            ' so output places all C6001 cells before any C6002 cell.
            Return Me.q08083C600113Field
        End Get
        Set
            Me.q08083C600113Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C600113Specified() As Boolean
        Get
            Return Me.q08083C600113FieldSpecified
        End Get
        Set
            Me.q08083C600113FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6002-1")>  _
    Public Property Q08083C60021() As Decimal
        Get
            ' The C6002 run mirrors C6001, with thirteen cells named Q08-083-C6002-1 to -13. It
            ' differs only in the run digit inside element and property names.
            Return Me.q08083C60021Field
        End Get
        Set
            Me.q08083C60021Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60021Specified() As Boolean
        Get
            Return Me.q08083C60021FieldSpecified
        End Get
        Set
            Me.q08083C60021FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6002-2")>  _
    Public Property Q08083C60022() As Decimal
        Get
            Return Me.q08083C60022Field
        End Get
        Set
            Me.q08083C60022Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60022Specified() As Boolean
        Get
            Return Me.q08083C60022FieldSpecified
        End Get
        Set
            Me.q08083C60022FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6002-3")>  _
    Public Property Q08083C60023() As Decimal
        Get
            Return Me.q08083C60023Field
        End Get
        Set
            Me.q08083C60023Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60023Specified() As Boolean
        Get
            Return Me.q08083C60023FieldSpecified
        End Get
        Set
            Me.q08083C60023FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6002-4")>  _
    Public Property Q08083C60024() As Decimal
        Get
            Return Me.q08083C60024Field
        End Get
        Set
            Me.q08083C60024Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60024Specified() As Boolean
        Get
            Return Me.q08083C60024FieldSpecified
        End Get
        Set
            Me.q08083C60024FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6002-5")>  _
    Public Property Q08083C60025() As Decimal
        Get
            ' A value in C6002-5 is independent of C6001-5. No member relates cells at the same
            ' position across runs.
            Return Me.q08083C60025Field
        End Get
        Set
            Me.q08083C60025Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60025Specified() As Boolean
        Get
            Return Me.q08083C60025FieldSpecified
        End Get
        Set
            Me.q08083C60025FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6002-6")>  _
    Public Property Q08083C60026() As Decimal
        Get
            Return Me.q08083C60026Field
        End Get
        Set
            Me.q08083C60026Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60026Specified() As Boolean
        Get
            Return Me.q08083C60026FieldSpecified
        End Get
        Set
            Me.q08083C60026FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6002-7")>  _
    Public Property Q08083C60027() As Decimal
        Get
            Return Me.q08083C60027Field
        End Get
        Set
            Me.q08083C60027Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60027Specified() As Boolean
        Get
            Return Me.q08083C60027FieldSpecified
        End Get
        Set
            Me.q08083C60027FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6002-8")>  _
    Public Property Q08083C60028() As Decimal
        Get
            Return Me.q08083C60028Field
        End Get
        Set
            Me.q08083C60028Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60028Specified() As Boolean
        Get
            Return Me.q08083C60028FieldSpecified
        End Get
        Set
            Me.q08083C60028FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6002-9")>  _
    Public Property Q08083C60029() As Decimal
        Get
            Return Me.q08083C60029Field
        End Get
        Set
            Me.q08083C60029Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60029Specified() As Boolean
        Get
            Return Me.q08083C60029FieldSpecified
        End Get
        Set
            Me.q08083C60029FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6002-10")>  _
    Public Property Q08083C600210() As Decimal
        Get
            ' Position 10 of this run maps through "Q08-083-C6002-10" to Q08083C600210. As in the
            ' first run, the attribute string decides the mapping.
            Return Me.q08083C600210Field
        End Get
        Set
            Me.q08083C600210Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C600210Specified() As Boolean
        Get
            Return Me.q08083C600210FieldSpecified
        End Get
        Set
            Me.q08083C600210FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6002-11")>  _
    Public Property Q08083C600211() As Decimal
        Get
            Return Me.q08083C600211Field
        End Get
        Set
            Me.q08083C600211Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C600211Specified() As Boolean
        Get
            Return Me.q08083C600211FieldSpecified
        End Get
        Set
            Me.q08083C600211FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6002-12")>  _
    Public Property Q08083C600212() As Decimal
        Get
            Return Me.q08083C600212Field
        End Get
        Set
            Me.q08083C600212Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C600212Specified() As Boolean
        Get
            Return Me.q08083C600212FieldSpecified
        End Get
        Set
            Me.q08083C600212FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6002-13")>  _
    Public Property Q08083C600213() As Decimal
        Get
            ' Q08-083-C6002-13 ends the second run. The C6003 run that follows is declared with
            ' the same thirteen positions.
            Return Me.q08083C600213Field
        End Get
        Set
            Me.q08083C600213Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C600213Specified() As Boolean
        Get
            Return Me.q08083C600213FieldSpecified
        End Get
        Set
            Me.q08083C600213FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6003-1")>  _
    Public Property Q08083C60031() As Decimal
        Get
            ' The C6003 run opens here and keeps the same layout and naming as the first two runs.
            Return Me.q08083C60031Field
        End Get
        Set
            Me.q08083C60031Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60031Specified() As Boolean
        Get
            Return Me.q08083C60031FieldSpecified
        End Get
        Set
            Me.q08083C60031FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6003-2")>  _
    Public Property Q08083C60032() As Decimal
        Get
            Return Me.q08083C60032Field
        End Get
        Set
            Me.q08083C60032Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60032Specified() As Boolean
        Get
            Return Me.q08083C60032FieldSpecified
        End Get
        Set
            Me.q08083C60032FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6003-3")>  _
    Public Property Q08083C60033() As Decimal
        Get
            Return Me.q08083C60033Field
        End Get
        Set
            Me.q08083C60033Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60033Specified() As Boolean
        Get
            Return Me.q08083C60033FieldSpecified
        End Get
        Set
            Me.q08083C60033FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6003-4")>  _
    Public Property Q08083C60034() As Decimal
        Get
            Return Me.q08083C60034Field
        End Get
        Set
            Me.q08083C60034Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60034Specified() As Boolean
        Get
            Return Me.q08083C60034FieldSpecified
        End Get
        Set
            Me.q08083C60034FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6003-5")>  _
    Public Property Q08083C60035() As Decimal
        Get
            Return Me.q08083C60035Field
        End Get
        Set
            Me.q08083C60035Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60035Specified() As Boolean
        Get
            Return Me.q08083C60035FieldSpecified
        End Get
        Set
            Me.q08083C60035FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6003-6")>  _
    Public Property Q08083C60036() As Decimal
        Get
            ' Parsing failures on read are reported for the document as a whole. A bad number in
            ' C6003-6 stops deserialization, so none of the later cells are filled.
            Return Me.q08083C60036Field
        End Get
        Set
            Me.q08083C60036Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60036Specified() As Boolean
        Get
            Return Me.q08083C60036FieldSpecified
        End Get
        Set
            Me.q08083C60036FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6003-7")>  _
    Public Property Q08083C60037() As Decimal
        Get
            Return Me.q08083C60037Field
        End Get
        Set
            Me.q08083C60037Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60037Specified() As Boolean
        Get
            Return Me.q08083C60037FieldSpecified
        End Get
        Set
            Me.q08083C60037FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6003-8")>  _
    Public Property Q08083C60038() As Decimal
        Get
            Return Me.q08083C60038Field
        End Get
        Set
            Me.q08083C60038Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60038Specified() As Boolean
        Get
            Return Me.q08083C60038FieldSpecified
        End Get
        Set
            Me.q08083C60038FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6003-9")>  _
    Public Property Q08083C60039() As Decimal
        Get
            Return Me.q08083C60039Field
        End Get
        Set
            Me.q08083C60039Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60039Specified() As Boolean
        Get
            Return Me.q08083C60039FieldSpecified
        End Get
        Set
            Me.q08083C60039FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6003-10")>  _
    Public Property Q08083C600310() As Decimal
        Get
            ' Q08083C600310 maps to "Q08-083-C6003-10"; as in the earlier runs, only the attribute
            ' string fixes which position the digits mean.
            Return Me.q08083C600310Field
        End Get
        Set
            Me.q08083C600310Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C600310Specified() As Boolean
        Get
            Return Me.q08083C600310FieldSpecified
        End Get
        Set
            Me.q08083C600310FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6003-11")>  _
    Public Property Q08083C600311() As Decimal
        Get
            Return Me.q08083C600311Field
        End Get
        Set
            Me.q08083C600311Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C600311Specified() As Boolean
        Get
            Return Me.q08083C600311FieldSpecified
        End Get
        Set
            Me.q08083C600311FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6003-12")>  _
    Public Property Q08083C600312() As Decimal
        Get
            Return Me.q08083C600312Field
        End Get
        Set
            Me.q08083C600312Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C600312Specified() As Boolean
        Get
            Return Me.q08083C600312FieldSpecified
        End Get
        Set
            Me.q08083C600312FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6003-13")>  _
    Public Property Q08083C600313() As Decimal
        Get
            ' Q08-083-C6003-13 is the last thirteenth position in the class. The next run is
            ' shorter.
            Return Me.q08083C600313Field
        End Get
        Set
            Me.q08083C600313Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C600313Specified() As Boolean
        Get
            Return Me.q08083C600313FieldSpecified
        End Get
        Set
            Me.q08083C600313FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6004-1")>  _
    Public Property Q08083C60041() As Decimal
        Get
            ' The C6004 run stops at nine cells, C6004-1 to C6004-9, instead of the thirteen in
            ' each earlier run. Any code that steps through run positions must stop at 9 here.
            Return Me.q08083C60041Field
        End Get
        Set
            Me.q08083C60041Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60041Specified() As Boolean
        Get
            Return Me.q08083C60041FieldSpecified
        End Get
        Set
            Me.q08083C60041FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6004-2")>  _
    Public Property Q08083C60042() As Decimal
        Get
            Return Me.q08083C60042Field
        End Get
        Set
            Me.q08083C60042Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60042Specified() As Boolean
        Get
            Return Me.q08083C60042FieldSpecified
        End Get
        Set
            Me.q08083C60042FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6004-3")>  _
    Public Property Q08083C60043() As Decimal
        Get
            Return Me.q08083C60043Field
        End Get
        Set
            Me.q08083C60043Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60043Specified() As Boolean
        Get
            Return Me.q08083C60043FieldSpecified
        End Get
        Set
            Me.q08083C60043FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6004-4")>  _
    Public Property Q08083C60044() As Decimal
        Get
            Return Me.q08083C60044Field
        End Get
        Set
            Me.q08083C60044Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60044Specified() As Boolean
        Get
            Return Me.q08083C60044FieldSpecified
        End Get
        Set
            Me.q08083C60044FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6004-5")>  _
    Public Property Q08083C60045() As Decimal
        Get
            ' Like every cell in the runs, C6004-5 has no default other than Decimal zero. The
            ' class supplies no initial values.
            Return Me.q08083C60045Field
        End Get
        Set
            Me.q08083C60045Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60045Specified() As Boolean
        Get
            Return Me.q08083C60045FieldSpecified
        End Get
        Set
            Me.q08083C60045FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6004-6")>  _
    Public Property Q08083C60046() As Decimal
        Get
            Return Me.q08083C60046Field
        End Get
        Set
            Me.q08083C60046Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60046Specified() As Boolean
        Get
            Return Me.q08083C60046FieldSpecified
        End Get
        Set
            Me.q08083C60046FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6004-7")>  _
    Public Property Q08083C60047() As Decimal
        Get
            Return Me.q08083C60047Field
        End Get
        Set
            Me.q08083C60047Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60047Specified() As Boolean
        Get
            Return Me.q08083C60047FieldSpecified
        End Get
        Set
            Me.q08083C60047FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6004-8")>  _
    Public Property Q08083C60048() As Decimal
        Get
            Return Me.q08083C60048Field
        End Get
        Set
            Me.q08083C60048Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60048Specified() As Boolean
        Get
            Return Me.q08083C60048FieldSpecified
        End Get
        Set
            Me.q08083C60048FieldSpecified = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6004-9")>  _
    Public Property Q08083C60049() As Decimal
        Get
            ' Q08-083-C6004-9 is the last value declared, so its element is the final one this
            ' class writes in a full block.
            Return Me.q08083C60049Field
        End Get
        Set
            Me.q08083C60049Field = value
        End Set
    End Property
       
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60049Specified() As Boolean
        Get
            ' Both this flag and the paired value must be set before serialization for the last
            ' cell to appear. A True flag over an unset value writes 0.
            Return Me.q08083C60049FieldSpecified
        End Get
        Set
            ' Like every setter in this class, this one only stores the Boolean. Nothing checks
            ' that all cells of a run are flagged together.
            Me.q08083C60049FieldSpecified = value
        End Set
    End Property
       
End Class
