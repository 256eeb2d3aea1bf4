' Maps a block of Decimal, String and Boolean values of AnexoASNCType to hyphen-named XML elements
' so that XmlSerializer can read and write them. Most values come in pairs: the value property
' carries an XmlElementAttribute, and a Boolean companion with the same name plus "Specified"
' carries XmlIgnoreAttribute. XmlSerializer writes an element only while its companion is True,
' and it sets the companion to True when it reads that element back. Every getter and setter only
' returns or stores its own backing field, with no validation, rounding or computation across
' properties. A caller building output must therefore set each value together with its flag.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType
    
    ''' <summary>
    ''' XmlSerializer treats a public Boolean named after another member plus "Specified" as that
    ''' member's presence flag. It writes the matching element only while the flag is True, and it
    ''' sets the flag to True when it reads the element. XmlIgnoreAttribute keeps the flag itself
    ''' from being written as an element of its own.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05181AA58544Specified() As Boolean
        Get
            Return Me.q05A05181AA58544FieldSpecified
        End Get
        Set
            ' Turning the flag off hides the element from the next serialization but leaves the
            ' stored value untouched. Setting the flag back to True later writes the old value
            ' again.
            Me.q05A05181AA58544FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name "Q05A-05181A-A5854-5-soma" contains hyphens, which a VB identifier cannot,
    ''' so XmlElementAttribute binds it to Q05A05181AA58545soma. Each property name in this block is
    ''' its element name with the hyphens removed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5854-5-soma")>  _
    Public Property Q05A05181AA58545soma() As Decimal
        Get
            Return Me.q05A05181AA58545somaField
        End Get
        Set
            ' The setter stores the Decimal exactly as given, and nothing here adds up or checks
            ' other properties. Any relation between this value and its neighbours must be kept by
            ' the caller.
            Me.q05A05181AA58545somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Callers filling the object must set this to True along with the value. For example,
    ''' assigning Q05A05181AA58545soma = 150.25D while this flag stays False yields no
    ''' "Q05A-05181A-A5854-5-soma" element in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05181AA58545somaSpecified() As Boolean
        Get
            Return Me.q05A05181AA58545somaFieldSpecified
        End Get
        Set
            Me.q05A05181AA58545somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal is a value type and cannot hold Nothing. After reading a document without
    ''' "Q05A-05181A-A5855-3", only Q05A05181AA58553Specified tells an absent element apart from a
    ''' real value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5855-3")>  _
    Public Property Q05A05181AA58553() As Decimal
        Get
            Return Me.q05A05181AA58553Field
        End Get
        Set
            Me.q05A05181AA58553Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this to True without ever assigning Q05A05181AA58553 still writes the element, using
    ''' whatever the backing field holds. The flag controls whether the element appears, not what it
    ''' contains.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05181AA58553Specified() As Boolean
        Get
            Return Me.q05A05181AA58553FieldSpecified
        End Get
        Set
            Me.q05A05181AA58553FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer formats Decimal through XmlConvert with invariant culture, so 1234.5D is
    ''' written as "1234.5" whatever the thread culture is. On reading, text such as "1234,5" is
    ''' rejected and Deserialize throws InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5855-4")>  _
    Public Property Q05A05181AA58554() As Decimal
        Get
            Return Me.q05A05181AA58554Field
        End Get
        Set
            Me.q05A05181AA58554Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The value and the flag are separate fields with no link between them, so the order in which
    ''' a caller sets them does not matter. Only their state at the moment of serialization counts.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05181AA58554Specified() As Boolean
        Get
            Return Me.q05A05181AA58554FieldSpecified
        End Get
        Set
            Me.q05A05181AA58554FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' "Q05A-05181A-A5855-5-soma" becomes Q05A05181AA58555soma. The property can be renamed without
    ''' changing the XML as long as this attribute string stays the same, because the element name
    ''' comes from the string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5855-5-soma")>  _
    Public Property Q05A05181AA58555soma() As Decimal
        Get
            Return Me.q05A05181AA58555somaField
        End Get
        Set
            Me.q05A05181AA58555somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' If this stays False, Q05A05181AA58555soma is kept in memory but never reaches the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05181AA58555somaSpecified() As Boolean
        Get
            Return Me.q05A05181AA58555somaFieldSpecified
        End Get
        Set
            Me.q05A05181AA58555somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' None of these XmlElementAttribute declarations gives an Order. The sequence of elements in
    ''' the output therefore follows the member order XmlSerializer discovers on the class, so
    ''' moving declarations around can change that sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5856-1")>  _
    Public Property Q05A05181AA58561() As Decimal
        Get
            Return Me.q05A05181AA58561Field
        End Get
        Set
            Me.q05A05181AA58561Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' During Deserialize this becomes True only when "Q05A-05181A-A5856-1" is present in the
    ''' input. A document lacking the element leaves this flag and the value untouched.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05181AA58561Specified() As Boolean
        Get
            Return Me.q05A05181AA58561FieldSpecified
        End Get
        Set
            Me.q05A05181AA58561FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Negative values and values with many decimal places pass through unchanged, within Decimal's
    ''' range and precision. Numeric text in the XML that exceeds Decimal's range fails to parse,
    ''' and the whole Deserialize call throws.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5856-2")>  _
    Public Property Q05A05181AA58562() As Decimal
        Get
            Return Me.q05A05181AA58562Field
        End Get
        Set
            Me.q05A05181AA58562Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other flags here, this one has a public setter, so any code holding the object can
    ''' hide or expose "Q05A-05181A-A5856-2" without touching the value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05181AA58562Specified() As Boolean
        Get
            Return Me.q05A05181AA58562FieldSpecified
        End Get
        Set
            Me.q05A05181AA58562FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' "Q05A-05181A-A5856-5-soma" maps to Q05A05181AA58565soma. The digit before "-soma" in the
    ''' element name becomes the digit just before "soma" in the property name, here 5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5856-5-soma")>  _
    Public Property Q05A05181AA58565soma() As Decimal
        Get
            Return Me.q05A05181AA58565somaField
        End Get
        Set
            Me.q05A05181AA58565somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Hides or shows "Q05A-05181A-A5856-5-soma" in the output; reading that element back sets this
    ''' to True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05181AA58565somaSpecified() As Boolean
        Get
            Return Me.q05A05181AA58565somaFieldSpecified
        End Get
        Set
            Me.q05A05181AA58565somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' From here the element names run "A5857-1" through "A5857-5-soma". Each becomes a property
    ''' name by dropping hyphens, so "Q05A-05181A-A5857-1" is Q05A05181AA58571.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5857-1")>  _
    Public Property Q05A05181AA58571() As Decimal
        Get
            Return Me.q05A05181AA58571Field
        End Get
        Set
            Me.q05A05181AA58571Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Default handling matches the other pairs: no element in the input means this flag is not set
    ''' by the serializer.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05181AA58571Specified() As Boolean
        Get
            Return Me.q05A05181AA58571FieldSpecified
        End Get
        Set
            Me.q05A05181AA58571FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stores "Q05A-05181A-A5857-2" with no check of sign, scale or magnitude; 0D is a legitimate
    ''' value to write once the flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5857-2")>  _
    Public Property Q05A05181AA58572() As Decimal
        Get
            Return Me.q05A05181AA58572Field
        End Get
        Set
            Me.q05A05181AA58572Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for Q05A05181AA58572; a stored 0D with this flag True is written as an
    ''' element, unlike a False flag, which omits it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05181AA58572Specified() As Boolean
        Get
            Return Me.q05A05181AA58572FieldSpecified
        End Get
        Set
            Me.q05A05181AA58572FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Value for "Q05A-05181A-A5857-3"; the getter hands back the stored Decimal unchanged, so
    ''' repeated reads without a set in between return the same number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5857-3")>  _
    Public Property Q05A05181AA58573() As Decimal
        Get
            Return Me.q05A05181AA58573Field
        End Get
        Set
            Me.q05A05181AA58573Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Any caller that copies values from one AnexoASNCType to another must copy this flag too, or
    ''' the copy will silently drop "Q05A-05181A-A5857-3" on output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05181AA58573Specified() As Boolean
        Get
            Return Me.q05A05181AA58573FieldSpecified
        End Get
        Set
            Me.q05A05181AA58573FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps "Q05A-05181A-A5857-4"; the "-4" suffix becomes the trailing 4 of Q05A05181AA58574.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5857-4")>  _
    Public Property Q05A05181AA58574() As Decimal
        Get
            Return Me.q05A05181AA58574Field
        End Get
        Set
            Me.q05A05181AA58574Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written only when True; XmlIgnoreAttribute makes the serializer skip this property as an
    ''' element while still reading it as the pair's flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05181AA58574Specified() As Boolean
        Get
            Return Me.q05A05181AA58574FieldSpecified
        End Get
        Set
            Me.q05A05181AA58574FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Holds the "Q05A-05181A-A5857-5-soma" element value as supplied. It is not derived from
    ''' Q05A05181AA58571 through Q05A05181AA58574 here, so changing those leaves this value as it
    ''' was.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5857-5-soma")>  _
    Public Property Q05A05181AA58575soma() As Decimal
        Get
            Return Me.q05A05181AA58575somaField
        End Get
        Set
            Me.q05A05181AA58575somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for Q05A05181AA58575soma to appear; a round trip through Deserialize restores
    ''' it to True whenever the element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05181AA58575somaSpecified() As Boolean
        Get
            Return Me.q05A05181AA58575somaFieldSpecified
        End Get
        Set
            Me.q05A05181AA58575somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The "A5858" run consists only of "-soma" elements, mapped one-to-one:
    ''' "Q05A-05181A-A5858-1-soma" to Q05A05181AA58581soma, and so on through 5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5858-1-soma")>  _
    Public Property Q05A05181AA58581soma() As Decimal
        Get
            Return Me.q05A05181AA58581somaField
        End Get
        Set
            Me.q05A05181AA58581somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Paired with Q05A05181AA58581soma by name; renaming either side breaks the pairing, after
    ''' which the value would always be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05181AA58581somaSpecified() As Boolean
        Get
            Return Me.q05A05181AA58581somaFieldSpecified
        End Get
        Set
            Me.q05A05181AA58581somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stored and returned as given, with no rounding, so 10.125D is written as "10.125".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5858-2-soma")>  _
    Public Property Q05A05181AA58582soma() As Decimal
        Get
            Return Me.q05A05181AA58582somaField
        End Get
        Set
            Me.q05A05181AA58582somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Keeps "Q05A-05181A-A5858-2-soma" out of the XML while False, even if Q05A05181AA58582soma
    ''' holds a nonzero number.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05181AA58582somaSpecified() As Boolean
        Get
            Return Me.q05A05181AA58582somaFieldSpecified
        End Get
        Set
            Me.q05A05181AA58582somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Value for "Q05A-05181A-A5858-3-soma"; nothing in this class reads it besides its own getter.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5858-3-soma")>  _
    Public Property Q05A05181AA58583soma() As Decimal
        Get
            Return Me.q05A05181AA58583somaField
        End Get
        Set
            Me.q05A05181AA58583somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of the neighbouring flags: showing one element of the "A5858" run does not show
    ''' the others.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05181AA58583somaSpecified() As Boolean
        Get
            Return Me.q05A05181AA58583somaFieldSpecified
        End Get
        Set
            Me.q05A05181AA58583somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps "Q05A-05181A-A5858-4-soma"; the element name string is what a reader of the XML must
    ''' match, not the property name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5858-4-soma")>  _
    Public Property Q05A05181AA58584soma() As Decimal
        Get
            Return Me.q05A05181AA58584somaField
        End Get
        Set
            Me.q05A05181AA58584somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for Q05A05181AA58584soma, set by XmlSerializer on read and by the caller
    ''' before write.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05181AA58584somaSpecified() As Boolean
        Get
            Return Me.q05A05181AA58584somaFieldSpecified
        End Get
        Set
            Me.q05A05181AA58584somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last of the "A5858" run; "Q05A-05181A-A5858-5-soma" maps to Q05A05181AA58585soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5858-5-soma")>  _
    Public Property Q05A05181AA58585soma() As Decimal
        Get
            Return Me.q05A05181AA58585somaField
        End Get
        Set
            Me.q05A05181AA58585somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The same rule applies as for the other flags: False means the element is omitted regardless
    ''' of the stored Decimal.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05181AA58585somaSpecified() As Boolean
        Get
            Return Me.q05A05181AA58585somaFieldSpecified
        End Get
        Set
            Me.q05A05181AA58585somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name "Q05A-05181A-A5859-5" ends in a plain digit with no "-soma", giving
    ''' Q05A05181AA58595.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05181A-A5859-5")>  _
    Public Property Q05A05181AA58595() As Decimal
        Get
            Return Me.q05A05181AA58595Field
        End Get
        Set
            Me.q05A05181AA58595Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for Q05A05181AA58595; it follows the same read and write rules as the other
    ''' pairs.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05181AA58595Specified() As Boolean
        Get
            Return Me.q05A05181AA58595FieldSpecified
        End Get
        Set
            Me.q05A05181AA58595FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element prefix changes here from "Q05A-05181A" to "Q05A-05182A", and the name loses its
    ''' trailing digit group: "Q05A-05182A-A5860" maps to Q05A05182AA5860.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05182A-A5860")>  _
    Public Property Q05A05182AA5860() As Decimal
        Get
            Return Me.q05A05182AA5860Field
        End Get
        Set
            Me.q05A05182AA5860Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for "Q05A-05182A-A5860"; the caller sets it when supplying the value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05182AA5860Specified() As Boolean
        Get
            Return Me.q05A05182AA5860FieldSpecified
        End Get
        Set
            Me.q05A05182AA5860FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps "Q05A-05182A-A5861" to Q05A05182AA5861 and stores the value with no checks.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05182A-A5861")>  _
    Public Property Q05A05182AA5861() As Decimal
        Get
            Return Me.q05A05182AA5861Field
        End Get
        Set
            Me.q05A05182AA5861Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' When False, the A5861 element is left out even though its value is kept.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05182AA5861Specified() As Boolean
        Get
            Return Me.q05A05182AA5861FieldSpecified
        End Get
        Set
            Me.q05A05182AA5861FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps "Q05A-05182A-A5862"; the value is kept exactly as assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05182A-A5862")>  _
    Public Property Q05A05182AA5862() As Decimal
        Get
            Return Me.q05A05182AA5862Field
        End Get
        Set
            Me.q05A05182AA5862Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of Q05A05182AA5861Specified and the other flags in this prefix group.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05182AA5862Specified() As Boolean
        Get
            Return Me.q05A05182AA5862FieldSpecified
        End Get
        Set
            Me.q05A05182AA5862FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps "Q05A-05182A-A5863"; a negative value is stored and written as is, for example -42.5D
    ''' as "-42.5".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05182A-A5863")>  _
    Public Property Q05A05182AA5863() As Decimal
        Get
            Return Me.q05A05182AA5863Field
        End Get
        Set
            Me.q05A05182AA5863Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for "Q05A-05182A-A5863"; it is set to True on read when the element exists.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05182AA5863Specified() As Boolean
        Get
            Return Me.q05A05182AA5863FieldSpecified
        End Get
        Set
            Me.q05A05182AA5863FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps "Q05A-05182A-A5864-soma", whose hyphen is removed to give Q05A05182AA5864soma. The
    ''' value is stored as given, not computed from A5860 through A5863.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05182A-A5864-soma")>  _
    Public Property Q05A05182AA5864soma() As Decimal
        Get
            Return Me.q05A05182AA5864somaField
        End Get
        Set
            Me.q05A05182AA5864somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unless this is True, "Q05A-05182A-A5864-soma" is not written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05182AA5864somaSpecified() As Boolean
        Get
            Return Me.q05A05182AA5864somaFieldSpecified
        End Get
        Set
            Me.q05A05182AA5864somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The prefix changes to "Q05A-05183A"; "Q05A-05183A-A5865" maps to Q05A05183AA5865.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05183A-A5865")>  _
    Public Property Q05A05183AA5865() As Decimal
        Get
            Return Me.q05A05183AA5865Field
        End Get
        Set
            Me.q05A05183AA5865Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for Q05A05183AA5865; it follows the same rules as every flag here.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05183AA5865Specified() As Boolean
        Get
            Return Me.q05A05183AA5865FieldSpecified
        End Get
        Set
            Me.q05A05183AA5865FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps "Q05A-05183A-A5866"; the getter and setter touch only this property's own field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05183A-A5866")>  _
    Public Property Q05A05183AA5866() As Decimal
        Get
            Return Me.q05A05183AA5866Field
        End Get
        Set
            Me.q05A05183AA5866Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for "Q05A-05183A-A5866"; setting it to False does not reset the value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05183AA5866Specified() As Boolean
        Get
            Return Me.q05A05183AA5866FieldSpecified
        End Get
        Set
            Me.q05A05183AA5866FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps "Q05A-05183A-A5867" without validation.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05183A-A5867")>  _
    Public Property Q05A05183AA5867() As Decimal
        Get
            Return Me.q05A05183AA5867Field
        End Get
        Set
            Me.q05A05183AA5867Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for Q05A05183AA5867.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05183AA5867Specified() As Boolean
        Get
            Return Me.q05A05183AA5867FieldSpecified
        End Get
        Set
            Me.q05A05183AA5867FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps "Q05A-05183A-A5868-soma"; like the other "-soma" properties, it is plain storage with
    ''' no arithmetic.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05183A-A5868-soma")>  _
    Public Property Q05A05183AA5868soma() As Decimal
        Get
            Return Me.q05A05183AA5868somaField
        End Get
        Set
            Me.q05A05183AA5868somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Controls whether "Q05A-05183A-A5868-soma" appears in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05183AA5868somaSpecified() As Boolean
        Get
            Return Me.q05A05183AA5868somaFieldSpecified
        End Get
        Set
            Me.q05A05183AA5868somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The prefix changes to "Q05A-05184A", and this group starts with its "-soma" element,
    ''' "Q05A-05184A-A5869-soma", rather than ending with it. Output position follows member order,
    ''' not name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05184A-A5869-soma")>  _
    Public Property Q05A05184AA5869soma() As Decimal
        Get
            Return Me.q05A05184AA5869somaField
        End Get
        Set
            Me.q05A05184AA5869somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for Q05A05184AA5869soma.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05184AA5869somaSpecified() As Boolean
        Get
            Return Me.q05A05184AA5869somaFieldSpecified
        End Get
        Set
            Me.q05A05184AA5869somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps "Q05A-05184A-A5870" to Q05A05184AA5870.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05184A-A5870")>  _
    Public Property Q05A05184AA5870() As Decimal
        Get
            Return Me.q05A05184AA5870Field
        End Get
        Set
            Me.q05A05184AA5870Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for "Q05A-05184A-A5870".
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05184AA5870Specified() As Boolean
        Get
            Return Me.q05A05184AA5870FieldSpecified
        End Get
        Set
            Me.q05A05184AA5870FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps "Q05A-05184A-A5871"; the value is stored unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05184A-A5871")>  _
    Public Property Q05A05184AA5871() As Decimal
        Get
            Return Me.q05A05184AA5871Field
        End Get
        Set
            Me.q05A05184AA5871Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for Q05A05184AA5871.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05184AA5871Specified() As Boolean
        Get
            Return Me.q05A05184AA5871FieldSpecified
        End Get
        Set
            Me.q05A05184AA5871FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps "Q05A-05184A-A5872".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05184A-A5872")>  _
    Public Property Q05A05184AA5872() As Decimal
        Get
            Return Me.q05A05184AA5872Field
        End Get
        Set
            Me.q05A05184AA5872Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for "Q05A-05184A-A5872".
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05184AA5872Specified() As Boolean
        Get
            Return Me.q05A05184AA5872FieldSpecified
        End Get
        Set
            Me.q05A05184AA5872FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps "Q05A-05184A-A5873"; there is no range check, so any Decimal is accepted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05184A-A5873")>  _
    Public Property Q05A05184AA5873() As Decimal
        Get
            Return Me.q05A05184AA5873Field
        End Get
        Set
            Me.q05A05184AA5873Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for Q05A05184AA5873.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05184AA5873Specified() As Boolean
        Get
            Return Me.q05A05184AA5873FieldSpecified
        End Get
        Set
            Me.q05A05184AA5873FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps "Q05A-05184A-A5874".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05184A-A5874")>  _
    Public Property Q05A05184AA5874() As Decimal
        Get
            Return Me.q05A05184AA5874Field
        End Get
        Set
            Me.q05A05184AA5874Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for "Q05A-05184A-A5874".
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05184AA5874Specified() As Boolean
        Get
            Return Me.q05A05184AA5874FieldSpecified
        End Get
        Set
            Me.q05A05184AA5874FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps "Q05A-05184A-A5875", the last of the "Q05A-05184A" group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05184A-A5875")>  _
    Public Property Q05A05184AA5875() As Decimal
        Get
            Return Me.q05A05184AA5875Field
        End Get
        Set
            Me.q05A05184AA5875Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for Q05A05184AA5875.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05184AA5875Specified() As Boolean
        Get
            Return Me.q05A05184AA5875FieldSpecified
        End Get
        Set
            Me.q05A05184AA5875FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This String has no Specified companion. XmlSerializer leaves the element out when the value
    ''' is Nothing, and writes any other value as element text, with no length or content check
    ''' here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0518A-divulgacao")>  _
    Public Property Q05A0518Adivulgacao() As String
        Get
            Return Me.q05A0518AdivulgacaoField
        End Get
        Set
            Me.q05A0518AdivulgacaoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Boolean is written as "true" or "false", and on reading xs:boolean also accepts "1" and
    ''' "0". Because False is also the value of an absent element, Q05A0519AindicadorSpecified is
    ''' what marks the element as present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0519A-indicador")>  _
    Public Property Q05A0519Aindicador() As Boolean
        Get
            Return Me.q05A0519AindicadorField
        End Get
        Set
            Me.q05A0519AindicadorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for "Q05A-0519A-indicador"; with it False, the element is omitted even if
    ''' Q05A0519Aindicador is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0519AindicadorSpecified() As Boolean
        Get
            Return Me.q05A0519AindicadorFieldSpecified
        End Get
        Set
            Me.q05A0519AindicadorFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The prefix changes to "Q05A-05191A". Names here run in threes, "-1", "-2" and "-3-soma", so
    ''' "Q05A-05191A-A5876-1" maps to Q05A05191AA58761.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5876-1")>  _
    Public Property Q05A05191AA58761() As Decimal
        Get
            Return Me.q05A05191AA58761Field
        End Get
        Set
            Me.q05A05191AA58761Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for Q05A05191AA58761.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58761Specified() As Boolean
        Get
            Return Me.q05A05191AA58761FieldSpecified
        End Get
        Set
            Me.q05A05191AA58761FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps "Q05A-05191A-A5876-2".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5876-2")>  _
    Public Property Q05A05191AA58762() As Decimal
        Get
            Return Me.q05A05191AA58762Field
        End Get
        Set
            Me.q05A05191AA58762Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for "Q05A-05191A-A5876-2".
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58762Specified() As Boolean
        Get
            Return Me.q05A05191AA58762FieldSpecified
        End Get
        Set
            Me.q05A05191AA58762FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps "Q05A-05191A-A5876-3-soma"; it is not computed from the "-1" and "-2" values beside it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5876-3-soma")>  _
    Public Property Q05A05191AA58763soma() As Decimal
        Get
            Return Me.q05A05191AA58763somaField
        End Get
        Set
            Me.q05A05191AA58763somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for Q05A05191AA58763soma.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58763somaSpecified() As Boolean
        Get
            Return Me.q05A05191AA58763somaFieldSpecified
        End Get
        Set
            Me.q05A05191AA58763somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Next triple: "Q05A-05191A-A5877-1" maps to Q05A05191AA58771.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5877-1")>  _
    Public Property Q05A05191AA58771() As Decimal
        Get
            Return Me.q05A05191AA58771Field
        End Get
        Set
            Me.q05A05191AA58771Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58771Specified() As Boolean
        Get
            Return Me.q05A05191AA58771FieldSpecified
        End Get
        Set
            Me.q05A05191AA58771FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps "Q05A-05191A-A5877-2".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5877-2")>  _
    Public Property Q05A05191AA58772() As Decimal
        Get
            Return Me.q05A05191AA58772Field
        End Get
        Set
            Me.q05A05191AA58772Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58772Specified() As Boolean
        Get
            Return Me.q05A05191AA58772FieldSpecified
        End Get
        Set
            Me.q05A05191AA58772FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps "Q05A-05191A-A5877-3-soma" as stored input only.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5877-3-soma")>  _
    Public Property Q05A05191AA58773soma() As Decimal
        Get
            Return Me.q05A05191AA58773somaField
        End Get
        Set
            Me.q05A05191AA58773somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58773somaSpecified() As Boolean
        Get
            Return Me.q05A05191AA58773somaFieldSpecified
        End Get
        Set
            Me.q05A05191AA58773somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Triple "A5878" follows the same "-1", "-2", "-3-soma" naming.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5878-1")>  _
    Public Property Q05A05191AA58781() As Decimal
        Get
            Return Me.q05A05191AA58781Field
        End Get
        Set
            Me.q05A05191AA58781Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58781Specified() As Boolean
        Get
            Return Me.q05A05191AA58781FieldSpecified
        End Get
        Set
            Me.q05A05191AA58781FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5878-2")>  _
    Public Property Q05A05191AA58782() As Decimal
        Get
            Return Me.q05A05191AA58782Field
        End Get
        Set
            Me.q05A05191AA58782Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58782Specified() As Boolean
        Get
            Return Me.q05A05191AA58782FieldSpecified
        End Get
        Set
            Me.q05A05191AA58782FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps "Q05A-05191A-A5878-3-soma".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5878-3-soma")>  _
    Public Property Q05A05191AA58783soma() As Decimal
        Get
            Return Me.q05A05191AA58783somaField
        End Get
        Set
            Me.q05A05191AA58783somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58783somaSpecified() As Boolean
        Get
            Return Me.q05A05191AA58783somaFieldSpecified
        End Get
        Set
            Me.q05A05191AA58783somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Triple "A5879"; "Q05A-05191A-A5879-1" maps to Q05A05191AA58791.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5879-1")>  _
    Public Property Q05A05191AA58791() As Decimal
        Get
            Return Me.q05A05191AA58791Field
        End Get
        Set
            Me.q05A05191AA58791Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58791Specified() As Boolean
        Get
            Return Me.q05A05191AA58791FieldSpecified
        End Get
        Set
            Me.q05A05191AA58791FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5879-2")>  _
    Public Property Q05A05191AA58792() As Decimal
        Get
            Return Me.q05A05191AA58792Field
        End Get
        Set
            Me.q05A05191AA58792Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58792Specified() As Boolean
        Get
            Return Me.q05A05191AA58792FieldSpecified
        End Get
        Set
            Me.q05A05191AA58792FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps "Q05A-05191A-A5879-3-soma".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5879-3-soma")>  _
    Public Property Q05A05191AA58793soma() As Decimal
        Get
            Return Me.q05A05191AA58793somaField
        End Get
        Set
            Me.q05A05191AA58793somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58793somaSpecified() As Boolean
        Get
            Return Me.q05A05191AA58793somaFieldSpecified
        End Get
        Set
            Me.q05A05191AA58793somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The "A5880" group breaks the pattern: all three elements end in "-soma", from
    ''' "Q05A-05191A-A5880-1-soma" to Q05A05191AA58801soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5880-1-soma")>  _
    Public Property Q05A05191AA58801soma() As Decimal
        Get
            Return Me.q05A05191AA58801somaField
        End Get
        Set
            Me.q05A05191AA58801somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58801somaSpecified() As Boolean
        Get
            Return Me.q05A05191AA58801somaFieldSpecified
        End Get
        Set
            Me.q05A05191AA58801somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5880-2-soma")>  _
    Public Property Q05A05191AA58802soma() As Decimal
        Get
            Return Me.q05A05191AA58802somaField
        End Get
        Set
            Me.q05A05191AA58802somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58802somaSpecified() As Boolean
        Get
            Return Me.q05A05191AA58802somaFieldSpecified
        End Get
        Set
            Me.q05A05191AA58802somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Third "-soma" of the "A5880" group; it is stored as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5880-3-soma")>  _
    Public Property Q05A05191AA58803soma() As Decimal
        Get
            Return Me.q05A05191AA58803somaField
        End Get
        Set
            Me.q05A05191AA58803somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58803somaSpecified() As Boolean
        Get
            Return Me.q05A05191AA58803somaFieldSpecified
        End Get
        Set
            Me.q05A05191AA58803somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The "-1", "-2", "-3-soma" triples resume with "A5881".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5881-1")>  _
    Public Property Q05A05191AA58811() As Decimal
        Get
            Return Me.q05A05191AA58811Field
        End Get
        Set
            Me.q05A05191AA58811Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58811Specified() As Boolean
        Get
            Return Me.q05A05191AA58811FieldSpecified
        End Get
        Set
            Me.q05A05191AA58811FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5881-2")>  _
    Public Property Q05A05191AA58812() As Decimal
        Get
            Return Me.q05A05191AA58812Field
        End Get
        Set
            Me.q05A05191AA58812Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58812Specified() As Boolean
        Get
            Return Me.q05A05191AA58812FieldSpecified
        End Get
        Set
            Me.q05A05191AA58812FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps "Q05A-05191A-A5881-3-soma".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5881-3-soma")>  _
    Public Property Q05A05191AA58813soma() As Decimal
        Get
            Return Me.q05A05191AA58813somaField
        End Get
        Set
            Me.q05A05191AA58813somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58813somaSpecified() As Boolean
        Get
            Return Me.q05A05191AA58813somaFieldSpecified
        End Get
        Set
            Me.q05A05191AA58813somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Triple "A5882"; "Q05A-05191A-A5882-1" maps to Q05A05191AA58821.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5882-1")>  _
    Public Property Q05A05191AA58821() As Decimal
        Get
            Return Me.q05A05191AA58821Field
        End Get
        Set
            Me.q05A05191AA58821Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58821Specified() As Boolean
        Get
            Return Me.q05A05191AA58821FieldSpecified
        End Get
        Set
            Me.q05A05191AA58821FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5882-2")>  _
    Public Property Q05A05191AA58822() As Decimal
        Get
            Return Me.q05A05191AA58822Field
        End Get
        Set
            Me.q05A05191AA58822Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58822Specified() As Boolean
        Get
            Return Me.q05A05191AA58822FieldSpecified
        End Get
        Set
            Me.q05A05191AA58822FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps "Q05A-05191A-A5882-3-soma".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5882-3-soma")>  _
    Public Property Q05A05191AA58823soma() As Decimal
        Get
            Return Me.q05A05191AA58823somaField
        End Get
        Set
            Me.q05A05191AA58823somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58823somaSpecified() As Boolean
        Get
            Return Me.q05A05191AA58823somaFieldSpecified
        End Get
        Set
            Me.q05A05191AA58823somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Triple "A5883".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5883-1")>  _
    Public Property Q05A05191AA58831() As Decimal
        Get
            Return Me.q05A05191AA58831Field
        End Get
        Set
            Me.q05A05191AA58831Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58831Specified() As Boolean
        Get
            Return Me.q05A05191AA58831FieldSpecified
        End Get
        Set
            Me.q05A05191AA58831FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5883-2")>  _
    Public Property Q05A05191AA58832() As Decimal
        Get
            Return Me.q05A05191AA58832Field
        End Get
        Set
            Me.q05A05191AA58832Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58832Specified() As Boolean
        Get
            Return Me.q05A05191AA58832FieldSpecified
        End Get
        Set
            Me.q05A05191AA58832FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps "Q05A-05191A-A5883-3-soma".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5883-3-soma")>  _
    Public Property Q05A05191AA58833soma() As Decimal
        Get
            Return Me.q05A05191AA58833somaField
        End Get
        Set
            Me.q05A05191AA58833somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58833somaSpecified() As Boolean
        Get
            Return Me.q05A05191AA58833somaFieldSpecified
        End Get
        Set
            Me.q05A05191AA58833somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Triple "A5884"; "Q05A-05191A-A5884-1" maps to Q05A05191AA58841.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5884-1")>  _
    Public Property Q05A05191AA58841() As Decimal
        Get
            Return Me.q05A05191AA58841Field
        End Get
        Set
            Me.q05A05191AA58841Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58841Specified() As Boolean
        Get
            Return Me.q05A05191AA58841FieldSpecified
        End Get
        Set
            Me.q05A05191AA58841FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5884-2")>  _
    Public Property Q05A05191AA58842() As Decimal
        Get
            Return Me.q05A05191AA58842Field
        End Get
        Set
            Me.q05A05191AA58842Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58842Specified() As Boolean
        Get
            Return Me.q05A05191AA58842FieldSpecified
        End Get
        Set
            Me.q05A05191AA58842FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps "Q05A-05191A-A5884-3-soma".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5884-3-soma")>  _
    Public Property Q05A05191AA58843soma() As Decimal
        Get
            Return Me.q05A05191AA58843somaField
        End Get
        Set
            Me.q05A05191AA58843somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05191AA58843somaSpecified() As Boolean
        Get
            Return Me.q05A05191AA58843somaFieldSpecified
        End Get
        Set
            Me.q05A05191AA58843somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' "Q05A-05191A-A5885-1" maps to Q05A05191AA58851; like the rest, the getter and setter add no
    ''' logic beyond the field access.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05191A-A5885-1")>  _
    Public Property Q05A05191AA58851() As Decimal
        Get
            Return Me.q05A05191AA58851Field
        End Get
        Set
            Me.q05A05191AA58851Field = value
        End Set
    End Property
    
End Class
