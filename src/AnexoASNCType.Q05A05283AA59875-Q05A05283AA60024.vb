' Maps the decimal amounts of AnexoASNCType onto XML child elements for XmlSerializer. Each
' amount's element name comes from its XmlElementAttribute string, not from the property name.
' Data moves only through the accessors: Serialize calls the getters and Deserialize calls the
' setters, and every accessor passes straight through to its own backing field without touching
' another member. Presence and value are held apart, so a caller sets an amount and its
' ...Specified flag before Serialize, and reads the flag before relying on the amount after
' Deserialize. The amount pairs are declared in ascending element-name order.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType
    
    ''' <summary>
    ''' Each amount here is a Decimal paired with a Boolean ...Specified flag. A Decimal always
    ''' holds a number, so on its own it cannot tell "left out" apart from zero. XmlSerializer links
    ''' the two by name. It writes this element only while the matching flag is True, and when
    ''' reading it sets the flag to True for each element it finds.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5987-5")>  _
    Public Property Q05A05283AA59875() As Decimal
        Get
            ' An element absent from the XML leaves this at 0, the Decimal default. Check
            ' Q05A05283AA59875Specified before treating a 0 here as a declared amount.
            Return Me.q05A05283AA59875Field
        End Get
        Set
            ' Storing a value does not mark it as filled in. If a caller sets 1500.25 here but
            ' leaves Q05A05283AA59875Specified False, the output has no element for this amount at
            ' all.
            Me.q05A05283AA59875Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML; without it the flag would be written as an
    ''' element of its own. The name must stay exactly the value property's name plus "Specified".
    ''' If it drifts, XmlSerializer no longer links the two and writes the amount unconditionally.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59875Specified() As Boolean
        Get
            ' After reading, True means the element was present, even when its text was 0. False
            ' means the element was absent.
            Return Me.q05A05283AA59875FieldSpecified
        End Get
        Set
            ' Setting this to False hides the amount from the output but keeps the stored number.
            ' Setting it back to True writes the old amount again.
            Me.q05A05283AA59875FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer writes elements in the order it reflects the members, which is normally
    ''' declaration order. Moving a property pair therefore moves its element in the written XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5988-1")>  _
    Public Property Q05A05283AA59881() As Decimal
        Get
            ' XmlSerializer maps only properties that have both a public Get and a public Set.
            ' Removing or narrowing either accessor on an amount takes its element out of the
            ' mapping, for writing and reading alike.
            Return Me.q05A05283AA59881Field
        End Get
        Set
            ' No sign or range check happens here. A value of -250 is stored and written as -250.
            Me.q05A05283AA59881Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting only this flag, with no value ever assigned, writes the element with the text 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59881Specified() As Boolean
        Get
            ' Serialize calls this getter to decide whether to write Q05A-05283A-A5988-1.
            ' Deserialize calls the setter with True when that element turns up and never calls it
            ' with False. An absent element therefore leaves the flag at whatever value the
            ' instance created by XmlSerializer started with.
            Return Me.q05A05283AA59881FieldSpecified
        End Get
        Set
            ' The flag and the amount live in separate fields, and neither setter touches the
            ' other. They may be assigned in either order, and setting the flag neither resets nor
            ' checks the stored amount.
            Me.q05A05283AA59881FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal amounts are written through XmlConvert, so the text does not depend on the machine's
    ''' culture. 1234.5 is written as 1234.5, never with a decimal comma. Decimal keeps its scale,
    ''' so 1234.50D is written as 1234.50.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5988-2")>  _
    Public Property Q05A05283AA59882() As Decimal
        Get
            ' Decimal equality ignores scale: 1234.5D = 1234.50D is True, yet the two are written
            ' as 1234.5 and 1234.50. A change-detection test built on = therefore misses a change
            ' that alters only the text written for this amount.
            Return Me.q05A05283AA59882Field
        End Get
        Set
            ' Option Strict Off governs conversions only in code of this file, and this assignment
            ' moves a Decimal into a Decimal field, so no conversion happens here. A caller
            ' assigning a Double or a String is converted in the caller's own file, under that
            ' file's options.
            Me.q05A05283AA59882Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' To be paired with Q05A05283AA59882, this flag must keep its name and must also stay Public.
    ''' If it becomes Private, XmlSerializer no longer finds it and writes the amount whether or not
    ''' it was filled in.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59882Specified() As Boolean
        Get
            Return Me.q05A05283AA59882FieldSpecified
        End Get
        Set
            Me.q05A05283AA59882FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' On read, element text that is empty, not a number, or outside the Decimal range makes
    ''' Deserialize throw InvalidOperationException. That fails the whole document, not only this
    ''' amount.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5988-3")>  _
    Public Property Q05A05283AA59883() As Decimal
        Get
            ' XmlConvert.ToDecimal reads by invariant rules and accepts surrounding whitespace, a
            ' leading + or - sign and a point as the decimal separator. Text " 12.50 " reads as
            ' 12.50 and "+3" reads as 3. Text such as "1,234.50" or "1E3" is rejected, and the
            ' whole read throws.
            Return Me.q05A05283AA59883Field
        End Get
        Set
            ' The setter cannot throw. An assignment either stores the value, or never happens
            ' because the caller's own arithmetic threw first, so a failed computation cannot
            ' half-update this amount.
            Me.q05A05283AA59883Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59883Specified() As Boolean
        Get
            ' Two properties cover one amount, so copying this section means copying each value
            ' together with its flag. Copying only the values yields an object that writes nothing
            ' for them.
            Return Me.q05A05283AA59883FieldSpecified
        End Get
        Set
            Me.q05A05283AA59883FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XML names are case-sensitive and compared as exact strings, hyphens included. A document
    ''' element spelled q05a-05283a-a5988-4 does not match this attribute, so its amount stays
    ''' unread and the paired flag stays False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5988-4")>  _
    Public Property Q05A05283AA59884() As Decimal
        Get
            Return Me.q05A05283AA59884Field
        End Get
        Set
            ' Decimal is 16 bytes, and the runtime does not promise atomic reads or writes of it.
            ' An amount and its flag are also updated by two separate calls, so threads that share
            ' one instance while it is being filled need their own locking.
            Me.q05A05283AA59884Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59884Specified() As Boolean
        Get
            Return Me.q05A05283AA59884FieldSpecified
        End Get
        Set
            Me.q05A05283AA59884FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This attribute gives only a name. The element therefore takes the namespace XmlSerializer
    ''' uses for this type's members, with the default xs:decimal text form, and an element with the
    ''' right local name in another namespace does not match.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5988-5")>  _
    Public Property Q05A05283AA59885() As Decimal
        Get
            ' Reading the amount does not consult its flag, so code that adds amounts up also
            ' counts values whose flags are False, which the XML leaves out. For example, 100
            ' flagged True plus 40 flagged False gives 140 in code, while only 100 is written.
            Return Me.q05A05283AA59885Field
        End Get
        Set
            Me.q05A05283AA59885Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59885Specified() As Boolean
        Get
            ' Clearing the amount to 0 while this flag is True does not remove the element; the
            ' output then carries 0 for it. The element disappears only when this flag is set to
            ' False.
            Return Me.q05A05283AA59885FieldSpecified
        End Get
        Set
            Me.q05A05283AA59885FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element names in this class skip some suffixes; for example, A5989-1 is followed
    ''' directly by A5989-5. On read, XmlSerializer fills only the names declared here. By default
    ''' it skips any other element without raising an error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5989-1")>  _
    Public Property Q05A05283AA59891() As Decimal
        Get
            ' A document holding an element such as Q05A-05283A-A5989-2 loads without error, and
            ' that value is gone on the next Serialize of the same object. The
            ' XmlSerializer.UnknownElement event can be handled to detect such elements during the
            ' read.
            Return Me.q05A05283AA59891Field
        End Get
        Set
            Me.q05A05283AA59891Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59891Specified() As Boolean
        Get
            Return Me.q05A05283AA59891FieldSpecified
        End Get
        Set
            Me.q05A05283AA59891FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each property maps to exactly one element name. Two properties must never carry the same
    ''' XmlElementAttribute string, or XmlSerializer rejects the type when building its serializer.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5989-5")>  _
    Public Property Q05A05283AA59895() As Decimal
        Get
            Return Me.q05A05283AA59895Field
        End Get
        Set
            ' Decimal text never uses exponent notation, so 0.0000001D is written as 0.0000001 and
            ' 1E+20D as 100000000000000000000, with every digit shown.
            Me.q05A05283AA59895Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59895Specified() As Boolean
        Get
            Return Me.q05A05283AA59895FieldSpecified
        End Get
        Set
            ' None of these setters clears another flag. Writing no amounts at all means setting
            ' each ...Specified property to False in turn.
            Me.q05A05283AA59895FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5990-1")>  _
    Public Property Q05A05283AA59901() As Decimal
        Get
            Return Me.q05A05283AA59901Field
        End Get
        Set
            ' Extreme values pass through unchanged. Decimal.MinValue and
            ' 0.0000000000000000000000000001, the smallest positive Decimal, are both stored and
            ' written digit for digit.
            Me.q05A05283AA59901Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59901Specified() As Boolean
        Get
            Return Me.q05A05283AA59901FieldSpecified
        End Get
        Set
            Me.q05A05283AA59901FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5990-5")>  _
    Public Property Q05A05283AA59905() As Decimal
        Get
            ' The scale comes from Decimal arithmetic done before assignment: 1.10D * 1.10D gives
            ' 1.2100, and that is the text written, not 1.21. Round the result first if the
            ' document needs a fixed number of decimals.
            Return Me.q05A05283AA59905Field
        End Get
        Set
            Me.q05A05283AA59905Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59905Specified() As Boolean
        Get
            Return Me.q05A05283AA59905FieldSpecified
        End Get
        Set
            Me.q05A05283AA59905FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The -soma amounts are stored exactly like the others. The setter below keeps whatever value
    ''' it is given and derives nothing from other amounts in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5991-1-soma")>  _
    Public Property Q05A05283AA59911soma() As Decimal
        Get
            Return Me.q05A05283AA59911somaField
        End Get
        Set
            ' Assigning a total here does not update any other amount, and changing another amount
            ' does not update this one. The caller sets each value and each flag.
            Me.q05A05283AA59911somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' As with the other flags, a total left at False is omitted from the output even when its
    ''' stored value is not 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59911somaSpecified() As Boolean
        Get
            Return Me.q05A05283AA59911somaFieldSpecified
        End Get
        Set
            Me.q05A05283AA59911somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The -soma suffix is part of the element name, so this property writes
    ''' Q05A-05283A-A5991-2-soma. The property name leaves out the hyphen because Visual Basic
    ''' identifiers cannot hold one, and only the attribute string decides the XML name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5991-2-soma")>  _
    Public Property Q05A05283AA59912soma() As Decimal
        Get
            Return Me.q05A05283AA59912somaField
        End Get
        Set
            Me.q05A05283AA59912somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59912somaSpecified() As Boolean
        Get
            ' No getter or setter here reads a flag to change its own result. A False flag does
            ' not stop this amount from being read or assigned in code; it only keeps the element
            ' out of the output.
            Return Me.q05A05283AA59912somaFieldSpecified
        End Get
        Set
            Me.q05A05283AA59912somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5991-3-soma")>  _
    Public Property Q05A05283AA59913soma() As Decimal
        Get
            Return Me.q05A05283AA59913somaField
        End Get
        Set
            Me.q05A05283AA59913somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59913somaSpecified() As Boolean
        Get
            Return Me.q05A05283AA59913somaFieldSpecified
        End Get
        Set
            Me.q05A05283AA59913somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5991-4-soma")>  _
    Public Property Q05A05283AA59914soma() As Decimal
        Get
            Return Me.q05A05283AA59914somaField
        End Get
        Set
            Me.q05A05283AA59914somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59914somaSpecified() As Boolean
        Get
            Return Me.q05A05283AA59914somaFieldSpecified
        End Get
        Set
            Me.q05A05283AA59914somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5991-5-soma")>  _
    Public Property Q05A05283AA59915soma() As Decimal
        Get
            Return Me.q05A05283AA59915somaField
        End Get
        Set
            ' Decimal division carries up to 28 decimal places: 1D / 3D gives
            ' 0.3333333333333333333333333333. Storing that here writes all 28 threes unless the
            ' caller rounds first.
            Me.q05A05283AA59915somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59915somaSpecified() As Boolean
        Get
            Return Me.q05A05283AA59915somaFieldSpecified
        End Get
        Set
            Me.q05A05283AA59915somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' From here on, each pair follows the same rule: the element is written only while its
    ''' Specified flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5992-1")>  _
    Public Property Q05A05283AA59921() As Decimal
        Get
            ' The read path has no sign check either. Element text -15.00 is parsed and stored
            ' here as -15.00.
            Return Me.q05A05283AA59921Field
        End Get
        Set
            Me.q05A05283AA59921Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59921Specified() As Boolean
        Get
            Return Me.q05A05283AA59921FieldSpecified
        End Get
        Set
            Me.q05A05283AA59921FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5992-2")>  _
    Public Property Q05A05283AA59922() As Decimal
        Get
            Return Me.q05A05283AA59922Field
        End Get
        Set
            ' Deserialize builds a fresh object rather than filling an existing one. Values
            ' already held in an object in memory are left alone by a read.
            Me.q05A05283AA59922Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59922Specified() As Boolean
        Get
            Return Me.q05A05283AA59922FieldSpecified
        End Get
        Set
            Me.q05A05283AA59922FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5992-3")>  _
    Public Property Q05A05283AA59923() As Decimal
        Get
            Return Me.q05A05283AA59923Field
        End Get
        Set
            Me.q05A05283AA59923Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59923Specified() As Boolean
        Get
            Return Me.q05A05283AA59923FieldSpecified
        End Get
        Set
            Me.q05A05283AA59923FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5992-4")>  _
    Public Property Q05A05283AA59924() As Decimal
        Get
            ' For display, amount.ToString() follows the current culture and may show 1234,5,
            ' unlike the invariant text XmlSerializer writes. Format with
            ' CultureInfo.InvariantCulture when a string must match the XML.
            Return Me.q05A05283AA59924Field
        End Get
        Set
            Me.q05A05283AA59924Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59924Specified() As Boolean
        Get
            Return Me.q05A05283AA59924FieldSpecified
        End Get
        Set
            Me.q05A05283AA59924FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5992-5")>  _
    Public Property Q05A05283AA59925() As Decimal
        Get
            Return Me.q05A05283AA59925Field
        End Get
        Set
            Me.q05A05283AA59925Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59925Specified() As Boolean
        Get
            ' A flag read back as False after deserialising means the element was missing. Leave
            ' it False when writing the object back, or the missing element comes out as 0.
            Return Me.q05A05283AA59925FieldSpecified
        End Get
        Set
            Me.q05A05283AA59925FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5993-1")>  _
    Public Property Q05A05283AA59931() As Decimal
        Get
            Return Me.q05A05283AA59931Field
        End Get
        Set
            ' Assigning Nothing stores 0, the Visual Basic default for Decimal. It leaves
            ' Q05A05283AA59931Specified as it was, so if that flag is True the element is still
            ' written, with the text 0.
            Me.q05A05283AA59931Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59931Specified() As Boolean
        Get
            Return Me.q05A05283AA59931FieldSpecified
        End Get
        Set
            Me.q05A05283AA59931FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5993-2")>  _
    Public Property Q05A05283AA59932() As Decimal
        Get
            Return Me.q05A05283AA59932Field
        End Get
        Set
            ' A value computed in Double keeps at most 15 significant digits when converted with
            ' CDec. For example, 1 / 3 in Double becomes 0.333333333333333, while 1D / 3D in
            ' Decimal has 28 digits, so do the arithmetic in Decimal when the extra digits matter.
            Me.q05A05283AA59932Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59932Specified() As Boolean
        Get
            Return Me.q05A05283AA59932FieldSpecified
        End Get
        Set
            Me.q05A05283AA59932FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5993-3")>  _
    Public Property Q05A05283AA59933() As Decimal
        Get
            Return Me.q05A05283AA59933Field
        End Get
        Set
            Me.q05A05283AA59933Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59933Specified() As Boolean
        Get
            Return Me.q05A05283AA59933FieldSpecified
        End Get
        Set
            Me.q05A05283AA59933FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5993-4")>  _
    Public Property Q05A05283AA59934() As Decimal
        Get
            Return Me.q05A05283AA59934Field
        End Get
        Set
            Me.q05A05283AA59934Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59934Specified() As Boolean
        Get
            Return Me.q05A05283AA59934FieldSpecified
        End Get
        Set
            Me.q05A05283AA59934FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5993-5")>  _
    Public Property Q05A05283AA59935() As Decimal
        Get
            Return Me.q05A05283AA59935Field
        End Get
        Set
            Me.q05A05283AA59935Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59935Specified() As Boolean
        Get
            Return Me.q05A05283AA59935FieldSpecified
        End Get
        Set
            Me.q05A05283AA59935FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer reads these amounts by element name. Renaming a property without changing the
    ''' attribute string leaves the XML unchanged, while changing the string alone changes the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5994-1")>  _
    Public Property Q05A05283AA59941() As Decimal
        Get
            Return Me.q05A05283AA59941Field
        End Get
        Set
            ' Decimal is a structure, so assignment stores a copy. Changing the caller's variable
            ' after assigning it here leaves this amount as it was.
            Me.q05A05283AA59941Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59941Specified() As Boolean
        Get
            Return Me.q05A05283AA59941FieldSpecified
        End Get
        Set
            Me.q05A05283AA59941FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5994-2")>  _
    Public Property Q05A05283AA59942() As Decimal
        Get
            Return Me.q05A05283AA59942Field
        End Get
        Set
            Me.q05A05283AA59942Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59942Specified() As Boolean
        Get
            Return Me.q05A05283AA59942FieldSpecified
        End Get
        Set
            Me.q05A05283AA59942FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5994-3")>  _
    Public Property Q05A05283AA59943() As Decimal
        Get
            Return Me.q05A05283AA59943Field
        End Get
        Set
            ' Each amount has its own field. Writing Q05A05283AA59943 leaves Q05A05283AA59942 and
            ' Q05A05283AA59944 unchanged, along with their flags.
            Me.q05A05283AA59943Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59943Specified() As Boolean
        Get
            Return Me.q05A05283AA59943FieldSpecified
        End Get
        Set
            Me.q05A05283AA59943FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5994-4")>  _
    Public Property Q05A05283AA59944() As Decimal
        Get
            Return Me.q05A05283AA59944Field
        End Get
        Set
            Me.q05A05283AA59944Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59944Specified() As Boolean
        Get
            Return Me.q05A05283AA59944FieldSpecified
        End Get
        Set
            Me.q05A05283AA59944FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5994-5")>  _
    Public Property Q05A05283AA59945() As Decimal
        Get
            Return Me.q05A05283AA59945Field
        End Get
        Set
            ' Negative amounts are written with a leading minus and positive ones with no sign:
            ' -7.5D becomes -7.5 and 7.5D becomes 7.5.
            Me.q05A05283AA59945Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59945Specified() As Boolean
        Get
            Return Me.q05A05283AA59945FieldSpecified
        End Get
        Set
            Me.q05A05283AA59945FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Decimal type holds up to 28 or 29 significant digits. Amounts that need more precision
    ''' than that cannot be stored here unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5995-1")>  _
    Public Property Q05A05283AA59951() As Decimal
        Get
            Return Me.q05A05283AA59951Field
        End Get
        Set
            ' Addition keeps the larger scale of its operands: 10.5D + 2.25D gives 12.75, and
            ' 10.50D + 2D gives 12.50, which is written as 12.50.
            Me.q05A05283AA59951Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59951Specified() As Boolean
        Get
            Return Me.q05A05283AA59951FieldSpecified
        End Get
        Set
            Me.q05A05283AA59951FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5995-2")>  _
    Public Property Q05A05283AA59952() As Decimal
        Get
            Return Me.q05A05283AA59952Field
        End Get
        Set
            Me.q05A05283AA59952Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59952Specified() As Boolean
        Get
            Return Me.q05A05283AA59952FieldSpecified
        End Get
        Set
            Me.q05A05283AA59952FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5995-3")>  _
    Public Property Q05A05283AA59953() As Decimal
        Get
            Return Me.q05A05283AA59953Field
        End Get
        Set
            Me.q05A05283AA59953Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59953Specified() As Boolean
        Get
            Return Me.q05A05283AA59953FieldSpecified
        End Get
        Set
            Me.q05A05283AA59953FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5995-4")>  _
    Public Property Q05A05283AA59954() As Decimal
        Get
            Return Me.q05A05283AA59954Field
        End Get
        Set
            ' Int and Fix differ for negative amounts: Int(-1.5D) gives -2 while Fix(-1.5D) gives
            ' -1, both as Decimal. Choose between them on purpose when dropping fractions before
            ' storing a value here.
            Me.q05A05283AA59954Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59954Specified() As Boolean
        Get
            Return Me.q05A05283AA59954FieldSpecified
        End Get
        Set
            Me.q05A05283AA59954FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5995-5")>  _
    Public Property Q05A05283AA59955() As Decimal
        Get
            Return Me.q05A05283AA59955Field
        End Get
        Set
            Me.q05A05283AA59955Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59955Specified() As Boolean
        Get
            Return Me.q05A05283AA59955FieldSpecified
        End Get
        Set
            Me.q05A05283AA59955FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Every property in this class is a plain get and set over one field. No validation runs on
    ''' assignment, so any check on the amounts has to happen before they are set or after the XML
    ''' is read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5996-1")>  _
    Public Property Q05A05283AA59961() As Decimal
        Get
            Return Me.q05A05283AA59961Field
        End Get
        Set
            Me.q05A05283AA59961Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59961Specified() As Boolean
        Get
            Return Me.q05A05283AA59961FieldSpecified
        End Get
        Set
            Me.q05A05283AA59961FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5996-2")>  _
    Public Property Q05A05283AA59962() As Decimal
        Get
            Return Me.q05A05283AA59962Field
        End Get
        Set
            ' New XmlSerializer(GetType(AnexoASNCType)) reuses its generated code across calls.
            ' Constructor overloads that take extra types or overrides generate new code each time
            ' unless the caller keeps and reuses the instance.
            Me.q05A05283AA59962Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59962Specified() As Boolean
        Get
            Return Me.q05A05283AA59962FieldSpecified
        End Get
        Set
            Me.q05A05283AA59962FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5996-3")>  _
    Public Property Q05A05283AA59963() As Decimal
        Get
            Return Me.q05A05283AA59963Field
        End Get
        Set
            Me.q05A05283AA59963Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59963Specified() As Boolean
        Get
            Return Me.q05A05283AA59963FieldSpecified
        End Get
        Set
            Me.q05A05283AA59963FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5996-5")>  _
    Public Property Q05A05283AA59965() As Decimal
        Get
            Return Me.q05A05283AA59965Field
        End Get
        Set
            Me.q05A05283AA59965Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59965Specified() As Boolean
        Get
            Return Me.q05A05283AA59965FieldSpecified
        End Get
        Set
            Me.q05A05283AA59965FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5997-1")>  _
    Public Property Q05A05283AA59971() As Decimal
        Get
            Return Me.q05A05283AA59971Field
        End Get
        Set
            ' A caller parsing text with Decimal.Parse gets the current culture's rules unless
            ' told otherwise, so "1.234" can become 1234 where the point groups thousands. Parse
            ' with CultureInfo.InvariantCulture, or with XmlConvert.ToDecimal, to match how
            ' XmlSerializer reads these elements.
            Me.q05A05283AA59971Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59971Specified() As Boolean
        Get
            Return Me.q05A05283AA59971FieldSpecified
        End Get
        Set
            Me.q05A05283AA59971FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5997-2")>  _
    Public Property Q05A05283AA59972() As Decimal
        Get
            Return Me.q05A05283AA59972Field
        End Get
        Set
            Me.q05A05283AA59972Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59972Specified() As Boolean
        Get
            Return Me.q05A05283AA59972FieldSpecified
        End Get
        Set
            Me.q05A05283AA59972FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5997-3")>  _
    Public Property Q05A05283AA59973() As Decimal
        Get
            Return Me.q05A05283AA59973Field
        End Get
        Set
            Me.q05A05283AA59973Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59973Specified() As Boolean
        Get
            Return Me.q05A05283AA59973FieldSpecified
        End Get
        Set
            Me.q05A05283AA59973FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5997-5")>  _
    Public Property Q05A05283AA59975() As Decimal
        Get
            Return Me.q05A05283AA59975Field
        End Get
        Set
            Me.q05A05283AA59975Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59975Specified() As Boolean
        Get
            Return Me.q05A05283AA59975FieldSpecified
        End Get
        Set
            Me.q05A05283AA59975FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5998-1")>  _
    Public Property Q05A05283AA59981() As Decimal
        Get
            Return Me.q05A05283AA59981Field
        End Get
        Set
            ' Arithmetic near the Decimal limit throws rather than wrapping: Decimal.MaxValue * 2D
            ' raises OverflowException. A product or total meant for this amount therefore fails
            ' before anything is stored.
            Me.q05A05283AA59981Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59981Specified() As Boolean
        Get
            Return Me.q05A05283AA59981FieldSpecified
        End Get
        Set
            Me.q05A05283AA59981FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5998-2")>  _
    Public Property Q05A05283AA59982() As Decimal
        Get
            Return Me.q05A05283AA59982Field
        End Get
        Set
            Me.q05A05283AA59982Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59982Specified() As Boolean
        Get
            Return Me.q05A05283AA59982FieldSpecified
        End Get
        Set
            Me.q05A05283AA59982FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5998-3")>  _
    Public Property Q05A05283AA59983() As Decimal
        Get
            Return Me.q05A05283AA59983Field
        End Get
        Set
            Me.q05A05283AA59983Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59983Specified() As Boolean
        Get
            Return Me.q05A05283AA59983FieldSpecified
        End Get
        Set
            Me.q05A05283AA59983FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5998-5")>  _
    Public Property Q05A05283AA59985() As Decimal
        Get
            Return Me.q05A05283AA59985Field
        End Get
        Set
            ' Math.Round(10.005D, 2, MidpointRounding.AwayFromZero) gives 10.01, where the default
            ' mode gives 10.00. Name the mode explicitly when a fixed rounding rule applies to
            ' these amounts.
            Me.q05A05283AA59985Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59985Specified() As Boolean
        Get
            Return Me.q05A05283AA59985FieldSpecified
        End Get
        Set
            Me.q05A05283AA59985FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A reused instance keeps the values and flags from its previous use. Clear each flag, not
    ''' just each value, before filling it for another declaration.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5999-1")>  _
    Public Property Q05A05283AA59991() As Decimal
        Get
            Return Me.q05A05283AA59991Field
        End Get
        Set
            Me.q05A05283AA59991Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59991Specified() As Boolean
        Get
            Return Me.q05A05283AA59991FieldSpecified
        End Get
        Set
            Me.q05A05283AA59991FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5999-2")>  _
    Public Property Q05A05283AA59992() As Decimal
        Get
            Return Me.q05A05283AA59992Field
        End Get
        Set
            Me.q05A05283AA59992Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59992Specified() As Boolean
        Get
            Return Me.q05A05283AA59992FieldSpecified
        End Get
        Set
            Me.q05A05283AA59992FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5999-3")>  _
    Public Property Q05A05283AA59993() As Decimal
        Get
            Return Me.q05A05283AA59993Field
        End Get
        Set
            ' CInt and CLng round halves to the even neighbour: CInt(2.5D) gives 2 and CInt(3.5D)
            ' gives 4. Converting an amount to a whole number through them does not round halves
            ' up.
            Me.q05A05283AA59993Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59993Specified() As Boolean
        Get
            Return Me.q05A05283AA59993FieldSpecified
        End Get
        Set
            Me.q05A05283AA59993FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A5999-5")>  _
    Public Property Q05A05283AA59995() As Decimal
        Get
            Return Me.q05A05283AA59995Field
        End Get
        Set
            Me.q05A05283AA59995Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA59995Specified() As Boolean
        Get
            Return Me.q05A05283AA59995FieldSpecified
        End Get
        Set
            Me.q05A05283AA59995FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The values set on read are exactly those parsed from the element text. An amount written as
    ''' 10.00 is read back as 10.00, with its scale preserved.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A6000-1")>  _
    Public Property Q05A05283AA60001() As Decimal
        Get
            Return Me.q05A05283AA60001Field
        End Get
        Set
            Me.q05A05283AA60001Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA60001Specified() As Boolean
        Get
            Return Me.q05A05283AA60001FieldSpecified
        End Get
        Set
            Me.q05A05283AA60001FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A6000-2")>  _
    Public Property Q05A05283AA60002() As Decimal
        Get
            Return Me.q05A05283AA60002Field
        End Get
        Set
            ' Assigning a value here after Deserialize replaces the parsed number, while the flag
            ' keeps the True the read set. Writing the object back then carries the new number in
            ' the same element.
            Me.q05A05283AA60002Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA60002Specified() As Boolean
        Get
            Return Me.q05A05283AA60002FieldSpecified
        End Get
        Set
            Me.q05A05283AA60002FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A6000-3")>  _
    Public Property Q05A05283AA60003() As Decimal
        Get
            Return Me.q05A05283AA60003Field
        End Get
        Set
            Me.q05A05283AA60003Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA60003Specified() As Boolean
        Get
            Return Me.q05A05283AA60003FieldSpecified
        End Get
        Set
            Me.q05A05283AA60003FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A6000-4")>  _
    Public Property Q05A05283AA60004() As Decimal
        Get
            Return Me.q05A05283AA60004Field
        End Get
        Set
            ' The value reaches the field exactly as built, so New Decimal(12345, 0, 0, False, 2)
            ' stores 123.45 and is written as 123.45.
            Me.q05A05283AA60004Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA60004Specified() As Boolean
        Get
            Return Me.q05A05283AA60004FieldSpecified
        End Get
        Set
            Me.q05A05283AA60004FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A6000-5")>  _
    Public Property Q05A05283AA60005() As Decimal
        Get
            Return Me.q05A05283AA60005Field
        End Get
        Set
            Me.q05A05283AA60005Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA60005Specified() As Boolean
        Get
            Return Me.q05A05283AA60005FieldSpecified
        End Get
        Set
            Me.q05A05283AA60005FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No member here does any rounding. An amount set to 10.005 is written as 10.005, so any
    ''' rounding the format requires has to be applied before assignment.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A6001-1")>  _
    Public Property Q05A05283AA60011() As Decimal
        Get
            Return Me.q05A05283AA60011Field
        End Get
        Set
            ' Math.Round(value, 2) rounds halves to even: 10.005D becomes 10.00 and 10.015D
            ' becomes 10.02. Rounding never adds decimals, so 10.5D stays 10.5 and is written that
            ' way.
            Me.q05A05283AA60011Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA60011Specified() As Boolean
        Get
            Return Me.q05A05283AA60011FieldSpecified
        End Get
        Set
            Me.q05A05283AA60011FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A6001-2")>  _
    Public Property Q05A05283AA60012() As Decimal
        Get
            Return Me.q05A05283AA60012Field
        End Get
        Set
            Me.q05A05283AA60012Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA60012Specified() As Boolean
        Get
            Return Me.q05A05283AA60012FieldSpecified
        End Get
        Set
            Me.q05A05283AA60012FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A6001-3")>  _
    Public Property Q05A05283AA60013() As Decimal
        Get
            Return Me.q05A05283AA60013Field
        End Get
        Set
            Me.q05A05283AA60013Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA60013Specified() As Boolean
        Get
            Return Me.q05A05283AA60013FieldSpecified
        End Get
        Set
            Me.q05A05283AA60013FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A6001-4")>  _
    Public Property Q05A05283AA60014() As Decimal
        Get
            Return Me.q05A05283AA60014Field
        End Get
        Set
            ' Amounts whose element names share a group such as A6001 are still independent.
            ' Filling Q05A05283AA60014 does not mark Q05A05283AA60015 or any neighbour as
            ' specified.
            Me.q05A05283AA60014Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA60014Specified() As Boolean
        Get
            Return Me.q05A05283AA60014FieldSpecified
        End Get
        Set
            Me.q05A05283AA60014FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A6001-5")>  _
    Public Property Q05A05283AA60015() As Decimal
        Get
            Return Me.q05A05283AA60015Field
        End Get
        Set
            Me.q05A05283AA60015Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA60015Specified() As Boolean
        Get
            Return Me.q05A05283AA60015FieldSpecified
        End Get
        Set
            Me.q05A05283AA60015FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A6002-1")>  _
    Public Property Q05A05283AA60021() As Decimal
        Get
            Return Me.q05A05283AA60021Field
        End Get
        Set
            Me.q05A05283AA60021Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA60021Specified() As Boolean
        Get
            Return Me.q05A05283AA60021FieldSpecified
        End Get
        Set
            Me.q05A05283AA60021FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A6002-2")>  _
    Public Property Q05A05283AA60022() As Decimal
        Get
            Return Me.q05A05283AA60022Field
        End Get
        Set
            ' Subtraction also keeps the larger scale: 5.00D - 2.5D gives 2.50. A difference
            ' stored here can therefore carry more decimals than one of its inputs.
            Me.q05A05283AA60022Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA60022Specified() As Boolean
        Get
            Return Me.q05A05283AA60022FieldSpecified
        End Get
        Set
            Me.q05A05283AA60022FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A6002-3")>  _
    Public Property Q05A05283AA60023() As Decimal
        Get
            Return Me.q05A05283AA60023Field
        End Get
        Set
            Me.q05A05283AA60023Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A05283AA60023Specified() As Boolean
        Get
            Return Me.q05A05283AA60023FieldSpecified
        End Get
        Set
            Me.q05A05283AA60023FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This value is stored as given, like the others, with no range or sign check in the setter.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05283A-A6002-4")>  _
    Public Property Q05A05283AA60024() As Decimal
        Get
            Return Me.q05A05283AA60024Field
        End Get
        Set
            ' Comparing this amount with Nothing compares it with 0, so Q05A05283AA60024 = Nothing
            ' is True for any stored 0, however it got there. That test cannot tell a deliberate 0
            ' from a value that was simply left at the default.
            Me.q05A05283AA60024Field = value
        End Set
    End Property
    
End Class
