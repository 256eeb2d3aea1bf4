' Exposes a long run of Decimal values on AnexoASNCType to XmlSerializer, each bound to an XML
' element whose hyphenated name comes from its XmlElementAttribute, because hyphens cannot appear
' in a VB identifier. Most values have a Boolean companion whose name is the value's name plus
' Specified, marked XmlIgnore so it never becomes an element itself. XmlSerializer reads that flag
' to decide whether to write the element, and sets it to True when it reads one. Getters and
' setters only copy to and from backing fields, so a value and its flag are independent and
' callers must set both before serializing. The Imports line lets the flag properties use the
' short XmlIgnoreAttribute name.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType

    ''' <summary>
    ''' XmlSerializer pairs a Boolean with the value property whose name equals this one minus the
    ''' Specified suffix. XmlIgnore keeps the flag from ever being written or read as an element, so
    ''' it exists only in memory.
    ''' </summary>
    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55655Specified() As Boolean
        Get
            ' Returns the stored flag as is and never looks at the paired value. A True flag with
            ' a value of 0 is therefore a valid state, and it writes an explicit zero.
            Return Me.q05A05071AA55655FieldSpecified
        End Get
        Set(value As Boolean)
            ' Only the flag changes here and the value keeps whatever it held. Clearing the flag
            ' hides a value from output without erasing it.
            Me.q05A05071AA55655FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Hyphens are not legal in a VB identifier, so the XML name lives in the attribute string.
    ''' Renaming the property leaves the XML unchanged, while editing the string changes which
    ''' element is written and which one is matched on read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5565-6")> _
    Public Property Q05A05071AA55656() As Decimal
        Get
            ' Decimal is a value type, so this getter never returns Nothing. An element that was
            ' absent on read shows up as whatever the field already held, which is 0 for a field
            ' with no initializer.
            Return Me.q05A05071AA55656Field
        End Get
        Set(value As Decimal)
            ' Stores the value without touching Q05A05071AA55656Specified. Assigning 7.25 on its
            ' own therefore does not make the element appear; the flag below must also be set to
            ' True.
            Me.q05A05071AA55656Field = value
        End Set
    End Property

    ''' <summary>
    ''' When writing, a False flag leaves Q05A-05071A-A5565-6 out entirely. When reading, the
    ''' serializer sets this to True once it finds that element.
    ''' </summary>
    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55656Specified() As Boolean
        Get
            Return Me.q05A05071AA55656FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55656FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element names are matched exactly and case-sensitively. Input carrying
    ''' Q05A-05071A-A5565-8-SOMA, or the name without its -soma suffix, would not bind here, and the
    ''' flag would stay False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5565-8-soma")> _
    Public Property Q05A05071AA55658soma() As Decimal
        Get
            Return Me.q05A05071AA55658somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55658somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Example: setting Q05A05071AA55658soma to 1234.50 and this flag to True writes element text
    ''' 1234.50. Decimal keeps its scale, and the serializer formats it with the invariant culture,
    ''' using a point and no group separators.
    ''' </summary>
    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55658somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55658somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55658somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No range or sign check is made, so negative amounts and zero pass straight through. Any
    ''' limit on these numbers has to be enforced by the caller before serializing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A6133-1")> _
    Public Property Q05A05071AA61331() As Decimal
        Get
            Return Me.q05A05071AA61331Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA61331Field = value
        End Set
    End Property

    ''' <summary>
    ''' Trace of a read: input without Q05A-05071A-A6133-1 leaves this flag False and the value
    ''' unchanged. Code that consumes the object should test the flag rather than compare the value
    ''' with 0.
    ''' </summary>
    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA61331Specified() As Boolean
        Get
            Return Me.q05A05071AA61331FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA61331FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element text that does not parse as a decimal, such as letters or a number beyond Decimal's
    ''' range, makes deserialization of the whole document fail with an exception. The value is not
    ''' quietly left at 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A6133-2")> _
    Public Property Q05A05071AA61332() As Decimal
        Get
            Return Me.q05A05071AA61332Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA61332Field = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this to True while Q05A05071AA61332 was never assigned writes the element with the
    ''' text 0. The flag alone is enough to produce an explicit zero.
    ''' </summary>
    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA61332Specified() As Boolean
        Get
            Return Me.q05A05071AA61332FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA61332FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' None of these XmlElementAttribute uses passes an Order argument. The written sequence of
    ''' elements therefore follows the member order the serializer finds by reflection, and moving
    ''' declarations may reorder the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A6133-3")> _
    Public Property Q05A05071AA61333() As Decimal
        Get
            Return Me.q05A05071AA61333Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA61333Field = value
        End Set
    End Property

    ''' <summary>
    ''' This name must stay exactly the value property's name plus Specified. A typo or rename
    ''' silently breaks the pairing, and the serializer then writes the value every time, zero
    ''' included.
    ''' </summary>
    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA61333Specified() As Boolean
        Get
            Return Me.q05A05071AA61333FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA61333FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer calls this getter when writing. Any logic added here would run during
    ''' serialization as well as in ordinary reads.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A6133-4")> _
    Public Property Q05A05071AA61334() As Decimal
        Get
            Return Me.q05A05071AA61334Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA61334Field = value
        End Set
    End Property

    ''' <summary>
    ''' Because the class is partial, the serializer sees these members merged with every other
    ''' declaration of AnexoASNCType. Each element name must stay unique across the whole type, or
    ''' building the serializer fails.
    ''' </summary>
    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA61334Specified() As Boolean
        Get
            Return Me.q05A05071AA61334FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA61334FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning the value first and then the flag, or the other way round, gives the same output.
    ''' Only the state of both at the moment Serialize runs matters.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A6133-5")> _
    Public Property Q05A05071AA61335() As Decimal
        Get
            Return Me.q05A05071AA61335Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA61335Field = value
        End Set
    End Property

    ''' <summary>
    ''' Worked pair: with Q05A05071AA61335 = -3 and this flag True, the output holds
    ''' Q05A-05071A-A6133-5 with text -3. Turning the flag back to False drops the element on the
    ''' next Serialize, while -3 stays in memory.
    ''' </summary>
    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA61335Specified() As Boolean
        Get
            Return Me.q05A05071AA61335FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA61335FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The setter accepts any Decimal, including many decimal places, and those digits are written
    ''' back unchanged. Rounding to a fixed number of places is up to the caller.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A6133-6")> _
    Public Property Q05A05071AA61336() As Decimal
        Get
            Return Me.q05A05071AA61336Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA61336Field = value
        End Set
    End Property

    ''' <summary>
    ''' After Deserialize, True here means Q05A-05071A-A6133-6 was present in the input, even if its
    ''' text was 0.
    ''' </summary>
    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA61336Specified() As Boolean
        Get
            Return Me.q05A05071AA61336FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA61336FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Elements with the -soma suffix bind exactly like the others. No accessor here computes this
    ''' value from sibling fields, so whatever the caller stores is what gets written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A6133-8-soma")> _
    Public Property Q05A05071AA61338soma() As Decimal
        Get
            Return Me.q05A05071AA61338somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA61338somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Leaving this False hides Q05A05071AA61338soma even when it holds a nonzero number. A value
    ''' that must reach the XML needs both assignments.
    ''' </summary>
    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA61338somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA61338somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA61338somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The value attributes use the fully qualified System.Xml.Serialization.XmlElementAttribute,
    ''' while the flags rely on the Imports line. Both spellings name the same type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A6134-2")> _
    Public Property Q05A05071AA61342() As Decimal
        Get
            Return Me.q05A05071AA61342Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA61342Field = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer finds this property by name through reflection when it builds its mapping. It
    ''' should stay public with both accessors so the pairing is honoured on write and on read.
    ''' </summary>
    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA61342Specified() As Boolean
        Get
            Return Me.q05A05071AA61342FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA61342FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Removing the Set accessor would stop the serializer from filling this value on read, since
    ''' it populates public read-write members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A6134-3")> _
    Public Property Q05A05071AA61343() As Decimal
        Get
            Return Me.q05A05071AA61343Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA61343Field = value
        End Set
    End Property

    ''' <summary>
    ''' To send 0 for Q05A-05071A-A6134-3, leave the value at 0 and set this to True. To send
    ''' nothing, leave it False.
    ''' </summary>
    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA61343Specified() As Boolean
        Get
            Return Me.q05A05071AA61343FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA61343FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The getter hands back a copy of the Decimal, so changing the returned number never alters
    ''' the stored one; only the setter does.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A6134-4")> _
    Public Property Q05A05071AA61344() As Decimal
        Get
            Return Me.q05A05071AA61344Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA61344Field = value
        End Set
    End Property

    ''' <summary>
    ''' As long as this flag is False, no Q05A-05071A-A6134-4 element is written, however the value
    ''' was set.
    ''' </summary>
    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA61344Specified() As Boolean
        Get
            Return Me.q05A05071AA61344FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA61344FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Round-trip example: writing 10.0 with the flag True and reading the result back yields 10.0
    ''' with the flag True. The trailing zero survives because Decimal stores its scale.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A6134-5")> _
    Public Property Q05A05071AA61345() As Decimal
        Get
            Return Me.q05A05071AA61345Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA61345Field = value
        End Set
    End Property

    ''' <summary>
    ''' Trace: input with the element holding 0 gives value 0 and flag True. Input without the
    ''' element gives value 0 and flag False, so only the flag tells the two apart.
    ''' </summary>
    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA61345Specified() As Boolean
        Get
            Return Me.q05A05071AA61345FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA61345FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Amounts can reach Decimal's limit of about 7.9 × 10^28. An OverflowException would come from
    ''' the caller's own arithmetic before assignment, not from this setter.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A6134-6")> _
    Public Property Q05A05071AA61346() As Decimal
        Get
            Return Me.q05A05071AA61346Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA61346Field = value
        End Set
    End Property

    ''' <summary>
    ''' This flag and Q05A05071AA61346 are separate fields. Setting the value to 0 does not clear
    ''' the flag, so a zeroed value is still written unless this is set False.
    ''' </summary>
    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA61346Specified() As Boolean
        Get
            Return Me.q05A05071AA61346FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA61346FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05A-05071A-A6134-8-soma is written only when the flag below is True. Its text is the
    ''' Decimal as assigned, so 15 is written as 15 and 15.00 as 15.00.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A6134-8-soma")> _
    Public Property Q05A05071AA61348soma() As Decimal
        Get
            Return Me.q05A05071AA61348somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA61348somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Renaming this without also renaming Q05A05071AA61348soma to match would detach the two,
    ''' because the pairing is by property name, not element name.
    ''' </summary>
    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA61348somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA61348somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA61348somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element string ends in -soma, with a hyphen, while the property ends in soma without
    ''' one. The serializer relies only on the attribute string, so the two spellings can differ.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5566-1-soma")> _
    Public Property Q05A05071AA55661soma() As Decimal
        Get
            Return Me.q05A05071AA55661somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55661somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Setting Q05A05071AA55661soma to 250 while this stays False writes nothing for it, yet the
    ''' getter still returns 250 afterwards.
    ''' </summary>
    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55661somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55661somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55661somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each value has its own backing field. Assigning this one never changes the neighbouring
    ''' Q05A05071AA55661soma or Q05A05071AA55663soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5566-2-soma")> _
    Public Property Q05A05071AA55662soma() As Decimal
        Get
            Return Me.q05A05071AA55662somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55662somaField = value
        End Set
    End Property

    ''' <summary>
    ''' On write, the serializer checks this flag before reading the value. While the flag is False,
    ''' the value getter is not consulted.
    ''' </summary>
    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55662somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55662somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55662somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' An element with empty text, such as &lt;Q05A-05071A-A5566-3-soma/&gt;, is not a valid
    ''' decimal, and deserialization fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5566-3-soma")> _
    Public Property Q05A05071AA55663soma() As Decimal
        Get
            Return Me.q05A05071AA55663somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55663somaField = value
        End Set
    End Property

    ''' <summary>
    ''' After a read that included Q05A-05071A-A5566-3-soma, this returns True, so serializing the
    ''' same object again reproduces the element.
    ''' </summary>
    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55663somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55663somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55663somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Example: input text -0.5 is read as the Decimal -0.5 and written back as -0.5, keeping both
    ''' sign and scale.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5566-4-soma")> _
    Public Property Q05A05071AA55664soma() As Decimal
        Get
            Return Me.q05A05071AA55664somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55664somaField = value
        End Set
    End Property

    ''' <summary>
    ''' In VB, assigning Nothing to the Decimal value stores 0 and does not hide the element.
    ''' Setting this flag False is how Q05A-05071A-A5566-4-soma is suppressed.
    ''' </summary>
    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55664somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55664somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55664somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Input text such as 007 is read as 7, so a round trip drops the leading zeros.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5566-5-soma")> _
    Public Property Q05A05071AA55665soma() As Decimal
        Get
            Return Me.q05A05071AA55665somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55665somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Code that copies values between instances must copy this flag as well, or the copied
    ''' Q05A05071AA55665soma is dropped on output.
    ''' </summary>
    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55665somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55665somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55665somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading uses the invariant culture whatever the machine's settings are. Text such as 12,5,
    ''' with a comma as the decimal separator, is rejected rather than read as twelve and a half.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5566-6-soma")> _
    Public Property Q05A05071AA55666soma() As Decimal
        Get
            Return Me.q05A05071AA55666somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55666somaField = value
        End Set
    End Property

    ''' <summary>
    ''' The flag is a plain Boolean that assigning the value does not reset. Its starting state is
    ''' whatever the backing field holds on a new object.
    ''' </summary>
    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55666somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55666somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55666somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Getter and setter are symmetric: assigning 99.99 and reading it back gives exactly 99.99,
    ''' with no rounding in between.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5566-7-soma")> _
    Public Property Q05A05071AA55667soma() As Decimal
        Get
            Return Me.q05A05071AA55667somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55667somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55667somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55667somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55667somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other -soma members, this is matched on its exact attribute string and written only
    ''' when its flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5566-8-soma")> _
    Public Property Q05A05071AA55668soma() As Decimal
        Get
            Return Me.q05A05071AA55668somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55668somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55668somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55668somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55668somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element names here take the plain form without -soma, such as Q05A-05071A-A5567-1. The
    ''' binding mechanics are the same; only the XML name differs.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5567-1")> _
    Public Property Q05A05071AA55671() As Decimal
        Get
            Return Me.q05A05071AA55671Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55671Field = value
        End Set
    End Property

    ''' <summary>
    ''' On output, this flag alone decides whether Q05A-05071A-A5567-1 appears. The value's size or
    ''' sign plays no part in that choice.
    ''' </summary>
    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55671Specified() As Boolean
        Get
            Return Me.q05A05071AA55671FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55671FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Value 3.1 with flag True writes 3.1, value 3.1 with flag False writes nothing, and value 0
    ''' with flag True writes 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5567-2")> _
    Public Property Q05A05071AA55672() As Decimal
        Get
            Return Me.q05A05071AA55672Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55672Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55672Specified() As Boolean
        Get
            Return Me.q05A05071AA55672FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55672FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The property name removes the hyphens of Q05A-05071A-A5567-3. Code that looks up members by
    ''' XML name has to go through the attribute, not the property name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5567-3")> _
    Public Property Q05A05071AA55673() As Decimal
        Get
            Return Me.q05A05071AA55673Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55673Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55673Specified() As Boolean
        Get
            Return Me.q05A05071AA55673FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55673FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading binds only the element's text content. XML attributes placed on Q05A-05071A-A5567-4
    ''' in the input are not bound to anything in this pair.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5567-4")> _
    Public Property Q05A05071AA55674() As Decimal
        Get
            Return Me.q05A05071AA55674Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55674Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55674Specified() As Boolean
        Get
            Return Me.q05A05071AA55674FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55674FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the field directly, so a reflection-based copy or comparison sees the
    ''' same number the serializer writes when the paired flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5567-5")> _
    Public Property Q05A05071AA55675() As Decimal
        Get
            Return Me.q05A05071AA55675Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55675Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55675Specified() As Boolean
        Get
            Return Me.q05A05071AA55675FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55675FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning a Double here converts it to Decimal. CDec(0.1) yields the Decimal 0.1, which is
    ''' then written as 0.1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5567-6")> _
    Public Property Q05A05071AA55676() As Decimal
        Get
            Return Me.q05A05071AA55676Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55676Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55676Specified() As Boolean
        Get
            Return Me.q05A05071AA55676FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55676FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' If only Q05A05071AA55677Specified is True among its neighbours, the output contains
    ''' Q05A-05071A-A5567-7 alone from this group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5567-7")> _
    Public Property Q05A05071AA55677() As Decimal
        Get
            Return Me.q05A05071AA55677Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55677Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55677Specified() As Boolean
        Get
            Return Me.q05A05071AA55677FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55677FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This -8-soma value sits in the same object as the seven plain values above it, but its
    ''' accessors store and return an independent number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5567-8-soma")> _
    Public Property Q05A05071AA55678soma() As Decimal
        Get
            Return Me.q05A05071AA55678somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55678somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55678somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55678somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55678somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A run of plain elements starts at Q05A-05071A-A5568-1. XmlElementAttribute makes the value a
    ''' child element, never an XML attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5568-1")> _
    Public Property Q05A05071AA55681() As Decimal
        Get
            Return Me.q05A05071AA55681Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55681Field = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this True publishes Q05A05071AA55681 on the next Serialize. Setting it False
    ''' withdraws it, leaving the number stored.
    ''' </summary>
    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55681Specified() As Boolean
        Get
            Return Me.q05A05071AA55681FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55681FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5568-2")> _
    Public Property Q05A05071AA55682() As Decimal
        Get
            Return Me.q05A05071AA55682Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55682Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55682Specified() As Boolean
        Get
            Return Me.q05A05071AA55682FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55682FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Example: 0.001 is written as 0.001, because Decimal keeps all three places.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5568-3")> _
    Public Property Q05A05071AA55683() As Decimal
        Get
            Return Me.q05A05071AA55683Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55683Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55683Specified() As Boolean
        Get
            Return Me.q05A05071AA55683FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55683FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5568-4")> _
    Public Property Q05A05071AA55684() As Decimal
        Get
            Return Me.q05A05071AA55684Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55684Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55684Specified() As Boolean
        Get
            Return Me.q05A05071AA55684FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55684FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A value set here but never flagged still survives in memory, so it can be inspected or
    ''' flagged later without being re-entered.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5568-5")> _
    Public Property Q05A05071AA55685() As Decimal
        Get
            Return Me.q05A05071AA55685Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55685Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55685Specified() As Boolean
        Get
            Return Me.q05A05071AA55685FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55685FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5568-6")> _
    Public Property Q05A05071AA55686() As Decimal
        Get
            Return Me.q05A05071AA55686Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55686Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55686Specified() As Boolean
        Get
            Return Me.q05A05071AA55686FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55686FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05A-05071A-A5568-8-soma binds like the other -soma names. Its number comes only from what
    ''' the caller assigns.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5568-8-soma")> _
    Public Property Q05A05071AA55688soma() As Decimal
        Get
            Return Me.q05A05071AA55688somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55688somaField = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer sets this True on read only when Q05A-05071A-A5568-8-soma is actually present
    ''' in the input.
    ''' </summary>
    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55688somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55688somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55688somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05A-05071A-A5569-1 opens another plain run. With the flag True, an assigned 42 is written
    ''' as the element text 42.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5569-1")> _
    Public Property Q05A05071AA55691() As Decimal
        Get
            Return Me.q05A05071AA55691Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55691Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55691Specified() As Boolean
        Get
            Return Me.q05A05071AA55691FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55691FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5569-2")> _
    Public Property Q05A05071AA55692() As Decimal
        Get
            Return Me.q05A05071AA55692Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55692Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55692Specified() As Boolean
        Get
            Return Me.q05A05071AA55692FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55692FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Two instances that differ only in this value serialize identically when
    ''' Q05A05071AA55693Specified is False in both.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5569-3")> _
    Public Property Q05A05071AA55693() As Decimal
        Get
            Return Me.q05A05071AA55693Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55693Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55693Specified() As Boolean
        Get
            Return Me.q05A05071AA55693FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55693FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5569-4")> _
    Public Property Q05A05071AA55694() As Decimal
        Get
            Return Me.q05A05071AA55694Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55694Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55694Specified() As Boolean
        Get
            Return Me.q05A05071AA55694FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55694FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Very small magnitudes such as 0.0000001 are written with the same digits. The value is not
    ''' rounded to fewer decimal places on write.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5569-5")> _
    Public Property Q05A05071AA55695() As Decimal
        Get
            Return Me.q05A05071AA55695Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55695Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55695Specified() As Boolean
        Get
            Return Me.q05A05071AA55695FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55695FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5569-6")> _
    Public Property Q05A05071AA55696() As Decimal
        Get
            Return Me.q05A05071AA55696Field
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55696Field = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55696Specified() As Boolean
        Get
            Return Me.q05A05071AA55696FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55696FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Before relying on this -soma value after a read, check that its flag is True. A 0 here is
    ''' otherwise ambiguous.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5569-8-soma")> _
    Public Property Q05A05071AA55698soma() As Decimal
        Get
            Return Me.q05A05071AA55698somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55698somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55698somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55698somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55698somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element names switch back to the -soma form from Q05A-05071A-A5570-1-soma onward, with
    ''' each pair behaving the same way.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5570-1-soma")> _
    Public Property Q05A05071AA55701soma() As Decimal
        Get
            Return Me.q05A05071AA55701somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55701somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55701somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55701somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55701somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5570-2-soma")> _
    Public Property Q05A05071AA55702soma() As Decimal
        Get
            Return Me.q05A05071AA55702somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55702somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55702somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55702somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55702somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Example trace: reading Q05A-05071A-A5570-3-soma with text 12 sets the value to 12 and the
    ''' flag to True. Writing the object again gives 12.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5570-3-soma")> _
    Public Property Q05A05071AA55703soma() As Decimal
        Get
            Return Me.q05A05071AA55703somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55703somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55703somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55703somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55703somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5570-4-soma")> _
    Public Property Q05A05071AA55704soma() As Decimal
        Get
            Return Me.q05A05071AA55704somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55704somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55704somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55704somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55704somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Incoming text with a leading plus sign, such as +5, is read as 5 and written back without
    ''' the sign.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5570-5-soma")> _
    Public Property Q05A05071AA55705soma() As Decimal
        Get
            Return Me.q05A05071AA55705somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55705somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55705somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55705somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55705somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5570-6-soma")> _
    Public Property Q05A05071AA55706soma() As Decimal
        Get
            Return Me.q05A05071AA55706somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55706somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55706somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55706somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55706somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each -soma value is set independently. Changing one does not update or clear any other
    ''' member's value or flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5570-7-soma")> _
    Public Property Q05A05071AA55707soma() As Decimal
        Get
            Return Me.q05A05071AA55707somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55707somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55707somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55707somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55707somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5570-8-soma")> _
    Public Property Q05A05071AA55708soma() As Decimal
        Get
            Return Me.q05A05071AA55708somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55708somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55708somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55708somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55708somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05A-05071A-A5571-1-soma starts another -soma run, which is bound by the exact attribute
    ''' strings and nothing else.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5571-1-soma")> _
    Public Property Q05A05071AA55711soma() As Decimal
        Get
            Return Me.q05A05071AA55711somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55711somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55711somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55711somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55711somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5571-2-soma")> _
    Public Property Q05A05071AA55712soma() As Decimal
        Get
            Return Me.q05A05071AA55712somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55712somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55712somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55712somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55712somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The stored number is returned unchanged, so 1E-2 assigned as 0.01D reads back and writes as
    ''' 0.01.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5571-3-soma")> _
    Public Property Q05A05071AA55713soma() As Decimal
        Get
            Return Me.q05A05071AA55713somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55713somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55713somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55713somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55713somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5571-4-soma")> _
    Public Property Q05A05071AA55714soma() As Decimal
        Get
            Return Me.q05A05071AA55714somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55714somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55714somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55714somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55714somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' When Q05A05071AA55715somaSpecified is False, the output simply has no
    ''' Q05A-05071A-A5571-5-soma element. No empty placeholder element is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5571-5-soma")> _
    Public Property Q05A05071AA55715soma() As Decimal
        Get
            Return Me.q05A05071AA55715somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55715somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55715somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55715somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55715somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5571-6-soma")> _
    Public Property Q05A05071AA55716soma() As Decimal
        Get
            Return Me.q05A05071AA55716somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55716somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55716somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55716somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55716somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Because Decimal carries its scale, 8 and 8.0 compare equal in VB but are written
    ''' differently: 8 versus 8.0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5571-7-soma")> _
    Public Property Q05A05071AA55717soma() As Decimal
        Get
            Return Me.q05A05071AA55717somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55717somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55717somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55717somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55717somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5571-8-soma")> _
    Public Property Q05A05071AA55718soma() As Decimal
        Get
            Return Me.q05A05071AA55718somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55718somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55718somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55718somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55718somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05A-05071A-A5572-1-soma is matched only under that exact name. A reader given another
    ''' spelling leaves this value and its flag untouched.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5572-1-soma")> _
    Public Property Q05A05071AA55721soma() As Decimal
        Get
            Return Me.q05A05071AA55721somaField
        End Get
        Set(value As Decimal)
            Me.q05A05071AA55721somaField = value
        End Set
    End Property

    <XmlIgnoreAttribute()> _
Public Property Q05A05071AA55721somaSpecified() As Boolean
        Get
            Return Me.q05A05071AA55721somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A05071AA55721somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05A05071AA55722soma binds to Q05A-05071A-A5572-2-soma, with the property name again
    ''' dropping the hyphens of the element name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05071A-A5572-2-soma")> _
    Public Property Q05A05071AA55722soma() As Decimal
        Get
            ' Returns the stored Decimal directly, with no formatting or rounding applied.
            Return Me.q05A05071AA55722somaField
        End Get
        Set(value As Decimal)
            ' Stores the assigned Decimal as given. Nothing here checks sign or range.
            Me.q05A05071AA55722somaField = value
        End Set
    End Property


End Class
