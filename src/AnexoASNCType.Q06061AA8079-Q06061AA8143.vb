' Holds a flat set of decimal amounts that XmlSerializer reads from and writes to XML elements
' whose names contain hyphens, each amount kept in its own backing field. Every amount property is
' paired with a Boolean companion ending in Specified. XmlIgnore keeps the companion out of the
' XML, but the serializer checks it to decide whether to write the element and sets it when the
' element is read. Code that fills an instance must assign the amount and set its companion to
' True. Code that reads one should check the companion before trusting a zero. No accessor
' validates, rounds or derives a value, including those whose names end in soma.
Imports System
Imports System.Windows.Forms
Imports System.Xml.Serialization


Partial Public Class AnexoASNCType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8079")>  _
    Public Property Q06061AA8079() As Decimal
        Get
            ' The getter returns the stored field unchanged. If the element was absent when the
            ' XML was read, this is the Decimal default 0 and Q06061AA8079Specified is False.
            ' Checking that companion is the only way to tell an absent element from an explicit
            ' 0.
            Return Me.q06061AA8079Field
        End Get
        Set
            ' Assigning here does not touch q06061AA8079FieldSpecified. After Q06061AA8079 = 12.5D
            ' alone, the serializer still omits the element. Only once Q06061AA8079Specified is
            ' also True does it write <Q06-061A-A8079>12.5</Q06-061A-A8079>.
            Me.q06061AA8079Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8079Specified() As Boolean
        Get
            ' XmlSerializer links this property to Q06061AA8079 by name alone: the element
            ' property's name followed by Specified. If either side of the pair is renamed without
            ' the other, the link is lost and the non-nullable Decimal element is then always
            ' written.
            Return Me.q06061AA8079FieldSpecified
        End Get
        Set
            ' On deserialization the serializer sets this to True whenever the Q06-061A-A8079
            ' element is present, even when its text is 0, and leaves it False when the element is
            ' missing. Setting it to False before serializing drops the element but keeps the
            ' stored value.
            Me.q06061AA8079FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8080")>  _
    Public Property Q06061AA8080() As Decimal
        Get
            ' The property name and the element name differ because Visual Basic identifiers
            ' cannot contain hyphens. The XmlElementAttribute string is what appears in the XML,
            ' so renaming the property leaves the document format unchanged, while editing that
            ' string changes it.
            Return Me.q06061AA8080Field
        End Get
        Set
            ' There is no range or sign check. Any Decimal, including negatives and values with up
            ' to 28 fractional digits, is stored exactly as given and later written out as-is.
            Me.q06061AA8080Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8080Specified() As Boolean
        Get
            Return Me.q06061AA8080FieldSpecified
        End Get
        Set
            ' Setting this to True without ever assigning Q06061AA8080 still writes
            ' <Q06-061A-A8080>0</Q06-061A-A8080>, because the backing field holds the Decimal
            ' default. An amount that should be absent needs its companion left False, not its
            ' value set to 0.
            Me.q06061AA8080FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8081-soma")>  _
    Public Property Q06061AA8081soma() As Decimal
        Get
            ' Despite the -soma suffix on the element name, this getter only returns what was
            ' stored and adds up nothing. A value read from XML or assigned by a caller is
            ' reported unchanged, even if it differs from the amounts declared around it.
            Return Me.q06061AA8081somaField
        End Get
        Set
            ' Nothing recomputes Q06061AA8081soma when another amount changes. Setting
            ' Q06061AA8083 from 10 to 15, for example, leaves this value exactly as it was until a
            ' caller assigns it again.
            Me.q06061AA8081somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8081somaSpecified() As Boolean
        Get
            ' This companion follows the same rule as the others: the -soma element is written
            ' only while this returns True. A reader therefore cannot assume that an absent -soma
            ' element implies its neighbouring amounts are absent too.
            Return Me.q06061AA8081somaFieldSpecified
        End Get
        Set
            Me.q06061AA8081somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8082-soma")>  _
    Public Property Q06061AA8082soma() As Decimal
        Get
            ' Decimal keeps its scale. Reading the text 150.50 stores 150.50 with two decimal
            ' places, and this getter returns it that way. Serializing writes 150.50 back rather
            ' than 150.5.
            Return Me.q06061AA8082somaField
        End Get
        Set
            ' Because scale is kept, 1.50 and 1.5 compare equal with = yet are written
            ' differently. Code that tests whether a value changed by comparing serialized text
            ' can see a difference that numeric comparison does not.
            Me.q06061AA8082somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8082somaSpecified() As Boolean
        Get
            Return Me.q06061AA8082somaFieldSpecified
        End Get
        Set
            ' Clearing an amount means setting this companion to False. Setting the value to 0
            ' while this stays True still emits the element with 0 as its text.
            Me.q06061AA8082somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8083")>  _
    Public Property Q06061AA8083() As Decimal
        Get
            ' XmlSerializer converts these values with invariant formatting. A value such as
            ' 1234.56 is always written with a dot and no group separator, whatever the machine's
            ' culture. Text such as 1.234,56 cannot be read into this field.
            Return Me.q06061AA8083Field
        End Get
        Set
            ' If the text of Q06-061A-A8083 is not a valid decimal, or lies outside the Decimal
            ' range of about plus or minus 7.9 x 10^28, XmlSerializer.Deserialize throws
            ' InvalidOperationException and this setter is not reached.
            Me.q06061AA8083Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8083Specified() As Boolean
        Get
            Return Me.q06061AA8083FieldSpecified
        End Get
        Set
            ' A present but empty element such as <Q06-061A-A8083/> is not read as 0. The empty
            ' text fails decimal conversion, so deserialization throws rather than setting this
            ' companion to True.
            Me.q06061AA8083FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8084")>  _
    Public Property Q06061AA8084() As Decimal
        Get
            ' With Q06061AA8083 = 10, Q06061AA8084 = 5 and both companions True, the output holds
            ' two elements in declaration order: <Q06-061A-A8083>10</Q06-061A-A8083> then
            ' <Q06-061A-A8084>5</Q06-061A-A8084>.
            Return Me.q06061AA8084Field
        End Get
        Set
            Me.q06061AA8084Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8084Specified() As Boolean
        Get
            Return Me.q06061AA8084FieldSpecified
        End Get
        Set
            Me.q06061AA8084FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8085")>  _
    Public Property Q06061AA8085() As Decimal
        Get
            ' Each amount and its companion have their own pair of fields and share no state with
            ' any other pair. Setting Q06061AA8085 or its companion never changes another amount's
            ' value or presence.
            Return Me.q06061AA8085Field
        End Get
        Set
            Me.q06061AA8085Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8085Specified() As Boolean
        Get
            Return Me.q06061AA8085FieldSpecified
        End Get
        Set
            ' A companion can be True while its amount is negative or zero. Nothing ties presence
            ' to the sign or size of the value, so -3.5 with this set to True is written as -3.5.
            Me.q06061AA8085FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8086")>  _
    Public Property Q06061AA8086() As Decimal
        Get
            ' The getter has no side effects and does no work beyond reading a field. The
            ' serializer and other callers may read it any number of times and always get the same
            ' value until a setter runs.
            Return Me.q06061AA8086Field
        End Get
        Set
            Me.q06061AA8086Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8086Specified() As Boolean
        Get
            Return Me.q06061AA8086FieldSpecified
        End Get
        Set
            ' Deserialization only ever turns a companion on. A fresh instance starts with every
            ' companion False, so after reading, False means the element was missing from the
            ' input.
            Me.q06061AA8086FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8087")>  _
    Public Property Q06061AA8087() As Decimal
        Get
            Return Me.q06061AA8087Field
        End Get
        Set
            Me.q06061AA8087Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8087Specified() As Boolean
        Get
            Return Me.q06061AA8087FieldSpecified
        End Get
        Set
            Me.q06061AA8087FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8088")>  _
    Public Property Q06061AA8088() As Decimal
        Get
            ' Parsing accepts leading and trailing white space and a leading sign. Text of " +42 "
            ' reads as 42 and is written back as 42, so the original spacing and plus sign do not
            ' survive a round trip.
            Return Me.q06061AA8088Field
        End Get
        Set
            Me.q06061AA8088Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8088Specified() As Boolean
        Get
            Return Me.q06061AA8088FieldSpecified
        End Get
        Set
            Me.q06061AA8088FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8089")>  _
    Public Property Q06061AA8089() As Decimal
        Get
            ' Exponent notation is not accepted for these elements. Text such as 1E3 fails
            ' conversion even though it denotes 1000, and the whole deserialization throws.
            Return Me.q06061AA8089Field
        End Get
        Set
            Me.q06061AA8089Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8089Specified() As Boolean
        Get
            Return Me.q06061AA8089FieldSpecified
        End Get
        Set
            Me.q06061AA8089FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8090")>  _
    Public Property Q06061AA8090() As Decimal
        Get
            ' Decimal holds base-ten fractions exactly, so values such as 0.1 are stored without
            ' binary rounding. A caller adding 0.1 and 0.2 from two of these properties gets
            ' exactly 0.3.
            Return Me.q06061AA8090Field
        End Get
        Set
            Me.q06061AA8090Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8090Specified() As Boolean
        Get
            Return Me.q06061AA8090FieldSpecified
        End Get
        Set
            Me.q06061AA8090FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8091")>  _
    Public Property Q06061AA8091() As Decimal
        Get
            ' A caller that sums amounts without checking their companions adds 0 for every
            ' missing element. Such a total cannot distinguish "all elements present and zero"
            ' from "no elements present".
            Return Me.q06061AA8091Field
        End Get
        Set
            Me.q06061AA8091Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8091Specified() As Boolean
        Get
            Return Me.q06061AA8091FieldSpecified
        End Get
        Set
            Me.q06061AA8091FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8092")>  _
    Public Property Q06061AA8092() As Decimal
        Get
            ' The XmlElementAttribute name must stay unique among this class's elements. Two
            ' properties mapped to the same element name make the serializer reject the type when
            ' it builds its mapping.
            Return Me.q06061AA8092Field
        End Get
        Set
            Me.q06061AA8092Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8092Specified() As Boolean
        Get
            Return Me.q06061AA8092FieldSpecified
        End Get
        Set
            Me.q06061AA8092FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8171")>  _
    Public Property Q06061AA8171() As Decimal
        Get
            ' Q06061AA8171 is declared between Q06061AA8092 and Q06061AA8093, out of numeric
            ' order. The serializer writes elements in the member order it reflects, which follows
            ' declaration order here, so moving this block would move Q06-061A-A8171 in the
            ' output.
            Return Me.q06061AA8171Field
        End Get
        Set
            Me.q06061AA8171Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8171Specified() As Boolean
        Get
            Return Me.q06061AA8171FieldSpecified
        End Get
        Set
            ' Because this companion decides presence, an instance that never touched Q06061AA8171
            ' still omits the element. Inserting the block mid-sequence therefore does not change
            ' output for existing callers that leave it False.
            Me.q06061AA8171FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8093")>  _
    Public Property Q06061AA8093() As Decimal
        Get
            ' After Q06-061A-A8171, the sequence resumes with Q06-061A-A8093. The serializer
            ' writes these elements in the order the properties are declared, not sorted by the
            ' numeric part of their names.
            Return Me.q06061AA8093Field
        End Get
        Set
            Me.q06061AA8093Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8093Specified() As Boolean
        Get
            Return Me.q06061AA8093FieldSpecified
        End Get
        Set
            Me.q06061AA8093FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8094")>  _
    Public Property Q06061AA8094() As Decimal
        Get
            Return Me.q06061AA8094Field
        End Get
        Set
            Me.q06061AA8094Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8094Specified() As Boolean
        Get
            Return Me.q06061AA8094FieldSpecified
        End Get
        Set
            Me.q06061AA8094FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8095")>  _
    Public Property Q06061AA8095() As Decimal
        Get
            ' Reading A8095 does not require A8094 or any other element to be present. Each
            ' element is matched by name, and any combination of present and absent elements
            ' deserializes.
            Return Me.q06061AA8095Field
        End Get
        Set
            Me.q06061AA8095Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8095Specified() As Boolean
        Get
            Return Me.q06061AA8095FieldSpecified
        End Get
        Set
            Me.q06061AA8095FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8096")>  _
    Public Property Q06061AA8096() As Decimal
        Get
            Return Me.q06061AA8096Field
        End Get
        Set
            Me.q06061AA8096Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8096Specified() As Boolean
        Get
            Return Me.q06061AA8096FieldSpecified
        End Get
        Set
            Me.q06061AA8096FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8097")>  _
    Public Property Q06061AA8097() As Decimal
        Get
            Return Me.q06061AA8097Field
        End Get
        Set
            Me.q06061AA8097Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8097Specified() As Boolean
        Get
            Return Me.q06061AA8097FieldSpecified
        End Get
        Set
            Me.q06061AA8097FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8098")>  _
    Public Property Q06061AA8098() As Decimal
        Get
            ' Values near the Decimal limit can be stored and written, but a caller adding several
            ' such amounts can exceed the range and get an OverflowException. No accessor here
            ' guards against that.
            Return Me.q06061AA8098Field
        End Get
        Set
            Me.q06061AA8098Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8098Specified() As Boolean
        Get
            Return Me.q06061AA8098FieldSpecified
        End Get
        Set
            Me.q06061AA8098FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8099")>  _
    Public Property Q06061AA8099() As Decimal
        Get
            Return Me.q06061AA8099Field
        End Get
        Set
            Me.q06061AA8099Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8099Specified() As Boolean
        Get
            Return Me.q06061AA8099FieldSpecified
        End Get
        Set
            Me.q06061AA8099FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8100")>  _
    Public Property Q06061AA8100() As Decimal
        Get
            ' Amounts assigned in code are written with the scale they carry. Q06061AA8100 = 7D
            ' writes 7, while 7.00D writes 7.00, even though both compare equal.
            Return Me.q06061AA8100Field
        End Get
        Set
            Me.q06061AA8100Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8100Specified() As Boolean
        Get
            Return Me.q06061AA8100FieldSpecified
        End Get
        Set
            Me.q06061AA8100FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8101")>  _
    Public Property Q06061AA8101() As Decimal
        Get
            Return Me.q06061AA8101Field
        End Get
        Set
            Me.q06061AA8101Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8101Specified() As Boolean
        Get
            Return Me.q06061AA8101FieldSpecified
        End Get
        Set
            Me.q06061AA8101FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8102")>  _
    Public Property Q06061AA8102() As Decimal
        Get
            ' Setters accept values with more fractional digits than a form or schema may display.
            ' 0.123456789D is kept and serialized in full, with no rounding to two places.
            Return Me.q06061AA8102Field
        End Get
        Set
            Me.q06061AA8102Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8102Specified() As Boolean
        Get
            Return Me.q06061AA8102FieldSpecified
        End Get
        Set
            Me.q06061AA8102FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8103")>  _
    Public Property Q06061AA8103() As Decimal
        Get
            Return Me.q06061AA8103Field
        End Get
        Set
            Me.q06061AA8103Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8103Specified() As Boolean
        Get
            Return Me.q06061AA8103FieldSpecified
        End Get
        Set
            Me.q06061AA8103FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8104-soma")>  _
    Public Property Q06061AA8104soma() As Decimal
        Get
            ' Like the other -soma properties, Q06061AA8104soma is plain storage. Its getter
            ' returns the last value assigned or read and performs no addition over any other
            ' property.
            Return Me.q06061AA8104somaField
        End Get
        Set
            ' Assigning a -soma amount does not set any other field either. Both the value and its
            ' companion must be set for the element to appear.
            Me.q06061AA8104somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8104somaSpecified() As Boolean
        Get
            Return Me.q06061AA8104somaFieldSpecified
        End Get
        Set
            Me.q06061AA8104somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8105-soma")>  _
    Public Property Q06061AA8105soma() As Decimal
        Get
            ' Q06061AA8105soma directly follows Q06061AA8104soma, so two -soma elements appear
            ' side by side in the output when both companions are True. Neither one's value
            ' depends on the other.
            Return Me.q06061AA8105somaField
        End Get
        Set
            Me.q06061AA8105somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8105somaSpecified() As Boolean
        Get
            Return Me.q06061AA8105somaFieldSpecified
        End Get
        Set
            Me.q06061AA8105somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8106")>  _
    Public Property Q06061AA8106() As Decimal
        Get
            ' After two -soma properties, the sequence returns to a plain amount. Like every
            ' property here, Q06061AA8106 is written only when its own companion is True.
            Return Me.q06061AA8106Field
        End Get
        Set
            Me.q06061AA8106Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8106Specified() As Boolean
        Get
            Return Me.q06061AA8106FieldSpecified
        End Get
        Set
            Me.q06061AA8106FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8107")>  _
    Public Property Q06061AA8107() As Decimal
        Get
            Return Me.q06061AA8107Field
        End Get
        Set
            Me.q06061AA8107Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8107Specified() As Boolean
        Get
            Return Me.q06061AA8107FieldSpecified
        End Get
        Set
            Me.q06061AA8107FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8108-soma")>  _
    Public Property Q06061AA8108soma() As Decimal
        Get
            ' A -soma value read from XML is returned as read, even when it does not equal any
            ' combination of the amounts read alongside it. No consistency check happens in these
            ' accessors.
            Return Me.q06061AA8108somaField
        End Get
        Set
            Me.q06061AA8108somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8108somaSpecified() As Boolean
        Get
            Return Me.q06061AA8108somaFieldSpecified
        End Get
        Set
            Me.q06061AA8108somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8109")>  _
    Public Property Q06061AA8109() As Decimal
        Get
            Return Me.q06061AA8109Field
        End Get
        Set
            Me.q06061AA8109Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8109Specified() As Boolean
        Get
            Return Me.q06061AA8109FieldSpecified
        End Get
        Set
            Me.q06061AA8109FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8110")>  _
    Public Property Q06061AA8110() As Decimal
        Get
            ' A value read from XML replaces the field outright. Deserialization builds a new
            ' instance, so there is no merging with values from an earlier object.
            Return Me.q06061AA8110Field
        End Get
        Set
            Me.q06061AA8110Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8110Specified() As Boolean
        Get
            Return Me.q06061AA8110FieldSpecified
        End Get
        Set
            Me.q06061AA8110FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8111-soma")>  _
    Public Property Q06061AA8111soma() As Decimal
        Get
            ' Q06061AA8111soma is stored independently, like the other -soma amounts. Setting
            ' Q06061AA8109 and Q06061AA8110 to 4 and 6 leaves this getter returning its previously
            ' stored value, not 10.
            Return Me.q06061AA8111somaField
        End Get
        Set
            Me.q06061AA8111somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8111somaSpecified() As Boolean
        Get
            Return Me.q06061AA8111somaFieldSpecified
        End Get
        Set
            Me.q06061AA8111somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8112")>  _
    Public Property Q06061AA8112() As Decimal
        Get
            Return Me.q06061AA8112Field
        End Get
        Set
            Me.q06061AA8112Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8112Specified() As Boolean
        Get
            Return Me.q06061AA8112FieldSpecified
        End Get
        Set
            Me.q06061AA8112FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8113")>  _
    Public Property Q06061AA8113() As Decimal
        Get
            Return Me.q06061AA8113Field
        End Get
        Set
            Me.q06061AA8113Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8113Specified() As Boolean
        Get
            Return Me.q06061AA8113FieldSpecified
        End Get
        Set
            Me.q06061AA8113FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8114")>  _
    Public Property Q06061AA8114() As Decimal
        Get
            ' Setting Q06061AA8114 to 0 with its companion True writes
            ' <Q06-061A-A8114>0</Q06-061A-A8114>. Reading that back yields 0 with the companion
            ' True, distinct from an absent element.
            Return Me.q06061AA8114Field
        End Get
        Set
            Me.q06061AA8114Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8114Specified() As Boolean
        Get
            Return Me.q06061AA8114FieldSpecified
        End Get
        Set
            Me.q06061AA8114FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8115-soma")>  _
    Public Property Q06061AA8115soma() As Decimal
        Get
            ' Q06061AA8115soma and Q06061AA8116soma are adjacent -soma pairs with separate fields.
            ' Assigning one leaves the other's value and companion untouched.
            Return Me.q06061AA8115somaField
        End Get
        Set
            Me.q06061AA8115somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8115somaSpecified() As Boolean
        Get
            Return Me.q06061AA8115somaFieldSpecified
        End Get
        Set
            Me.q06061AA8115somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8116-soma")>  _
    Public Property Q06061AA8116soma() As Decimal
        Get
            ' When only one of the two adjacent -soma companions is True, only that element
            ' appears. The serializer writes nothing in place of the skipped one.
            Return Me.q06061AA8116somaField
        End Get
        Set
            Me.q06061AA8116somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8116somaSpecified() As Boolean
        Get
            Return Me.q06061AA8116somaFieldSpecified
        End Get
        Set
            Me.q06061AA8116somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8117")>  _
    Public Property Q06061AA8117() As Decimal
        Get
            Return Me.q06061AA8117Field
        End Get
        Set
            Me.q06061AA8117Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8117Specified() As Boolean
        Get
            Return Me.q06061AA8117FieldSpecified
        End Get
        Set
            Me.q06061AA8117FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8118")>  _
    Public Property Q06061AA8118() As Decimal
        Get
            ' Because each amount's presence is governed only by its own companion, any subset of
            ' these elements can be written without affecting the others.
            Return Me.q06061AA8118Field
        End Get
        Set
            Me.q06061AA8118Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8118Specified() As Boolean
        Get
            Return Me.q06061AA8118FieldSpecified
        End Get
        Set
            Me.q06061AA8118FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8119")>  _
    Public Property Q06061AA8119() As Decimal
        Get
            Return Me.q06061AA8119Field
        End Get
        Set
            Me.q06061AA8119Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8119Specified() As Boolean
        Get
            Return Me.q06061AA8119FieldSpecified
        End Get
        Set
            Me.q06061AA8119FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8120")>  _
    Public Property Q06061AA8120() As Decimal
        Get
            Return Me.q06061AA8120Field
        End Get
        Set
            Me.q06061AA8120Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8120Specified() As Boolean
        Get
            Return Me.q06061AA8120FieldSpecified
        End Get
        Set
            Me.q06061AA8120FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8121")>  _
    Public Property Q06061AA8121() As Decimal
        Get
            ' The getter never returns Nothing, because Decimal is a value type. Callers needing
            ' "no value" must rely on Q06061AA8121Specified rather than a null check.
            Return Me.q06061AA8121Field
        End Get
        Set
            Me.q06061AA8121Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8121Specified() As Boolean
        Get
            Return Me.q06061AA8121FieldSpecified
        End Get
        Set
            Me.q06061AA8121FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8122-soma")>  _
    Public Property Q06061AA8122soma() As Decimal
        Get
            ' Q06061AA8122soma, like every -soma amount, is serialized under the exact name
            ' Q06-061A-A8122-soma. The -soma part belongs to the element name and must be kept
            ' when editing the attribute string.
            Return Me.q06061AA8122somaField
        End Get
        Set
            Me.q06061AA8122somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8122somaSpecified() As Boolean
        Get
            Return Me.q06061AA8122somaFieldSpecified
        End Get
        Set
            Me.q06061AA8122somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8123")>  _
    Public Property Q06061AA8123() As Decimal
        Get
            Return Me.q06061AA8123Field
        End Get
        Set
            Me.q06061AA8123Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8123Specified() As Boolean
        Get
            Return Me.q06061AA8123FieldSpecified
        End Get
        Set
            Me.q06061AA8123FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8124")>  _
    Public Property Q06061AA8124() As Decimal
        Get
            Return Me.q06061AA8124Field
        End Get
        Set
            Me.q06061AA8124Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8124Specified() As Boolean
        Get
            Return Me.q06061AA8124FieldSpecified
        End Get
        Set
            Me.q06061AA8124FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8125")>  _
    Public Property Q06061AA8125() As Decimal
        Get
            ' A negative amount is written with a leading minus. -250.75 produces
            ' <Q06-061A-A8125>-250.75</Q06-061A-A8125>, and reading that text restores -250.75
            ' with the same scale.
            Return Me.q06061AA8125Field
        End Get
        Set
            Me.q06061AA8125Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8125Specified() As Boolean
        Get
            Return Me.q06061AA8125FieldSpecified
        End Get
        Set
            Me.q06061AA8125FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8126")>  _
    Public Property Q06061AA8126() As Decimal
        Get
            Return Me.q06061AA8126Field
        End Get
        Set
            Me.q06061AA8126Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8126Specified() As Boolean
        Get
            Return Me.q06061AA8126FieldSpecified
        End Get
        Set
            Me.q06061AA8126FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8127-soma")>  _
    Public Property Q06061AA8127soma() As Decimal
        Get
            ' Q06061AA8127soma returns whatever the last setter call or deserialization stored.
            ' Editing the amounts around it in code never refreshes this value.
            Return Me.q06061AA8127somaField
        End Get
        Set
            Me.q06061AA8127somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8127somaSpecified() As Boolean
        Get
            Return Me.q06061AA8127somaFieldSpecified
        End Get
        Set
            Me.q06061AA8127somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8128")>  _
    Public Property Q06061AA8128() As Decimal
        Get
            Return Me.q06061AA8128Field
        End Get
        Set
            Me.q06061AA8128Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8128Specified() As Boolean
        Get
            Return Me.q06061AA8128FieldSpecified
        End Get
        Set
            Me.q06061AA8128FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8129")>  _
    Public Property Q06061AA8129() As Decimal
        Get
            Return Me.q06061AA8129Field
        End Get
        Set
            Me.q06061AA8129Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8129Specified() As Boolean
        Get
            Return Me.q06061AA8129FieldSpecified
        End Get
        Set
            Me.q06061AA8129FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8130")>  _
    Public Property Q06061AA8130() As Decimal
        Get
            Return Me.q06061AA8130Field
        End Get
        Set
            Me.q06061AA8130Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8130Specified() As Boolean
        Get
            Return Me.q06061AA8130FieldSpecified
        End Get
        Set
            Me.q06061AA8130FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8131")>  _
    Public Property Q06061AA8131() As Decimal
        Get
            ' Each value property's type must stay Decimal for the companion pattern to work as it
            ' does. The serializer treats a non-nullable value type as always present unless a
            ' Specified companion says otherwise.
            Return Me.q06061AA8131Field
        End Get
        Set
            Me.q06061AA8131Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8131Specified() As Boolean
        Get
            Return Me.q06061AA8131FieldSpecified
        End Get
        Set
            Me.q06061AA8131FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8132")>  _
    Public Property Q06061AA8132() As Decimal
        Get
            Return Me.q06061AA8132Field
        End Get
        Set
            Me.q06061AA8132Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8132Specified() As Boolean
        Get
            Return Me.q06061AA8132FieldSpecified
        End Get
        Set
            Me.q06061AA8132FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8133")>  _
    Public Property Q06061AA8133() As Decimal
        Get
            Return Me.q06061AA8133Field
        End Get
        Set
            Me.q06061AA8133Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8133Specified() As Boolean
        Get
            Return Me.q06061AA8133FieldSpecified
        End Get
        Set
            Me.q06061AA8133FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8172")>  _
    Public Property Q06061AA8172() As Decimal
        Get
            ' Q06061AA8172 is declared after Q06061AA8133 and before Q06061AA8134, out of numeric
            ' order. Since output order follows declaration order, Q06-061A-A8172 is written
            ' between those two elements.
            Return Me.q06061AA8172Field
        End Get
        Set
            Me.q06061AA8172Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8172Specified() As Boolean
        Get
            Return Me.q06061AA8172FieldSpecified
        End Get
        Set
            Me.q06061AA8172FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8173")>  _
    Public Property Q06061AA8173() As Decimal
        Get
            ' Q06061AA8173 continues the out-of-order run started by Q06061AA8172. With both
            ' companions True, the output reads A8133, A8172, A8173, then A8134.
            Return Me.q06061AA8173Field
        End Get
        Set
            Me.q06061AA8173Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8173Specified() As Boolean
        Get
            Return Me.q06061AA8173FieldSpecified
        End Get
        Set
            Me.q06061AA8173FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8134")>  _
    Public Property Q06061AA8134() As Decimal
        Get
            Return Me.q06061AA8134Field
        End Get
        Set
            Me.q06061AA8134Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8134Specified() As Boolean
        Get
            Return Me.q06061AA8134FieldSpecified
        End Get
        Set
            Me.q06061AA8134FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8135")>  _
    Public Property Q06061AA8135() As Decimal
        Get
            ' Values are held as assigned. Two separate instances holding the same amount write
            ' the same text only if their scales match, so 3.0 and 3.00 serialize differently.
            Return Me.q06061AA8135Field
        End Get
        Set
            Me.q06061AA8135Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8135Specified() As Boolean
        Get
            Return Me.q06061AA8135FieldSpecified
        End Get
        Set
            Me.q06061AA8135FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8136")>  _
    Public Property Q06061AA8136() As Decimal
        Get
            Return Me.q06061AA8136Field
        End Get
        Set
            Me.q06061AA8136Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8136Specified() As Boolean
        Get
            Return Me.q06061AA8136FieldSpecified
        End Get
        Set
            Me.q06061AA8136FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8137")>  _
    Public Property Q06061AA8137() As Decimal
        Get
            Return Me.q06061AA8137Field
        End Get
        Set
            Me.q06061AA8137Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8137Specified() As Boolean
        Get
            Return Me.q06061AA8137FieldSpecified
        End Get
        Set
            Me.q06061AA8137FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8138-soma")>  _
    Public Property Q06061AA8138soma() As Decimal
        Get
            ' Q06061AA8138soma is stored, not computed. Any value a caller assigns is serialized
            ' as given once Q06061AA8138somaSpecified is True.
            Return Me.q06061AA8138somaField
        End Get
        Set
            Me.q06061AA8138somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8138somaSpecified() As Boolean
        Get
            Return Me.q06061AA8138somaFieldSpecified
        End Get
        Set
            Me.q06061AA8138somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8174")>  _
    Public Property Q06061AA8174() As Decimal
        Get
            ' Q06061AA8174 and Q06061AA8175 are declared between Q06061AA8138soma and
            ' Q06061AA8139. Because of declaration order, their elements appear there in the
            ' output rather than after A8143.
            Return Me.q06061AA8174Field
        End Get
        Set
            Me.q06061AA8174Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8174Specified() As Boolean
        Get
            Return Me.q06061AA8174FieldSpecified
        End Get
        Set
            Me.q06061AA8174FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8175")>  _
    Public Property Q06061AA8175() As Decimal
        Get
            ' Reading accepts Q06-061A-A8175 only under that exact element name. XML element names
            ' are case-sensitive, so a differently cased tag does not fill this field.
            Return Me.q06061AA8175Field
        End Get
        Set
            Me.q06061AA8175Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8175Specified() As Boolean
        Get
            Return Me.q06061AA8175FieldSpecified
        End Get
        Set
            Me.q06061AA8175FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8139")>  _
    Public Property Q06061AA8139() As Decimal
        Get
            ' After the Q06061AA8174 and Q06061AA8175 block, numbering resumes with Q06061AA8139.
            ' This returns its own field, unaffected by whether the preceding out-of-order
            ' elements were present.
            Return Me.q06061AA8139Field
        End Get
        Set
            Me.q06061AA8139Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8139Specified() As Boolean
        Get
            Return Me.q06061AA8139FieldSpecified
        End Get
        Set
            Me.q06061AA8139FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8140")>  _
    Public Property Q06061AA8140() As Decimal
        Get
            Return Me.q06061AA8140Field
        End Get
        Set
            Me.q06061AA8140Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8140Specified() As Boolean
        Get
            Return Me.q06061AA8140FieldSpecified
        End Get
        Set
            Me.q06061AA8140FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8141-soma")>  _
    Public Property Q06061AA8141soma() As Decimal
        Get
            ' Q06061AA8141soma is the last -soma property declared. Like the others, it holds only
            ' what was stored and does not aggregate any of the amounts before or after it.
            Return Me.q06061AA8141somaField
        End Get
        Set
            Me.q06061AA8141somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8141somaSpecified() As Boolean
        Get
            Return Me.q06061AA8141somaFieldSpecified
        End Get
        Set
            Me.q06061AA8141somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8142")>  _
    Public Property Q06061AA8142() As Decimal
        Get
            ' As with every amount here, an unset Q06061AA8142 reads as 0. Its companion must be
            ' checked before treating that 0 as a value taken from the XML.
            Return Me.q06061AA8142Field
        End Get
        Set
            Me.q06061AA8142Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8142Specified() As Boolean
        Get
            Return Me.q06061AA8142FieldSpecified
        End Get
        Set
            Me.q06061AA8142FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-061A-A8143")>  _
    Public Property Q06061AA8143() As Decimal
        Get
            ' Q06061AA8143 is the last element declared, so when its companion is True it is the
            ' final element written for these amounts. A property declared after it would be
            ' written later still.
            Return Me.q06061AA8143Field
        End Get
        Set
            ' Assigning the last amount is enough to store it but not to emit it. Serialization
            ' still skips Q06-061A-A8143 until Q06061AA8143Specified is set to True.
            Me.q06061AA8143Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06061AA8143Specified() As Boolean
        Get
            ' This companion starts as False on a new instance. The final element therefore
            ' appears only after a caller or the deserializer sets it.
            Return Me.q06061AA8143FieldSpecified
        End Get
        Set
            ' Setting this to False after a value was read keeps the value in q06061AA8143Field
            ' but drops the element on the next serialization. The amount stays readable in code
            ' without being written out.
            Me.q06061AA8143FieldSpecified = value
        End Set
    End Property
End Class
