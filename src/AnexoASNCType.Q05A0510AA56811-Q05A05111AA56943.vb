' Holds a set of Decimal amounts, one String and one Boolean. XmlSerializer maps them to and from
' XML elements whose hyphenated names, such as Q05A-0510A-A5681-1, are given in
' XmlElementAttribute because hyphens cannot appear in Visual Basic identifiers. Each Decimal and
' the Boolean has a paired XmlIgnore Boolean whose name is the value property's name plus
' Specified; the serializer writes the element only when that flag is True and sets the flag to
' True when it reads the element. Setters only store into backing fields, with no validation,
' rounding or cross-checking, so callers must keep any relation among the amounts and must set
' both a value and its flag to emit it. Option Strict Off lets code assign a Double or String to
' these Decimal properties, converting at run time and throwing if the text is not numeric.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization
Imports System.Xml.Schema


Partial Public Class AnexoASNCType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5681-1")>  _
    Public Property Q05A0510AA56811() As Decimal
        Get
            ' Returns the stored amount whatever the flag says. After reading XML that lacks
            ' Q05A-0510A-A5681-1 this is 0, because a Decimal field starts at zero, so only
            ' Q05A0510AA56811Specified can tell a missing element from an explicit 0.
            Return Me.q05A0510AA56811Field
        End Get
        Set
            ' Storing a value does not touch the Specified flag. Assigning 12.5 while the flag is
            ' False writes no Q05A-0510A-A5681-1 element, while setting the flag True and leaving
            ' the value alone writes the element with 0.
            Me.q05A0510AA56811Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56811Specified() As Boolean
        Get
            ' XmlSerializer finds this flag by its name, which is the value property's name
            ' followed by Specified. Renaming either member alone breaks the pair, and the Decimal
            ' element is then written on every serialization.
            Return Me.q05A0510AA56811FieldSpecified
        End Get
        Set
            ' Clearing this after a load keeps the stored amount but drops its element from the
            ' next serialized output, so one amount can be omitted without discarding it.
            Me.q05A0510AA56811FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5681-2")>  _
    Public Property Q05A0510AA56812() As Decimal
        Get
            ' The element name in the attribute, not the property name, is what appears in the
            ' XML. Renaming this property changes no output, but editing the string means existing
            ' documents no longer fill this member.
            Return Me.q05A0510AA56812Field
        End Get
        Set
            ' XmlSerializer writes Decimal values in invariant form and keeps their scale, so
            ' 1234.50 is written as 1234.50, never with a comma separator, whatever the current
            ' culture.
            Me.q05A0510AA56812Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56812Specified() As Boolean
        Get
            ' XmlIgnore keeps the flag itself out of the XML; it only steers the serializer and
            ' informs callers.
            Return Me.q05A0510AA56812FieldSpecified
        End Get
        Set
            ' Setting this True without ever assigning Q05A0510AA56812 writes the element with the
            ' default value 0.
            Me.q05A0510AA56812FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5681-3")>  _
    Public Property Q05A0510AA56813() As Decimal
        Get
            ' On input the element text must be a plain invariant number. A leading sign and
            ' surrounding whitespace are accepted, but 1,000.00 or 1E3 are rejected, and
            ' Deserialize then throws InvalidOperationException.
            Return Me.q05A0510AA56813Field
        End Get
        Set
            ' Nothing rounds here, so 0.125 is stored and written back as 0.125 rather than being
            ' cut to two places; Decimal holds 28 to 29 significant digits.
            Me.q05A0510AA56813Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56813Specified() As Boolean
        Get
            Return Me.q05A0510AA56813FieldSpecified
        End Get
        Set
            ' Value and flag are two separate fields with no locking, so a thread reading during
            ' another thread's update can see the new amount with the old flag, or the reverse.
            Me.q05A0510AA56813FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5681-4-soma")>  _
    Public Property Q05A0510AA56814soma() As Decimal
        Get
            ' Nothing recomputes this amount from other members. Whatever was last assigned is
            ' what gets written, even when it disagrees with related amounts.
            Return Me.q05A0510AA56814somaField
        End Get
        Set
            ' Negative numbers and zero are stored as given; none of the setters in this class
            ' checks a range.
            Me.q05A0510AA56814somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56814somaSpecified() As Boolean
        Get
            ' Returns False on a freshly constructed object, so Q05A-0510A-A5681-4-soma stays out
            ' of the output until a caller or the reader sets it.
            Return Me.q05A0510AA56814somaFieldSpecified
        End Get
        Set
            Me.q05A0510AA56814somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5682-1-soma")>  _
    Public Property Q05A0510AA56821soma() As Decimal
        Get
            ' Decimal scale survives a round trip. 1.0 and 1 compare equal, yet
            ' Q05A-0510A-A5682-1-soma is written as 1.0 for the first and 1 for the second.
            Return Me.q05A0510AA56821somaField
        End Get
        Set
            ' With Option Strict Off a Double can be assigned here directly. It is converted to
            ' Decimal at run time and rounded to about 15 significant digits, so 0.1 arrives as
            ' 0.1D.
            Me.q05A0510AA56821somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56821somaSpecified() As Boolean
        Get
            ' Reading this flag has no effect on the stored amount. Code that copies values
            ' between instances must copy the flag as well, or the copy drops the element.
            Return Me.q05A0510AA56821somaFieldSpecified
        End Get
        Set
            Me.q05A0510AA56821somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5682-2-soma")>  _
    Public Property Q05A0510AA56822soma() As Decimal
        Get
            ' A value read from the text 12.300 keeps scale 3 and is written back as 12.300 unless
            ' a caller replaces it.
            Return Me.q05A0510AA56822somaField
        End Get
        Set
            ' An Integer such as 7 assigned here widens to 7D with no added decimals, so the
            ' output shows 7, not 7.00.
            Me.q05A0510AA56822somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56822somaSpecified() As Boolean
        Get
            Return Me.q05A0510AA56822somaFieldSpecified
        End Get
        Set
            ' Setting every flag True does not by itself produce meaningful amounts; each element
            ' still carries whatever was last assigned, or 0.
            Me.q05A0510AA56822somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5682-3-soma")>  _
    Public Property Q05A0510AA56823soma() As Decimal
        Get
            ' A Decimal cannot exceed about 7.9E28 in magnitude, so an input element with a larger
            ' number fails to deserialize instead of being clipped.
            Return Me.q05A0510AA56823somaField
        End Get
        Set
            Me.q05A0510AA56823somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56823somaSpecified() As Boolean
        Get
            Return Me.q05A0510AA56823somaFieldSpecified
        End Get
        Set
            Me.q05A0510AA56823somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5682-4-soma")>  _
    Public Property Q05A0510AA56824soma() As Decimal
        Get
            Return Me.q05A0510AA56824somaField
        End Get
        Set
            ' An assigned String is converted with the current culture's number rules, whereas XML
            ' input is parsed with invariant rules. The same text can therefore be read
            ' differently by the two paths.
            Me.q05A0510AA56824somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56824somaSpecified() As Boolean
        Get
            Return Me.q05A0510AA56824somaFieldSpecified
        End Get
        Set
            Me.q05A0510AA56824somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5683-1-soma")>  _
    Public Property Q05A0510AA56831soma() As Decimal
        Get
            ' Q05A-0510A-A5683-1-soma through -5-soma each have their own field and flag; setting
            ' one flag never switches on its neighbours.
            Return Me.q05A0510AA56831somaField
        End Get
        Set
            Me.q05A0510AA56831somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56831somaSpecified() As Boolean
        Get
            Return Me.q05A0510AA56831somaFieldSpecified
        End Get
        Set
            ' Only the serializer's reader and callers change this flag; the value setter above it
            ' leaves the flag unchanged.
            Me.q05A0510AA56831somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5683-2-soma")>  _
    Public Property Q05A0510AA56832soma() As Decimal
        Get
            Return Me.q05A0510AA56832somaField
        End Get
        Set
            Me.q05A0510AA56832somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56832somaSpecified() As Boolean
        Get
            Return Me.q05A0510AA56832somaFieldSpecified
        End Get
        Set
            Me.q05A0510AA56832somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5683-3-soma")>  _
    Public Property Q05A0510AA56833soma() As Decimal
        Get
            ' When the flag is False the getter still returns the last stored amount, so code that
            ' totals these values must check the flags itself if absent elements should count
            ' differently from 0.
            Return Me.q05A0510AA56833somaField
        End Get
        Set
            Me.q05A0510AA56833somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56833somaSpecified() As Boolean
        Get
            Return Me.q05A0510AA56833somaFieldSpecified
        End Get
        Set
            Me.q05A0510AA56833somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5683-4-soma")>  _
    Public Property Q05A0510AA56834soma() As Decimal
        Get
            Return Me.q05A0510AA56834somaField
        End Get
        Set
            ' No event or notification fires on assignment, so anything bound to these members
            ' must re-read them itself.
            Me.q05A0510AA56834somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56834somaSpecified() As Boolean
        Get
            Return Me.q05A0510AA56834somaFieldSpecified
        End Get
        Set
            Me.q05A0510AA56834somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5683-5-soma")>  _
    Public Property Q05A0510AA56835soma() As Decimal
        Get
            Return Me.q05A0510AA56835somaField
        End Get
        Set
            ' The Q05A-0510A-A5683-5-soma value is independent of the -1 to -4 elements; assigning
            ' it does not alter them, and assigning them does not alter it.
            Me.q05A0510AA56835somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56835somaSpecified() As Boolean
        Get
            Return Me.q05A0510AA56835somaFieldSpecified
        End Get
        Set
            Me.q05A0510AA56835somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5684-1")>  _
    Public Property Q05A0510AA56841() As Decimal
        Get
            ' Q05A-0510A-A5684-1 to -3 and -5 follow the same plain scheme as the -soma members;
            ' the attribute name is the only difference in handling.
            Return Me.q05A0510AA56841Field
        End Get
        Set
            Me.q05A0510AA56841Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56841Specified() As Boolean
        Get
            Return Me.q05A0510AA56841FieldSpecified
        End Get
        Set
            ' When deserializing, the reader sets this True on finding Q05A-0510A-A5684-1. An
            ' empty element holds no number and makes Deserialize fail rather than leaving a False
            ' flag.
            Me.q05A0510AA56841FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5684-2")>  _
    Public Property Q05A0510AA56842() As Decimal
        Get
            Return Me.q05A0510AA56842Field
        End Get
        Set
            Me.q05A0510AA56842Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56842Specified() As Boolean
        Get
            Return Me.q05A0510AA56842FieldSpecified
        End Get
        Set
            Me.q05A0510AA56842FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5684-3")>  _
    Public Property Q05A0510AA56843() As Decimal
        Get
            Return Me.q05A0510AA56843Field
        End Get
        Set
            ' Fractional values keep every stored digit up to Decimal precision; for example,
            ' 0.3333333 assigned here is written with all seven decimals.
            Me.q05A0510AA56843Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56843Specified() As Boolean
        Get
            Return Me.q05A0510AA56843FieldSpecified
        End Get
        Set
            Me.q05A0510AA56843FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5684-4-soma")>  _
    Public Property Q05A0510AA56844soma() As Decimal
        Get
            ' This returns the last assigned value even when the other Q05A-0510A-A5684 amounts
            ' change later; nothing keeps it in step with them.
            Return Me.q05A0510AA56844somaField
        End Get
        Set
            Me.q05A0510AA56844somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56844somaSpecified() As Boolean
        Get
            Return Me.q05A0510AA56844somaFieldSpecified
        End Get
        Set
            ' Omitting Q05A-0510A-A5684-4-soma from output requires only this flag to be False;
            ' the stored amount may stay nonzero.
            Me.q05A0510AA56844somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5684-5")>  _
    Public Property Q05A0510AA56845() As Decimal
        Get
            Return Me.q05A0510AA56845Field
        End Get
        Set
            ' Assigning Nothing with Option Strict Off converts to 0D, which leaves the flag
            ' untouched rather than marking the value absent.
            Me.q05A0510AA56845Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56845Specified() As Boolean
        Get
            Return Me.q05A0510AA56845FieldSpecified
        End Get
        Set
            Me.q05A0510AA56845FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5685-1")>  _
    Public Property Q05A0510AA56851() As Decimal
        Get
            ' The Q05A-0510A-A5685 group repeats the value-and-flag layout, with the -4 member
            ' named -soma and the rest numbered plainly.
            Return Me.q05A0510AA56851Field
        End Get
        Set
            Me.q05A0510AA56851Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56851Specified() As Boolean
        Get
            Return Me.q05A0510AA56851FieldSpecified
        End Get
        Set
            ' A False flag here suppresses output even if Q05A0510AA56851 holds a nonzero amount,
            ' for example 250.
            Me.q05A0510AA56851FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5685-2")>  _
    Public Property Q05A0510AA56852() As Decimal
        Get
            Return Me.q05A0510AA56852Field
        End Get
        Set
            Me.q05A0510AA56852Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56852Specified() As Boolean
        Get
            Return Me.q05A0510AA56852FieldSpecified
        End Get
        Set
            Me.q05A0510AA56852FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5685-3")>  _
    Public Property Q05A0510AA56853() As Decimal
        Get
            Return Me.q05A0510AA56853Field
        End Get
        Set
            ' Rounding to a fixed number of places, if a document needs it, has to happen before
            ' this assignment; the setter stores the exact Decimal.
            Me.q05A0510AA56853Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56853Specified() As Boolean
        Get
            Return Me.q05A0510AA56853FieldSpecified
        End Get
        Set
            Me.q05A0510AA56853FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5685-4-soma")>  _
    Public Property Q05A0510AA56854soma() As Decimal
        Get
            Return Me.q05A0510AA56854somaField
        End Get
        Set
            ' The stored value is written verbatim. A negative such as -15.75 is written as
            ' -15.75, with no sign check or absolute value.
            Me.q05A0510AA56854somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56854somaSpecified() As Boolean
        Get
            Return Me.q05A0510AA56854somaFieldSpecified
        End Get
        Set
            Me.q05A0510AA56854somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5685-5")>  _
    Public Property Q05A0510AA56855() As Decimal
        Get
            Return Me.q05A0510AA56855Field
        End Get
        Set
            ' Each assignment overwrites the previous value; there is no history or undo, so a
            ' later assignment silently replaces an earlier one.
            Me.q05A0510AA56855Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56855Specified() As Boolean
        Get
            Return Me.q05A0510AA56855FieldSpecified
        End Get
        Set
            Me.q05A0510AA56855FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5686-1")>  _
    Public Property Q05A0510AA56861() As Decimal
        Get
            ' Q05A-0510A-A5686-1 returns 0 after deserializing input that omitted it, just as it
            ' does on a new instance.
            Return Me.q05A0510AA56861Field
        End Get
        Set
            Me.q05A0510AA56861Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56861Specified() As Boolean
        Get
            Return Me.q05A0510AA56861FieldSpecified
        End Get
        Set
            ' Because XmlIgnore hides this flag, schema tools and the XML both show only the
            ' Q05A-0510A-A5686-1 element, never a separate marker.
            Me.q05A0510AA56861FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5686-2")>  _
    Public Property Q05A0510AA56862() As Decimal
        Get
            Return Me.q05A0510AA56862Field
        End Get
        Set
            Me.q05A0510AA56862Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56862Specified() As Boolean
        Get
            Return Me.q05A0510AA56862FieldSpecified
        End Get
        Set
            Me.q05A0510AA56862FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5686-3")>  _
    Public Property Q05A0510AA56863() As Decimal
        Get
            Return Me.q05A0510AA56863Field
        End Get
        Set
            ' With Option Strict Off an Object holding a numeric value is converted at run time;
            ' an Object holding non-numeric text raises InvalidCastException at this assignment.
            Me.q05A0510AA56863Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56863Specified() As Boolean
        Get
            Return Me.q05A0510AA56863FieldSpecified
        End Get
        Set
            Me.q05A0510AA56863FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5686-4-soma")>  _
    Public Property Q05A0510AA56864soma() As Decimal
        Get
            Return Me.q05A0510AA56864somaField
        End Get
        Set
            ' Like the other -soma members, this field holds whatever callers store; serializing
            ' does not recompute it.
            Me.q05A0510AA56864somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56864somaSpecified() As Boolean
        Get
            Return Me.q05A0510AA56864somaFieldSpecified
        End Get
        Set
            Me.q05A0510AA56864somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5686-5")>  _
    Public Property Q05A0510AA56865() As Decimal
        Get
            Return Me.q05A0510AA56865Field
        End Get
        Set
            ' Setting Q05A0510AA56865 to 0 while its flag is True writes an explicit 0 element,
            ' which differs in the XML from leaving the flag False.
            Me.q05A0510AA56865Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56865Specified() As Boolean
        Get
            Return Me.q05A0510AA56865FieldSpecified
        End Get
        Set
            Me.q05A0510AA56865FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5687-1-soma")>  _
    Public Property Q05A0510AA56871soma() As Decimal
        Get
            ' The four Q05A-0510A-A5687 members are all -soma elements, each with its own flag, so
            ' any of them can appear in the XML without the others.
            Return Me.q05A0510AA56871somaField
        End Get
        Set
            Me.q05A0510AA56871somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56871somaSpecified() As Boolean
        Get
            Return Me.q05A0510AA56871somaFieldSpecified
        End Get
        Set
            ' Callers building output from scratch must set this flag; a fresh object starts False
            ' and would omit Q05A-0510A-A5687-1-soma.
            Me.q05A0510AA56871somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5687-2-soma")>  _
    Public Property Q05A0510AA56872soma() As Decimal
        Get
            Return Me.q05A0510AA56872somaField
        End Get
        Set
            Me.q05A0510AA56872somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56872somaSpecified() As Boolean
        Get
            Return Me.q05A0510AA56872somaFieldSpecified
        End Get
        Set
            Me.q05A0510AA56872somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5687-3-soma")>  _
    Public Property Q05A0510AA56873soma() As Decimal
        Get
            Return Me.q05A0510AA56873somaField
        End Get
        Set
            ' Very small amounts such as 0.0000001 stay exact, because Decimal is base-ten and
            ' does not introduce binary rounding.
            Me.q05A0510AA56873somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56873somaSpecified() As Boolean
        Get
            Return Me.q05A0510AA56873somaFieldSpecified
        End Get
        Set
            Me.q05A0510AA56873somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5687-4-soma")>  _
    Public Property Q05A0510AA56874soma() As Decimal
        Get
            Return Me.q05A0510AA56874somaField
        End Get
        Set
            ' Stored as-is; if this value is meant to agree with other members, the caller
            ' computes it before assigning.
            Me.q05A0510AA56874somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56874somaSpecified() As Boolean
        Get
            Return Me.q05A0510AA56874somaFieldSpecified
        End Get
        Set
            Me.q05A0510AA56874somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5688-1")>  _
    Public Property Q05A0510AA56881() As Decimal
        Get
            ' Q05A-0510A-A5688-1 behaves like every other plain amount: getter and setter only
            ' read and write the backing field.
            Return Me.q05A0510AA56881Field
        End Get
        Set
            Me.q05A0510AA56881Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56881Specified() As Boolean
        Get
            Return Me.q05A0510AA56881FieldSpecified
        End Get
        Set
            ' Resetting a reused instance means clearing this flag as well as the value, or an old
            ' element reappears in the next output.
            Me.q05A0510AA56881FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5688-2")>  _
    Public Property Q05A0510AA56882() As Decimal
        Get
            Return Me.q05A0510AA56882Field
        End Get
        Set
            Me.q05A0510AA56882Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56882Specified() As Boolean
        Get
            Return Me.q05A0510AA56882FieldSpecified
        End Get
        Set
            Me.q05A0510AA56882FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5688-3")>  _
    Public Property Q05A0510AA56883() As Decimal
        Get
            Return Me.q05A0510AA56883Field
        End Get
        Set
            ' Assignments do not check whether the flag is True, so values may be prepared first
            ' and the flags switched on later in any order.
            Me.q05A0510AA56883Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56883Specified() As Boolean
        Get
            Return Me.q05A0510AA56883FieldSpecified
        End Get
        Set
            Me.q05A0510AA56883FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5688-4-soma")>  _
    Public Property Q05A0510AA56884soma() As Decimal
        Get
            Return Me.q05A0510AA56884somaField
        End Get
        Set
            Me.q05A0510AA56884somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56884somaSpecified() As Boolean
        Get
            Return Me.q05A0510AA56884somaFieldSpecified
        End Get
        Set
            ' When both the value is 0 and the flag is False, serializing and then deserializing
            ' returns the same state: 0 with a False flag.
            Me.q05A0510AA56884somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5689-1")>  _
    Public Property Q05A0510AA56891() As Decimal
        Get
            ' The Q05A-0510A-A5689 group is read and written independently of the A5688 group; no
            ' member reads another group's fields.
            Return Me.q05A0510AA56891Field
        End Get
        Set
            Me.q05A0510AA56891Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56891Specified() As Boolean
        Get
            Return Me.q05A0510AA56891FieldSpecified
        End Get
        Set
            ' Deserialization sets this only on finding Q05A-0510A-A5689-1; a document with the
            ' element gives True even when the value is 0.
            Me.q05A0510AA56891FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5689-2")>  _
    Public Property Q05A0510AA56892() As Decimal
        Get
            Return Me.q05A0510AA56892Field
        End Get
        Set
            Me.q05A0510AA56892Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56892Specified() As Boolean
        Get
            Return Me.q05A0510AA56892FieldSpecified
        End Get
        Set
            Me.q05A0510AA56892FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5689-3")>  _
    Public Property Q05A0510AA56893() As Decimal
        Get
            Return Me.q05A0510AA56893Field
        End Get
        Set
            ' Assigning a Decimal with more than 28 decimal places is impossible because Decimal
            ' itself caps the scale, so no extra digits reach the XML.
            Me.q05A0510AA56893Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56893Specified() As Boolean
        Get
            Return Me.q05A0510AA56893FieldSpecified
        End Get
        Set
            Me.q05A0510AA56893FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5689-4-soma")>  _
    Public Property Q05A0510AA56894soma() As Decimal
        Get
            Return Me.q05A0510AA56894somaField
        End Get
        Set
            ' This amount is written exactly as assigned; with its flag True and a value of 0, the
            ' -soma element appears with 0.
            Me.q05A0510AA56894somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56894somaSpecified() As Boolean
        Get
            Return Me.q05A0510AA56894somaFieldSpecified
        End Get
        Set
            Me.q05A0510AA56894somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5690-1")>  _
    Public Property Q05A0510AA56901() As Decimal
        Get
            Return Me.q05A0510AA56901Field
        End Get
        Set
            ' Q05A-0510A-A5690-1 is read back as the same Decimal that was written, including its
            ' scale, so a serialize and deserialize cycle does not change the value.
            Me.q05A0510AA56901Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56901Specified() As Boolean
        Get
            Return Me.q05A0510AA56901FieldSpecified
        End Get
        Set
            Me.q05A0510AA56901FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5690-2")>  _
    Public Property Q05A0510AA56902() As Decimal
        Get
            Return Me.q05A0510AA56902Field
        End Get
        Set
            Me.q05A0510AA56902Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56902Specified() As Boolean
        Get
            Return Me.q05A0510AA56902FieldSpecified
        End Get
        Set
            ' Each flag is a separate field; toggling Q05A0510AA56902Specified has no effect on
            ' A5690-1 or A5690-3.
            Me.q05A0510AA56902FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5690-3")>  _
    Public Property Q05A0510AA56903() As Decimal
        Get
            Return Me.q05A0510AA56903Field
        End Get
        Set
            Me.q05A0510AA56903Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56903Specified() As Boolean
        Get
            Return Me.q05A0510AA56903FieldSpecified
        End Get
        Set
            Me.q05A0510AA56903FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5690-4-soma")>  _
    Public Property Q05A0510AA56904soma() As Decimal
        Get
            Return Me.q05A0510AA56904somaField
        End Get
        Set
            ' A value assigned here while its flag is False is kept in memory but left out of any
            ' document produced from this object.
            Me.q05A0510AA56904somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56904somaSpecified() As Boolean
        Get
            Return Me.q05A0510AA56904somaFieldSpecified
        End Get
        Set
            Me.q05A0510AA56904somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5691-1")>  _
    Public Property Q05A0510AA56911() As Decimal
        Get
            Return Me.q05A0510AA56911Field
        End Get
        Set
            ' Values for the Q05A-0510A-A5691 elements may be set in any order; no setter depends
            ' on another having run first.
            Me.q05A0510AA56911Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56911Specified() As Boolean
        Get
            Return Me.q05A0510AA56911FieldSpecified
        End Get
        Set
            Me.q05A0510AA56911FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5691-2")>  _
    Public Property Q05A0510AA56912() As Decimal
        Get
            Return Me.q05A0510AA56912Field
        End Get
        Set
            Me.q05A0510AA56912Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56912Specified() As Boolean
        Get
            Return Me.q05A0510AA56912FieldSpecified
        End Get
        Set
            ' Setting the flag True before assigning the amount is valid; serialization reads both
            ' only when it runs.
            Me.q05A0510AA56912FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5691-3")>  _
    Public Property Q05A0510AA56913() As Decimal
        Get
            Return Me.q05A0510AA56913Field
        End Get
        Set
            Me.q05A0510AA56913Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56913Specified() As Boolean
        Get
            Return Me.q05A0510AA56913FieldSpecified
        End Get
        Set
            Me.q05A0510AA56913FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5691-4-soma")>  _
    Public Property Q05A0510AA56914soma() As Decimal
        Get
            Return Me.q05A0510AA56914somaField
        End Get
        Set
            ' No computation links this -soma value to A5691-1 through A5691-3 or to A5691-5; it
            ' is stored and returned unchanged.
            Me.q05A0510AA56914somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56914somaSpecified() As Boolean
        Get
            Return Me.q05A0510AA56914somaFieldSpecified
        End Get
        Set
            Me.q05A0510AA56914somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5691-5")>  _
    Public Property Q05A0510AA56915() As Decimal
        Get
            Return Me.q05A0510AA56915Field
        End Get
        Set
            ' Reading this getter never throws, because it only returns a field that always holds
            ' some Decimal, 0 by default.
            Me.q05A0510AA56915Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56915Specified() As Boolean
        Get
            Return Me.q05A0510AA56915FieldSpecified
        End Get
        Set
            Me.q05A0510AA56915FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5692-1")>  _
    Public Property Q05A0510AA56921() As Decimal
        Get
            Return Me.q05A0510AA56921Field
        End Get
        Set
            ' Q05A-0510A-A5692-1 is serialized only with its flag True; assigning 1000 alone
            ' leaves the document without the element.
            Me.q05A0510AA56921Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56921Specified() As Boolean
        Get
            Return Me.q05A0510AA56921FieldSpecified
        End Get
        Set
            Me.q05A0510AA56921FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5692-2")>  _
    Public Property Q05A0510AA56922() As Decimal
        Get
            Return Me.q05A0510AA56922Field
        End Get
        Set
            Me.q05A0510AA56922Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56922Specified() As Boolean
        Get
            Return Me.q05A0510AA56922FieldSpecified
        End Get
        Set
            Me.q05A0510AA56922FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5692-3")>  _
    Public Property Q05A0510AA56923() As Decimal
        Get
            Return Me.q05A0510AA56923Field
        End Get
        Set
            ' Input such as " 42.0 " with surrounding spaces is accepted on read and stored as
            ' 42.0 with scale 1.
            Me.q05A0510AA56923Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56923Specified() As Boolean
        Get
            Return Me.q05A0510AA56923FieldSpecified
        End Get
        Set
            Me.q05A0510AA56923FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5692-4-soma")>  _
    Public Property Q05A0510AA56924soma() As Decimal
        Get
            Return Me.q05A0510AA56924somaField
        End Get
        Set
            ' This -soma amount is written as stored; it is not checked against the other
            ' Q05A-0510A-A5692 values.
            Me.q05A0510AA56924somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56924somaSpecified() As Boolean
        Get
            Return Me.q05A0510AA56924somaFieldSpecified
        End Get
        Set
            Me.q05A0510AA56924somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5692-5")>  _
    Public Property Q05A0510AA56925() As Decimal
        Get
            Return Me.q05A0510AA56925Field
        End Get
        Set
            Me.q05A0510AA56925Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56925Specified() As Boolean
        Get
            Return Me.q05A0510AA56925FieldSpecified
        End Get
        Set
            ' After deserialization this flag says whether Q05A-0510A-A5692-5 appeared; it stays
            ' False if the element was missing.
            Me.q05A0510AA56925FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5693-1")>  _
    Public Property Q05A0510AA56931() As Decimal
        Get
            Return Me.q05A0510AA56931Field
        End Get
        Set
            ' The Q05A-0510A-A5693 members close the run of A56xx amounts and use the same
            ' value-plus-flag handling.
            Me.q05A0510AA56931Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56931Specified() As Boolean
        Get
            Return Me.q05A0510AA56931FieldSpecified
        End Get
        Set
            Me.q05A0510AA56931FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5693-2")>  _
    Public Property Q05A0510AA56932() As Decimal
        Get
            Return Me.q05A0510AA56932Field
        End Get
        Set
            Me.q05A0510AA56932Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56932Specified() As Boolean
        Get
            Return Me.q05A0510AA56932FieldSpecified
        End Get
        Set
            Me.q05A0510AA56932FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5693-3")>  _
    Public Property Q05A0510AA56933() As Decimal
        Get
            Return Me.q05A0510AA56933Field
        End Get
        Set
            Me.q05A0510AA56933Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56933Specified() As Boolean
        Get
            Return Me.q05A0510AA56933FieldSpecified
        End Get
        Set
            Me.q05A0510AA56933FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5693-4-soma")>  _
    Public Property Q05A0510AA56934soma() As Decimal
        Get
            Return Me.q05A0510AA56934somaField
        End Get
        Set
            ' Amounts are not summed or compared by this class, so this -soma value is stored
            ' exactly as the caller supplies it.
            Me.q05A0510AA56934somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56934somaSpecified() As Boolean
        Get
            Return Me.q05A0510AA56934somaFieldSpecified
        End Get
        Set
            Me.q05A0510AA56934somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-A5693-5")>  _
    Public Property Q05A0510AA56935() As Decimal
        Get
            Return Me.q05A0510AA56935Field
        End Get
        Set
            ' A leading plus sign in input, as in +8.5, is accepted on read and stored as 8.5; the
            ' sign is not kept in the output.
            Me.q05A0510AA56935Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0510AA56935Specified() As Boolean
        Get
            Return Me.q05A0510AA56935FieldSpecified
        End Get
        Set
            Me.q05A0510AA56935FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0510A-divulgacao")>  _
    Public Property Q05A0510Adivulgacao() As String
        Get
            ' This String has no Specified companion. XmlSerializer omits the element when the
            ' value is Nothing and writes an empty Q05A-0510A-divulgacao element for an empty
            ' string, so the two cases differ in the XML.
            Return Me.q05A0510AdivulgacaoField
        End Get
        Set
            ' The text is stored untouched, with no trimming, length check or allowed-value check;
            ' whitespace is kept as given.
            Me.q05A0510AdivulgacaoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0511A-indicador")>  _
    Public Property Q05A0511Aindicador() As Boolean
        Get
            ' Defaults to False, so after reading input without Q05A-0511A-indicador this returns
            ' False; only Q05A0511AindicadorSpecified shows whether the element was present.
            Return Me.q05A0511AindicadorField
        End Get
        Set
            ' XmlSerializer writes this as true or false. On input it also accepts 1 and 0, and
            ' any other text makes Deserialize fail.
            Me.q05A0511AindicadorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0511AindicadorSpecified() As Boolean
        Get
            ' With this flag False the indicator element is omitted even when the stored value is
            ' True.
            Return Me.q05A0511AindicadorFieldSpecified
        End Get
        Set
            Me.q05A0511AindicadorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5694-1")>  _
    Public Property Q05A05111AA56941() As Decimal
        Get
            ' The Q05A-05111A amounts are not tied to Q05A0511Aindicador: a False indicator does
            ' not clear, hide or reset them.
            Return Me.q05A05111AA56941Field
        End Get
        Set
            Me.q05A05111AA56941Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05111AA56941Specified() As Boolean
        Get
            Return Me.q05A05111AA56941FieldSpecified
        End Get
        Set
            ' Deserialization sets this True on finding Q05A-05111A-A5694-1, independently of
            ' whether the indicator element was present.
            Me.q05A05111AA56941FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5694-2")>  _
    Public Property Q05A05111AA56942() As Decimal
        Get
            Return Me.q05A05111AA56942Field
        End Get
        Set
            Me.q05A05111AA56942Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05111AA56942Specified() As Boolean
        Get
            Return Me.q05A05111AA56942FieldSpecified
        End Get
        Set
            Me.q05A05111AA56942FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05111A-A5694-3")>  _
    Public Property Q05A05111AA56943() As Decimal
        Get
            Return Me.q05A05111AA56943Field
        End Get
        Set
            ' The last amount follows the same rule as the rest: assigning it leaves
            ' Q05A05111AA56943Specified unchanged.
            Me.q05A05111AA56943Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05111AA56943Specified() As Boolean
        Get
            Return Me.q05A05111AA56943FieldSpecified
        End Get
        Set
            ' Whether Q05A-05111A-A5694-3 is written depends only on this flag, not on the value
            ' or on any other member of the class.
            Me.q05A05111AA56943FieldSpecified = value
        End Set
    End Property
    
End Class
