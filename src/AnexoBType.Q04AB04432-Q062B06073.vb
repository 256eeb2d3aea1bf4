' Holds part of the AnexoBType data as properties that XmlSerializer maps to XML elements with
' hyphenated names such as Q061-0611-B0501, keeping each value in a backing field with no checks
' or conversion. Nearly every value property is paired with an XmlIgnore Boolean ...Specified
' property. XmlSerializer writes the element only when that flag is True, and it sets the flag to
' True when it reads the element, so a stored 0 or False can be told apart from an absent element.
' A value and its flag are independent: code filling the object must set both, and code reading it
' should check the flag before trusting the value. Q05pdf has no flag; it is left out of the XML
' while it is Nothing.
Option Strict On
Option Explicit On

Imports System.Xml.Serialization


Partial Public Class AnexoBType
    
    ''' <summary>
    ''' Tells XmlSerializer whether to write the Q04AB04432 element: when False the element is left
    ''' out entirely, and after deserialization it is True only if the element was present in the
    ''' document. XmlIgnore keeps the flag itself out of the XML, so it is never written as an
    ''' element of its own.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04432Specified() As Boolean
        Get
            Return Me.q04AB04432FieldSpecified
        End Get
        Set
            ' Setting the flag never touches the value field, so clearing it keeps the old number
            ' in memory; the number simply stops being written.
            Me.q04AB04432FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps to the element Q04A-B0444-1. VB identifiers cannot contain hyphens, so the XML name
    ''' exists only in this attribute string. Renaming the property leaves the XML unchanged, but
    ''' editing the string changes both what is written and what is recognised on reading. By
    ''' default XmlSerializer skips unknown elements without an error, so documents that use the old
    ''' name would silently lose this value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0444-1")>  _
    Public Property Q04AB04441() As Decimal
        Get
            Return Me.q04AB04441Field
        End Get
        Set
            ' Assigning a value does not set Q04AB04441Specified. For example, setting 12.5 while
            ' the flag stays False produces XML with no Q04A-B0444-1 element at all.
            Me.q04AB04441Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Needed because Decimal is a value type that defaults to 0, so without this flag an element
    ''' holding 0 and a missing element would both read back as 0. After reading
    ''' &lt;Q04A-B0444-1&gt;0&lt;/Q04A-B0444-1&gt; the flag is True; after reading a document
    ''' without that element it stays False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04441Specified() As Boolean
        Get
            Return Me.q04AB04441FieldSpecified
        End Get
        Set
            Me.q04AB04441FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as xs:decimal text with invariant formatting, so 1234.5 always appears with a dot
    ''' whatever the thread culture. Incoming text such as 1234,5 makes deserialization throw
    ''' instead of being read as a number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0444-2")>  _
    Public Property Q04AB04442() As Decimal
        Get
            Return Me.q04AB04442Field
        End Get
        Set
            Me.q04AB04442Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this flag True without ever assigning Q04AB04442 writes the default value, so the
    ''' output contains &lt;Q04A-B0444-2&gt;0&lt;/Q04A-B0444-2&gt;.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04442Specified() As Boolean
        Get
            Return Me.q04AB04442FieldSpecified
        End Get
        Set
            Me.q04AB04442FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A Decimal keeps its scale when formatted, so 10.50D is written as 10.50 while 10.5D is
    ''' written as 10.5. Both compare equal in code, but the XML text differs.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0445-1")>  _
    Public Property Q04AB04451() As Decimal
        Get
            Return Me.q04AB04451Field
        End Get
        Set
            Me.q04AB04451Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Check this before using Q04AB04451 after deserialization. A False flag means the element was
    ''' absent, and the value is only the default 0, not data from the document.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04451Specified() As Boolean
        Get
            Return Me.q04AB04451FieldSpecified
        End Get
        Set
            Me.q04AB04451FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Values are kept exactly as assigned. No rounding, range check or sign check happens here, so
    ''' a negative amount such as -3.75 is stored and serialized unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0445-2")>  _
    Public Property Q04AB04452() As Decimal
        Get
            Return Me.q04AB04452Field
        End Get
        Set
            Me.q04AB04452Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AB04452Specified() As Boolean
        Get
            Return Me.q04AB04452FieldSpecified
        End Get
        Set
            ' Setting the flag back to False is how a value already assigned is withdrawn from the
            ' output; the Decimal itself cannot be made empty.
            Me.q04AB04452FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Boolean elements are written as true or false, and on reading XmlSerializer also accepts 1
    ''' and 0. Because the default is False, Q05indicadorSpecified is the only way to tell an
    ''' explicit false from a missing element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-indicador")>  _
    Public Property Q05indicador() As Boolean
        Get
            Return Me.q05indicadorField
        End Get
        Set
            Me.q05indicadorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' While this flag is False, even a True Q05indicador is not written; both the value and the
    ''' flag must be set for the element to appear.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05indicadorSpecified() As Boolean
        Get
            Return Me.q05indicadorFieldSpecified
        End Get
        Set
            Me.q05indicadorFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stores raw bytes that XmlSerializer encodes as base64 text, with every 3 bytes becoming 4
    ''' characters, so a 300-byte array becomes 400 characters of element content. There is no
    ''' Specified flag because an array can be Nothing. A Nothing array leaves the element out,
    ''' while an empty array still produces the element with no content.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-pdf", DataType:="base64Binary")>  _
    Public Property Q05pdf() As Byte()
        Get
            ' The getter returns the stored array itself rather than a copy, so changing elements
            ' of the returned array changes what will be serialized.
            Return Me.q05pdfField
        End Get
        Set
            ' The setter likewise keeps the caller's array reference, so later writes by the
            ' caller to that array show up in this object and in its XML.
            Me.q05pdfField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Opens the Q061-0611 run of elements. The indicator is a plain Boolean with its own flag, and
    ''' nothing in these properties ties it to the B0501 to B0517 values that follow. Setting it to
    ''' False neither clears nor hides them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q061-0611-indicador")>  _
    Public Property Q0610611indicador() As Boolean
        Get
            Return Me.q0610611indicadorField
        End Get
        Set
            Me.q0610611indicadorField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610611indicadorSpecified() As Boolean
        Get
            Return Me.q0610611indicadorFieldSpecified
        End Get
        Set
            ' Like every flag here, this is a bare field write with no side effects, so the order
            ' in which a value and its flag are set does not matter.
            Me.q0610611indicadorFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Typed Integer, so only -2147483648 to 2147483647 fits. An XML value outside that range, or
    ''' one with a fraction such as 5.5, makes deserialization throw rather than being truncated.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q061-0611-B0501")>  _
    Public Property Q0610611B0501() As Integer
        Get
            Return Me.q0610611B0501Field
        End Get
        Set
            ' Under Option Strict On, a Long or Decimal cannot be assigned here without an
            ' explicit conversion. CInt(3000000000L) throws OverflowException, and CInt(2.5D)
            ' gives 2 because VB rounds halves to the even number.
            Me.q0610611B0501Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610611B0501Specified() As Boolean
        Get
            Return Me.q0610611B0501FieldSpecified
        End Get
        Set
            Me.q0610611B0501FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' B0501 to B0506 and B0509 to B0512 are Integer, while B0507, B0508 and B0513-soma to B0517
    ''' are Long. Code copying values between these properties must convert explicitly when going
    ''' from a Long property to an Integer one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q061-0611-B0502")>  _
    Public Property Q0610611B0502() As Integer
        Get
            Return Me.q0610611B0502Field
        End Get
        Set
            Me.q0610611B0502Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610611B0502Specified() As Boolean
        Get
            Return Me.q0610611B0502FieldSpecified
        End Get
        Set
            Me.q0610611B0502FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each element has its own flag, and nothing requires the flags to be set together. A document
    ''' may carry B0503 without B0502, so consumers must check each flag separately.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q061-0611-B0503")>  _
    Public Property Q0610611B0503() As Integer
        Get
            Return Me.q0610611B0503Field
        End Get
        Set
            Me.q0610611B0503Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610611B0503Specified() As Boolean
        Get
            Return Me.q0610611B0503FieldSpecified
        End Get
        Set
            Me.q0610611B0503FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Integers are written with invariant formatting and no grouping separators, so 1500 appears
    ''' as 1500 and -7 as -7.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q061-0611-B0504")>  _
    Public Property Q0610611B0504() As Integer
        Get
            Return Me.q0610611B0504Field
        End Get
        Set
            Me.q0610611B0504Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610611B0504Specified() As Boolean
        Get
            Return Me.q0610611B0504FieldSpecified
        End Get
        Set
            ' To reuse an instance for another document, each flag must be set back to False. A
            ' flag left True from earlier use keeps writing the old or default value.
            Me.q0610611B0504FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q061-0611-B0505")>  _
    Public Property Q0610611B0505() As Integer
        Get
            Return Me.q0610611B0505Field
        End Get
        Set
            Me.q0610611B0505Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610611B0505Specified() As Boolean
        Get
            Return Me.q0610611B0505FieldSpecified
        End Get
        Set
            Me.q0610611B0505FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Deserializing a document where this element is empty, as in &lt;Q061-0611-B0506 /&gt;,
    ''' throws instead of yielding 0, because empty text is not a valid integer.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q061-0611-B0506")>  _
    Public Property Q0610611B0506() As Integer
        Get
            Return Me.q0610611B0506Field
        End Get
        Set
            Me.q0610611B0506Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610611B0506Specified() As Boolean
        Get
            Return Me.q0610611B0506FieldSpecified
        End Get
        Set
            Me.q0610611B0506FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Long widens the range to 9223372036854775807 at most. An Integer value can be assigned here
    ''' directly, because widening needs no explicit conversion even under Option Strict On.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q061-0611-B0507")>  _
    Public Property Q0610611B0507() As Long
        Get
            Return Me.q0610611B0507Field
        End Get
        Set
            Me.q0610611B0507Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610611B0507Specified() As Boolean
        Get
            Return Me.q0610611B0507FieldSpecified
        End Get
        Set
            Me.q0610611B0507FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because Long defaults to 0, the flag is what separates a stored 0 from an unset value. B0508
    ''' = 0 with the flag True writes &lt;Q061-0611-B0508&gt;0&lt;/Q061-0611-B0508&gt;; with the
    ''' flag False nothing is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q061-0611-B0508")>  _
    Public Property Q0610611B0508() As Long
        Get
            Return Me.q0610611B0508Field
        End Get
        Set
            Me.q0610611B0508Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610611B0508Specified() As Boolean
        Get
            Return Me.q0610611B0508FieldSpecified
        End Get
        Set
            Me.q0610611B0508FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Switches back to Integer after the two Long elements. A value taken from B0507 or B0508 must
    ''' pass through CInt to be stored here, and it overflows above 2147483647.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q061-0611-B0509")>  _
    Public Property Q0610611B0509() As Integer
        Get
            Return Me.q0610611B0509Field
        End Get
        Set
            Me.q0610611B0509Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610611B0509Specified() As Boolean
        Get
            Return Me.q0610611B0509FieldSpecified
        End Get
        Set
            Me.q0610611B0509FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q061-0611-B0510")>  _
    Public Property Q0610611B0510() As Integer
        Get
            Return Me.q0610611B0510Field
        End Get
        Set
            ' The setter accepts any Integer, including negatives and 0; any allowed range must be
            ' enforced by the code that assigns it.
            Me.q0610611B0510Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610611B0510Specified() As Boolean
        Get
            Return Me.q0610611B0510FieldSpecified
        End Get
        Set
            Me.q0610611B0510FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q061-0611-B0511")>  _
    Public Property Q0610611B0511() As Integer
        Get
            Return Me.q0610611B0511Field
        End Get
        Set
            Me.q0610611B0511Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610611B0511Specified() As Boolean
        Get
            Return Me.q0610611B0511FieldSpecified
        End Get
        Set
            Me.q0610611B0511FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last of the Integer elements in this run; everything from B0513-soma through B0517 is Long.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q061-0611-B0512")>  _
    Public Property Q0610611B0512() As Integer
        Get
            Return Me.q0610611B0512Field
        End Get
        Set
            Me.q0610611B0512Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610611B0512Specified() As Boolean
        Get
            Return Me.q0610611B0512FieldSpecified
        End Get
        Set
            Me.q0610611B0512FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The -soma suffix appears only in the element name. This property does no arithmetic and
    ''' returns exactly the last Long assigned, so any relationship to other values must be kept by
    ''' the code that sets it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q061-0611-B0513-soma")>  _
    Public Property Q0610611B0513soma() As Long
        Get
            Return Me.q0610611B0513somaField
        End Get
        Set
            Me.q0610611B0513somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610611B0513somaSpecified() As Boolean
        Get
            Return Me.q0610611B0513somaFieldSpecified
        End Get
        Set
            ' Even if the values this one might relate to are present, this flag must be set on
            ' its own for the element to be written.
            Me.q0610611B0513somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q061-0611-B0514")>  _
    Public Property Q0610611B0514() As Long
        Get
            Return Me.q0610611B0514Field
        End Get
        Set
            Me.q0610611B0514Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610611B0514Specified() As Boolean
        Get
            Return Me.q0610611B0514FieldSpecified
        End Get
        Set
            Me.q0610611B0514FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A Long element in the XML accepts a leading minus sign but no fraction or exponent, so 1.0
    ''' or 1E3 makes deserialization throw.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q061-0611-B0515")>  _
    Public Property Q0610611B0515() As Long
        Get
            Return Me.q0610611B0515Field
        End Get
        Set
            Me.q0610611B0515Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610611B0515Specified() As Boolean
        Get
            Return Me.q0610611B0515FieldSpecified
        End Get
        Set
            Me.q0610611B0515FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q061-0611-B0516")>  _
    Public Property Q0610611B0516() As Long
        Get
            Return Me.q0610611B0516Field
        End Get
        Set
            Me.q0610611B0516Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610611B0516Specified() As Boolean
        Get
            Return Me.q0610611B0516FieldSpecified
        End Get
        Set
            Me.q0610611B0516FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q061-0611-B0517")>  _
    Public Property Q0610611B0517() As Long
        Get
            Return Me.q0610611B0517Field
        End Get
        Set
            ' Values near the Long limit stay exact here, but adding two of them in caller code
            ' raises OverflowException under VB's default overflow checking.
            Me.q0610611B0517Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610611B0517Specified() As Boolean
        Get
            Return Me.q0610611B0517FieldSpecified
        End Get
        Set
            Me.q0610611B0517FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Opens the Q061-0612 run, whose values are all Decimal. As in the previous run, the indicator
    ''' is independent and does not control whether B0518-soma through B0528 are written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q061-0612-indicador")>  _
    Public Property Q0610612indicador() As Boolean
        Get
            Return Me.q0610612indicadorField
        End Get
        Set
            Me.q0610612indicadorField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610612indicadorSpecified() As Boolean
        Get
            Return Me.q0610612indicadorFieldSpecified
        End Get
        Set
            Me.q0610612indicadorFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Another -soma element that only stores the Decimal it is given. If it is computed from other
    ''' Decimal properties, the caller should add Decimal values, because 0.1D + 0.2D is exactly
    ''' 0.3D, while going through Double would not be.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q061-0612-B0518-soma")>  _
    Public Property Q0610612B0518soma() As Decimal
        Get
            Return Me.q0610612B0518somaField
        End Get
        Set
            Me.q0610612B0518somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610612B0518somaSpecified() As Boolean
        Get
            Return Me.q0610612B0518somaFieldSpecified
        End Get
        Set
            Me.q0610612B0518somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal holds up to 28 or 29 significant digits with exact decimal fractions, so money-like
    ''' values such as 1999.99 round-trip through the XML unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q061-0612-B0519")>  _
    Public Property Q0610612B0519() As Decimal
        Get
            Return Me.q0610612B0519Field
        End Get
        Set
            Me.q0610612B0519Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610612B0519Specified() As Boolean
        Get
            Return Me.q0610612B0519FieldSpecified
        End Get
        Set
            Me.q0610612B0519FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q061-0612-B0520")>  _
    Public Property Q0610612B0520() As Decimal
        Get
            Return Me.q0610612B0520Field
        End Get
        Set
            ' Assigning a Double here requires CDec under Option Strict On; CDec(0.1) converts the
            ' Double's value, and the digits written may differ from what a caller typed
            ' elsewhere.
            Me.q0610612B0520Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610612B0520Specified() As Boolean
        Get
            Return Me.q0610612B0520FieldSpecified
        End Get
        Set
            Me.q0610612B0520FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A second -soma element in the same run. Like B0518-soma, it is stored and serialized as
    ''' assigned, with no check against other properties.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q061-0612-B0521-soma")>  _
    Public Property Q0610612B0521soma() As Decimal
        Get
            Return Me.q0610612B0521somaField
        End Get
        Set
            Me.q0610612B0521somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610612B0521somaSpecified() As Boolean
        Get
            Return Me.q0610612B0521somaFieldSpecified
        End Get
        Set
            Me.q0610612B0521somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q061-0612-B0522")>  _
    Public Property Q0610612B0522() As Decimal
        Get
            Return Me.q0610612B0522Field
        End Get
        Set
            Me.q0610612B0522Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flags in this run are read and written exactly like the Integer and Long ones; the value's
    ''' type does not change how Specified works.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610612B0522Specified() As Boolean
        Get
            Return Me.q0610612B0522FieldSpecified
        End Get
        Set
            Me.q0610612B0522FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q061-0612-B0523")>  _
    Public Property Q0610612B0523() As Decimal
        Get
            Return Me.q0610612B0523Field
        End Get
        Set
            Me.q0610612B0523Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610612B0523Specified() As Boolean
        Get
            Return Me.q0610612B0523FieldSpecified
        End Get
        Set
            Me.q0610612B0523FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q061-0612-B0524")>  _
    Public Property Q0610612B0524() As Decimal
        Get
            Return Me.q0610612B0524Field
        End Get
        Set
            Me.q0610612B0524Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610612B0524Specified() As Boolean
        Get
            Return Me.q0610612B0524FieldSpecified
        End Get
        Set
            Me.q0610612B0524FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Third -soma element of this run. Its flag, Q0610612B0525somaSpecified, decides alone whether
    ''' it reaches the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q061-0612-B0525-soma")>  _
    Public Property Q0610612B0525soma() As Decimal
        Get
            Return Me.q0610612B0525somaField
        End Get
        Set
            Me.q0610612B0525somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610612B0525somaSpecified() As Boolean
        Get
            Return Me.q0610612B0525somaFieldSpecified
        End Get
        Set
            Me.q0610612B0525somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q061-0612-B0526")>  _
    Public Property Q0610612B0526() As Decimal
        Get
            Return Me.q0610612B0526Field
        End Get
        Set
            Me.q0610612B0526Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610612B0526Specified() As Boolean
        Get
            Return Me.q0610612B0526FieldSpecified
        End Get
        Set
            Me.q0610612B0526FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading an element such as &lt;Q061-0612-B0527&gt;12.30&lt;/Q061-0612-B0527&gt; gives 12.30D
    ''' with scale 2, which is written back as 12.30, so the text round-trips as written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q061-0612-B0527")>  _
    Public Property Q0610612B0527() As Decimal
        Get
            Return Me.q0610612B0527Field
        End Get
        Set
            Me.q0610612B0527Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610612B0527Specified() As Boolean
        Get
            Return Me.q0610612B0527FieldSpecified
        End Get
        Set
            Me.q0610612B0527FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q061-0612-B0528")>  _
    Public Property Q0610612B0528() As Decimal
        Get
            Return Me.q0610612B0528Field
        End Get
        Set
            Me.q0610612B0528Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610612B0528Specified() As Boolean
        Get
            Return Me.q0610612B0528FieldSpecified
        End Get
        Set
            Me.q0610612B0528FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Opens the Q061-0613 run. Its indicator behaves like the two earlier ones: its own value, its
    ''' own flag, and no effect on B0529-soma through B0537.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q061-0613-indicador")>  _
    Public Property Q0610613indicador() As Boolean
        Get
            Return Me.q0610613indicadorField
        End Get
        Set
            Me.q0610613indicadorField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610613indicadorSpecified() As Boolean
        Get
            Return Me.q0610613indicadorFieldSpecified
        End Get
        Set
            Me.q0610613indicadorFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stores a Decimal under an element name ending in -soma; no summing happens in this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q061-0613-B0529-soma")>  _
    Public Property Q0610613B0529soma() As Decimal
        Get
            Return Me.q0610613B0529somaField
        End Get
        Set
            Me.q0610613B0529somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610613B0529somaSpecified() As Boolean
        Get
            Return Me.q0610613B0529somaFieldSpecified
        End Get
        Set
            Me.q0610613B0529somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q061-0613-B0530")>  _
    Public Property Q0610613B0530() As Decimal
        Get
            Return Me.q0610613B0530Field
        End Get
        Set
            Me.q0610613B0530Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610613B0530Specified() As Boolean
        Get
            Return Me.q0610613B0530FieldSpecified
        End Get
        Set
            Me.q0610613B0530FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Leading and trailing whitespace around the number in incoming XML is tolerated when reading,
    ''' but a thousands separator such as 1,000.00 is not.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q061-0613-B0531")>  _
    Public Property Q0610613B0531() As Decimal
        Get
            Return Me.q0610613B0531Field
        End Get
        Set
            Me.q0610613B0531Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610613B0531Specified() As Boolean
        Get
            Return Me.q0610613B0531FieldSpecified
        End Get
        Set
            Me.q0610613B0531FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q061-0613-B0532")>  _
    Public Property Q0610613B0532() As Decimal
        Get
            Return Me.q0610613B0532Field
        End Get
        Set
            Me.q0610613B0532Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610613B0532Specified() As Boolean
        Get
            Return Me.q0610613B0532FieldSpecified
        End Get
        Set
            Me.q0610613B0532FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A value assigned without its flag is kept in memory and returned by the getter, but it is
    ''' dropped when the object is serialized. This can look like data loss after a save and reload.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q061-0613-B0533")>  _
    Public Property Q0610613B0533() As Decimal
        Get
            Return Me.q0610613B0533Field
        End Get
        Set
            Me.q0610613B0533Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610613B0533Specified() As Boolean
        Get
            Return Me.q0610613B0533FieldSpecified
        End Get
        Set
            Me.q0610613B0533FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q061-0613-B0534")>  _
    Public Property Q0610613B0534() As Decimal
        Get
            Return Me.q0610613B0534Field
        End Get
        Set
            Me.q0610613B0534Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610613B0534Specified() As Boolean
        Get
            Return Me.q0610613B0534FieldSpecified
        End Get
        Set
            Me.q0610613B0534FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' When both this value and its flag are set and the object is serialized, then deserialized
    ''' into a new instance, the new value and flag match the old ones; values whose flag is False
    ''' come back as 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q061-0613-B0535")>  _
    Public Property Q0610613B0535() As Decimal
        Get
            Return Me.q0610613B0535Field
        End Get
        Set
            Me.q0610613B0535Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610613B0535Specified() As Boolean
        Get
            Return Me.q0610613B0535FieldSpecified
        End Get
        Set
            Me.q0610613B0535FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q061-0613-B0536")>  _
    Public Property Q0610613B0536() As Decimal
        Get
            Return Me.q0610613B0536Field
        End Get
        Set
            Me.q0610613B0536Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610613B0536Specified() As Boolean
        Get
            Return Me.q0610613B0536FieldSpecified
        End Get
        Set
            Me.q0610613B0536FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last element of the Q061-0613 run. The serialized value follows the same Decimal formatting
    ''' as the other elements in this run.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q061-0613-B0537")>  _
    Public Property Q0610613B0537() As Decimal
        Get
            Return Me.q0610613B0537Field
        End Get
        Set
            Me.q0610613B0537Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0610613B0537Specified() As Boolean
        Get
            Return Me.q0610613B0537FieldSpecified
        End Get
        Set
            Me.q0610613B0537FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Q062 elements come in sets per B06xx number, alternating Long for -1 and -3 with Decimal
    ''' for -2 and -4. Swapping a type would change both the XML accepted, since the Long ones
    ''' reject fractions, and the conversions callers need.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0601-1")>  _
    Public Property Q062B06011() As Long
        Get
            Return Me.q062B06011Field
        End Get
        Set
            Me.q062B06011Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06011Specified() As Boolean
        Get
            Return Me.q062B06011FieldSpecified
        End Get
        Set
            Me.q062B06011FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal partner of the Long at Q062-B0601-1. Code that derives one from the other must
    ''' convert explicitly: CLng(7.5D) gives 8 and CLng(6.5D) gives 6, because halves round to even.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0601-2")>  _
    Public Property Q062B06012() As Decimal
        Get
            Return Me.q062B06012Field
        End Get
        Set
            Me.q062B06012Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06012Specified() As Boolean
        Get
            Return Me.q062B06012FieldSpecified
        End Get
        Set
            Me.q062B06012FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0601-3")>  _
    Public Property Q062B06013() As Long
        Get
            Return Me.q062B06013Field
        End Get
        Set
            Me.q062B06013Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06013Specified() As Boolean
        Get
            Return Me.q062B06013FieldSpecified
        End Get
        Set
            Me.q062B06013FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0601-4")>  _
    Public Property Q062B06014() As Decimal
        Get
            Return Me.q062B06014Field
        End Get
        Set
            Me.q062B06014Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06014Specified() As Boolean
        Get
            Return Me.q062B06014FieldSpecified
        End Get
        Set
            Me.q062B06014FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same Long/Decimal alternation as B0601. The -1 element and its -2 partner each have their
    ''' own flag and can appear independently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0602-1")>  _
    Public Property Q062B06021() As Long
        Get
            Return Me.q062B06021Field
        End Get
        Set
            Me.q062B06021Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06021Specified() As Boolean
        Get
            Return Me.q062B06021FieldSpecified
        End Get
        Set
            Me.q062B06021FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0602-2")>  _
    Public Property Q062B06022() As Decimal
        Get
            Return Me.q062B06022Field
        End Get
        Set
            Me.q062B06022Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06022Specified() As Boolean
        Get
            Return Me.q062B06022FieldSpecified
        End Get
        Set
            Me.q062B06022FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0602-3")>  _
    Public Property Q062B06023() As Long
        Get
            Return Me.q062B06023Field
        End Get
        Set
            Me.q062B06023Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06023Specified() As Boolean
        Get
            Return Me.q062B06023FieldSpecified
        End Get
        Set
            Me.q062B06023FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0602-4")>  _
    Public Property Q062B06024() As Decimal
        Get
            Return Me.q062B06024Field
        End Get
        Set
            Me.q062B06024Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06024Specified() As Boolean
        Get
            Return Me.q062B06024FieldSpecified
        End Get
        Set
            Me.q062B06024FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because the Q062 properties differ only in their digits, copy-and-paste edits easily pair a
    ''' property with the wrong element string. The attribute string, not the property name, decides
    ''' what is read and written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0603-1")>  _
    Public Property Q062B06031() As Long
        Get
            Return Me.q062B06031Field
        End Get
        Set
            Me.q062B06031Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06031Specified() As Boolean
        Get
            Return Me.q062B06031FieldSpecified
        End Get
        Set
            Me.q062B06031FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0603-2")>  _
    Public Property Q062B06032() As Decimal
        Get
            Return Me.q062B06032Field
        End Get
        Set
            Me.q062B06032Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06032Specified() As Boolean
        Get
            Return Me.q062B06032FieldSpecified
        End Get
        Set
            Me.q062B06032FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning an Integer here is a widening conversion and needs no CLng, while assigning a
    ''' Decimal does, and CLng throws OverflowException when the Decimal exceeds the Long range.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0603-3")>  _
    Public Property Q062B06033() As Long
        Get
            Return Me.q062B06033Field
        End Get
        Set
            Me.q062B06033Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06033Specified() As Boolean
        Get
            Return Me.q062B06033FieldSpecified
        End Get
        Set
            Me.q062B06033FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0603-4")>  _
    Public Property Q062B06034() As Decimal
        Get
            Return Me.q062B06034Field
        End Get
        Set
            Me.q062B06034Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06034Specified() As Boolean
        Get
            Return Me.q062B06034FieldSpecified
        End Get
        Set
            Me.q062B06034FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other Q062 values, a stored 0 is written only when Q062B06041Specified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0604-1")>  _
    Public Property Q062B06041() As Long
        Get
            Return Me.q062B06041Field
        End Get
        Set
            Me.q062B06041Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06041Specified() As Boolean
        Get
            Return Me.q062B06041FieldSpecified
        End Get
        Set
            Me.q062B06041FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0604-2")>  _
    Public Property Q062B06042() As Decimal
        Get
            Return Me.q062B06042Field
        End Get
        Set
            Me.q062B06042Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06042Specified() As Boolean
        Get
            Return Me.q062B06042FieldSpecified
        End Get
        Set
            Me.q062B06042FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0604-3")>  _
    Public Property Q062B06043() As Long
        Get
            Return Me.q062B06043Field
        End Get
        Set
            Me.q062B06043Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06043Specified() As Boolean
        Get
            Return Me.q062B06043FieldSpecified
        End Get
        Set
            Me.q062B06043FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0604-4")>  _
    Public Property Q062B06044() As Decimal
        Get
            Return Me.q062B06044Field
        End Get
        Set
            Me.q062B06044Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06044Specified() As Boolean
        Get
            Return Me.q062B06044FieldSpecified
        End Get
        Set
            Me.q062B06044FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading any Q062 Long element with text that is not an integer makes the whole Deserialize
    ''' call throw, so one bad value stops the entire document from loading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0605-1")>  _
    Public Property Q062B06051() As Long
        Get
            Return Me.q062B06051Field
        End Get
        Set
            Me.q062B06051Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06051Specified() As Boolean
        Get
            Return Me.q062B06051FieldSpecified
        End Get
        Set
            Me.q062B06051FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0605-2")>  _
    Public Property Q062B06052() As Decimal
        Get
            Return Me.q062B06052Field
        End Get
        Set
            Me.q062B06052Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06052Specified() As Boolean
        Get
            Return Me.q062B06052FieldSpecified
        End Get
        Set
            Me.q062B06052FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0605-3")>  _
    Public Property Q062B06053() As Long
        Get
            Return Me.q062B06053Field
        End Get
        Set
            Me.q062B06053Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06053Specified() As Boolean
        Get
            Return Me.q062B06053FieldSpecified
        End Get
        Set
            Me.q062B06053FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0605-4")>  _
    Public Property Q062B06054() As Decimal
        Get
            Return Me.q062B06054Field
        End Get
        Set
            Me.q062B06054Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06054Specified() As Boolean
        Get
            Return Me.q062B06054FieldSpecified
        End Get
        Set
            Me.q062B06054FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern for B0606. The XML element name keeps its hyphens while the property name drops
    ''' them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0606-1")>  _
    Public Property Q062B06061() As Long
        Get
            Return Me.q062B06061Field
        End Get
        Set
            Me.q062B06061Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06061Specified() As Boolean
        Get
            Return Me.q062B06061FieldSpecified
        End Get
        Set
            Me.q062B06061FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0606-2")>  _
    Public Property Q062B06062() As Decimal
        Get
            Return Me.q062B06062Field
        End Get
        Set
            Me.q062B06062Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06062Specified() As Boolean
        Get
            Return Me.q062B06062FieldSpecified
        End Get
        Set
            Me.q062B06062FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0606-3")>  _
    Public Property Q062B06063() As Long
        Get
            Return Me.q062B06063Field
        End Get
        Set
            Me.q062B06063Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06063Specified() As Boolean
        Get
            Return Me.q062B06063FieldSpecified
        End Get
        Set
            Me.q062B06063FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0606-4")>  _
    Public Property Q062B06064() As Decimal
        Get
            Return Me.q062B06064Field
        End Get
        Set
            Me.q062B06064Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06064Specified() As Boolean
        Get
            Return Me.q062B06064FieldSpecified
        End Get
        Set
            Me.q062B06064FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Starts the B0607 set with the usual Long. Its flag must be set for the element to be
    ''' emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0607-1")>  _
    Public Property Q062B06071() As Long
        Get
            Return Me.q062B06071Field
        End Get
        Set
            Me.q062B06071Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06071Specified() As Boolean
        Get
            Return Me.q062B06071FieldSpecified
        End Get
        Set
            Me.q062B06071FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0607-2")>  _
    Public Property Q062B06072() As Decimal
        Get
            Return Me.q062B06072Field
        End Get
        Set
            Me.q062B06072Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06072Specified() As Boolean
        Get
            Return Me.q062B06072FieldSpecified
        End Get
        Set
            Me.q062B06072FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Long element Q062-B0607-3. Like each property here, it holds only the last value
    ''' assigned or read, with no link to the -1 and -2 elements before it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062-B0607-3")>  _
    Public Property Q062B06073() As Long
        Get
            Return Me.q062B06073Field
        End Get
        Set
            Me.q062B06073Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062B06073Specified() As Boolean
        Get
            Return Me.q062B06073FieldSpecified
        End Get
        Set
            ' Last flag in this class part. As with all the others, it must be set to True
            ' explicitly for Q062B06073 to be written.
            Me.q062B06073FieldSpecified = value
        End Set
    End Property
    
End Class
