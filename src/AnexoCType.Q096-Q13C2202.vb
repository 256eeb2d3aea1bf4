' Maps a long run of numbered XML elements onto public properties so that XmlSerializer can read
' and write them as children of AnexoCType, each under the hyphenated element name given in its
' XmlElement or XmlArray attribute. Every Decimal, Boolean, Date or SByte property is paired with
' an XmlIgnore'd Specified flag: the serializer writes the element only while the flag is True and
' sets the flag to True when it reads the element, so a caller that fills in a value must also
' raise its flag. String and array properties have no flag and are left out of the output when
' they hold Nothing. Two properties hold arrays that are written inside list wrapper elements, and
' a small class with two string elements closes the file. No accessor checks, converts or derives
' a value; each one only reads or writes its backing field.
Imports System.Xml.Serialization

Partial Public Class AnexoCType
    
    ''' <summary>
    ''' Holds the Decimal written as element "Q09-6". A new instance holds 0 here, and because the
    ''' element is written only while Q096Specified is True, that default 0 never reaches the output
    ''' unless a caller raises the flag. Decimals are written in invariant form, so 1234.5 becomes
    ''' "1234.5" whatever the culture of the machine.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-6")>  _
    Public Property Q096() As Decimal
        Get
            Return Me.q096Field
        End Get
        Set
            ' The setter does not touch Q096Specified: assigning Q096 = 250 on its own still
            ' produces no "Q09-6" element, so set Q096Specified = True as well. The same holds for
            ' every value and flag pair below.
            Me.q096Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with Q096 only
    ''' through the name Q096 plus "Specified", so renaming one without the other breaks the
    ''' pairing, and the value is then written every time, default 0 included.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q096Specified() As Boolean
        Get
            ' After deserialization this is True only when a "Q09-6" element was present in the
            ' input, which is how a caller tells a stated 0 from a missing element.
            Return Me.q096FieldSpecified
        End Get
        Set
            Me.q096FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Boolean element "Q09-7-8". Booleans are written as "true" or "false", and on reading "1" and
    ''' "0" are accepted too. With Q0978Specified True and the value False, the output holds the
    ''' element with "false"; with the flag False the element is absent, so only the flag separates
    ''' an explicit false from no element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-7-8")>  _
    Public Property Q0978() As Boolean
        Get
            Return Me.q0978Field
        End Get
        Set
            Me.q0978Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must keep this exact name to stay paired with Q0978, because the serializer finds the flag
    ''' purely by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0978Specified() As Boolean
        Get
            Return Me.q0978FieldSpecified
        End Get
        Set
            Me.q0978FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same value and flag arrangement as Q0978, for element "Q09-9": the Boolean is written only
    ''' while Q099Specified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-9")>  _
    Public Property Q099() As Boolean
        Get
            Return Me.q099Field
        End Get
        Set
            Me.q099Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q099Specified() As Boolean
        Get
            Return Me.q099FieldSpecified
        End Get
        Set
            Me.q099FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The property and flag names drop the hyphens, so the XML name comes only from the attribute
    ''' string "Q09-10". Editing that string changes which element is read and written; renaming the
    ''' property leaves the XML unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-10")>  _
    Public Property Q0910() As Boolean
        Get
            Return Me.q0910Field
        End Get
        Set
            Me.q0910Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0910Specified() As Boolean
        Get
            Return Me.q0910FieldSpecified
        End Get
        Set
            Me.q0910FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element "Q09-11". Reading a document without this element leaves both Q0911 and
    ''' Q0911Specified False, which is the same state as a newly created instance.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-11")>  _
    Public Property Q0911() As Boolean
        Get
            Return Me.q0911Field
        End Get
        Set
            Me.q0911Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0911Specified() As Boolean
        Get
            Return Me.q0911FieldSpecified
        End Get
        Set
            Me.q0911FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The property name Q09121 does not mirror the element name "Q09-12". Only the attribute
    ''' decides the XML, and the flag must stay named Q09121Specified to remain paired with this
    ''' property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-12")>  _
    Public Property Q09121() As Boolean
        Get
            Return Me.q09121Field
        End Get
        Set
            Me.q09121Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09121Specified() As Boolean
        Get
            Return Me.q09121FieldSpecified
        End Get
        Set
            Me.q09121FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element "Q09-13", the last Boolean of the Q09 group before the two date fields. Its flag
    ''' works as for the other Booleans.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-13")>  _
    Public Property Q0913() As Boolean
        Get
            Return Me.q0913Field
        End Get
        Set
            Me.q0913Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0913Specified() As Boolean
        Get
            Return Me.q0913FieldSpecified
        End Get
        Set
            Me.q0913FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "date" makes the serializer write only the calendar part of the value, so a value
    ''' holding a day plus 14:20 is written without the time and reads back as midnight of that day;
    ''' the time of day is lost on a round trip. If Q0914Specified is raised without a value being
    ''' set, the default Date.MinValue is what gets written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-14", DataType:="date")>  _
    Public Property Q0914() As Date
        Get
            Return Me.q0914Field
        End Get
        Set
            Me.q0914Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0914Specified() As Boolean
        Get
            Return Me.q0914FieldSpecified
        End Get
        Set
            Me.q0914FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same handling as Q0914 for element "Q09-15": only the date part survives serialization, and
    ''' the element appears only while Q0915Specified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-15", DataType:="date")>  _
    Public Property Q0915() As Date
        Get
            Return Me.q0915Field
        End Get
        Set
            Me.q0915Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0915Specified() As Boolean
        Get
            Return Me.q0915FieldSpecified
        End Get
        Set
            Me.q0915FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' First of the Q09-C Decimals. The value and its flag are independent: clearing
    ''' Q09C0901Specified hides the value from the output but keeps it in the object, and raising
    ''' the flag again writes it back out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0901")>  _
    Public Property Q09C0901() As Decimal
        Get
            Return Me.q09C0901Field
        End Get
        Set
            Me.q09C0901Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09C0901Specified() As Boolean
        Get
            Return Me.q09C0901FieldSpecified
        End Get
        Set
            Me.q09C0901FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The "-soma" suffix of the element appears as "soma" in the property name. The getter returns
    ''' the stored field as is and computes nothing from other properties, so whatever the caller
    ''' assigns is what gets written, even if it disagrees with other fields.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0902-soma")>  _
    Public Property Q09C0902soma() As Decimal
        Get
            Return Me.q09C0902somaField
        End Get
        Set
            Me.q09C0902somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09C0902somaSpecified() As Boolean
        Get
            Return Me.q09C0902somaFieldSpecified
        End Get
        Set
            Me.q09C0902somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Declared right after Q09C0902soma, so it is written before Q09-C0916 through Q09-C0922 and
    ''' before Q09-C0903. XmlSerializer follows the order in which the properties are declared, not
    ''' the numbers in the element names.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0915-soma")>  _
    Public Property Q09C0915soma() As Decimal
        Get
            Return Me.q09C0915somaField
        End Get
        Set
            Me.q09C0915somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09C0915somaSpecified() As Boolean
        Get
            Return Me.q09C0915somaFieldSpecified
        End Get
        Set
            Me.q09C0915somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal keeps 28 to 29 significant digits, so an amount such as 1234567.89 round-trips
    ''' exactly through the XML text, which a Double would not guarantee.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0916")>  _
    Public Property Q09C0916() As Decimal
        Get
            Return Me.q09C0916Field
        End Get
        Set
            Me.q09C0916Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09C0916Specified() As Boolean
        Get
            Return Me.q09C0916FieldSpecified
        End Get
        Set
            Me.q09C0916FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An unset value reads as 0 in code whether or not the element was in the input, so check
    ''' Q09C0917Specified before treating 0 as a figure that was actually given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0917")>  _
    Public Property Q09C0917() As Decimal
        Get
            Return Me.q09C0917Field
        End Get
        Set
            Me.q09C0917Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09C0917Specified() As Boolean
        Get
            Return Me.q09C0917FieldSpecified
        End Get
        Set
            Me.q09C0917FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No range check happens here: a negative value such as -15.5 is stored and written as
    ''' "-15.5".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0918")>  _
    Public Property Q09C0918() As Decimal
        Get
            Return Me.q09C0918Field
        End Get
        Set
            Me.q09C0918Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09C0918Specified() As Boolean
        Get
            Return Me.q09C0918FieldSpecified
        End Get
        Set
            Me.q09C0918FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element "Q09-C0919". Like its neighbours, it is written only while its flag is raised.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0919")>  _
    Public Property Q09C0919() As Decimal
        Get
            Return Me.q09C0919Field
        End Get
        Set
            Me.q09C0919Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09C0919Specified() As Boolean
        Get
            Return Me.q09C0919FieldSpecified
        End Get
        Set
            Me.q09C0919FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0920")>  _
    Public Property Q09C0920() As Decimal
        Get
            Return Me.q09C0920Field
        End Get
        Set
            Me.q09C0920Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09C0920Specified() As Boolean
        Get
            Return Me.q09C0920FieldSpecified
        End Get
        Set
            Me.q09C0920FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element "Q09-C0921", declared before Q09C0922 and written just ahead of it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0921")>  _
    Public Property Q09C0921() As Decimal
        Get
            Return Me.q09C0921Field
        End Get
        Set
            Me.q09C0921Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09C0921Specified() As Boolean
        Get
            Return Me.q09C0921FieldSpecified
        End Get
        Set
            Me.q09C0921FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last of the run from Q09-C0915-soma to Q09-C0922. The Q09-C0903 block declared below is
    ''' written after it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0922")>  _
    Public Property Q09C0922() As Decimal
        Get
            Return Me.q09C0922Field
        End Get
        Set
            Me.q09C0922Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09C0922Specified() As Boolean
        Get
            Return Me.q09C0922FieldSpecified
        End Get
        Set
            Me.q09C0922FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Although numbered lower, this property and those up to Q09C0908 are declared after Q09C0922,
    ''' so they are written after it. Moving these blocks changes the element order in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0903")>  _
    Public Property Q09C0903() As Decimal
        Get
            Return Me.q09C0903Field
        End Get
        Set
            Me.q09C0903Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09C0903Specified() As Boolean
        Get
            Return Me.q09C0903FieldSpecified
        End Get
        Set
            Me.q09C0903FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0904")>  _
    Public Property Q09C0904() As Decimal
        Get
            Return Me.q09C0904Field
        End Get
        Set
            Me.q09C0904Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09C0904Specified() As Boolean
        Get
            Return Me.q09C0904FieldSpecified
        End Get
        Set
            Me.q09C0904FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0905")>  _
    Public Property Q09C0905() As Decimal
        Get
            Return Me.q09C0905Field
        End Get
        Set
            Me.q09C0905Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09C0905Specified() As Boolean
        Get
            Return Me.q09C0905FieldSpecified
        End Get
        Set
            Me.q09C0905FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0906")>  _
    Public Property Q09C0906() As Decimal
        Get
            Return Me.q09C0906Field
        End Get
        Set
            Me.q09C0906Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09C0906Specified() As Boolean
        Get
            Return Me.q09C0906FieldSpecified
        End Get
        Set
            Me.q09C0906FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0907")>  _
    Public Property Q09C0907() As Decimal
        Get
            Return Me.q09C0907Field
        End Get
        Set
            Me.q09C0907Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09C0907Specified() As Boolean
        Get
            Return Me.q09C0907FieldSpecified
        End Get
        Set
            Me.q09C0907FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last scalar of the Q09 group. The list property that follows is written after it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-C0908")>  _
    Public Property Q09C0908() As Decimal
        Get
            Return Me.q09C0908Field
        End Get
        Set
            Me.q09C0908Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09C0908Specified() As Boolean
        Get
            Return Me.q09C0908FieldSpecified
        End Get
        Set
            Me.q09C0908FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray writes a wrapper element "Q09-C0909-lista" with one "Q09-C0909-linha" child per
    ''' array item. Because an array is a reference type there is no Specified flag: Nothing leaves
    ''' the wrapper out entirely, while an empty array writes an empty wrapper, so the two are not
    ''' the same in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q09-C0909-lista"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Q09-C0909-linha", IsNullable:=false)>  _
    Public Property Q09C0909lista() As AnexoCTypeQ09C0909linha()
        Get
            Return Me.q09C0909listaField
        End Get
        Set
            ' The setter keeps the caller's array reference, so later changes to that array's
            ' items show up in what gets serialized.
            Me.q09C0909listaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Starts the run of Q10 Booleans. Each one follows the same pairing: the element is written
    ''' only while its flag is True, and reading a present element sets the flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-1-2")>  _
    Public Property Q1012() As Boolean
        Get
            Return Me.q1012Field
        End Get
        Set
            Me.q1012Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q1012Specified() As Boolean
        Get
            Return Me.q1012FieldSpecified
        End Get
        Set
            Me.q1012FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-3-4")>  _
    Public Property Q1034() As Boolean
        Get
            Return Me.q1034Field
        End Get
        Set
            Me.q1034Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q1034Specified() As Boolean
        Get
            Return Me.q1034FieldSpecified
        End Get
        Set
            Me.q1034FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-5-6")>  _
    Public Property Q1056() As Boolean
        Get
            Return Me.q1056Field
        End Get
        Set
            Me.q1056Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q1056Specified() As Boolean
        Get
            Return Me.q1056FieldSpecified
        End Get
        Set
            Me.q1056FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-7-8")>  _
    Public Property Q1078() As Boolean
        Get
            Return Me.q1078Field
        End Get
        Set
            Me.q1078Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q1078Specified() As Boolean
        Get
            Return Me.q1078FieldSpecified
        End Get
        Set
            Me.q1078FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Property Q10910 maps to element "Q10-9-10". In the XML only the hyphens separate the number
    ''' groups, so a typo in the attribute string silently maps the property to a different element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-9-10")>  _
    Public Property Q10910() As Boolean
        Get
            Return Me.q10910Field
        End Get
        Set
            Me.q10910Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10910Specified() As Boolean
        Get
            Return Me.q10910FieldSpecified
        End Get
        Set
            Me.q10910FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-11")>  _
    Public Property Q1011() As Boolean
        Get
            Return Me.q1011Field
        End Get
        Set
            Me.q1011Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q1011Specified() As Boolean
        Get
            Return Me.q1011FieldSpecified
        End Get
        Set
            Me.q1011FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' As with Q09121, the name Q10121 does not mirror the element "Q10-12". Keep Q10121Specified
    ''' named to match so the pair stays linked.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-12")>  _
    Public Property Q10121() As Boolean
        Get
            Return Me.q10121Field
        End Get
        Set
            Me.q10121Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10121Specified() As Boolean
        Get
            Return Me.q10121FieldSpecified
        End Get
        Set
            Me.q10121FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-13-14")>  _
    Public Property Q101314() As Boolean
        Get
            Return Me.q101314Field
        End Get
        Set
            Me.q101314Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q101314Specified() As Boolean
        Get
            Return Me.q101314FieldSpecified
        End Get
        Set
            Me.q101314FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-15-16")>  _
    Public Property Q101516() As Boolean
        Get
            Return Me.q101516Field
        End Get
        Set
            Me.q101516Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q101516Specified() As Boolean
        Get
            Return Me.q101516FieldSpecified
        End Get
        Set
            Me.q101516FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-17-18")>  _
    Public Property Q101718() As Boolean
        Get
            Return Me.q101718Field
        End Get
        Set
            Me.q101718Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q101718Specified() As Boolean
        Get
            Return Me.q101718FieldSpecified
        End Get
        Set
            Me.q101718FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Held as a String with DataType "positiveInteger", so it has no Specified flag: Nothing
    ''' leaves the element out. The accessors do no numeric check, so a value such as "0" or "abc"
    ''' is stored exactly as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-19", DataType:="positiveInteger")>  _
    Public Property Q1019() As String
        Get
            Return Me.q1019Field
        End Get
        Set
            Me.q1019Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element "Q10-20", back to the usual Boolean and flag pairing after the string-valued Q1019.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-20")>  _
    Public Property Q1020() As Boolean
        Get
            Return Me.q1020Field
        End Get
        Set
            Me.q1020Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q1020Specified() As Boolean
        Get
            Return Me.q1020FieldSpecified
        End Get
        Set
            Me.q1020FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-21-22")>  _
    Public Property Q102122() As Boolean
        Get
            Return Me.q102122Field
        End Get
        Set
            Me.q102122Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q102122Specified() As Boolean
        Get
            Return Me.q102122FieldSpecified
        End Get
        Set
            Me.q102122FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-23")>  _
    Public Property Q1023() As Boolean
        Get
            Return Me.q1023Field
        End Get
        Set
            Me.q1023Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q1023Specified() As Boolean
        Get
            Return Me.q1023FieldSpecified
        End Get
        Set
            Me.q1023FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-24")>  _
    Public Property Q1024() As Boolean
        Get
            Return Me.q1024Field
        End Get
        Set
            Me.q1024Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q1024Specified() As Boolean
        Get
            Return Me.q1024FieldSpecified
        End Get
        Set
            Me.q1024FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-25")>  _
    Public Property Q1025() As Boolean
        Get
            Return Me.q1025Field
        End Get
        Set
            Me.q1025Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q1025Specified() As Boolean
        Get
            Return Me.q1025FieldSpecified
        End Get
        Set
            Me.q1025FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-26")>  _
    Public Property Q1026() As Boolean
        Get
            Return Me.q1026Field
        End Get
        Set
            Me.q1026Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q1026Specified() As Boolean
        Get
            Return Me.q1026FieldSpecified
        End Get
        Set
            Me.q1026FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-27")>  _
    Public Property Q1027() As Boolean
        Get
            Return Me.q1027Field
        End Get
        Set
            Me.q1027Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q1027Specified() As Boolean
        Get
            Return Me.q1027FieldSpecified
        End Get
        Set
            Me.q1027FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-28")>  _
    Public Property Q1028() As Boolean
        Get
            Return Me.q1028Field
        End Get
        Set
            Me.q1028Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q1028Specified() As Boolean
        Get
            Return Me.q1028FieldSpecified
        End Get
        Set
            Me.q1028FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The one string element in the Q10 group, so no flag applies. Nothing omits "Q10-C0950",
    ''' while an empty string writes an empty element, which is a different result in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-C0950")>  _
    Public Property Q10C0950() As String
        Get
            Return Me.q10C0950Field
        End Get
        Set
            Me.q10C0950Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Declared after Q10C0950, so "Q10-29-30" follows "Q10-C0950" in the output. It is the last
    ''' element of the Q10 group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-29-30")>  _
    Public Property Q102930() As Boolean
        Get
            Return Me.q102930Field
        End Get
        Set
            Me.q102930Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q102930Specified() As Boolean
        Get
            Return Me.q102930FieldSpecified
        End Get
        Set
            Me.q102930FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Starts the Q11 Decimals. Their declared order is not numeric (C2001, C2021, C2009, C2010,
    ''' C2002 and so on), and the output follows this declared order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2001")>  _
    Public Property Q11C2001() As Decimal
        Get
            Return Me.q11C2001Field
        End Get
        Set
            Me.q11C2001Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2001Specified() As Boolean
        Get
            Return Me.q11C2001FieldSpecified
        End Get
        Set
            Me.q11C2001FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written directly after "Q11-C2001", although its number is higher than every other element
    ''' in the group apart from C2022 to C2024.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2021")>  _
    Public Property Q11C2021() As Decimal
        Get
            Return Me.q11C2021Field
        End Get
        Set
            Me.q11C2021Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2021Specified() As Boolean
        Get
            Return Me.q11C2021FieldSpecified
        End Get
        Set
            Me.q11C2021FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2009")>  _
    Public Property Q11C2009() As Decimal
        Get
            Return Me.q11C2009Field
        End Get
        Set
            Me.q11C2009Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2009Specified() As Boolean
        Get
            Return Me.q11C2009FieldSpecified
        End Get
        Set
            Me.q11C2009FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2010")>  _
    Public Property Q11C2010() As Decimal
        Get
            Return Me.q11C2010Field
        End Get
        Set
            Me.q11C2010Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2010Specified() As Boolean
        Get
            Return Me.q11C2010FieldSpecified
        End Get
        Set
            Me.q11C2010FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2002")>  _
    Public Property Q11C2002() As Decimal
        Get
            Return Me.q11C2002Field
        End Get
        Set
            Me.q11C2002Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2002Specified() As Boolean
        Get
            Return Me.q11C2002FieldSpecified
        End Get
        Set
            Me.q11C2002FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like the Q09 "-soma" properties, this one only stores what the caller assigns; nothing here
    ''' adds up the surrounding Q11 fields.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2011-soma")>  _
    Public Property Q11C2011soma() As Decimal
        Get
            Return Me.q11C2011somaField
        End Get
        Set
            Me.q11C2011somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2011somaSpecified() As Boolean
        Get
            Return Me.q11C2011somaFieldSpecified
        End Get
        Set
            Me.q11C2011somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2012")>  _
    Public Property Q11C2012() As Decimal
        Get
            Return Me.q11C2012Field
        End Get
        Set
            Me.q11C2012Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2012Specified() As Boolean
        Get
            Return Me.q11C2012FieldSpecified
        End Get
        Set
            Me.q11C2012FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2022")>  _
    Public Property Q11C2022() As Decimal
        Get
            Return Me.q11C2022Field
        End Get
        Set
            Me.q11C2022Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2022Specified() As Boolean
        Get
            Return Me.q11C2022FieldSpecified
        End Get
        Set
            Me.q11C2022FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2013")>  _
    Public Property Q11C2013() As Decimal
        Get
            Return Me.q11C2013Field
        End Get
        Set
            Me.q11C2013Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2013Specified() As Boolean
        Get
            Return Me.q11C2013FieldSpecified
        End Get
        Set
            Me.q11C2013FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2014")>  _
    Public Property Q11C2014() As Decimal
        Get
            Return Me.q11C2014Field
        End Get
        Set
            Me.q11C2014Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2014Specified() As Boolean
        Get
            Return Me.q11C2014FieldSpecified
        End Get
        Set
            Me.q11C2014FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2015")>  _
    Public Property Q11C2015() As Decimal
        Get
            Return Me.q11C2015Field
        End Get
        Set
            Me.q11C2015Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2015Specified() As Boolean
        Get
            Return Me.q11C2015FieldSpecified
        End Get
        Set
            Me.q11C2015FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2023")>  _
    Public Property Q11C2023() As Decimal
        Get
            Return Me.q11C2023Field
        End Get
        Set
            Me.q11C2023Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2023Specified() As Boolean
        Get
            Return Me.q11C2023FieldSpecified
        End Get
        Set
            Me.q11C2023FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2016")>  _
    Public Property Q11C2016() As Decimal
        Get
            Return Me.q11C2016Field
        End Get
        Set
            Me.q11C2016Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2016Specified() As Boolean
        Get
            Return Me.q11C2016FieldSpecified
        End Get
        Set
            Me.q11C2016FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2017")>  _
    Public Property Q11C2017() As Decimal
        Get
            Return Me.q11C2017Field
        End Get
        Set
            Me.q11C2017Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2017Specified() As Boolean
        Get
            Return Me.q11C2017FieldSpecified
        End Get
        Set
            Me.q11C2017FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2007")>  _
    Public Property Q11C2007() As Decimal
        Get
            Return Me.q11C2007Field
        End Get
        Set
            Me.q11C2007Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2007Specified() As Boolean
        Get
            Return Me.q11C2007FieldSpecified
        End Get
        Set
            Me.q11C2007FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2024")>  _
    Public Property Q11C2024() As Decimal
        Get
            Return Me.q11C2024Field
        End Get
        Set
            Me.q11C2024Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2024Specified() As Boolean
        Get
            Return Me.q11C2024FieldSpecified
        End Get
        Set
            Me.q11C2024FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2018")>  _
    Public Property Q11C2018() As Decimal
        Get
            Return Me.q11C2018Field
        End Get
        Set
            Me.q11C2018Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2018Specified() As Boolean
        Get
            Return Me.q11C2018FieldSpecified
        End Get
        Set
            Me.q11C2018FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2019")>  _
    Public Property Q11C2019() As Decimal
        Get
            Return Me.q11C2019Field
        End Get
        Set
            Me.q11C2019Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2019Specified() As Boolean
        Get
            Return Me.q11C2019FieldSpecified
        End Get
        Set
            Me.q11C2019FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2008")>  _
    Public Property Q11C2008() As Decimal
        Get
            Return Me.q11C2008Field
        End Get
        Set
            Me.q11C2008Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2008Specified() As Boolean
        Get
            Return Me.q11C2008FieldSpecified
        End Get
        Set
            Me.q11C2008FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last Q11 element. Its value is stored as given, with no link to the Q11 fields above it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q11-C2020-soma")>  _
    Public Property Q11C2020soma() As Decimal
        Get
            Return Me.q11C2020somaField
        End Get
        Set
            Me.q11C2020somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11C2020somaSpecified() As Boolean
        Get
            Return Me.q11C2020somaFieldSpecified
        End Get
        Set
            Me.q11C2020somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Works like Q09C0909lista: the wrapper "Q12-C2101-2-lista" holds one "Q12-C2101-2-linha" per
    ''' item, Nothing omits the wrapper, and an empty array writes it empty.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q12-C2101-2-lista"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Q12-C2101-2-linha", IsNullable:=false)>  _
    Public Property Q12C21012lista() As AnexoCTypeQ12C21012linha()
        Get
            Return Me.q12C21012listaField
        End Get
        Set
            Me.q12C21012listaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' SByte limits the value to the range -128 to 127, and it is written as a plain integer, so 3
    ''' becomes "3". An input value outside that range cannot be converted, and Deserialize fails
    ''' with an exception instead of storing it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q12-1-2-3-opcao")>  _
    Public Property Q12123opcao() As SByte
        Get
            Return Me.q12123opcaoField
        End Get
        Set
            Me.q12123opcaoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be raised for "Q12-1-2-3-opcao" to be written; the default SByte 0 stays out of the
    ''' output while this flag is False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q12123opcaoSpecified() As Boolean
        Get
            Return Me.q12123opcaoFieldSpecified
        End Get
        Set
            Me.q12123opcaoFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element "Q13-1-2", the only Boolean of the Q13 group, with the usual flag pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q13-1-2")>  _
    Public Property Q1312() As Boolean
        Get
            Return Me.q1312Field
        End Get
        Set
            Me.q1312Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q1312Specified() As Boolean
        Get
            Return Me.q1312FieldSpecified
        End Get
        Set
            Me.q1312FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element "Q13-C2201". Its Decimal value and flag work like the Q09 and Q11 Decimals.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q13-C2201")>  _
    Public Property Q13C2201() As Decimal
        Get
            Return Me.q13C2201Field
        End Get
        Set
            Me.q13C2201Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q13C2201Specified() As Boolean
        Get
            Return Me.q13C2201FieldSpecified
        End Get
        Set
            Me.q13C2201FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last property of this part of AnexoCType, so "Q13-C2202" is the last element written from
    ''' it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q13-C2202")>  _
    Public Property Q13C2202() As Decimal
        Get
            Return Me.q13C2202Field
        End Get
        Set
            Me.q13C2202Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q13C2202Specified() As Boolean
        Get
            Return Me.q13C2202FieldSpecified
        End Get
        Set
            Me.q13C2202FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Holds two string elements for one item. AnonymousType marks it as a type declared inline in the
''' schema, so it has no global type name of its own, and the attribute ties it to the schema
''' namespace given there. Serializable serves runtime serializers that require that attribute,
''' DebuggerStepThrough makes the debugger step over its accessors, and the designer category opens
''' the class as code.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AnexoCTypeQ070704Nota4linha
    
    ''' <summary>
    ''' Backing field for "Q07-0704-moeda". As a reference type it needs no Specified flag: the
    ''' serializer leaves the element out while it is Nothing.
    ''' </summary>
    Private q070704moedaField As String
    
    ''' <summary>
    ''' Backing field for "Q07-0704-cotacao". It is held as text, so no number parsing or format
    ''' check happens in this class.
    ''' </summary>
    Private q070704cotacaoField As String
    
    ''' <summary>
    ''' Element "Q07-0704-moeda", written before "Q07-0704-cotacao" because of declaration order. An
    ''' empty string still writes an empty element, and only Nothing leaves it out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0704-moeda")>  _
    Public Property Q070704moeda() As String
        Get
            Return Me.q070704moedaField
        End Get
        Set
            Me.q070704moedaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The accessors store and return the text unchanged, so whatever the caller assigns, in any
    ''' format, is exactly what gets written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0704-cotacao")>  _
    Public Property Q070704cotacao() As String
        Get
            Return Me.q070704cotacaoField
        End Get
        Set
            Me.q070704cotacaoField = value
        End Set
    End Property
End Class
