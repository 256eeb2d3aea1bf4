' Holds a set of decimal figures that System.Xml.Serialization.XmlSerializer writes to and reads
' from XML elements, with each element's hyphenated name fixed by an XmlElementAttribute. Each
' decimal property except the last is paired with a Boolean property that has the same name plus
' "Specified". The serializer writes the element only when that flag is True, and it sets the flag
' to True when it reads the element, so callers can tell an absent element from an explicit 0.
' Value and flag are kept in separate fields and neither setter changes the other, so code that
' fills the object must set both before serializing. The final property has no flag and is written
' on every serialization.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization


Partial Public Class AnexoCPCES2008Type
    
    ''' <summary>
    ''' Hyphens are not legal in Visual Basic identifiers, so the attribute carries the real element
    ''' name. Here "Q08-086-C6056-3" binds to Q08086C60563 by dropping its three hyphens. Editing
    ''' this string changes which XML element is read and written, while the property name stays the
    ''' same for code that uses it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6056-3")>  _
    Public Property Q08086C60563() As Decimal
        Get
            ' The getter returns the stored number whether or not the element was ever present.
            ' After reading a document without Q08-086-C6056-3 it yields Decimal's default of 0,
            ' so check Q08086C60563Specified before treating a 0 as a real figure.
            Return Me.q08086C60563Field
        End Get
        Set
            ' Assigning here only stores the number and leaves Q08086C60563Specified as it was. On
            ' a new instance, a value such as 125.40 set here is left out of the output until the
            ' flag is also set to True.
            Me.q08086C60563Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag from being written as an element of its own. XmlSerializer still
    ''' finds it because its name is the value property's name followed by "Specified", and it uses
    ''' it to decide whether Q08-086-C6056-3 is emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60563Specified() As Boolean
        Get
            ' After deserialization this is True only if the element appeared in the input. A
            ' freshly constructed instance reports False, because Boolean fields start at False.
            Return Me.q08086C60563FieldSpecified
        End Get
        Set
            ' Setting False suppresses the element on output even when the value is nonzero.
            ' Setting True emits it even when the value is 0, which is then written as the text 0.
            Me.q08086C60563FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' "Q08-086-C6056-4" binds to Q08086C60564. The serializer links each flag by the exact
    ''' property name plus "Specified", not by the element name, so the attribute string can change
    ''' without breaking the pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6056-4")>  _
    Public Property Q08086C60564() As Decimal
        Get
            Return Me.q08086C60564Field
        End Get
        Set
            Me.q08086C60564Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' If Q08086C60564 were renamed without renaming this flag to match, the pairing would be lost.
    ''' The serializer would then treat the value as always present and write it on every call, and
    ''' this flag would have no effect.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60564Specified() As Boolean
        Get
            Return Me.q08086C60564FieldSpecified
        End Get
        Set
            Me.q08086C60564FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because this is a Decimal, the serializer writes it in invariant form with a period as the
    ''' decimal separator, whatever the machine's regional settings. For example, 1234.5 becomes the
    ''' text 1234.5, never 1234,5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6056-5")>  _
    Public Property Q08086C60565() As Decimal
        Get
            ' If the element's text is not a valid decimal, XmlSerializer.Deserialize throws
            ' InvalidOperationException with the format failure as its inner exception. The
            ' property is not left quietly at 0 in that case.
            Return Me.q08086C60565Field
        End Get
        Set
            Me.q08086C60565Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag for Q08086C60565 has its own field, separate from the value. Code that copies one
    ''' instance into another, or resets it, must carry both members of each pair to reproduce the
    ''' same XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60565Specified() As Boolean
        Get
            Return Me.q08086C60565FieldSpecified
        End Get
        Set
            ' The setter does no validation. A negative number such as -3.75 is stored and later
            ' written as -3.75, and once a Decimal has been supplied the assignment cannot fail.
            Me.q08086C60565FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C6056 run declared here starts at suffix 3 and ends at suffix 6. "Q08-086-C6056-6" binds
    ''' to Q08086C60566.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6056-6")>  _
    Public Property Q08086C60566() As Decimal
        Get
            ' No rounding or rescaling is applied on the way out, and Decimal keeps trailing
            ' zeros. A value read as 10.50 keeps scale 2 and is written back as 10.50, not 10.5.
            Return Me.q08086C60566Field
        End Get
        Set
            Me.q08086C60566Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Together with its value, this flag gives three states after reading: element absent (False
    ''' and 0), present as zero (True and 0), and present with a figure (True and a nonzero value).
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60566Specified() As Boolean
        Get
            Return Me.q08086C60566FieldSpecified
        End Get
        Set
            Me.q08086C60566FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C6057 run covers suffixes 1 through 6 in order. "Q08-086-C6057-1" binds to Q08086C60571.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6057-1")>  _
    Public Property Q08086C60571() As Decimal
        Get
            ' Decimal stores base-ten digits without binary rounding. A value such as 0.1 read
            ' from the XML therefore comes back out exactly as 0.1 instead of drifting the way a
            ' Double might.
            Return Me.q08086C60571Field
        End Get
        Set
            ' When read, input text with leading zeros such as 007.50 parses to 7.50. It is
            ' written back as 7.50, so a round trip can change the text while keeping the number.
            Me.q08086C60571Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The setter holds no logic, so the flag may be set before or after the value. Only the state
    ''' of both at the moment Serialize runs decides the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60571Specified() As Boolean
        Get
            Return Me.q08086C60571FieldSpecified
        End Get
        Set
            Me.q08086C60571FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XML names are case-sensitive. An input element spelled with a lowercase q, or with its
    ''' hyphens moved, does not bind to Q08086C60572, which then keeps its default of 0 with its
    ''' flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6057-2")>  _
    Public Property Q08086C60572() As Decimal
        Get
            Return Me.q08086C60572Field
        End Get
        Set
            Me.q08086C60572Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Deserialization builds a new instance, so every flag starts False. The serializer then turns
    ''' on only the flags whose elements it actually meets, leaving the rest False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60572Specified() As Boolean
        Get
            Return Me.q08086C60572FieldSpecified
        End Get
        Set
            Me.q08086C60572FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6057-3")>  _
    Public Property Q08086C60573() As Decimal
        Get
            Return Me.q08086C60573Field
        End Get
        Set
            ' When reading, thousands separators and exponent forms such as 1,000 or 1E3 are not
            ' accepted as a decimal for this element. Deserialization fails instead of storing a
            ' number.
            Me.q08086C60573Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60573Specified() As Boolean
        Get
            Return Me.q08086C60573FieldSpecified
        End Get
        Set
            ' To drop this element from later output, set this flag to False. Setting the value to
            ' 0 alone still writes a zero element while the flag stays True.
            Me.q08086C60573FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serializing and then deserializing reproduces the value and a True flag for each element
    ''' that was emitted. Any pair whose flag was False comes back as 0 with a False flag, whatever
    ''' value it held before.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6057-4")>  _
    Public Property Q08086C60574() As Decimal
        Get
            Return Me.q08086C60574Field
        End Get
        Set
            Me.q08086C60574Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60574Specified() As Boolean
        Get
            Return Me.q08086C60574FieldSpecified
        End Get
        Set
            Me.q08086C60574FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' "Q08-086-C6057-5" binds to Q08086C60575. The sign and white space around the digits are
    ''' tolerated on read, so " +5 " is accepted as 5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6057-5")>  _
    Public Property Q08086C60575() As Decimal
        Get
            Return Me.q08086C60575Field
        End Get
        Set
            Me.q08086C60575Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' While this flag is False, any number stored in Q08086C60575 is still visible to code that
    ''' reads the property. Only the XML leaves it out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60575Specified() As Boolean
        Get
            Return Me.q08086C60575FieldSpecified
        End Get
        Set
            Me.q08086C60575FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6057-6")>  _
    Public Property Q08086C60576() As Decimal
        Get
            ' An element that is present but empty has no digits to parse as a decimal. Reading it
            ' therefore makes deserialization fail, rather than setting 0 with the flag True.
            Return Me.q08086C60576Field
        End Get
        Set
            Me.q08086C60576Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60576Specified() As Boolean
        Get
            Return Me.q08086C60576FieldSpecified
        End Get
        Set
            Me.q08086C60576FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C6058 run again covers suffixes 1 through 6. "Q08-086-C6058-1" binds to Q08086C60581.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6058-1")>  _
    Public Property Q08086C60581() As Decimal
        Get
            Return Me.q08086C60581Field
        End Get
        Set
            Me.q08086C60581Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60581Specified() As Boolean
        Get
            Return Me.q08086C60581FieldSpecified
        End Get
        Set
            Me.q08086C60581FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6058-2")>  _
    Public Property Q08086C60582() As Decimal
        Get
            ' Decimal equality ignores scale, so 2.5 and 2.50 compare equal here even though they
            ' are written to the XML differently. Text-level comparisons of the output can differ
            ' where numeric ones do not.
            Return Me.q08086C60582Field
        End Get
        Set
            Me.q08086C60582Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60582Specified() As Boolean
        Get
            Return Me.q08086C60582FieldSpecified
        End Get
        Set
            ' None of these accessors takes a lock. A Decimal write is not atomic, so an instance
            ' shared between threads needs outside synchronization to avoid a reader seeing a
            ' half-written value.
            Me.q08086C60582FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6058-3")>  _
    Public Property Q08086C60583() As Decimal
        Get
            Return Me.q08086C60583Field
        End Get
        Set
            Me.q08086C60583Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60583Specified() As Boolean
        Get
            Return Me.q08086C60583FieldSpecified
        End Get
        Set
            Me.q08086C60583FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An input number larger than Decimal can hold, roughly 7.9E+28 in magnitude, cannot be
    ''' stored. Deserialization fails with an overflow wrapped in InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6058-4")>  _
    Public Property Q08086C60584() As Decimal
        Get
            Return Me.q08086C60584Field
        End Get
        Set
            Me.q08086C60584Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60584Specified() As Boolean
        Get
            Return Me.q08086C60584FieldSpecified
        End Get
        Set
            Me.q08086C60584FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6058-5")>  _
    Public Property Q08086C60585() As Decimal
        Get
            Return Me.q08086C60585Field
        End Get
        Set
            Me.q08086C60585Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60585Specified() As Boolean
        Get
            Return Me.q08086C60585FieldSpecified
        End Get
        Set
            Me.q08086C60585FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6058-6")>  _
    Public Property Q08086C60586() As Decimal
        Get
            Return Me.q08086C60586Field
        End Get
        Set
            Me.q08086C60586Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60586Specified() As Boolean
        Get
            Return Me.q08086C60586FieldSpecified
        End Get
        Set
            Me.q08086C60586FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C6059 run covers suffixes 1 through 6. With Q08086C60591 set to 0 and its flag set to
    ''' True, the output carries an element named Q08-086-C6059-1 whose text is 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6059-1")>  _
    Public Property Q08086C60591() As Decimal
        Get
            Return Me.q08086C60591Field
        End Get
        Set
            Me.q08086C60591Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60591Specified() As Boolean
        Get
            Return Me.q08086C60591FieldSpecified
        End Get
        Set
            Me.q08086C60591FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6059-2")>  _
    Public Property Q08086C60592() As Decimal
        Get
            Return Me.q08086C60592Field
        End Get
        Set
            Me.q08086C60592Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60592Specified() As Boolean
        Get
            Return Me.q08086C60592FieldSpecified
        End Get
        Set
            Me.q08086C60592FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6059-3")>  _
    Public Property Q08086C60593() As Decimal
        Get
            Return Me.q08086C60593Field
        End Get
        Set
            Me.q08086C60593Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60593Specified() As Boolean
        Get
            Return Me.q08086C60593FieldSpecified
        End Get
        Set
            Me.q08086C60593FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6059-4")>  _
    Public Property Q08086C60594() As Decimal
        Get
            Return Me.q08086C60594Field
        End Get
        Set
            Me.q08086C60594Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60594Specified() As Boolean
        Get
            Return Me.q08086C60594FieldSpecified
        End Get
        Set
            Me.q08086C60594FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6059-5")>  _
    Public Property Q08086C60595() As Decimal
        Get
            Return Me.q08086C60595Field
        End Get
        Set
            Me.q08086C60595Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60595Specified() As Boolean
        Get
            Return Me.q08086C60595FieldSpecified
        End Get
        Set
            Me.q08086C60595FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6059-6")>  _
    Public Property Q08086C60596() As Decimal
        Get
            Return Me.q08086C60596Field
        End Get
        Set
            Me.q08086C60596Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60596Specified() As Boolean
        Get
            Return Me.q08086C60596FieldSpecified
        End Get
        Set
            Me.q08086C60596FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C6060 run starts here with "Q08-086-C6060-1", which binds to Q08086C60601. Reading -12.3
    ''' for it stores -12.3 and sets Q08086C60601Specified to True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6060-1")>  _
    Public Property Q08086C60601() As Decimal
        Get
            Return Me.q08086C60601Field
        End Get
        Set
            Me.q08086C60601Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60601Specified() As Boolean
        Get
            Return Me.q08086C60601FieldSpecified
        End Get
        Set
            Me.q08086C60601FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6060-2")>  _
    Public Property Q08086C60602() As Decimal
        Get
            Return Me.q08086C60602Field
        End Get
        Set
            Me.q08086C60602Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60602Specified() As Boolean
        Get
            Return Me.q08086C60602FieldSpecified
        End Get
        Set
            Me.q08086C60602FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6060-3")>  _
    Public Property Q08086C60603() As Decimal
        Get
            Return Me.q08086C60603Field
        End Get
        Set
            Me.q08086C60603Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60603Specified() As Boolean
        Get
            Return Me.q08086C60603FieldSpecified
        End Get
        Set
            Me.q08086C60603FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' To report 250 for Q08-086-C6060-4, assign 250D to Q08086C60604 and True to
    ''' Q08086C60604Specified. Doing only the first yields no element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6060-4")>  _
    Public Property Q08086C60604() As Decimal
        Get
            Return Me.q08086C60604Field
        End Get
        Set
            Me.q08086C60604Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60604Specified() As Boolean
        Get
            Return Me.q08086C60604FieldSpecified
        End Get
        Set
            Me.q08086C60604FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6060-5")>  _
    Public Property Q08086C60605() As Decimal
        Get
            Return Me.q08086C60605Field
        End Get
        Set
            Me.q08086C60605Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60605Specified() As Boolean
        Get
            Return Me.q08086C60605FieldSpecified
        End Get
        Set
            Me.q08086C60605FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6060-6")>  _
    Public Property Q08086C60606() As Decimal
        Get
            Return Me.q08086C60606Field
        End Get
        Set
            Me.q08086C60606Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60606Specified() As Boolean
        Get
            Return Me.q08086C60606FieldSpecified
        End Get
        Set
            Me.q08086C60606FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C6061 run covers suffixes 1 through 6. "Q08-086-C6061-1" binds to Q08086C60611.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6061-1")>  _
    Public Property Q08086C60611() As Decimal
        Get
            Return Me.q08086C60611Field
        End Get
        Set
            Me.q08086C60611Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60611Specified() As Boolean
        Get
            Return Me.q08086C60611FieldSpecified
        End Get
        Set
            Me.q08086C60611FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6061-2")>  _
    Public Property Q08086C60612() As Decimal
        Get
            Return Me.q08086C60612Field
        End Get
        Set
            Me.q08086C60612Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60612Specified() As Boolean
        Get
            Return Me.q08086C60612FieldSpecified
        End Get
        Set
            Me.q08086C60612FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6061-3")>  _
    Public Property Q08086C60613() As Decimal
        Get
            Return Me.q08086C60613Field
        End Get
        Set
            Me.q08086C60613Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60613Specified() As Boolean
        Get
            Return Me.q08086C60613FieldSpecified
        End Get
        Set
            Me.q08086C60613FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Clearing this pair for output only needs Q08086C60614Specified set to False. The old value
    ''' remains in memory and reappears in the XML if the flag is later set back to True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6061-4")>  _
    Public Property Q08086C60614() As Decimal
        Get
            Return Me.q08086C60614Field
        End Get
        Set
            Me.q08086C60614Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60614Specified() As Boolean
        Get
            Return Me.q08086C60614FieldSpecified
        End Get
        Set
            Me.q08086C60614FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6061-5")>  _
    Public Property Q08086C60615() As Decimal
        Get
            Return Me.q08086C60615Field
        End Get
        Set
            Me.q08086C60615Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60615Specified() As Boolean
        Get
            Return Me.q08086C60615FieldSpecified
        End Get
        Set
            Me.q08086C60615FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6061-6")>  _
    Public Property Q08086C60616() As Decimal
        Get
            Return Me.q08086C60616Field
        End Get
        Set
            Me.q08086C60616Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60616Specified() As Boolean
        Get
            Return Me.q08086C60616FieldSpecified
        End Get
        Set
            Me.q08086C60616FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C6062 run is the last that covers suffixes 1 through 6. "Q08-086-C6062-1" binds to
    ''' Q08086C60621.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6062-1")>  _
    Public Property Q08086C60621() As Decimal
        Get
            Return Me.q08086C60621Field
        End Get
        Set
            Me.q08086C60621Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60621Specified() As Boolean
        Get
            Return Me.q08086C60621FieldSpecified
        End Get
        Set
            Me.q08086C60621FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6062-2")>  _
    Public Property Q08086C60622() As Decimal
        Get
            Return Me.q08086C60622Field
        End Get
        Set
            Me.q08086C60622Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60622Specified() As Boolean
        Get
            Return Me.q08086C60622FieldSpecified
        End Get
        Set
            Me.q08086C60622FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6062-3")>  _
    Public Property Q08086C60623() As Decimal
        Get
            Return Me.q08086C60623Field
        End Get
        Set
            Me.q08086C60623Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60623Specified() As Boolean
        Get
            Return Me.q08086C60623FieldSpecified
        End Get
        Set
            Me.q08086C60623FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading 0.5 for Q08-086-C6062-4 stores 0.5 with scale 1 and sets the matching flag to True.
    ''' Writing it back produces 0.5 unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6062-4")>  _
    Public Property Q08086C60624() As Decimal
        Get
            Return Me.q08086C60624Field
        End Get
        Set
            Me.q08086C60624Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60624Specified() As Boolean
        Get
            Return Me.q08086C60624FieldSpecified
        End Get
        Set
            Me.q08086C60624FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6062-5")>  _
    Public Property Q08086C60625() As Decimal
        Get
            Return Me.q08086C60625Field
        End Get
        Set
            Me.q08086C60625Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60625Specified() As Boolean
        Get
            Return Me.q08086C60625FieldSpecified
        End Get
        Set
            Me.q08086C60625FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6062-6")>  _
    Public Property Q08086C60626() As Decimal
        Get
            Return Me.q08086C60626Field
        End Get
        Set
            Me.q08086C60626Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60626Specified() As Boolean
        Get
            Return Me.q08086C60626FieldSpecified
        End Get
        Set
            Me.q08086C60626FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' From C6063 onward, each run declares only suffixes 2, 3 and 6. Here "Q08-086-C6063-2" binds
    ''' to Q08086C60632.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6063-2")>  _
    Public Property Q08086C60632() As Decimal
        Get
            Return Me.q08086C60632Field
        End Get
        Set
            Me.q08086C60632Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60632Specified() As Boolean
        Get
            Return Me.q08086C60632FieldSpecified
        End Get
        Set
            Me.q08086C60632FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6063-3")>  _
    Public Property Q08086C60633() As Decimal
        Get
            Return Me.q08086C60633Field
        End Get
        Set
            Me.q08086C60633Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60633Specified() As Boolean
        Get
            Return Me.q08086C60633FieldSpecified
        End Get
        Set
            Me.q08086C60633FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The suffix jumps from 3 to 6 within this run. "Q08-086-C6063-6" binds to Q08086C60636, the
    ''' third and last property of the C6063 run.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6063-6")>  _
    Public Property Q08086C60636() As Decimal
        Get
            Return Me.q08086C60636Field
        End Get
        Set
            Me.q08086C60636Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60636Specified() As Boolean
        Get
            Return Me.q08086C60636FieldSpecified
        End Get
        Set
            Me.q08086C60636FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C6064 run follows the same 2, 3, 6 pattern. "Q08-086-C6064-2" binds to Q08086C60642.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6064-2")>  _
    Public Property Q08086C60642() As Decimal
        Get
            Return Me.q08086C60642Field
        End Get
        Set
            Me.q08086C60642Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60642Specified() As Boolean
        Get
            Return Me.q08086C60642FieldSpecified
        End Get
        Set
            Me.q08086C60642FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6064-3")>  _
    Public Property Q08086C60643() As Decimal
        Get
            Return Me.q08086C60643Field
        End Get
        Set
            Me.q08086C60643Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60643Specified() As Boolean
        Get
            Return Me.q08086C60643FieldSpecified
        End Get
        Set
            Me.q08086C60643FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6064-6")>  _
    Public Property Q08086C60646() As Decimal
        Get
            Return Me.q08086C60646Field
        End Get
        Set
            Me.q08086C60646Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60646Specified() As Boolean
        Get
            Return Me.q08086C60646FieldSpecified
        End Get
        Set
            Me.q08086C60646FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C6065 run again has suffixes 2, 3 and 6. "Q08-086-C6065-2" binds to Q08086C60652.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6065-2")>  _
    Public Property Q08086C60652() As Decimal
        Get
            Return Me.q08086C60652Field
        End Get
        Set
            Me.q08086C60652Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60652Specified() As Boolean
        Get
            Return Me.q08086C60652FieldSpecified
        End Get
        Set
            Me.q08086C60652FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6065-3")>  _
    Public Property Q08086C60653() As Decimal
        Get
            Return Me.q08086C60653Field
        End Get
        Set
            Me.q08086C60653Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60653Specified() As Boolean
        Get
            Return Me.q08086C60653FieldSpecified
        End Get
        Set
            Me.q08086C60653FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6065-6")>  _
    Public Property Q08086C60656() As Decimal
        Get
            Return Me.q08086C60656Field
        End Get
        Set
            Me.q08086C60656Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60656Specified() As Boolean
        Get
            Return Me.q08086C60656FieldSpecified
        End Get
        Set
            Me.q08086C60656FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6066-2")>  _
    Public Property Q08086C60662() As Decimal
        Get
            Return Me.q08086C60662Field
        End Get
        Set
            Me.q08086C60662Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other flags, this one is hidden only from the XML. It remains a public read-write
    ''' property that data binding or copying code sees and can change.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60662Specified() As Boolean
        Get
            Return Me.q08086C60662FieldSpecified
        End Get
        Set
            Me.q08086C60662FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6066-3")>  _
    Public Property Q08086C60663() As Decimal
        Get
            Return Me.q08086C60663Field
        End Get
        Set
            Me.q08086C60663Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60663Specified() As Boolean
        Get
            Return Me.q08086C60663FieldSpecified
        End Get
        Set
            Me.q08086C60663FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6066-6")>  _
    Public Property Q08086C60666() As Decimal
        Get
            Return Me.q08086C60666Field
        End Get
        Set
            Me.q08086C60666Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60666Specified() As Boolean
        Get
            Return Me.q08086C60666FieldSpecified
        End Get
        Set
            Me.q08086C60666FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C6067 run keeps the 2, 3, 6 pattern. "Q08-086-C6067-2" binds to Q08086C60672.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6067-2")>  _
    Public Property Q08086C60672() As Decimal
        Get
            Return Me.q08086C60672Field
        End Get
        Set
            Me.q08086C60672Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60672Specified() As Boolean
        Get
            Return Me.q08086C60672FieldSpecified
        End Get
        Set
            Me.q08086C60672FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6067-3")>  _
    Public Property Q08086C60673() As Decimal
        Get
            Return Me.q08086C60673Field
        End Get
        Set
            Me.q08086C60673Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60673Specified() As Boolean
        Get
            Return Me.q08086C60673FieldSpecified
        End Get
        Set
            Me.q08086C60673FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6067-6")>  _
    Public Property Q08086C60676() As Decimal
        Get
            Return Me.q08086C60676Field
        End Get
        Set
            Me.q08086C60676Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60676Specified() As Boolean
        Get
            Return Me.q08086C60676FieldSpecified
        End Get
        Set
            Me.q08086C60676FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6068-2")>  _
    Public Property Q08086C60682() As Decimal
        Get
            Return Me.q08086C60682Field
        End Get
        Set
            Me.q08086C60682Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60682Specified() As Boolean
        Get
            Return Me.q08086C60682FieldSpecified
        End Get
        Set
            Me.q08086C60682FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6068-3")>  _
    Public Property Q08086C60683() As Decimal
        Get
            Return Me.q08086C60683Field
        End Get
        Set
            Me.q08086C60683Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60683Specified() As Boolean
        Get
            Return Me.q08086C60683FieldSpecified
        End Get
        Set
            Me.q08086C60683FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6068-6")>  _
    Public Property Q08086C60686() As Decimal
        Get
            Return Me.q08086C60686Field
        End Get
        Set
            Me.q08086C60686Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60686Specified() As Boolean
        Get
            Return Me.q08086C60686FieldSpecified
        End Get
        Set
            Me.q08086C60686FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C6069 run has suffixes 2, 3 and 6. "Q08-086-C6069-2" binds to Q08086C60692.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6069-2")>  _
    Public Property Q08086C60692() As Decimal
        Get
            Return Me.q08086C60692Field
        End Get
        Set
            Me.q08086C60692Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60692Specified() As Boolean
        Get
            Return Me.q08086C60692FieldSpecified
        End Get
        Set
            Me.q08086C60692FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6069-3")>  _
    Public Property Q08086C60693() As Decimal
        Get
            Return Me.q08086C60693Field
        End Get
        Set
            Me.q08086C60693Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60693Specified() As Boolean
        Get
            Return Me.q08086C60693FieldSpecified
        End Get
        Set
            Me.q08086C60693FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6069-6")>  _
    Public Property Q08086C60696() As Decimal
        Get
            Return Me.q08086C60696Field
        End Get
        Set
            Me.q08086C60696Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60696Specified() As Boolean
        Get
            Return Me.q08086C60696FieldSpecified
        End Get
        Set
            Me.q08086C60696FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6070-2")>  _
    Public Property Q08086C60702() As Decimal
        Get
            Return Me.q08086C60702Field
        End Get
        Set
            Me.q08086C60702Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60702Specified() As Boolean
        Get
            Return Me.q08086C60702FieldSpecified
        End Get
        Set
            Me.q08086C60702FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6070-3")>  _
    Public Property Q08086C60703() As Decimal
        Get
            Return Me.q08086C60703Field
        End Get
        Set
            Me.q08086C60703Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60703Specified() As Boolean
        Get
            Return Me.q08086C60703FieldSpecified
        End Get
        Set
            Me.q08086C60703FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6070-6")>  _
    Public Property Q08086C60706() As Decimal
        Get
            Return Me.q08086C60706Field
        End Get
        Set
            Me.q08086C60706Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60706Specified() As Boolean
        Get
            Return Me.q08086C60706FieldSpecified
        End Get
        Set
            Me.q08086C60706FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C6071 run is the last with the 2, 3, 6 pattern. "Q08-086-C6071-2" binds to Q08086C60712.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6071-2")>  _
    Public Property Q08086C60712() As Decimal
        Get
            Return Me.q08086C60712Field
        End Get
        Set
            Me.q08086C60712Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60712Specified() As Boolean
        Get
            Return Me.q08086C60712FieldSpecified
        End Get
        Set
            Me.q08086C60712FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6071-3")>  _
    Public Property Q08086C60713() As Decimal
        Get
            Return Me.q08086C60713Field
        End Get
        Set
            Me.q08086C60713Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60713Specified() As Boolean
        Get
            Return Me.q08086C60713FieldSpecified
        End Get
        Set
            Me.q08086C60713FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6071-6")>  _
    Public Property Q08086C60716() As Decimal
        Get
            Return Me.q08086C60716Field
        End Get
        Set
            Me.q08086C60716Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60716Specified() As Boolean
        Get
            Return Me.q08086C60716FieldSpecified
        End Get
        Set
            Me.q08086C60716FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The names change shape here: "Q08-0871-C6072" has two hyphens and no trailing suffix, and it
    ''' binds to Q080871C6072 under the same drop-the-hyphens rule.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0871-C6072")>  _
    Public Property Q080871C6072() As Decimal
        Get
            Return Me.q080871C6072Field
        End Get
        Set
            Me.q080871C6072Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080871C6072Specified() As Boolean
        Get
            Return Me.q080871C6072FieldSpecified
        End Get
        Set
            Me.q080871C6072FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0871-C6073")>  _
    Public Property Q080871C6073() As Decimal
        Get
            Return Me.q080871C6073Field
        End Get
        Set
            Me.q080871C6073Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080871C6073Specified() As Boolean
        Get
            Return Me.q080871C6073FieldSpecified
        End Get
        Set
            Me.q080871C6073FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' "Q08-0871-C6074" binds to Q080871C6074. It keeps the value-plus-flag pairing used
    ''' throughout, so it is written only when Q080871C6074Specified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0871-C6074")>  _
    Public Property Q080871C6074() As Decimal
        Get
            Return Me.q080871C6074Field
        End Get
        Set
            Me.q080871C6074Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080871C6074Specified() As Boolean
        Get
            Return Me.q080871C6074FieldSpecified
        End Get
        Set
            Me.q080871C6074FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-0871-C6075")>  _
    Public Property Q080871C6075() As Decimal
        Get
            Return Me.q080871C6075Field
        End Get
        Set
            Me.q080871C6075Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080871C6075Specified() As Boolean
        Get
            Return Me.q080871C6075FieldSpecified
        End Get
        Set
            Me.q080871C6075FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' "Q08-0871-C6076" binds to Q080871C6076. It is the last property here that has a Specified
    ''' partner.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0871-C6076")>  _
    Public Property Q080871C6076() As Decimal
        Get
            Return Me.q080871C6076Field
        End Get
        Set
            Me.q080871C6076Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q080871C6076Specified() As Boolean
        Get
            Return Me.q080871C6076FieldSpecified
        End Get
        Set
            Me.q080871C6076FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This property has no Specified partner, so its element is written on every serialization. On
    ''' an instance where it was never set, the element's text is 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-0871-C6077-soma")>  _
    Public Property Q080871C6077soma() As Decimal
        Get
            ' When reading a document that lacks "Q08-0871-C6077-soma", this returns 0, and
            ' nothing here tells that case apart from an explicit zero in the input.
            Return Me.q080871C6077somaField
        End Get
        Set
            ' Storing a value is the only thing needed for it to appear in the output. There is no
            ' flag to set, and no way in this property to leave the element out.
            Me.q080871C6077somaField = value
        End Set
    End Property
End Class
