' Maps a run of decimal-valued XML elements of AnexoCType, from Q07-0723-Nota23-C1653-9 through
' Q07-0723-Nota23-C1659-9, onto properties that XmlSerializer reads and writes. Each value
' property is paired by name with a Boolean property ending in "Specified". XmlSerializer writes
' an element only when its flag is True, and sets the flag to True when it reads that element.
' Getters and setters pass straight through to backing fields, and neither half of a pair changes
' the other, so a caller that fills in a value must also set its flag for the value to reach the
' output.
Imports System.Xml.Serialization


Partial Public Class AnexoCType
    
    ''' <summary>
    ''' The element name contains hyphens, which a VB identifier cannot, so the property name drops
    ''' them and the XmlElement attribute supplies the exact tag. Without the attribute,
    ''' XmlSerializer would use "Q070723Nota23C16539" as the tag, and the element would no longer
    ''' match the expected name. As a Decimal, the value is written and parsed in invariant culture,
    ''' for example 1500.25 with a dot whatever the machine's locale.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1653-9")>  _
    Public Property Q070723Nota23C16539() As Decimal
        Get
            ' Returns the stored amount even when the Specified flag is False, so this getter
            ' alone cannot tell whether the element was present. An absent element leaves the
            ' Decimal default of 0 here.
            Return Me.q070723Nota23C16539Field
        End Get
        Set
            ' Stores any Decimal with no range or sign check, so a negative value such as -12.5 is
            ' kept and serialized as is. The Specified flag is not touched.
            Me.q070723Nota23C16539Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer still finds it by name, the
    ''' value property's name plus "Specified", and checks it before writing
    ''' Q07-0723-Nota23-C1653-9. With the flag False the element is left out entirely rather than
    ''' written as 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16539Specified() As Boolean
        Get
            ' After deserialization this is True exactly when the document contained the element.
            ' This is how a 0 that was actually sent differs from an amount that was never given.
            Return Me.q070723Nota23C16539FieldSpecified
        End Get
        Set
            ' Setting False drops the element from the next serialization but leaves the stored
            ' Decimal in place. Setting True again later writes that old value back out.
            Me.q070723Nota23C16539FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The "-10" suffix of the tag becomes "10" in the property name, giving Q070723Nota23C165310.
    ''' The name alone does not show where the hyphens were, so the attribute string, not the name,
    ''' decides which tag is read and written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1653-10")>  _
    Public Property Q070723Nota23C165310() As Decimal
        Get
            Return Me.q070723Nota23C165310Field
        End Get
        Set
            ' To emit an element with the value 0, a caller assigns 0 here and sets
            ' Q070723Nota23C165310Specified to True. Assigning 0 without setting the flag produces
            ' no element at all.
            Me.q070723Nota23C165310Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The pairing works only through the exact name. If this property or its value property were
    ''' renamed apart, the serializer would stop consulting the flag and would write the element on
    ''' every serialization.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C165310Specified() As Boolean
        Get
            Return Me.q070723Nota23C165310FieldSpecified
        End Get
        Set
            Me.q070723Nota23C165310FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Starts the C1654 group, which runs from -1 to -10 in consecutive properties. The tag string
    ''' must match the expected spelling character for character, including case, or XmlSerializer
    ''' skips the element on read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1654-1")>  _
    Public Property Q070723Nota23C16541() As Decimal
        Get
            ' Decimal keeps its scale. Element text "10.50" is read back as 10.50 and written out
            ' again as "10.50", not "10.5".
            Return Me.q070723Nota23C16541Field
        End Get
        Set
            ' Element text outside Decimal's range, about plus or minus 7.9 × 10^28, never reaches
            ' this setter: parsing fails first and Deserialize throws. Empty or non-numeric text
            ' fails the same way.
            Me.q070723Nota23C16541Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A newly created AnexoCType starts with this flag False, so it serializes without this
    ''' element until a caller sets the flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16541Specified() As Boolean
        Get
            Return Me.q070723Nota23C16541FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16541FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Writing with Q070723Nota23C16542 = 320 and its flag True puts
    ''' &lt;Q07-0723-Nota23-C1654-2&gt;320&lt;/Q07-0723-Nota23-C1654-2&gt; in the output. With the
    ''' flag False, nothing for this element appears, even though 320 is still stored.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1654-2")>  _
    Public Property Q070723Nota23C16542() As Decimal
        Get
            Return Me.q070723Nota23C16542Field
        End Get
        Set
            Me.q070723Nota23C16542Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A document containing this element with the text 0 leaves this flag True and the value 0. A
    ''' document without the element leaves both at their defaults, False and 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16542Specified() As Boolean
        Get
            Return Me.q070723Nota23C16542FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16542FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The value and its flag live in separate fields. Copying only the value from another instance
    ''' does not copy whether the element was present, so the two properties must be copied
    ''' together.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1654-3")>  _
    Public Property Q070723Nota23C16543() As Decimal
        Get
            Return Me.q070723Nota23C16543Field
        End Get
        Set
            Me.q070723Nota23C16543Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16543Specified() As Boolean
        Get
            ' Has no side effect, so callers can read it before the value to test whether the
            ' element was present.
            Return Me.q070723Nota23C16543FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16543FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Being Decimal, a fraction such as 0.1 is held exactly, without binary rounding, and comes
    ''' back from the XML text unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1654-4")>  _
    Public Property Q070723Nota23C16544() As Decimal
        Get
            Return Me.q070723Nota23C16544Field
        End Get
        Set
            Me.q070723Nota23C16544Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16544Specified() As Boolean
        Get
            Return Me.q070723Nota23C16544FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16544FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Parsing tolerates whitespace around the number in the element text. A thousands separator,
    ''' as in 1,000, is rejected and makes deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1654-5")>  _
    Public Property Q070723Nota23C16545() As Decimal
        Get
            Return Me.q070723Nota23C16545Field
        End Get
        Set
            Me.q070723Nota23C16545Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16545Specified() As Boolean
        Get
            Return Me.q070723Nota23C16545FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16545FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Exponent notation such as 1E3 is not accepted as this element's text. The same amount must
    ''' appear as 1000.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1654-6")>  _
    Public Property Q070723Nota23C16546() As Decimal
        Get
            Return Me.q070723Nota23C16546Field
        End Get
        Set
            Me.q070723Nota23C16546Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shows presence only, not plausibility. Once the element has been parsed, this is True for
    ''' any number it held, including 0 or a negative amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16546Specified() As Boolean
        Get
            Return Me.q070723Nota23C16546FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16546FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A change to this element's tag has to be made in the attribute string, since the property
    ''' name never appears in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1654-7")>  _
    Public Property Q070723Nota23C16547() As Decimal
        Get
            Return Me.q070723Nota23C16547Field
        End Get
        Set
            Me.q070723Nota23C16547Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16547Specified() As Boolean
        Get
            Return Me.q070723Nota23C16547FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16547FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading this value for an absent element returns 0. Code that adds up several of these
    ''' members should check each flag first, or missing entries are counted as 0 without notice.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1654-8")>  _
    Public Property Q070723Nota23C16548() As Decimal
        Get
            Return Me.q070723Nota23C16548Field
        End Get
        Set
            Me.q070723Nota23C16548Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16548Specified() As Boolean
        Get
            Return Me.q070723Nota23C16548FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16548FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Sorted as text, property names put Q070723Nota23C165410 ahead of Q070723Nota23C16542. Only
    ''' the suffix in the tag string, -9 here, reflects the numbering of the elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1654-9")>  _
    Public Property Q070723Nota23C16549() As Decimal
        Get
            Return Me.q070723Nota23C16549Field
        End Get
        Set
            Me.q070723Nota23C16549Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16549Specified() As Boolean
        Get
            Return Me.q070723Nota23C16549FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16549FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Ends the C1654 group at -10. The next group, C1655, starts again at -1, so suffixes restart
    ''' in each group instead of continuing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1654-10")>  _
    Public Property Q070723Nota23C165410() As Decimal
        Get
            Return Me.q070723Nota23C165410Field
        End Get
        Set
            Me.q070723Nota23C165410Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C165410Specified() As Boolean
        Get
            Return Me.q070723Nota23C165410FieldSpecified
        End Get
        Set
            Me.q070723Nota23C165410FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Starts the C1655 group, again -1 to -10. It repeats the same value-and-flag pattern, each
    ''' tag taken from the attribute string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1655-1")>  _
    Public Property Q070723Nota23C16551() As Decimal
        Get
            Return Me.q070723Nota23C16551Field
        End Get
        Set
            Me.q070723Nota23C16551Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16551Specified() As Boolean
        Get
            Return Me.q070723Nota23C16551FieldSpecified
        End Get
        Set
            ' Writing False here removes a previously read element from the output without having
            ' to reset the stored amount as well.
            Me.q070723Nota23C16551FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1655-2")>  _
    Public Property Q070723Nota23C16552() As Decimal
        Get
            Return Me.q070723Nota23C16552Field
        End Get
        Set
            Me.q070723Nota23C16552Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16552Specified() As Boolean
        Get
            Return Me.q070723Nota23C16552FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16552FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A leading minus sign is accepted when parsing, so text "-45.00" becomes a negative Decimal
    ''' with scale 2 and is written back as "-45.00".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1655-3")>  _
    Public Property Q070723Nota23C16553() As Decimal
        Get
            Return Me.q070723Nota23C16553Field
        End Get
        Set
            Me.q070723Nota23C16553Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16553Specified() As Boolean
        Get
            Return Me.q070723Nota23C16553FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16553FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1655-4")>  _
    Public Property Q070723Nota23C16554() As Decimal
        Get
            Return Me.q070723Nota23C16554Field
        End Get
        Set
            Me.q070723Nota23C16554Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting True while the value is still its default writes an element with the text 0. Turn
    ''' the flag on only after the intended amount has been assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16554Specified() As Boolean
        Get
            Return Me.q070723Nota23C16554FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16554FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1655-5")>  _
    Public Property Q070723Nota23C16555() As Decimal
        Get
            Return Me.q070723Nota23C16555Field
        End Get
        Set
            Me.q070723Nota23C16555Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16555Specified() As Boolean
        Get
            Return Me.q070723Nota23C16555FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16555FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1655-6")>  _
    Public Property Q070723Nota23C16556() As Decimal
        Get
            ' The getter never fails and never returns Nothing, because Decimal is a value type.
            ' Absence is shown only through the matching Specified property.
            Return Me.q070723Nota23C16556Field
        End Get
        Set
            Me.q070723Nota23C16556Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16556Specified() As Boolean
        Get
            Return Me.q070723Nota23C16556FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16556FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1655-7")>  _
    Public Property Q070723Nota23C16557() As Decimal
        Get
            Return Me.q070723Nota23C16557Field
        End Get
        Set
            Me.q070723Nota23C16557Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16557Specified() As Boolean
        Get
            Return Me.q070723Nota23C16557FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16557FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The setter accepts values of any scale, for example 3.14159, and the full digits are written
    ''' out. Any rounding to a fixed number of decimals must happen before assignment.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1655-8")>  _
    Public Property Q070723Nota23C16558() As Decimal
        Get
            Return Me.q070723Nota23C16558Field
        End Get
        Set
            Me.q070723Nota23C16558Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16558Specified() As Boolean
        Get
            Return Me.q070723Nota23C16558FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16558FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1655-9")>  _
    Public Property Q070723Nota23C16559() As Decimal
        Get
            Return Me.q070723Nota23C16559Field
        End Get
        Set
            Me.q070723Nota23C16559Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16559Specified() As Boolean
        Get
            Return Me.q070723Nota23C16559FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16559FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Ends the C1655 group at -10, the two-digit suffix appearing as "10" at the end of the
    ''' property name Q070723Nota23C165510.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1655-10")>  _
    Public Property Q070723Nota23C165510() As Decimal
        Get
            Return Me.q070723Nota23C165510Field
        End Get
        Set
            Me.q070723Nota23C165510Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C165510Specified() As Boolean
        Get
            Return Me.q070723Nota23C165510FieldSpecified
        End Get
        Set
            Me.q070723Nota23C165510FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Starts the C1656 group, -1 to -10. Its elements follow the same rule: written only when the
    ''' paired flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1656-1")>  _
    Public Property Q070723Nota23C16561() As Decimal
        Get
            Return Me.q070723Nota23C16561Field
        End Get
        Set
            Me.q070723Nota23C16561Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16561Specified() As Boolean
        Get
            ' True after deserialization only if the C1656-1 element was in the input. For an
            ' instance built in code, it reflects whatever the caller last assigned.
            Return Me.q070723Nota23C16561FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16561FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1656-2")>  _
    Public Property Q070723Nota23C16562() As Decimal
        Get
            Return Me.q070723Nota23C16562Field
        End Get
        Set
            Me.q070723Nota23C16562Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16562Specified() As Boolean
        Get
            Return Me.q070723Nota23C16562FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16562FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1656-3")>  _
    Public Property Q070723Nota23C16563() As Decimal
        Get
            Return Me.q070723Nota23C16563Field
        End Get
        Set
            Me.q070723Nota23C16563Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16563Specified() As Boolean
        Get
            Return Me.q070723Nota23C16563FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16563FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning a new amount here does not mark the element as present. After setting 75.5,
    ''' Q070723Nota23C16564Specified must also be True, or the serialized document does not show
    ''' 75.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1656-4")>  _
    Public Property Q070723Nota23C16564() As Decimal
        Get
            Return Me.q070723Nota23C16564Field
        End Get
        Set
            Me.q070723Nota23C16564Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16564Specified() As Boolean
        Get
            Return Me.q070723Nota23C16564FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16564FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1656-5")>  _
    Public Property Q070723Nota23C16565() As Decimal
        Get
            Return Me.q070723Nota23C16565Field
        End Get
        Set
            Me.q070723Nota23C16565Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16565Specified() As Boolean
        Get
            ' Returns the flag as last stored, whether by the serializer on read or by a caller.
            Return Me.q070723Nota23C16565FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16565FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1656-6")>  _
    Public Property Q070723Nota23C16566() As Decimal
        Get
            Return Me.q070723Nota23C16566Field
        End Get
        Set
            Me.q070723Nota23C16566Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16566Specified() As Boolean
        Get
            Return Me.q070723Nota23C16566FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16566FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1656-7")>  _
    Public Property Q070723Nota23C16567() As Decimal
        Get
            Return Me.q070723Nota23C16567Field
        End Get
        Set
            Me.q070723Nota23C16567Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16567Specified() As Boolean
        Get
            Return Me.q070723Nota23C16567FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16567FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Trailing zeros set by the caller are kept: assigning 2.000 writes "2.000", while assigning 2
    ''' writes "2".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1656-8")>  _
    Public Property Q070723Nota23C16568() As Decimal
        Get
            Return Me.q070723Nota23C16568Field
        End Get
        Set
            Me.q070723Nota23C16568Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16568Specified() As Boolean
        Get
            Return Me.q070723Nota23C16568FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16568FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1656-9")>  _
    Public Property Q070723Nota23C16569() As Decimal
        Get
            Return Me.q070723Nota23C16569Field
        End Get
        Set
            Me.q070723Nota23C16569Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16569Specified() As Boolean
        Get
            Return Me.q070723Nota23C16569FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16569FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Ends the C1656 group at -10. The next group, C1657, starts again at -1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1656-10")>  _
    Public Property Q070723Nota23C165610() As Decimal
        Get
            Return Me.q070723Nota23C165610Field
        End Get
        Set
            Me.q070723Nota23C165610Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C165610Specified() As Boolean
        Get
            Return Me.q070723Nota23C165610FieldSpecified
        End Get
        Set
            Me.q070723Nota23C165610FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Starts the C1657 group, -1 to -10. Its tags differ from the C1656 ones only in the group
    ''' number, so the attribute string is the only place a mismatch would show.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1657-1")>  _
    Public Property Q070723Nota23C16571() As Decimal
        Get
            Return Me.q070723Nota23C16571Field
        End Get
        Set
            Me.q070723Nota23C16571Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16571Specified() As Boolean
        Get
            Return Me.q070723Nota23C16571FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16571FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1657-2")>  _
    Public Property Q070723Nota23C16572() As Decimal
        Get
            Return Me.q070723Nota23C16572Field
        End Get
        Set
            Me.q070723Nota23C16572Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16572Specified() As Boolean
        Get
            Return Me.q070723Nota23C16572FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16572FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1657-3")>  _
    Public Property Q070723Nota23C16573() As Decimal
        Get
            Return Me.q070723Nota23C16573Field
        End Get
        Set
            Me.q070723Nota23C16573Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16573Specified() As Boolean
        Get
            Return Me.q070723Nota23C16573FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16573FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1657-4")>  _
    Public Property Q070723Nota23C16574() As Decimal
        Get
            Return Me.q070723Nota23C16574Field
        End Get
        Set
            ' Overwrites any earlier amount, including one read from a document, with no check
            ' against the old value.
            Me.q070723Nota23C16574Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16574Specified() As Boolean
        Get
            Return Me.q070723Nota23C16574FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16574FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1657-5")>  _
    Public Property Q070723Nota23C16575() As Decimal
        Get
            Return Me.q070723Nota23C16575Field
        End Get
        Set
            Me.q070723Nota23C16575Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16575Specified() As Boolean
        Get
            Return Me.q070723Nota23C16575FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16575FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1657-6")>  _
    Public Property Q070723Nota23C16576() As Decimal
        Get
            Return Me.q070723Nota23C16576Field
        End Get
        Set
            Me.q070723Nota23C16576Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reset to False to omit this element from the next output while keeping its last value in
    ''' memory.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16576Specified() As Boolean
        Get
            Return Me.q070723Nota23C16576FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16576FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1657-7")>  _
    Public Property Q070723Nota23C16577() As Decimal
        Get
            Return Me.q070723Nota23C16577Field
        End Get
        Set
            Me.q070723Nota23C16577Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16577Specified() As Boolean
        Get
            Return Me.q070723Nota23C16577FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16577FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1657-8")>  _
    Public Property Q070723Nota23C16578() As Decimal
        Get
            Return Me.q070723Nota23C16578Field
        End Get
        Set
            Me.q070723Nota23C16578Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16578Specified() As Boolean
        Get
            Return Me.q070723Nota23C16578FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16578FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1657-9")>  _
    Public Property Q070723Nota23C16579() As Decimal
        Get
            Return Me.q070723Nota23C16579Field
        End Get
        Set
            Me.q070723Nota23C16579Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16579Specified() As Boolean
        Get
            Return Me.q070723Nota23C16579FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16579FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Ends the C1657 group at -10. As in every group here, the suffix is appended to the property
    ''' name without its hyphen.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1657-10")>  _
    Public Property Q070723Nota23C165710() As Decimal
        Get
            Return Me.q070723Nota23C165710Field
        End Get
        Set
            Me.q070723Nota23C165710Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C165710Specified() As Boolean
        Get
            Return Me.q070723Nota23C165710FieldSpecified
        End Get
        Set
            Me.q070723Nota23C165710FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Starts the C1658 group. Unlike C1654 through C1657, which stop at -10, this group runs from
    ''' -1 to -11.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1658-1")>  _
    Public Property Q070723Nota23C16581() As Decimal
        Get
            Return Me.q070723Nota23C16581Field
        End Get
        Set
            Me.q070723Nota23C16581Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16581Specified() As Boolean
        Get
            Return Me.q070723Nota23C16581FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16581FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1658-2")>  _
    Public Property Q070723Nota23C16582() As Decimal
        Get
            Return Me.q070723Nota23C16582Field
        End Get
        Set
            Me.q070723Nota23C16582Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16582Specified() As Boolean
        Get
            Return Me.q070723Nota23C16582FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16582FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1658-3")>  _
    Public Property Q070723Nota23C16583() As Decimal
        Get
            Return Me.q070723Nota23C16583Field
        End Get
        Set
            Me.q070723Nota23C16583Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16583Specified() As Boolean
        Get
            Return Me.q070723Nota23C16583FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16583FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1658-4")>  _
    Public Property Q070723Nota23C16584() As Decimal
        Get
            Return Me.q070723Nota23C16584Field
        End Get
        Set
            Me.q070723Nota23C16584Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16584Specified() As Boolean
        Get
            Return Me.q070723Nota23C16584FieldSpecified
        End Get
        Set
            ' Defaults to False, like every flag here, so an instance that has not been read from
            ' a document omits this element until a caller sets it.
            Me.q070723Nota23C16584FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1658-5")>  _
    Public Property Q070723Nota23C16585() As Decimal
        Get
            Return Me.q070723Nota23C16585Field
        End Get
        Set
            Me.q070723Nota23C16585Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16585Specified() As Boolean
        Get
            Return Me.q070723Nota23C16585FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16585FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1658-6")>  _
    Public Property Q070723Nota23C16586() As Decimal
        Get
            Return Me.q070723Nota23C16586Field
        End Get
        Set
            Me.q070723Nota23C16586Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16586Specified() As Boolean
        Get
            Return Me.q070723Nota23C16586FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16586FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1658-7")>  _
    Public Property Q070723Nota23C16587() As Decimal
        Get
            Return Me.q070723Nota23C16587Field
        End Get
        Set
            Me.q070723Nota23C16587Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16587Specified() As Boolean
        Get
            Return Me.q070723Nota23C16587FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16587FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Tag and type follow the C1658 pattern. A value read from "0.00" keeps scale 2 and is written
    ''' back as "0.00".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1658-8")>  _
    Public Property Q070723Nota23C16588() As Decimal
        Get
            Return Me.q070723Nota23C16588Field
        End Get
        Set
            Me.q070723Nota23C16588Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16588Specified() As Boolean
        Get
            Return Me.q070723Nota23C16588FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16588FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1658-9")>  _
    Public Property Q070723Nota23C16589() As Decimal
        Get
            Return Me.q070723Nota23C16589Field
        End Get
        Set
            Me.q070723Nota23C16589Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16589Specified() As Boolean
        Get
            Return Me.q070723Nota23C16589FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16589FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1658-10")>  _
    Public Property Q070723Nota23C165810() As Decimal
        Get
            Return Me.q070723Nota23C165810Field
        End Get
        Set
            Me.q070723Nota23C165810Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C165810Specified() As Boolean
        Get
            Return Me.q070723Nota23C165810FieldSpecified
        End Get
        Set
            Me.q070723Nota23C165810FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The extra eleventh element of C1658, whose "-11" suffix appears as "11" in
    ''' Q070723Nota23C165811. It keeps the same value-and-flag pairing as the rest.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1658-11")>  _
    Public Property Q070723Nota23C165811() As Decimal
        Get
            Return Me.q070723Nota23C165811Field
        End Get
        Set
            Me.q070723Nota23C165811Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C165811Specified() As Boolean
        Get
            ' True only when the input contained the C1658-11 element or a caller set it. That is
            ' the only way to tell this member was sent.
            Return Me.q070723Nota23C165811FieldSpecified
        End Get
        Set
            Me.q070723Nota23C165811FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Starts the C1659 group at -1. In this class it runs only up to -9.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1659-1")>  _
    Public Property Q070723Nota23C16591() As Decimal
        Get
            Return Me.q070723Nota23C16591Field
        End Get
        Set
            Me.q070723Nota23C16591Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16591Specified() As Boolean
        Get
            Return Me.q070723Nota23C16591FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16591FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1659-2")>  _
    Public Property Q070723Nota23C16592() As Decimal
        Get
            Return Me.q070723Nota23C16592Field
        End Get
        Set
            Me.q070723Nota23C16592Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16592Specified() As Boolean
        Get
            Return Me.q070723Nota23C16592FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16592FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1659-3")>  _
    Public Property Q070723Nota23C16593() As Decimal
        Get
            Return Me.q070723Nota23C16593Field
        End Get
        Set
            Me.q070723Nota23C16593Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16593Specified() As Boolean
        Get
            Return Me.q070723Nota23C16593FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16593FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1659-4")>  _
    Public Property Q070723Nota23C16594() As Decimal
        Get
            Return Me.q070723Nota23C16594Field
        End Get
        Set
            Me.q070723Nota23C16594Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16594Specified() As Boolean
        Get
            Return Me.q070723Nota23C16594FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16594FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1659-5")>  _
    Public Property Q070723Nota23C16595() As Decimal
        Get
            Return Me.q070723Nota23C16595Field
        End Get
        Set
            ' Stores the amount without touching Q070723Nota23C16595Specified, which keeps
            ' whatever value it had before.
            Me.q070723Nota23C16595Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16595Specified() As Boolean
        Get
            Return Me.q070723Nota23C16595FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16595FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1659-6")>  _
    Public Property Q070723Nota23C16596() As Decimal
        Get
            Return Me.q070723Nota23C16596Field
        End Get
        Set
            Me.q070723Nota23C16596Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16596Specified() As Boolean
        Get
            Return Me.q070723Nota23C16596FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16596FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1659-7")>  _
    Public Property Q070723Nota23C16597() As Decimal
        Get
            Return Me.q070723Nota23C16597Field
        End Get
        Set
            Me.q070723Nota23C16597Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16597Specified() As Boolean
        Get
            Return Me.q070723Nota23C16597FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16597FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Deserializing text with a leading plus sign or spaces, such as " 8.2 ", still yields 8.2.
    ''' Letters or a thousands separator make Deserialize fail instead.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1659-8")>  _
    Public Property Q070723Nota23C16598() As Decimal
        Get
            Return Me.q070723Nota23C16598Field
        End Get
        Set
            Me.q070723Nota23C16598Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16598Specified() As Boolean
        Get
            Return Me.q070723Nota23C16598FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16598FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last value property of the C1659 group, tagged Q07-0723-Nota23-C1659-9. It is read and
    ''' written exactly like the others.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1659-9")>  _
    Public Property Q070723Nota23C16599() As Decimal
        Get
            Return Me.q070723Nota23C16599Field
        End Get
        Set
            Me.q070723Nota23C16599Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16599Specified() As Boolean
        Get
            ' Reports whether C1659-9 takes part in serialization. It is True after a read that
            ' found the element, or after a caller sets it.
            Return Me.q070723Nota23C16599FieldSpecified
        End Get
        Set
            ' Storing True here is what makes the C1659-9 amount appear in the output. Storing
            ' False leaves the amount in memory but omits the element.
            Me.q070723Nota23C16599FieldSpecified = value
        End Set
    End Property
    
End Class
